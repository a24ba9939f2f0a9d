namespace Factura
{
    public partial class Factura : System.Windows.Forms.Form
    {
        public System.DateTime fecha1;

        public bool sincronizadoCompleto;

        public bool seleccionado;

        private int conteo;

        private Conduce PantallaConduce;

        public bool Imprime = true;

        public string codigoencontrado = "";

        System.Data.DataSet datosLocales = new System.Data.DataSet();

        public System.Data.DataTable dtFacturas = new System.Data.DataTable();

        public System.Data.DataTable dtProductos = new System.Data.DataTable();

        public System.Data.DataTable dtCotizacion = new System.Data.DataTable();

        public System.Data.DataTable dtProductosCotizados = new System.Data.DataTable();

        private string abono = "0";

        private string CuentaNC = "";

        private string NombreNC = "";

        private string NotaCredito = "";

        private string MontoNC = "";

        private string ultimaFactura = "";

        public string ttr = "0.00";

        public bool NuevaFactura = true;

        #region Atributos
        public bool UsuarioAutentificado;

        public bool Salir;

        public string nombreUsuario;

        public string numeroSucursal;

        public string nombreSucursal;

        public bool Conectado;

        public string excepcion;

        public int xy;

        public int y;

        public int sincronizando;

        private System.ComponentModel.IContainer components = null;

        private System.Windows.Forms.DataGridView dataGridView1;

        private System.Windows.Forms.TextBox tbSubTotal;

        private System.Windows.Forms.TextBox tbDescuento;

        private System.Windows.Forms.TextBox tbItbis;

        private System.Windows.Forms.TextBox tbTotalNeto;

        private System.Windows.Forms.Label label1;

        private System.Windows.Forms.Label label2;

        private System.Windows.Forms.Label label3;

        private System.Windows.Forms.Label label4;

        private System.Windows.Forms.TextBox tbFactura;

        private System.Windows.Forms.Label label5;

        private System.Windows.Forms.TextBox tbClienteCodigo;

        private System.Windows.Forms.TextBox tbClienteNombre;

        private System.Windows.Forms.Label label6;

        private System.Windows.Forms.Label lbCliente;

        private System.Windows.Forms.GroupBox groupBox1;

        private System.Windows.Forms.GroupBox groupBox2;

        private System.Windows.Forms.Label lbTNCF;

        private System.Windows.Forms.ComboBox cbTipoNCF;

        private System.Windows.Forms.Label label8;

        private System.Windows.Forms.Label lbNCF;

        private System.Windows.Forms.TextBox tbNCF;

        private System.Windows.Forms.TextBox tbFecha;

        private System.Windows.Forms.Label label7;

        private System.Windows.Forms.Button btGuardar;

        private System.Windows.Forms.Button button1;

        private System.Windows.Forms.TextBox tbCodigoProducto;

        private System.Windows.Forms.TextBox tbDescripcion;

        private System.Windows.Forms.TextBox tbCantidad;

        private System.Windows.Forms.TextBox tbPrecio;

        private System.Windows.Forms.TextBox tbDescuentoProducto;

        private System.Windows.Forms.Button btAgregar;

        private System.Windows.Forms.Button button2;

        private System.Windows.Forms.Button button3;

        private System.Windows.Forms.GroupBox groupBox3;

        private System.Windows.Forms.Label label14;

        private System.Windows.Forms.Label label10;

        private System.Windows.Forms.Label label11;

        private System.Windows.Forms.Label label12;

        private System.Windows.Forms.Label label13;

        private System.Windows.Forms.Label label15;

        private System.Windows.Forms.CheckBox ckITBIS;

        private System.Windows.Forms.Label label16;

        private System.Windows.Forms.ComboBox cbTipoFactura;

        private System.Windows.Forms.Label label9;

        private System.Windows.Forms.Label lbMostrarTipoFactura;

        private System.Windows.Forms.Button btConectado;

        private System.Windows.Forms.CheckBox ckOferta;

        private System.Windows.Forms.Label lbOferta;

        private System.Windows.Forms.Button button4;

        private System.Windows.Forms.Button button5;

        private System.Windows.Forms.Label label17;

        private System.Windows.Forms.ComboBox cbAlmacen;

        private System.Windows.Forms.Label label18;

        private System.Windows.Forms.TextBox tbUsuario;

        private System.Windows.Forms.Label label19;

        private System.Windows.Forms.TextBox tbPago;

        private System.Windows.Forms.Button btImprimir;

        private System.Windows.Forms.TextBox tbParteEfectivo;

        private System.Windows.Forms.Label lbParteEfectivo;

        private System.Windows.Forms.Label label21;

        private System.Windows.Forms.CheckBox ckCopia;

        private System.Windows.Forms.Button btAbrirCaja;

        private System.Windows.Forms.Button btPagar;

        private System.Windows.Forms.DataGridViewTextBoxColumn codigo;

        private System.Windows.Forms.DataGridViewTextBoxColumn descripcion;

        private System.Windows.Forms.DataGridViewTextBoxColumn cantidad;

        private System.Windows.Forms.DataGridViewTextBoxColumn precio;

        private System.Windows.Forms.DataGridViewTextBoxColumn itbis;

        private System.Windows.Forms.DataGridViewTextBoxColumn descuento;

        private System.Windows.Forms.DataGridViewTextBoxColumn Monto;

        private System.Windows.Forms.DataGridViewTextBoxColumn Vendedor;

        private System.Windows.Forms.Label lbExistencia;

        private System.Windows.Forms.ComboBox cbEmpleados;

        private System.Windows.Forms.Label lbVendedor;

        private System.Windows.Forms.Label lbImpresora;

        private System.Windows.Forms.ComboBox cbImpresora;

        private System.Windows.Forms.TextBox tbDescuentoGlobal;

        private System.Windows.Forms.Label label22;

        private System.Windows.Forms.Label label23;

        private System.Windows.Forms.Label lbPantalla;

        private System.Windows.Forms.Button btBuscador;

        private System.Windows.Forms.PictureBox pbProcesando;

        private System.Windows.Forms.TextBox tbRNC;

        private System.Windows.Forms.Label lbRNC;

        private System.Windows.Forms.Label lbTipoPago;

        private System.Windows.Forms.ComboBox cbTipoPago;

        private System.Windows.Forms.PictureBox pbCliente;

        private System.Windows.Forms.Label label20;

        private System.Windows.Forms.PictureBox pbUltimaFactura;

        private System.Windows.Forms.Label lbTips;

        private System.Windows.Forms.Label lbTipo;

        private System.Windows.Forms.CheckBox ckAvance;

        private System.Windows.Forms.PictureBox pbCuadre;

        private System.Windows.Forms.PictureBox pbRetiro;

        private System.Windows.Forms.PictureBox pbCobro;

        private System.Windows.Forms.Label lbCantidadProductos;

        private System.Windows.Forms.TextBox tbDescuentoManual;

        private System.Windows.Forms.Button btNC;

        private System.Windows.Forms.Label lbCR;

        private System.Windows.Forms.TextBox tbAutorizar;

        private System.Windows.Forms.Label lbAutorizar;

        private System.Windows.Forms.PictureBox pbMensajeria;

        private System.Windows.Forms.Timer timer1;

        private System.Windows.Forms.PictureBox pbConduce;

        private System.Windows.Forms.PictureBox pbUpdate;

        private System.Windows.Forms.PictureBox pbSoporte;

        private System.Windows.Forms.PictureBox pbBloqueo;

        private System.Windows.Forms.Label label24;

        private System.Windows.Forms.TextBox tbCuenta;

        private System.Windows.Forms.ComboBox cbTransferencia;

        private System.Windows.Forms.Label lbEspere;

        private System.Windows.Forms.Panel panel1;

        private System.Windows.Forms.PictureBox pbCotizacion;

        private System.Windows.Forms.Button btnRecuperar;

        private System.Windows.Forms.DateTimePicker dtpHasta;

        private System.Windows.Forms.DateTimePicker dtpDesde;


        #endregion

        /// <summary>
        /// Constructor del formulario de la factura
        /// </summary>
        public Factura()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Cargamos los componentes del formulario de la factura en memoria
        /// </summary>
        private void Form1_Load(object sender, System.EventArgs e)
        {
            this.Hide();
            verificarCarpetas("Archivos");
            verificarCarpetas("Updates");
            verificarCarpetas("Resources");
            Login log = new Login();

            log.ShowDialog();
            this.UsuarioAutentificado = log.UsuarioAutentificado;
            this.nombreUsuario = log.nombreUsuario;
            this.numeroSucursal = log.numeroSucursal;
            this.nombreSucursal = log.nombreSucursal;
            log.Close();
            this.Salir = log.Salir;
            if (this.Salir)
            {
                this.Close();
                return;
            }
            this.Show();
            if (this.UsuarioAutentificado)
            {
                btConectado_Click(sender, e);
            }

            if (int.Parse(this.numeroSucursal) > 0)
            {
                string mensaje = this.nombreUsuario.ToUpper() + " ha iniciado sesión en la sucursal " + this.nombreSucursal.ToUpper() + ", " + this.label24.Text + " hoy : " + System.DateTime.Now.ToString();

                this.mensajeWS(mensaje);
            }

            if (this.nombreUsuario.ToUpper() == "ADMINCAJA")
            {
                this.btnRecuperar.Visible = true;
                this.dtpHasta.Visible = true;
                this.dtpDesde.Visible = true;
            }



            Actualizar(true);

            this.button3.Enabled = false;

            dtFacturas = datosLocales.Tables.Add("Facturas");

            dtProductos = datosLocales.Tables.Add("Productos_facturados");

            dtFacturas.Columns.Add("Numero_factura", typeof(int));
            dtFacturas.Columns.Add("Tipo_factura", typeof(string));
            dtFacturas.Columns.Add("Fecha_factura", typeof(System.DateTime));
            dtFacturas.Columns.Add("Vendido_cuenta", typeof(string));
            dtFacturas.Columns.Add("Direccion_cuenta", typeof(string));
            dtFacturas.Columns.Add("Monto_factura", typeof(float));
            dtFacturas.Columns.Add("Vencimiento", typeof(System.DateTime));
            dtFacturas.Columns.Add("Pagada", typeof(string));
            dtFacturas.Columns.Add("Descuento", typeof(float));
            dtFacturas.Columns.Add("ITBIS", typeof(float));
            dtFacturas.Columns.Add("Codigo_cuenta", typeof(string));
            dtFacturas.Columns.Add("Vendedor", typeof(string));
            dtFacturas.Columns.Add("Mes", typeof(int));
            dtFacturas.Columns.Add("Asiento_numero", typeof(int));
            dtFacturas.Columns.Add("NCF", typeof(string));
            dtFacturas.Columns.Add("Tipo_NCF", typeof(string));
            dtFacturas.Columns.Add("PC", typeof(string));
            dtFacturas.Columns.Add("Turno", typeof(int));
            dtFacturas.Columns.Add("RNC", typeof(string));
            dtFacturas.Columns.Add("Secuencia", typeof(int));
            dtFacturas.Columns.Add("Modo_pago", typeof(string));
            dtFacturas.Columns.Add("id_almacen", typeof(int));
            dtFacturas.Columns.Add("Ship_to", typeof(string));
            dtFacturas.Columns.Add("Orden_numero", typeof(int));
            dtFacturas.Columns.Add("Gravado", typeof(float));
            dtFacturas.Columns.Add("Moneda", typeof(string));
            dtFacturas.Columns.Add("Prima", typeof(float));
            dtFacturas.Columns.Add("Parte_efectivo", typeof(float));
            dtFacturas.Columns.Add("Telefono", typeof(string));

            dtProductos.Columns.Add("Numero_factura", typeof(int));
            dtProductos.Columns.Add("Codigo_producto", typeof(string));
            dtProductos.Columns.Add("Cantidad", typeof(float));
            dtProductos.Columns.Add("Descripcion", typeof(string));
            dtProductos.Columns.Add("Precio_unitario", typeof(float));
            dtProductos.Columns.Add("Cantidad_cred", typeof(float));
            dtProductos.Columns.Add("Fecha_factura", typeof(System.DateTime));
            dtProductos.Columns.Add("Unidad", typeof(string));
            dtProductos.Columns.Add("Cod_barra", typeof(int));
            dtProductos.Columns.Add("Factura_compra", typeof(int));
            dtProductos.Columns.Add("Fecha_compra", typeof(System.DateTime));
            dtProductos.Columns.Add("Cod_suplidor", typeof(int));
            dtProductos.Columns.Add("Precio_compra", typeof(float));
            dtProductos.Columns.Add("Fecha_entrada", typeof(System.DateTime));
            dtProductos.Columns.Add("Hora_entrada", typeof(System.DateTime));
            dtProductos.Columns.Add("Fecha_vencimiento", typeof(string));
            dtProductos.Columns.Add("Numero_serie", typeof(string));
            dtProductos.Columns.Add("ITBIS", typeof(float));
            dtProductos.Columns.Add("Descuento", typeof(float));
            dtProductos.Columns.Add("Marca", typeof(string));
            dtProductos.Columns.Add("id_almacen", typeof(int));


            BuscarNumeroFactura();

            this.ActiveControl = tbCodigoProducto;
            dataGridView1.Columns[2].HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridView1.Columns[3].HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridView1.Columns[4].HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridView1.Columns[5].HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridView1.Columns[6].HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            this.llenarClientes();
            this.mostrarEmpleados();
            mostrarSucursales();

            System.Drawing.Printing.PrinterSettings p = new System.Drawing.Printing.PrinterSettings();
            string[] impresoras;
            impresoras = new string[System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count];
            System.Drawing.Printing.PrinterSettings.InstalledPrinters.CopyTo(impresoras, 0);
            this.cbImpresora.DataSource = impresoras;
            this.cbImpresora.Text = p.PrinterName;
        }

        /// <summary>
        /// Verifica si el archivo remoto es mas reciente que el archivo local
        /// </summary>
        public async System.Threading.Tasks.Task<bool> HayActualizaciones(string urlArchivoRemoto, string carpetaLocal, string nombreArchivo)
        {
            try
            {

                using (var client = new System.Net.Http.HttpClient())
                {


                    System.Net.Http.HttpRequestMessage request = new System.Net.Http.HttpRequestMessage(System.Net.Http.HttpMethod.Head, urlArchivoRemoto);

                    System.Net.Http.HttpResponseMessage response = await client.SendAsync(request);



                    if (response.IsSuccessStatusCode)
                    {



                        if (response.Content.Headers.LastModified.HasValue)
                        {
                            System.DateTime modificacionBlob = System.TimeZoneInfo.ConvertTimeFromUtc(response.Content.Headers.LastModified.Value.UtcDateTime, System.TimeZoneInfo.Local);

                            string rutaArchivo;
                            if (carpetaLocal == "")
                            {
                                rutaArchivo = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, nombreArchivo);
                            }
                            else
                            {
                                rutaArchivo = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, carpetaLocal, nombreArchivo);
                            }

                            // Verificar si existe el archivo local
                            if (System.IO.File.Exists(rutaArchivo))
                            {
                                System.DateTime modificacionLocal = System.IO.File.GetLastWriteTimeUtc(rutaArchivo);

                                modificacionLocal = System.TimeZoneInfo.ConvertTimeFromUtc(modificacionLocal, System.TimeZoneInfo.Local);



                                // Comparar las fechas de modificación
                                if (modificacionBlob > modificacionLocal)
                                {
                                    return true;
                                }
                                else
                                {
                                    return false;
                                }


                            }
                            else
                            {
                                // El archivo local no existe, por lo que se debe actualizar
                                return true;
                            }

                        }
                    }
                    return false;
                }

            }
            catch (System.Exception ex)
            {

                System.Windows.Forms.MessageBox.Show("Error: " + ex.Message);
                return false;
            }

        }

        private void dataGridView1_RowsAdded(object sender, System.Windows.Forms.DataGridViewRowsAddedEventArgs e)
        {

        }

        /// <summary>
        /// Metodo que permite verificar que la carpeta de los recursos existe
        /// </summary>
        /// <param name="rutaCarpeta">Carpeta relativa a la ruta de inicio</param>
        private void verificarCarpetas(string rutaCarpeta)
        {
            string ruta = System.IO.Path.Combine(System.Windows.Forms.Application.StartupPath, rutaCarpeta);

            // Verificar si la carpeta no existe y, en ese caso, crearla
            if (!System.IO.Directory.Exists(ruta))
            {
                System.IO.Directory.CreateDirectory(ruta);
            }
        }

        /// <summary>
        /// Metodo que sirve para autorizar la devolucion de articulos de una factura.
        /// </summary>
        private bool Autorizar(string psw)
        {
            bool auto;
            try
            {
                System.Data.SqlClient.SqlConnection con = new System.Data.SqlClient.SqlConnection(global::Factura.Properties.Settings.Default.nordarioCn);
                System.Data.SqlClient.SqlCommand cmd = new System.Data.SqlClient.SqlCommand("SELECT Clave FROM [nordario].[dbo].[Usuarios] Where Nombre_usuario='admincaja'", con);
                con.Open();
                System.Data.SqlClient.SqlDataReader rdr = cmd.ExecuteReader();
                if (rdr.Read())
                {
                    auto = rdr["Clave"].ToString().Trim() == psw.ToString().Trim();
                }
                else
                {
                    auto = false;
                }
                con.Close();
            }
            catch
            {
                auto = false;
            }
            return auto;
        }

        /// <summary>
        /// evento que valida que se le de enter en el cuadro del numero de la factura
        /// </summary>
        private void tbFactura_KeyPress(object sender, System.Windows.Forms.KeyPressEventArgs e)
        {
            if (e.KeyChar == (char)System.Windows.Forms.Keys.Enter)
            {
                if (!int.TryParse(tbFactura.Text, out int f))
                {
                    this.BuscarNumeroFactura();
                    return;
                }
                else
                {
                    if (tbFactura.Text.Substring(0, 1) == "9")
                    {
                        BuscarFacturaLocal(tbFactura.Text);
                        tbAutorizar.Visible = true;
                        lbAutorizar.Visible = true;
                        btImprimir.Enabled = false;
                        btGuardar.Enabled = false;
                        button3.Enabled = false;
                        return;
                    }
                    else
                    {
                        this.pictureBox2_Click(sender, e);
                    }

                }
            }
        }

        private void tbFactura_Leave(object sender, System.EventArgs e)
        {
        }

        /// <summary>
        /// metodo que permite agregar productos a la factura
        /// </summary>
        private void btAgregar_Click(object sender, System.EventArgs e)
        {
            this.AgregarArticulo();
        }

        /// <summary>
        /// Agregar o sumar artículo al DataGridView respetando el código existente y dejando 1 fila por SKU.
        /// El precio que llega es con ITBIS si ckITBIS está marcado.
        /// </summary>
        private void AgregarArticulo()
        {
            // Helper R2 como delegate local
            System.Func<decimal, decimal> R2 = (by) => System.Math.Round(by, 2, System.MidpointRounding.AwayFromZero);
            if ((tbCodigoProducto.Text != "") & (tbDescripcion.Text != ""))
            {
                if (numeroSucursal == "0") { cbAlmacen.Enabled = false; }
                int i = 0;
                foreach (System.Windows.Forms.DataGridViewRow row in dataGridView1.Rows)
                {
                    if (row.Cells[0].Value.ToString() == tbCodigoProducto.Text)
                    {
                        tbPrecio.Text = ((System.Convert.ToDecimal(dataGridView1.Rows[i].Cells["Precio"].Value.ToString()) + System.Convert.ToDecimal(dataGridView1.Rows[i].Cells["ITBIS"].Value.ToString()) - System.Convert.ToDecimal(dataGridView1.Rows[i].Cells["Descuento"].Value.ToString())) / (decimal.One - (System.Convert.ToDecimal(dataGridView1.Rows[i].Cells["Descuento"].Value.ToString()) / System.Convert.ToDecimal(dataGridView1.Rows[i].Cells["Precio"].Value.ToString())))).ToString();
                        tbCantidad.Text = (System.Convert.ToDecimal(dataGridView1.Rows[i].Cells["Cantidad"].Value.ToString()) + System.Convert.ToDecimal(tbCantidad.Text)).ToString();
                        dataGridView1.Rows.Remove(dataGridView1.Rows[i]);
                    }
                    i++;
                }
                // Precio unitario viene CON ITBIS si ckITBIS está marcado.
                decimal precioProducto = R2(System.Convert.ToDecimal(tbPrecio.Text));
                decimal cantidadProducto = System.Convert.ToDecimal(tbCantidad.Text);
                if (cantidadProducto <= decimal.Zero)
                {
                    cantidadProducto = decimal.One;
                }
                // Descuento: modo manual (0-100) o por oferta (importe en RD$)
                if (ckOferta.Checked)
                {
                    tbDescuentoProducto.Text = ((decimal.One - (System.Convert.ToDecimal(lbOferta.Text) / precioProducto)) * new decimal(100)).ToString();
                    tbDescuentoGlobal.Enabled = false;
                    tbDescuentoManual.Enabled = false;
                }
                decimal desc = default(decimal);
                if (!decimal.TryParse(tbDescuentoProducto.Text, out desc))
                    desc = default(decimal);
                if (desc < decimal.Zero) desc = default(decimal);
                if (desc > new decimal(100)) desc = new decimal(100);
                desc = desc / new decimal(100);
                // ITBIS por producto
                bool extraerITBIS = this.ckITBIS.Checked;
                decimal precioBaseTmp = extraerITBIS
                    ? R2(precioProducto / new decimal(118, 0, 0, false, 2))
                    : R2(precioProducto);
                decimal itbisDescUnit = R2(precioBaseTmp * desc);
                // Bruto de la línea con descuento, a 2 decimales
                decimal unitConIva = extraerITBIS ? precioProducto : precioBaseTmp;
                decimal brutoLinea = R2(cantidadProducto * unitConIva * (decimal.One - desc));
                // Desglose inicial
                decimal precioUnit = brutoLinea / cantidadProducto;
                decimal itbisUnitFinal = extraerITBIS ? R2(precioUnit - (precioBaseTmp - itbisDescUnit)) : decimal.Zero;
                if (itbisUnitFinal < decimal.Zero) itbisUnitFinal = default(decimal);
                decimal montoLinea = R2((precioBaseTmp - itbisDescUnit + itbisUnitFinal) * cantidadProducto);
                decimal deltaLinea = R2(montoLinea - brutoLinea);
                // Ajuste local para que Monto = Bruto(2dp) exactamente
                if (deltaLinea != decimal.Zero)
                {
                    decimal bestItbis = itbisDescUnit;
                    decimal bestItbisU = itbisUnitFinal;
                    decimal bestMonto = montoLinea;
                    decimal bestDelta = deltaLinea;
                    for (int tryOffset = -3; tryOffset <= 3; tryOffset++)
                    {
                        if (tryOffset == 0) continue;
                        decimal candItbis = R2(itbisDescUnit + tryOffset * new decimal(1, 0, 0, false, 2));
                        if (candItbis < decimal.Zero) continue;
                        if (candItbis > precioBaseTmp) continue;
                        decimal candItbisU = extraerITBIS
                            ? R2(brutoLinea / cantidadProducto - (precioBaseTmp - candItbis))
                            : decimal.Zero;
                        if (candItbisU < decimal.Zero) candItbisU = default(decimal);
                        decimal candMonto = R2((precioBaseTmp - candItbis + candItbisU) * cantidadProducto);
                        decimal candDelta = R2(candMonto - brutoLinea);
                        if (System.Math.Abs(candDelta) < System.Math.Abs(bestDelta))
                        {
                            bestItbis = candItbis;
                            bestItbisU = candItbisU;
                            bestMonto = candMonto;
                            bestDelta = candDelta;
                            if (bestDelta == decimal.Zero) break;
                        }
                    }
                    itbisDescUnit = bestItbis;
                    itbisUnitFinal = bestItbisU;
                    montoLinea = bestMonto;
                }
                string vendUsado = "0";
                if (cbEmpleados.Visible && cbEmpleados.SelectedValue != null)
                    vendUsado = cbEmpleados.SelectedValue.ToString();
                // Insertar nueva línea con la cantidad del campo tbCantidad y los importes reales
                dataGridView1.Rows.Add(new object[] {
                    tbCodigoProducto.Text,
                    tbDescripcion.Text,
                    cantidadProducto.ToString("N"),
                    precioBaseTmp.ToString("N"),
                    itbisUnitFinal.ToString("N"),
                    itbisDescUnit.ToString("N"),
                    montoLinea.ToString("N"),
                    vendUsado});
                LimpiarProducto();
                CalcularFactura();
                if (System.Convert.ToDecimal(lbExistencia.Text.Replace("Existencia: ", "")) < cantidadProducto & Conectado)
                {
                    if (lbTipo.Text.Trim() == "Bien")
                    {
                        SonidoError();
                    }

                }
                btGuardar.Enabled = true;
                btImprimir.Enabled = true;
            }
            else
            {
                SonidoError();
                System.Windows.Forms.MessageBox.Show("No se ha seleccionado ningún producto, o no se ha efectuado la busqueda!!", "Mensaje", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation);
                this.ActiveControl = tbCodigoProducto;
                tbCodigoProducto.SelectAll();
            }
        }

        /// <summary>
        /// Aplica el descuento global a todos los productos existentes en el DataGridView
        /// </summary>
        private void aplicarDescuentoGlobal()
        {
            System.Func<decimal, decimal> R2 = (db) => System.Math.Round(db, 2, System.MidpointRounding.AwayFromZero);
            System.Func<object, decimal> ToDec = (o) =>
            {
                if (o == null || o == System.DBNull.Value) return decimal.Zero;
                try { return System.Convert.ToDecimal(o); }
                catch
                {
                    string s = o.ToString();
                    decimal v;
                    if (decimal.TryParse(s, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.CurrentCulture, out v)) return v;
                    if (decimal.TryParse(s, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture, out v)) return v;
                    return decimal.Zero;
                }
            };
            decimal descuento = default(decimal);
            if (!decimal.TryParse(tbDescuentoGlobal.Text, out descuento))
                descuento = default(decimal);
            if (descuento < decimal.Zero) descuento = default(decimal);
            if (descuento > new decimal(100)) descuento = new decimal(100);
            descuento = descuento / new decimal(100);
            foreach (System.Windows.Forms.DataGridViewRow row in dataGridView1.Rows)
            {
                if (row.IsNewRow) continue;
                decimal cant = R2(ToDec(row.Cells[2].Value));
                if (cant <= decimal.Zero) cant = decimal.One;
                decimal precioUnit = R2(ToDec(row.Cells[3].Value));
                bool extraerITBIS = R2(ToDec(row.Cells[4].Value)) != decimal.Zero;
                decimal unitConIva; // precio unitario efectivo en el DGV (con o sin ITBIS embebido)
                object tag = row.Cells[3].Tag;
                if (tag is decimal tb)
                {
                    unitConIva = R2(tb);
                }
                else
                {
                    unitConIva = extraerITBIS
                        ? R2(precioUnit * new decimal(118, 0, 0, false, 2))
                        : precioUnit;
                    row.Cells[3].Tag = unitConIva;
                }

                // Bruto de la línea con descuento, a 2 decimales
                decimal brutoLinea = R2(cant * unitConIva * (decimal.One - descuento));
                decimal itbisDescUnit = R2(precioUnit * descuento);
                // Desglose (precio unitario, ITBIS unitario, descuento unitario, monto)
                // con Monto = Bruto(2dp) exactamente
                decimal precioUnitFinal = brutoLinea / cant;
                decimal itbisUnitFinal = extraerITBIS ? R2(precioUnitFinal - (precioUnit - itbisDescUnit)) : decimal.Zero;
                if (itbisUnitFinal < decimal.Zero) itbisUnitFinal = default(decimal);
                decimal montoFinal = R2((precioUnit - itbisDescUnit + itbisUnitFinal) * cant);
                decimal deltaFinal = R2(montoFinal - brutoLinea);
                // Ajuste local sobre itbisDescUnit
                if (deltaFinal != decimal.Zero)
                {
                    decimal bestItbis = itbisDescUnit;
                    decimal bestItbisU = itbisUnitFinal;
                    decimal bestMonto = montoFinal;
                    decimal bestDelta = deltaFinal;
                    for (int tryOffset = -3; tryOffset <= 3; tryOffset++)
                    {
                        if (tryOffset == 0) continue;
                        decimal candItbis = R2(itbisDescUnit + tryOffset * new decimal(1, 0, 0, false, 2));
                        if (candItbis < decimal.Zero) continue;
                        if (candItbis > precioUnit) continue;
                        decimal candItbisU = extraerITBIS
                            ? R2(brutoLinea / cant - (precioUnit - candItbis))
                            : decimal.Zero;
                        if (candItbisU < decimal.Zero) candItbisU = default(decimal);
                        decimal candMonto = R2((precioUnit - candItbis + candItbisU) * cant);
                        decimal candDelta = R2(candMonto - brutoLinea);
                        if (System.Math.Abs(candDelta) < System.Math.Abs(bestDelta))
                        {
                            bestItbis = candItbis;
                            bestItbisU = candItbisU;
                            bestMonto = candMonto;
                            bestDelta = candDelta;
                            if (bestDelta == decimal.Zero) break;
                        }
                    }
                    itbisDescUnit = bestItbis;
                    itbisUnitFinal = bestItbisU;
                    montoFinal = bestMonto;
                }
                row.Cells[4].Value = itbisUnitFinal.ToString("N");
                row.Cells[5].Value = itbisDescUnit.ToString("N");
                row.Cells[6].Value = montoFinal.ToString("N");
            }
            CalcularFactura();
        }

        /// <summary>
        /// Metodo que limpia la informacion del producto
        /// </summary>
        private void LimpiarProducto()
        {
            tbCodigoProducto.Text = "";
            tbDescripcion.Text = "";
            tbCantidad.Text = "0";
            tbPrecio.Text = "0.00";
            tbDescuentoProducto.Text = "0";
            ckOferta.Checked = false;
            tbPrecio.Enabled = true;
            tbDescuentoProducto.Enabled = true;

            this.lbOferta.Text = "Oferta";

            if (!this.Salir)
            {
                this.ActiveControl = tbCodigoProducto;
            }
        }

        /// <summary>
        ///  Metodo que limpia la informacion de la factura
        /// </summary>
        private void LimpiarFactura()
        {
            this.LimpiarProducto();
            lbCantidadProductos.Text = "";
            tbClienteCodigo.Text = "CLIENTE";
            tbClienteNombre.Text = "Cliente Generico";
            tbFecha.Text = System.DateTime.Now.ToString();
            cbTipoFactura.SelectedIndex = 0;
            tbParteEfectivo.Text = "0.00";
            lbParteEfectivo.Visible = false;
            tbParteEfectivo.Visible = false;
            tbCuenta.Text = "";
            cbTransferencia.Visible = false;
            cbTipoNCF.SelectedIndex = 0;
            tbRNC.Text = "";
            lbRNC.Visible = false;
            tbRNC.Visible = false;
            dataGridView1.Rows.Clear();
            tbSubTotal.Text = "0.00";
            tbItbis.Text = "0.00";
            tbDescuento.Text = "0.00";
            tbTotalNeto.Text = "0.00";
            this.NuevaFactura = true;
            tbPago.Text = "";
            lbExistencia.Text = "";
            this.tbDescuentoGlobal.Text = "0";
            this.tbDescuentoManual.Text = "Manual";
            this.tbDescuentoGlobal.Enabled = true;
            this.tbDescuentoManual.Enabled = true;
            this.btGuardar.Enabled = false;
            this.btImprimir.Enabled = false;
            this.button3.Enabled = false;
            this.btNC.Text = "Usar NC";
            this.lbCR.Visible = false;
            this.tbAutorizar.Text = "";
            this.lbAutorizar.Visible = false;
            this.tbAutorizar.Visible = false;
            if (this.lbPantalla.Text != "Cambio")
            {
                this.btPagar.Text = "Pantalla";
                this.lbPantalla.Text = "Pantalla";
            }
            if (numeroSucursal == "0") { cbAlmacen.Enabled = true; }
        }

        /// <summary>
        /// Metodo que valida que al pulsar enter el cliente busque el producto
        /// </summary>
        private void tbCodigoProducto_KeyPress(object sender, System.Windows.Forms.KeyPressEventArgs e)
        {
            if (e.KeyChar == (char)System.Windows.Forms.Keys.Enter)
            {
                tbCantidad.SelectAll();
                this.ActiveControl = tbCantidad;
                this.CodigoChange(sender, e, true);
            }
        }

        /// <summary>
        /// Metodo que valida que la cantidad digitada sea un numero
        /// </summary>
        private void tbCantidad_KeyPress(object sender, System.Windows.Forms.KeyPressEventArgs e)
        {
            if (e.KeyChar == (char)System.Windows.Forms.Keys.Enter)
            {
                if (this.esNumero(tbCantidad.Text))
                {
                    if (System.Convert.ToDouble(tbCantidad.Text) > 0)
                    {
                        this.btAgregar_Click(sender, e);
                    }
                    else
                    {
                        SonidoError();
                        System.Windows.Forms.MessageBox.Show("La cantidad debe ser mayor que 0!");
                        tbCantidad.SelectAll();
                        this.ActiveControl = tbCantidad;
                    }
                }
                else
                {
                    SonidoError();
                    System.Windows.Forms.MessageBox.Show("La cantidad no es un número válido!");
                    tbCantidad.SelectAll();
                    this.ActiveControl = tbCantidad;
                }
            }
        }

        /// <summary>
        /// Metodo que calcula el neto de la factura
        /// </summary>
        private void CalcularFactura()
        {
            decimal cantidad = default(decimal),
                subtotal = default(decimal),
                descuento = default(decimal),
                itbis = default(decimal),
                montofactura = default(decimal),
                descuentoPR = default(decimal);
            decimal parteEfectivo = System.Convert.ToDecimal(tbParteEfectivo.Text);

            foreach (System.Windows.Forms.DataGridViewRow row in dataGridView1.Rows)
            {
                cantidad = cantidad + System.Convert.ToDecimal(row.Cells[2].Value);
                subtotal = subtotal + (System.Convert.ToDecimal(row.Cells[2].Value) * System.Convert.ToDecimal(row.Cells[3].Value));
                itbis = itbis + (System.Convert.ToDecimal(row.Cells[2].Value) * System.Convert.ToDecimal(row.Cells[4].Value));
                descuento = descuento + (System.Convert.ToDecimal(row.Cells[2].Value) * System.Convert.ToDecimal(row.Cells[5].Value));
                montofactura = montofactura + System.Convert.ToDecimal(row.Cells[6].Value);
            }

            lbCantidadProductos.Text = "Productos facturados: " + cantidad.ToString("N");
            tbSubTotal.Text = subtotal.ToString("N");
            tbDescuento.Text = descuento.ToString("N");
            tbItbis.Text = itbis.ToString("N");
            tbTotalNeto.Text = (montofactura - parteEfectivo).ToString("N");
            if (btNC.Text != "Usar NC") { descuentoPR = System.Convert.ToDecimal(btNC.Text); }
            lbPantalla.Text = "Total";
            btPagar.Text = (montofactura - parteEfectivo - descuentoPR).ToString("N");
            tbPago.Text = "";
        }


        /// <summary>
        /// Metodo que Permite que el boton buscar funcione cuando se clickea
        /// </summary>
        private void button1_Click(object sender, System.EventArgs e)
        {
            this.BuscarNumeroFactura();
            pbBloqueo.Visible = false;

        }


    }
}
