/*
 * Runs the invoice form of a sales screen: it checks and saves invoices, looks up products as
 * codes are typed, and switches between online and offline work. Saving goes from btGuardar_Click
 * to guardarFactura and then GuardarFacturaLocal, which writes the header and each grid row as
 * ♠-separated lines to local text files. llenarDataTable later reads those files back into
 * dtFacturas and dtProductos. The shared Conectado flag decides whether products come from the SQL
 * Server database or from BuscarProductoLocal, and whether Sincronizar runs after a save. The
 * invoice-type and NCF-type combos change which payment fields are shown and block a layaway with
 * fiscal value.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Data.SqlClient;
using System.Drawing;
using System.IO;
using System.IO.Compression;
using System.Linq;
using System.Net;
using System.Net.Http;
using System.Net.Mail;
using System.Net.Mime;
using System.Threading.Tasks;
using System.Windows.Forms;
using System.Net.Http.Headers;
using System.Text;



namespace Factura
{
    public partial class Factura : Form
    {
        /// <summary>
        /// Checks run in a fixed order: branch, user, a layaway abono above zero, a destination
        /// account for a layaway paid by transfer, and finally that any credit-note amount does not
        /// exceed the net total. Each failed check shows a message, focuses the field to correct,
        /// and returns before anything is saved. When every check passes, the invoice is saved and
        /// the form moves to the next invoice number.
        /// </summary>
        private async void btGuardar_Click(object sender, EventArgs e)
        {
            // Evita doble clic y deshabilita el botón.
            btGuardar.Enabled = false;

            // Validación: la sucursal es obligatoria.
            if (cbAlmacen.Text == "")
            {
                SonidoError();
                MessageBox.Show("Usted debe elegir la sucursal en la que está trabajando antes de guardar la factura!");
                this.ActiveControl = cbAlmacen;
                return;
            }

            // Validación: el usuario no puede estar en blanco.
            if (tbUsuario.Text.Trim() != "")
            {
                // Validación: si es Apartado y abono inicial acordado vacío o cero, no permitir guardar.
                if (cbTipoFactura.Text == "Apartado" && tbParteEfectivo.Text == "0.00")
                {
                    SonidoError();
                    MessageBox.Show("El monto introducido en abono debe ser mayor que 0!");
                    this.ActiveControl = tbParteEfectivo;
                    return;
                }

                // Validación para APARTADO por transferencia: exigir cuenta destino.
                if (cbTipoFactura.Text == "Apartado" && cbTipoPago.Text == "Transferencia" && string.IsNullOrWhiteSpace(tbCuenta.Text))
                {
                    // This is the only check that does not play the error sound. It also opens the
                    // transfer combo so the account can be picked at once.
                    MessageBox.Show("Debe seleccionar la cuenta a la que se realizó la transferencia (abono inicial).");
                    // Mostrar el combo si estaba oculto
                    cbTransferencia.Visible = true;
                    cbTransferencia.DroppedDown = true;
                    this.ActiveControl = cbTransferencia;
                    return;
                }


                // Validación: verificar que NC (si existe) no supere el neto.
                if (esNumero(btNC.Text))
                {
                    // btNC holds a credit-note amount only when its text is numeric. If that
                    // credit is larger than the invoice's net total, saving is refused so the user
                    // can keep adding items until the credit is used up.
                    if (Convert.ToDouble(btNC.Text) > Convert.ToDouble(tbTotalNeto.Text))
                    {
                        MessageBox.Show("No se ha completado el monto del crédito, siga facturando!");
                        this.ActiveControl = tbCodigoProducto;
                        return;
                    }
                }

                // Prepara para guardar y generar uno UNICO consecutivo al final.
                Imprime = false;

                // The NC and total checks above compare the values as doubles. Imprime is cleared
                // just before this call, so guardarFactura skips its print branches for this save.
                guardarFactura();
                

                // Se asigna el SIGUIENTE número y se limpia la factura.
                BuscarNumeroFactura();
            }
            else
            {
                SonidoError();
                MessageBox.Show(
                    "Debe especificar el nombre de usuario!",
                    "Mensaje",
                    MessageBoxButtons.OK,
                    MessageBoxIcon.Warning
                );
                tbUsuario.Focus();
                return;
            }
        }

        /// <summary>
        /// In this combo, index 1 is the NCF type with fiscal value, which needs the customer's
        /// RNC, so the RNC label and box are shown. Any other index hides them.
        /// </summary>
        private void cbTipoNCF_SelectedIndexChanged(object sender, EventArgs e)
        {
            lbTNCF.Text = cbTipoNCF.Text.ToUpper();
            if (cbTipoNCF.SelectedIndex == 1)
            {
                if (cbTipoFactura.Text == "Apartado")
                {
                    SonidoError();
                    MessageBox.Show("Los apartados no se pueden facturar con valor fiscal!");
                    // Setting SelectedIndex back to 0 raises this handler again. That second pass
                    // takes the else branch, which hides the RNC fields and moves focus to the
                    // product code.
                    cbTipoNCF.SelectedIndex = 0;
                    return;
                }

                lbRNC.Visible = true;
                tbRNC.Visible = true;
                this.ActiveControl = tbRNC;
            }
            else
            {
                lbRNC.Visible = false;
                tbRNC.Visible = false;
                this.ActiveControl = tbCodigoProducto;
            }
        }

        /// <summary>
        /// Every payment-related control is hidden first, and each invoice type then shows only the
        /// controls it needs. Tarjeta shows the cash-part box. Apartado shows the initial abono and
        /// the payment type. Transferencia shows the account combo and the cash part. Any other
        /// type hides them all.
        /// </summary>
        private void cbTipoFactura_SelectedIndexChanged(object sender, EventArgs e)
        {
            lbMostrarTipoFactura.Text = cbTipoFactura.Text;
            lbParteEfectivo.Visible = false;
            lbTipoPago.Visible = false;
            cbTipoPago.Visible = false;
            cbTransferencia.Visible = false;
            tbParteEfectivo.Visible = false;

            if (cbTipoFactura.Text == "Tarjeta")
            {
                lbParteEfectivo.Visible = true;
                tbParteEfectivo.Visible = true;
                tbParteEfectivo.Text = "0.00";
                tbClienteNombre.SelectAll();
                this.ActiveControl = tbClienteCodigo;
            }
            else if (cbTipoFactura.Text == "Apartado")
            {
                // A layaway cannot carry fiscal value, so choosing Apartado forces the NCF type
                // back to index 0. This mirrors the check in cbTipoNCF_SelectedIndexChanged.
                if (cbTipoNCF.SelectedIndex == 1)
                {
                    SonidoError();
                    MessageBox.Show("Los apartados no pueden ser con valor fiscal!");
                    cbTipoNCF.SelectedIndex = 0;
                }

                lbParteEfectivo.Text = "Abono inicial:";
                lbParteEfectivo.Visible = true;
                tbParteEfectivo.Visible = true;
                lbTipoPago.Text = "Tipo de pago:";
                lbTipoPago.Visible = true;
                cbTipoPago.Visible = true;
                cbTipoPago.SelectedIndex = 0; //Efectivo
                tbParteEfectivo.Text = "0.00";
                this.ActiveControl = tbClienteCodigo;
                tbClienteCodigo.SelectAll();
            }
            else if (cbTipoFactura.Text == "Transferencia")
            {
                lbParteEfectivo.Text = "Parte Efectivo:";
                lbTipoPago.Text = "No. Cuenta:";
                // The account text is cleared so an account picked for an earlier invoice cannot
                // carry over. It has to be chosen again in cbTransferencia.
                tbCuenta.Text = "";
                cbTransferencia.Visible = true;
                this.ActiveControl = cbTransferencia;
                lbTipoPago.Visible = true;
                lbParteEfectivo.Visible = true;
                tbParteEfectivo.Text = "0.00";
                tbParteEfectivo.Visible = true;
                cbTipoPago.SelectedIndex = 0;
                tbClienteCodigo.SelectAll();
            }
            else
            {
                lbParteEfectivo.Text = "Parte Efectivo:";
                lbTipoPago.Text = "Tipo de pago:";
                lbParteEfectivo.Visible = false;
                tbParteEfectivo.Visible = false;
                lbTipoPago.Visible = false;
                cbTipoPago.Visible = false;
                cbTipoPago.SelectedIndex = 0;
                this.ActiveControl = tbCodigoProducto;
                tbClienteCodigo.SelectAll();
            }
        }
        /// <summary>
        /// Puts the next invoice number in tbFactura and then clears the rest of the form. The
        /// number is set before the clear.
        /// </summary>
        private void BuscarNumeroFactura()
        {
            tbFactura.Text = siguienteNumeroFactura().ToString();
            LimpiarFactura();
        }

        /// <summary>
        /// Nothing happens unless the net total is above zero. The email notices are sent first,
        /// then the local files are written, and only after that does the optional sync and print
        /// run.
        /// </summary>
        private async Task guardarFactura()
        {
            if (Convert.ToDouble(tbTotalNeto.Text) > 0)
            {

                // --- notificación por transferencia --------------------------
                if (cbTipoFactura.Text == "Transferencia")
                {
                    string asunto = "Notificacion pago con Transferencia!";
                    string msg =
                        $"El usuario: {tbUsuario.Text} registró una factura con transferencia a la cuenta: {cbTransferencia.Text} por un monto de: {tbTotalNeto.Text} en la sucursal: {cbAlmacen.Text} en fecha: {tbFecha.Text}";

                    var mailApiT = new EnviarMsg();
                    mailApiT.Enviar("propietario@tienda.example, cuentas@tienda.example", 
                        asunto, 
                        msg, 
                        "", "", true);
                }

                // --- notificación por APARTADO con abono por transferencia ---
                if (cbTipoFactura.Text == "Apartado" && cbTipoPago.Text == "Transferencia")
                {
                    string asunto = "Notificacion abono de Apartado por Transferencia!";
                    string msg =
                        $"El usuario: {tbUsuario.Text} registró un APARTADO con transferencia a la cuenta: {cbTransferencia.Text} " +
                        $"por un abono de: {tbParteEfectivo.Text} en la sucursal: {cbAlmacen.Text} en fecha: {tbFecha.Text}";

                    var mailApiA = new EnviarMsg();
                    mailApiA.Enviar("propietario@tienda.example, cuentas@tienda.example", 
                        asunto, 
                        msg, 
                        "", "", true);
                }
                // --------------------------------------------------------------------

                // --- notificación por Factura a Crédito ---
                if (cbTipoFactura.Text == "Credito")
                {
                    string asunto = "Notificacion de Factura a Crédito!";
                    string msg =
                        $"El usuario: {tbUsuario.Text} registró una factura a crédito " +
                        $"a nombre de: {tbClienteNombre.Text}, por un monto de: {tbTotalNeto.Text} " +
                        $"en la sucursal: {cbAlmacen.Text} en fecha: {tbFecha.Text}";

                    var mailApiA = new EnviarMsg();
                    mailApiA.Enviar("propietario@tienda.example, cuentas@tienda.example", 
                        asunto,
                        msg, 
                        "", "", true);
                }

                // When the form is editing an existing invoice (NuevaFactura false), BorrarFactura
                // is called before the new copy is written. A new invoice instead takes the
                // current date and time, which GuardarFacturaLocal then stores.
                if (!NuevaFactura)
                {
                    BorrarFactura();
                }
                else
                {
                    tbFecha.Text = DateTime.Now.ToString();
                }

                HayFacturasLocales();
                GuardarFacturaLocal();

                // When online, the invoice is synced before printing. tbPago is saved before the
                // awaited Sincronizar and restored afterwards, so Imprimir sees the amount paid;
                // it is then cleared for the next invoice.
                if (Conectado)
                {
                    var pg = tbPago.Text;
                    await Sincronizar();
                    tbPago.Text = pg;
                    if (Imprime) { Imprimir(false); }
                    tbPago.Text = "";
                }
                else if (cbTipoNCF.SelectedIndex == 1) 
                    MessageBox.Show("Para imprimir la factura con Valor Fiscal debe conectarse al servidor, sincronizar facturas y luego presionar imprimir la ultima factura guardada!");
                else if (Imprime) { Imprimir(true); }
            }
        }
        /// <summary>
        /// Writes one header line to the local "Factura" file, then one "ProductosFacturados" line
        /// for each grid row. The two parts sit in separate try blocks, so a failure in the header
        /// still lets the product lines be written, and the other way round.
        /// </summary>
        private void GuardarFacturaLocal()
        {
            //Guardar la factura localmente

            try
            {
                string[] sLDatos = new string[15];
                sLDatos[0] = tbFactura.Text;
                sLDatos[1] = cbTipoFactura.Text;
                // The date and the amounts are run through Convert so they are stored in the
                // current culture's normal form. For example, a subtotal typed as "12.50" is
                // stored as "12.5". llenarDataTable later reads these fields back in the same
                // order.
                sLDatos[2] = Convert.ToDateTime(tbFecha.Text).ToString();
                sLDatos[3] = tbClienteNombre.Text;
                sLDatos[4] = Convert.ToDouble(tbSubTotal.Text).ToString();
                sLDatos[5] = Convert.ToDouble(tbDescuento.Text).ToString();
                sLDatos[6] = Convert.ToDouble(tbItbis.Text).ToString();
                sLDatos[7] = tbClienteCodigo.Text;
                sLDatos[8] = tbNCF.Text;
                // NCF index 0 is stored as "F" and any other index as "C". llenarDataTable loads
                // this into Tipo_NCF.
                sLDatos[9] = cbTipoNCF.SelectedIndex == 0 ? "F" : "C";
                sLDatos[10] = cbAlmacen.SelectedValue.ToString().Trim();
                sLDatos[11] = tbUsuario.Text.Trim();
                sLDatos[12] = tbParteEfectivo.Text;
                sLDatos[13] = tbRNC.Text;
                // Works out the payment mode for field 14. Apartado paid by transfer gives the
                // account in tbCuenta, and Apartado in cash gives "Efectivo". Contado gives
                // "Efectivo". Transferencia gives tbCuenta. Any other type, such as "Credito",
                // stores the type name itself.
                sLDatos[14] = cbTipoFactura.Text == "Apartado" ?
                    (cbTipoPago.Text == "Transferencia" ? tbCuenta.Text : cbTipoPago.Text) :
                    (cbTipoFactura.Text == "Contado" ? "Efectivo" :
                    (cbTipoFactura.Text == "Transferencia" ? tbCuenta.Text : cbTipoFactura.Text));

                AgregarLineaArchivoLocal(sLDatos, "Factura", true);
            }
            catch (Exception ex)
            {
                SonidoError();
                MessageBox.Show("Error al guardar la factura localmente. " + ex.ToString(), "Mensaje", MessageBoxButtons.OK, MessageBoxIcon.Warning);
            }

            try
            {
                // One array is reused for every row, and all 12 slots are overwritten before each
                // write. Slot 8 marks layaway lines with "-1" and every other line with "0". The
                // product date uses the yyyy/MM/dd format.
                string[] sLDatos = new string[12];

                foreach (DataGridViewRow item in this.dataGridView1.Rows)
                {
                    sLDatos[0] = tbFactura.Text;
                    sLDatos[1] = item.Cells["codigo"].Value.ToString(); //Codigo prod.
                    sLDatos[2] = Convert.ToDouble(item.Cells["cantidad"].Value.ToString()).ToString();
                    sLDatos[3] = item.Cells["descripcion"].Value.ToString();
                    sLDatos[4] = Convert.ToDouble(item.Cells["precio"].Value.ToString()).ToString();
                    sLDatos[5] = Convert.ToDateTime(tbFecha.Text).ToString("yyyy/MM/dd");
                    sLDatos[6] = Convert.ToDouble(item.Cells["itbis"].Value.ToString()).ToString();
                    sLDatos[7] = Convert.ToDouble(item.Cells["descuento"].Value.ToString()).ToString();
                    sLDatos[8] = cbTipoFactura.Text == "Apartado" ? "-1" : "0"; //creditado
                    sLDatos[9] = cbAlmacen.SelectedValue.ToString().Trim();
                    sLDatos[10] = tbUsuario.Text.Trim();
                    sLDatos[11] = item.Cells["Vendedor"].Value.ToString();
                    AgregarLineaArchivoLocal(sLDatos, "ProductosFacturados", true);
                }
            }
            catch 
            {
                SonidoError();
                MessageBox.Show("Error al guardar los productos facturados localmente!", "Mensaje", MessageBoxButtons.OK, MessageBoxIcon.Warning);
            }
        }
        /// <summary>
        /// Switches between online and offline. Going online only opens and closes a test
        /// connection to prove the server can be reached; lookups later open their own connections.
        /// Going offline is refused while a credit note is in use. Before any toggle is allowed,
        /// the user must be logged in.
        /// </summary>
        public void btConectado_Click(object sender, EventArgs e)
        {
            // The single & evaluates both sides. Switching is blocked only when a credit note
            // amount is present and the form is currently online.
            if (esNumero(btNC.Text) & Conectado)
            {
                MessageBox.Show("No puede trabajar fuera de linea mientras está usando una Nota de Credito!");
                return;
            }

            pbProcesando.Visible = true;

            if (UsuarioAutentificado)
            {
                if (Conectado)
                {
                    btConectado.BackgroundImage = global::Factura.Properties.Resources.Desconectado;
                    Conectado = false;
                }
                else
                {
                    try
                    {
                        SqlConnection vs = new SqlConnection(Properties.Settings.Default.nordarioCn);

                        vs.Open();

                        btConectado.BackgroundImage = global::Factura.Properties.Resources.Conectado1;
                        Conectado = true;
                        vs.Close();
                    }
                    catch
                    {
                        btConectado.BackgroundImage = global::Factura.Properties.Resources.Desconectado;
                        Conectado = false;
                        SonidoError();
                        MessageBox.Show("No me pude conectar al servidor remoto, verifique la conexión a internet y trate de nuevo!", "ATENCION", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                    }
                }

                // After toggling, focus returns to the quantity box if a quantity is already
                // entered, otherwise to the product code.
                if (Convert.ToDecimal(tbCantidad.Text) > 0)
                {
                    this.ActiveControl = tbCantidad;
                }
                else
                {
                    this.ActiveControl = tbCodigoProducto;
                }
            }
            else
            {
                pbProcesando.Visible = false;
                SonidoError();
                MessageBox.Show("Usted necesita iniciar sesión para poder conectarse al servidor!");

                // An unauthenticated user is sent to a modal Login form while this form is hidden.
                // Its results are copied back, and a request to exit closes the form.
                this.Hide();
                Login L = new Login();
                L.ShowDialog();

                UsuarioAutentificado = L.UsuarioAutentificado;
                nombreUsuario = L.nombreUsuario;
                numeroSucursal = L.nombreSucursal;
                Salir = L.Salir;

                if (Salir) { Close(); return; }

                this.Show();
                // After a successful login the form's startup logic runs again, and this handler
                // is called once more so the connection attempt goes ahead with the new session.
                Factura_Shown(sender, e);

                if (UsuarioAutentificado == true) { btConectado_Click(sender,e); }
            }

            pbProcesando.Visible = false;

        }

        private void tbCodigoProducto_Leave(object sender, EventArgs e)
        {

        }

        /// <summary>
        /// Sends Mensaje as a plain-text UTF-8 email to Destinatario, with a copy in Bcc to the
        /// sending account, using SMTP on port 587 with SSL. A send failure only shows a message
        /// box and is not passed to the caller.
        /// </summary>
        private void MsgWhatsapp(string Destinatario, string Mensaje)
        {
            SmtpClient SMTP = new SmtpClient();
            SMTP.Credentials = new NetworkCredential("notificador", "<SMTP_PASSWORD>");
            SMTP.Host = "smtp.gmail.com";
            SMTP.Port = 587;
            SMTP.EnableSsl = true;

            //Configuramos el mensaje a enviar
            MailMessage MSG = new MailMessage();
            MSG.To.Add(Destinatario);
            MSG.Bcc.Add("notificador@correo.example");
            MSG.From = new MailAddress("notificador@correo.example");
            MSG.Subject = "Notificacion de OBVANEX-Factura";
            MSG.SubjectEncoding = System.Text.Encoding.UTF8;
            MSG.Body = Mensaje;
            MSG.BodyEncoding = System.Text.Encoding.UTF8;
            MSG.Priority = MailPriority.Normal;
            MSG.IsBodyHtml = false;

            //Iniciamos el envio del mensaje
            try
            {
                SMTP.Send(MSG);
                MSG.Dispose();
            }
            catch (Exception ex)
            {
                MessageBox.Show("Error al enviar notificación!! " + ex.ToString());
            }
        }

        

        /// <summary>
        /// Resolves the typed product code and fills the item fields. Input of the form
        /// "quantity+code" also sets the quantity. sLProducto carries, in order: code, stock,
        /// description, price, type, commission, default seller, pays ITBIS and offer. It starts
        /// with an empty code, which means "not found". When Nuevo is false and the product has a
        /// commission, the currently selected employee is kept as the seller.
        /// </summary>
        private void CodigoChange(object sender, EventArgs e, bool Nuevo=true)
        {
            if (tbCodigoProducto.Text != "")
            {
                // Only code "100" locks the price box as read-only. Every other code leaves the
                // price editable.
                if (tbCodigoProducto.Text == "100") { tbPrecio.ReadOnly = true; }
                else { tbPrecio.ReadOnly = false; }

                string[] sLProducto = new string[9];

                sLProducto[0] = "";
                sLProducto[1] = "0";
                sLProducto[2] = "";
                sLProducto[3] = "0";
                sLProducto[4] = "";
                sLProducto[5] = "0";
                sLProducto[6] = "0";
                sLProducto[7] = "0";
                sLProducto[8] = "0";

                string strProducto = tbCodigoProducto.Text;

                // For example, "3+ABC" sets quantity 3 and looks up "ABC", and ".5+ABC" becomes
                // quantity "0.5". A bad quantity falls back to 1 but the lookup still goes ahead.
                // Without a "+", a quantity of "0" is raised to "1".
                if (tbCodigoProducto.Text.Contains("+"))
                {
                    string[] sLCodigoProducto = tbCodigoProducto.Text.Split('+');

                    if (sLCodigoProducto[0] == "")
                    {
                        MessageBox.Show("La cantidad no puede estar en blanco!");
                        tbCodigoProducto.SelectAll();
                        this.ActiveControl = tbCodigoProducto;
                        return;
                    }
                    if (sLCodigoProducto[0].First() == '.') sLCodigoProducto[0] = "0" + sLCodigoProducto[0];

                    if (esNumero(sLCodigoProducto[0]))
                        tbCantidad.Text = sLCodigoProducto[0];
                    else
                    {
                        SonidoError();
                        MessageBox.Show("La cantidad no es correcta!");
                        tbCantidad.Text = "1";
                    }

                    strProducto = sLCodigoProducto[1];
                }
                else if (tbCantidad.Text == "0") tbCantidad.Text = "1";

                lbExistencia.Text = "";

                if (Conectado)
                {
                    try
                    {
                        SqlConnection vs = new SqlConnection(Properties.Settings.Default.nordarioCn);

                        vs.Open();
                        // The code is matched against either the article code or the barcode.
                        // Stock is taken from the selected warehouse, with 0 if there is no stock
                        // row. A product with no offer gets 0 for Oferta.
                        SqlCommand sqlComProducto = new SqlCommand(
                            "SELECT Codigo_articulo, Descripcion, Existencia = ISNULL((SELECT [Existencia] FROM [nordario].[dbo].[Existencia por Almacen] Where codigo_articulo=Maestro.Codigo_articulo and id_almacen=@almacen),0), Precio_venta, Tipo, ISNULL(Comision,0) As Comision, ISNULL(Comision_porDefecto,0) As Comision_porDefecto, paga_ITBIS, (Case When Oferta='no' Then 0 Else Oferta End) as Oferta " +
                            "FROM Maestro " +
                            "WHERE Codigo_articulo = @codigo OR Cod_barra = @codigo", vs);
                        sqlComProducto.Parameters.AddWithValue("@almacen", cbAlmacen.SelectedValue ?? DBNull.Value);
                        sqlComProducto.Parameters.AddWithValue("@codigo", strProducto.Trim());

                        SqlDataReader drProducto = sqlComProducto.ExecuteReader();

                        if (drProducto.Read())
                        {
                            strProducto = drProducto["Codigo_articulo"].ToString();
                            // A barcode match is replaced by the real article code, both in the
                            // text box and in sLProducto[0].
                            tbCodigoProducto.Text = strProducto;

                            sLProducto[0] = strProducto;
                            sLProducto[1] = drProducto["Existencia"].ToString();
                            sLProducto[2] = drProducto["Descripcion"].ToString();
                            sLProducto[3] = drProducto["Precio_venta"].ToString();
                            sLProducto[4] = drProducto["Tipo"].ToString();
                            sLProducto[5] = drProducto["Comision"].ToString();
                            sLProducto[6] = drProducto["Comision_porDefecto"].ToString();
                            sLProducto[7] = drProducto["paga_ITBIS"].ToString();
                            sLProducto[8] = drProducto["Oferta"].ToString();

                            if (!Nuevo & sLProducto[5].ToString() != "0")
                            {
                                sLProducto[6] = cbEmpleados.SelectedValue.ToString();
                            }
                        }

                        vs.Close();

                    }
                    catch
                    {
                        SonidoError();
                        MessageBox.Show("No se pudo realizar la conexion a la base de datos para buscar el producto! ", "Mensaje", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                    }

                }
                else
                {
                    // When offline, the product comes from the local copy through
                    // BuscarProductoLocal. An empty code in slot 0 still means "not found".
                    sLProducto = BuscarProductoLocal(strProducto);
                    if (!Nuevo & sLProducto[5].ToString() != "0")
                    {
                        sLProducto[6] = cbEmpleados.SelectedValue.ToString();
                    }
                }

                if (sLProducto[0] == "")
                {
                    SonidoError();
                    MessageBox.Show("Producto no encontrado!!", "Mensaje", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                    LimpiarProducto();
                    this.ActiveControl = tbCodigoProducto;
                    return;
                }


                strProducto = sLProducto[0];
                lbTipo.Text = sLProducto[4].Trim();
                lbExistencia.ForeColor = Color.Red;

                if (sLProducto[1].Trim() != null) lbExistencia.Text = "Existencia: " + sLProducto[1].Trim();

                tbDescripcion.Text = sLProducto[2].Trim();

                // The price box is only filled from the product's sale price when ckAvance is
                // checked; otherwise the price typed by the user is kept.
                if (ckAvance.Checked) tbPrecio.Text = Convert.ToDouble(sLProducto[3].Trim()).ToString("N");
                

                ckITBIS.Checked = sLProducto[7].Trim() == "True";
                ckOferta.Checked = sLProducto[8].Trim() != "0";

                lbExistencia.ForeColor = Color.Green;


                if (ckOferta.Checked)
                {
                    // Oferta is a percentage. For example, price 200 with offer 15 gives
                    // 200 × (1 − 0.15) = 170.00. An offer of 5 becomes 0.05.
                    lbOferta.Text = (Convert.ToDouble(sLProducto[3].Trim()) * (1 - (Convert.ToDouble(sLProducto[8].Trim()) / 100))).ToString("N");
                    // With an offer, the price and discount boxes are locked, so the discounted
                    // price shown in lbOferta applies.
                    ckOferta.Enabled = true;
                    tbPrecio.Enabled = false;
                    tbDescuentoProducto.Enabled = false;
                }
                else
                {
                    lbOferta.Text = "Oferta";
                    ckOferta.Enabled = false;
                    tbPrecio.Enabled = true;
                    tbDescuentoProducto.Enabled = true;

                    // With no offer, a product discount left at "0" takes the global discount.
                    if (tbDescuentoProducto.Text == "0") tbDescuentoProducto.Text = tbDescuentoGlobal.Text;
                }


                // The stock warning only applies online and to items of type "Bien". Asking for
                // more than the stock plays the error sound and turns the stock label red, but the
                // item can still be added.
                if (Convert.ToDecimal(tbCantidad.Text) > Convert.ToDecimal(sLProducto[1].Trim()) & (sLProducto[4].Trim() == "Bien") & Conectado)
                {
                    SonidoError();
                    lbExistencia.ForeColor = Color.Red;
                }

                cbEmpleados.Text = "Ninguno";
                // A default seller above zero selects that employee. If no employee in the combo
                // has that value, the text stays empty and the value falls back to "0". If there
                // is no default seller but a commission applies, the employee list opens and the
                // method stops, so a seller must be picked first.
                if (Convert.ToInt16(sLProducto[6].Trim()) > 0)
                {
                    cbEmpleados.SelectedValue = sLProducto[6].Trim();
                    if (cbEmpleados.Text == "") cbEmpleados.SelectedValue = "0";
                    cbEmpleados.Visible = true;
                    lbVendedor.Visible = true;
                }
                else
                {
                    if (Convert.ToInt16(sLProducto[5].Trim()) > 0)
                    {
                        cbEmpleados.Visible = true;
                        lbVendedor.Visible = true;
                        this.ActiveControl = cbEmpleados;
                        cbEmpleados.DroppedDown = true;
                        return;
                    }
                    else
                    {
                        cbEmpleados.Visible = false;
                        lbVendedor.Visible = false;
                    }

                }


                // A service priced exactly 100 stops here, with focus on the quantity box, instead
                // of being added automatically.
                if (Convert.ToDecimal(tbPrecio.Text) == 100 & sLProducto[4].Trim() == "Servicio")
                {
                    tbCantidad.SelectAll();
                    this.ActiveControl = tbCantidad;
                    return;
                }

                // A product with a price and a description is added at once when ckAvance is
                // checked. Otherwise focus moves to the price box so a price can be entered.
                if (Convert.ToDecimal(tbPrecio.Text) > 0 & tbDescripcion.Text != "")
                {
                    tbCodigoProducto.Text = strProducto;
                    if (ckAvance.Checked) btAgregar_Click(sender, e);
                }
                else
                {
                    this.ActiveControl = tbPrecio;
                    tbCodigoProducto.Text = strProducto;
                }
            }
        }

        private void tbFactura_TextChanged_2(object sender, EventArgs e)
        {

        }

        /// <summary>
        /// When online, the branches, products, employees and customers are downloaded one after
        /// another on a worker thread, so the form stays responsive. The button is disabled during
        /// the download and its label is restored afterwards.
        /// </summary>
        private async void button4_Click(object sender, EventArgs e)
        {
            pbProcesando.Visible = true;
            button4.Text = "Buscando...";
            button4.Enabled = false;

            if (Conectado)
            {
                await Task.Run(() => {
                    copiarSucursales();
                    copiarProductos();
                    copiarEmpleados();
                    copiarClientes();
                });
            }
            else
            {
                MessageBox.Show("Antes de sincronizar conectese al servidor remoto!", "Mensaje", MessageBoxButtons.OK, MessageBoxIcon.Warning);
            }

            pbProcesando.Visible = false;
            button4.Enabled = true;
            button4.Text = "Sincronizar producto";
        }

        private void button5_Click(object sender, EventArgs e)
        {
            button5.Enabled = false;
            if (Conectado)
            {
                DialogResult result = MessageBox.Show("Seguro que desea sincronizar los datos locales con el servidor?", "ATENCION", MessageBoxButtons.YesNo, MessageBoxIcon.Information);
                // The sync starts only after the user confirms with Yes in the dialog.
                if (result.ToString() == "Yes")
                {
                    Sincronizar();
                }
            }

            else
            {
                MessageBox.Show("Debe conectarse al servidor para poder sincronizar!");
            }

            button5.Enabled = true;

            this.ActiveControl = tbCodigoProducto;
        }

        /// <summary>
        /// Sends msg to one fixed number through WhatsAppSender. With no argument, it sends a
        /// placeholder text.
        /// </summary>
        private async Task mensajeWS(string msg = "Mensaje vacio")
        {
            var sender = new WhatsAppSender();
            await sender.EnviarMensajeAsync("18095550100", msg);
        }

        private void comboBox1_SelectedIndexChanged(object sender, EventArgs e)
        {
            this.ActiveControl = tbCodigoProducto;
        }



        /// <summary>
        /// Reloads dtFacturas and dtProductos from the two local files, after making a backup. Each
        /// line is split at ♠, and every field, including the last, must end in that separator.
        /// Only invoices whose seller matches the current user are loaded. The numbers of the
        /// others collect in excepcion, and their product lines are skipped.
        /// </summary>
        private void llenarDataTable()
        {
            dtFacturas.Clear();
            dtProductos.Clear();

            //hacer un backup de las facturas locales
            hacerBakup();

            StreamReader srFacturas = new StreamReader(Path.Combine(Application.StartupPath, @"Archivos/Factura.txt"));
            StreamReader srProductos = new StreamReader(Path.Combine(Application.StartupPath, @"Archivos/ProductosFacturados.txt"));

            excepcion = "";
            string sLinea;

            sLinea = srFacturas.ReadLine();

            while (sLinea != null)
            {
                DataRow Row = dtFacturas.NewRow();

                Row["Numero_factura"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Row["Tipo_factura"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                // Field 2 of a header line holds the invoice date and is loaded into PC.
                // Vencimiento and Fecha_factura are later built from it. Columns the local file
                // does not hold are filled with empty strings or zeros.
                Row["PC"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                // The customer name is cut to its first 30 characters, but the remaining text is
                // still cut after the full field.
                Row["Vendido_cuenta"] = sLinea.Substring(0, sLinea.IndexOf("♠") > 30 ? 30 : sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Row["Monto_factura"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Row["Descuento"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Row["ITBIS"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Row["Codigo_cuenta"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Row["NCF"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Row["Tipo_NCF"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Row["id_almacen"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Row["Vendedor"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Row["Parte_efectivo"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Row["RNC"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Row["Modo_pago"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Row["Vencimiento"] = Convert.ToDateTime(Row["PC"]).ToShortDateString();
                Row["Pagada"] = "";
                Row["Direccion_cuenta"] = "";
                Row["Mes"] = 0;
                Row["Asiento_numero"] = 0;
                Row["Fecha_factura"] = Convert.ToDateTime(Row["PC"]).ToShortDateString();
                Row["Turno"] = 0;
                Row["Secuencia"] = 0;
                Row["Ship_to"] = "";
                Row["Orden_numero"] = 0;
                Row["Gravado"] = 0;
                Row["Moneda"] = "";
                Row["Prima"] = 0;
                Row["Telefono"] = "";

                //GUARDAR en Telefono:
                //  - el código de CUENTA cuando Tipo_Factura = "Transferencia"
                //               ó Tipo_Factura = "Apartado" y Modo_pago = {"Transferencia" o número}
                //Y dejar Modo_pago = "Efectivo"
                string tipo = Row["Tipo_Factura"]?.ToString().Trim().ToLower() ?? "";
                string modo = Row["Modo_pago"]?.ToString().Trim() ?? "";

                // ¿Este registro debe guardar el código de cuenta en Telefono?
                bool guardarCodigoEnTelefono =
                    (tipo == "transferencia") ||
                    (tipo == "apartado" && (modo.Equals("transferencia", StringComparison.OrdinalIgnoreCase) || esNumero(modo)));

                // For example, a layaway with Modo_pago "12345678901234" (14 digits) stores
                // "1234567890123" in Telefono and "Efectivo" in Modo_pago. A layaway paid in cash
                // keeps "Efectivo" and an empty Telefono.
                if (guardarCodigoEnTelefono)
                {
                    // El código se toma del campo Modo_pago (máximo 13 caracteres).
                    string telCuenta = modo.Length > 13 ? modo.Substring(0, 13) : modo;

                    // Guardar solo el código en Telefono
                    Row["Telefono"] = telCuenta;

                    // Y dejar Modo_pago como "Efectivo"
                    Row["Modo_pago"] = "Efectivo";
                }

                // The comparison ignores case and surrounding spaces. Invoices recorded by another
                // user are skipped and listed in excepcion, each number followed by a space.
                if (tbUsuario.Text.Trim().ToUpper() == Row["Vendedor"].ToString().Trim().ToUpper())
                {
                    dtFacturas.Rows.Add(Row);
                }
                else
                {
                    excepcion += Row["Numero_factura"].ToString() + " ";
                    if (tbUsuario.Text.Trim().ToUpper() == Row["Vendedor"].ToString().Trim().ToUpper()) sincronizadoCompleto = false;
                }

                sLinea = srFacturas.ReadLine();
            }

            srFacturas.Close();

            sLinea = srProductos.ReadLine();

            while (sLinea != null)
            {
                DataRow Rowp = dtProductos.NewRow();

                Rowp["Numero_factura"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Rowp["Codigo_producto"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Rowp["Cantidad"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Rowp["Descripcion"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Rowp["Precio_unitario"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Rowp["Fecha_factura"] = Convert.ToDateTime(sLinea.Substring(0, sLinea.IndexOf("♠"))).ToShortDateString();
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Rowp["ITBIS"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Rowp["Descuento"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                // Product fields 8 to 11 are stored in order as the credit marker, the warehouse,
                // the user and the line's seller. They are loaded into Cantidad_cred, id_almacen,
                // Numero_serie and Cod_barra.
                Rowp["Cantidad_cred"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Rowp["id_almacen"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Rowp["Numero_serie"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Rowp["Cod_barra"] = sLinea.Substring(0, sLinea.IndexOf("♠"));
                sLinea = sLinea.Remove(0, sLinea.IndexOf("♠") + 1);

                Rowp["Unidad"] = "Uds";
                Rowp["Factura_compra"] = 0;
                Rowp["Fecha_compra"] = Rowp["Fecha_factura"];
                Rowp["Cod_suplidor"] = 0;
                Rowp["Precio_compra"] = 0;
                Rowp["Fecha_entrada"] = Rowp["Fecha_factura"];
                Rowp["Hora_entrada"] = Rowp["Fecha_factura"];
                Rowp["Fecha_vencimiento"] = "";
                Rowp["Marca"] = "";

                // The match is a whole-number match on a text of numbers joined by spaces. Invoice
                // "12" is not skipped when only "112" is in excepcion.
                if (!(" " + excepcion).Contains(" " + Rowp["Numero_factura"].ToString() + " ")) dtProductos.Rows.Add(Rowp);

                sLinea = srProductos.ReadLine();
            }

            srProductos.Close();
        }
    }
}
