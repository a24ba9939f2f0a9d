/*
 * Sends locally stored invoices to a SQL Server database, prints invoices through Crystal Reports,
 * and handles the form's payment, discount and deposit inputs. Sincronizar loads the local tables
 * and runs sincronizarFactura on a worker thread. That method packs the rows into two table-valued
 * parameters, recomputes totals from the product lines and makes one stored-procedure call; when
 * that call processed exactly one invoice and returned an eNCF, it builds, signs and saves that
 * invoice as XML. The fields ultimaFactura, datosLocales, abono, ttr and Imprime are shared:
 * sincronizarFactura sets ultimaFactura, imprimirFacturaRemota reads it, and Imprimir consumes
 * datosLocales and abono and resets ttr. ckFacturado asks the server about invoices that were
 * registered incorrectly and sends a notice.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.Drawing.Design;
using System.IO;
using System.IO.Ports;
using System.Linq;
using System.Threading.Tasks;
using System.Windows.Forms;
using CrystalDecisions.CrystalReports.Engine;

namespace Factura
{
    public partial class Factura : Form
    {
        /// <summary>
        /// Fills datosLocales with one invoice's Facturas and Productos_facturados rows from the
        /// server and sets abono to the sum of its Abonos. The number is tbFactura's text unless
        /// that starts with "9"; then it is ultimaFactura from the last sync or, if that is empty,
        /// the highest positive-amount invoice on the seller's latest date. Any exception plays the
        /// error sound and shows a message instead of propagating.
        /// </summary>
        private void imprimirFacturaRemota()
        {
            try
            {
                // Clearing first keeps rows of a previously fetched invoice out of this invoice's
                // report source.
                datosLocales.Clear();
                var cnn = new System.Data.SqlClient.SqlConnection(Properties.Settings.Default.nordarioCn);
                cnn.Open();
                string numeroFactura = tbFactura.Text;
                // An empty tbFactura makes Substring throw, which lands in the catch below.
                if (tbFactura.Text.Substring(0, 1) == "9")
                {
                    if (ultimaFactura == "")
                    {
                        // The inner query finds the seller's latest Fecha_factura and the outer
                        // one takes the largest number on that date with Monto_factura above zero.
                        // If nothing qualifies, MAX yields NULL, so numeroFactura becomes an empty
                        // string.
                        var cmdUltima = new System.Data.SqlClient.SqlCommand("Select max(Numero_factura) from Facturas where Fecha_factura=(select Max(Fecha_factura) from Facturas Where Vendedor=@vend)  and Monto_factura>0 and Vendedor=@vend", cnn);
                        cmdUltima.Parameters.AddWithValue("@vend", tbUsuario.Text.Trim());
                        numeroFactura = cmdUltima.ExecuteScalar().ToString();
                    }
                    else
                        numeroFactura = ultimaFactura;
                }
                SqlDataAdapter daFacturas = new SqlDataAdapter("SELECT *  FROM [nordario].[dbo].[Facturas] WHERE Numero_factura = @num", cnn);
                daFacturas.SelectCommand.Parameters.AddWithValue("@num", numeroFactura);
                // Passing a table name makes Fill create or append to the "Facturas" table inside
                // datosLocales, next to "Productos_facturados" below.
                daFacturas.Fill(datosLocales, "Facturas");
                SqlDataAdapter daProductos = new SqlDataAdapter("SELECT *  FROM [nordario].[dbo].[Productos_facturados] WHERE Numero_factura = @num", cnn);
                daProductos.SelectCommand.Parameters.AddWithValue("@num", numeroFactura);
                daProductos.Fill(datosLocales, "Productos_facturados");
                var cmdAbono = new SqlCommand(@"SELECT ISNULL(SUM([Monto_abono]),0) As Abono
  FROM [Nordario].[dbo].[Abonos]
  WHERE [Numero_factura] = @num", cnn);
                cmdAbono.Parameters.AddWithValue("@num", numeroFactura);
                // Because of ISNULL the sum is 0 when the invoice has no payments, so abono always
                // gets a numeric text that Imprimir passes as @Abono.
                abono = cmdAbono.ExecuteScalar().ToString();
                cnn.Close();
            }
            catch
            {
                SonidoError();
                MessageBox.Show("No se pudo conseguir la factura desde el servidor!");
            }
        }

        #region eventos de botones

        /// <summary>
        /// SoundPlayer.Play does not wait for the sound to finish, so the message box that usually
        /// follows appears right away.
        /// </summary>
        private void SonidoError()
        {
            System.Media.SoundPlayer sound = new System.Media.SoundPlayer(Properties.Resources.pluck);
            sound.Play();

        }

        #endregion
        /// <summary>
        /// Disables save and print, loads the local invoices and syncs them. Only when there are
        /// two or more invoices does it lock the screen and email a summary. Afterwards it removes
        /// the local invoices, refreshes the invoice number and asks the server whether anything
        /// was registered wrongly.
        /// </summary>
        private async Task Sincronizar()
        {
            int fCount, i;
            pbProcesando.Visible = true;
            btGuardar.Enabled = false;
            btImprimir.Enabled = false;
            sincronizadoCompleto = true;
            // Repaints now so the progress bar and disabled buttons show before the blocking
            // llenarDataTable call.
            Refresh();
            // contar facturas
            fCount = 0;
            llenarDataTable();
            DataTable ft = dtFacturas;
            DataTable pf = dtProductos;

            fCount = ft.Rows.Count;
            // Only a backlog of two or more invoices gets the blocking overlay and the email
            // notice; a single invoice syncs without either.
            if (fCount > 1)
            {
                bloquearPantalla(true, "Estamos sincronizando las facturas con el servidor, por favor espere..");

            }
            if (fCount > 0)
            {
                i = 0;
                // Running on the thread pool keeps the form responsive during the procedure call.
                // i receives the FP count the procedure reports, not fCount.
                await Task.Run(async () => { i = await sincronizarFactura(ft, pf); });
                if (fCount > 1)
                {
                    // Any failure while building or sending the notice is swallowed, so syncing
                    // still finishes.
                    try
                    {
                        EnviarMsg em = new EnviarMsg();
                        // TOP uses the processed count, so the mail lists this seller's newest i
                        // invoices by number. For example, i = 3 lists three rows and i = 0 lists
                        // none. Single quotes in the user name are doubled to keep it inside the
                        // SQL literal.
                        string consulta = @"SELECT TOP " + i.ToString() + @" [Numero_factura], [Tipo_factura], [PC], [Monto_factura], [Descuento], [ITBIS], ([Monto_factura]-[Descuento]+[ITBIS]) As Total
  FROM [Nordario].[dbo].[Facturas]
  WHERE Vendedor='" + tbUsuario.Text.Replace("'", "''") + @"'
  ORDER BY Numero_factura DESC";
                        SqlConnection cnn = new SqlConnection(Properties.Settings.Default.nordarioCn);
                        em.agregarConsulta(cnn, consulta);
                        em.Enviar("avisos@tienda.example", "Notificacion de sincronización", "El usuario " + tbUsuario.Text + " ha sincronizado " + i.ToString() + " facturas.");
                    }
                    catch { }
                }
            }
            if (fCount > 1)
            {
                bloquearPantalla(false, "");
            }
            // These follow-up calls run whatever count sincronizarFactura returned, including 0
            // after a procedure error.
            borrarTodasFacturas();
            BuscarNumeroFactura();
            ckFacturado();
            pbProcesando.Visible = false;

        }

        /// <summary>
        /// Sincroniza las facturas usando UN SOLO stored procedure con 2 TVPs.
        /// </summary>
        private async Task<int> sincronizarFactura(DataTable ft, DataTable pf)
        {
            // pf may be null; it is replaced by an empty table so that invoices without lines
            // still go to the server, keeping their stored totals.
            if (ft == null) throw new ArgumentNullException(nameof(ft));
            if (pf == null) pf = new DataTable();

            // 1) Construir TVP Facturas (29 columnas, mismo orden que vptFacturas)
            var tvp = new DataTable();
            // Column names, types and order must match the server table type dbo.vptFacturas,
            // because a DataTable sent as a structured parameter is matched by column position.
            tvp.Columns.Add("Numero_factura", typeof(int));
            tvp.Columns.Add("Tipo_factura", typeof(string));
            tvp.Columns.Add("Fecha_factura", typeof(DateTime));
            tvp.Columns.Add("Vendido_cuenta", typeof(string));
            tvp.Columns.Add("Direccion_cuenta", typeof(string));
            tvp.Columns.Add("Monto_factura", typeof(decimal));
            tvp.Columns.Add("Vencimiento", typeof(DateTime));
            tvp.Columns.Add("Pagada", typeof(string));
            tvp.Columns.Add("Descuento", typeof(decimal));
            tvp.Columns.Add("ITBIS", typeof(decimal));
            tvp.Columns.Add("Codigo_cuenta", typeof(string));
            tvp.Columns.Add("Vendedor", typeof(string));
            tvp.Columns.Add("Mes", typeof(int));
            tvp.Columns.Add("Asiento_numero", typeof(int));
            tvp.Columns.Add("NCF", typeof(string));
            tvp.Columns.Add("Tipo_NCF", typeof(string));
            tvp.Columns.Add("PC", typeof(string));
            tvp.Columns.Add("Turno", typeof(int));
            tvp.Columns.Add("RNC", typeof(string));
            tvp.Columns.Add("Secuencia", typeof(int));
            tvp.Columns.Add("Modo_pago", typeof(string));
            tvp.Columns.Add("id_almacen", typeof(int));
            tvp.Columns.Add("Ship_to", typeof(string));
            tvp.Columns.Add("Orden_numero", typeof(long));
            tvp.Columns.Add("Gravado", typeof(decimal));
            tvp.Columns.Add("Moneda", typeof(string));
            tvp.Columns.Add("Prima", typeof(decimal));
            tvp.Columns.Add("Parte_efectivo", typeof(decimal));
            tvp.Columns.Add("Telefono", typeof(string));

            foreach (DataRow r in ft.Rows)
            {
                var nr = tvp.NewRow();
                // When ToDateTimeOrNull yields null for Fecha_factura, the ?? operator stores the
                // current time instead.
                nr["Numero_factura"] = ToIntOrDefault(r["Numero_factura"]);
                nr["Tipo_factura"] = ToStringOrEmpty(r["Tipo_factura"]);
                nr["Fecha_factura"] = ToDateTimeOrNull(r["Fecha_factura"]) ?? DateTime.Now;
                nr["Vendido_cuenta"] = ToStringOrEmpty(r["Vendido_cuenta"]);
                nr["Direccion_cuenta"] = ToStringOrEmpty(r["Direccion_cuenta"]);
                nr["Monto_factura"] = ToDecimalOrZero(r["Monto_factura"]);
                // Vencimiento, unlike Fecha_factura, stays DBNull when there is no date. The
                // (object) cast is needed because DateTime and DBNull have no common type for the
                // conditional operator.
                nr["Vencimiento"] = ToDateTimeOrNull(r["Vencimiento"]) is DateTime v ? (object)v : DBNull.Value;
                nr["Pagada"] = ToStringOrEmpty(r["Pagada"]);
                nr["Descuento"] = ToDecimalOrZero(r["Descuento"]);
                nr["ITBIS"] = ToDecimalOrZero(r["ITBIS"]);
                nr["Codigo_cuenta"] = ToStringOrEmpty(r["Codigo_cuenta"]);
                nr["Vendedor"] = ToStringOrEmpty(r["Vendedor"]);
                nr["Mes"] = ToIntOrDefault(r["Mes"]);
                nr["Asiento_numero"] = ToIntOrDefault(r["Asiento_numero"]);
                nr["NCF"] = ToStringOrEmpty(r["NCF"]);
                nr["Tipo_NCF"] = ToStringOrEmpty(r["Tipo_NCF"]);
                nr["PC"] = ToStringOrEmpty(r["PC"]);
                nr["Turno"] = ToIntOrDefault(r["Turno"]);
                nr["RNC"] = ToStringOrEmpty(r["RNC"]);
                nr["Secuencia"] = ToIntOrDefault(r["Secuencia"]);
                nr["Modo_pago"] = ToStringOrEmpty(r["Modo_pago"]);
                nr["id_almacen"] = ToIntOrDefault(r["id_almacen"]);
                nr["Ship_to"] = ToStringOrEmpty(r["Ship_to"]);
                nr["Orden_numero"] = ToLongOrDefault(r["Orden_numero"]);
                nr["Gravado"] = ToDecimalOrZero(r["Gravado"]);
                nr["Moneda"] = ToStringOrEmpty(r["Moneda"]);
                nr["Prima"] = ToDecimalOrZero(r["Prima"]);
                nr["Parte_efectivo"] = ToDecimalOrZero(r["Parte_efectivo"]);
                nr["Telefono"] = ToStringOrEmpty(r["Telefono"]);
                tvp.Rows.Add(nr);
            }

            // 2) TVP Productos (21 columnas, orden vptProductos_facturados)
            var tvpProd = new DataTable();
            // This layout must match dbo.vptProductos_facturados position by position, just like
            // the invoice table above.
            tvpProd.Columns.Add("Numero_factura", typeof(int));
            tvpProd.Columns.Add("Codigo_producto", typeof(string));
            tvpProd.Columns.Add("Cantidad", typeof(decimal));
            tvpProd.Columns.Add("Descripcion", typeof(string));
            tvpProd.Columns.Add("Precio_unitario", typeof(decimal));
            tvpProd.Columns.Add("Cantidad_cred", typeof(decimal));
            tvpProd.Columns.Add("Fecha_factura", typeof(DateTime));
            tvpProd.Columns.Add("Unidad", typeof(string));
            tvpProd.Columns.Add("Cod_barra", typeof(int));
            tvpProd.Columns.Add("Factura_compra", typeof(int));
            tvpProd.Columns.Add("Fecha_compra", typeof(DateTime));
            tvpProd.Columns.Add("Cod_suplidor", typeof(short));
            tvpProd.Columns.Add("Precio_compra", typeof(decimal));
            tvpProd.Columns.Add("Fecha_entrada", typeof(DateTime));
            tvpProd.Columns.Add("Hora_entrada", typeof(DateTime));
            tvpProd.Columns.Add("Fecha_vencimiento", typeof(string));
            tvpProd.Columns.Add("Numero_serie", typeof(string));
            tvpProd.Columns.Add("ITBIS", typeof(decimal));
            tvpProd.Columns.Add("Descuento", typeof(decimal));
            tvpProd.Columns.Add("Marca", typeof(string));
            tvpProd.Columns.Add("id_almacen", typeof(int));

            foreach (DataRow r in pf.Rows)
            {
                var nr = tvpProd.NewRow();
                nr["Numero_factura"] = ToIntOrDefault(r["Numero_factura"]);
                nr["Codigo_producto"] = ToStringOrEmpty(r["Codigo_producto"]);
                nr["Cantidad"] = ToDecimalOrZero(r["Cantidad"]);
                nr["Descripcion"] = ToStringOrEmpty(r["Descripcion"]);
                nr["Precio_unitario"] = ToDecimalOrZero(r["Precio_unitario"]);
                // Cantidad_cred is read only when the source table has that column, otherwise 0m
                // is used. Every other column must exist in pf, or the DataRow indexer throws.
                nr["Cantidad_cred"] = ToDecimalOrZero(r.Table.Columns.Contains("Cantidad_cred") ? r["Cantidad_cred"] : 0m);
                nr["Fecha_factura"] = ToDateTimeOrNull(r["Fecha_factura"]) ?? DateTime.Now;
                nr["Unidad"] = ToStringOrEmpty(r["Unidad"]);
                nr["Cod_barra"] = ToIntOrDefault(r["Cod_barra"]);
                nr["Factura_compra"] = ToIntOrDefault(r["Factura_compra"]);
                nr["Fecha_compra"] = ToDateTimeOrNull(r["Fecha_compra"]) is DateTime fc ? (object)fc : DBNull.Value;
                nr["Cod_suplidor"] = ToShortOrDefault(r["Cod_suplidor"]);
                nr["Precio_compra"] = ToDecimalOrZero(r["Precio_compra"]);
                nr["Fecha_entrada"] = ToDateTimeOrNull(r["Fecha_entrada"]) is DateTime fe ? (object)fe : DBNull.Value;
                nr["Hora_entrada"] = ToDateTimeOrNull(r["Hora_entrada"]) is DateTime he ? (object)he : DBNull.Value;
                nr["Fecha_vencimiento"] = ToStringOrEmpty(r["Fecha_vencimiento"]);
                nr["Numero_serie"] = ToStringOrEmpty(r["Numero_serie"]);
                nr["ITBIS"] = ToDecimalOrZero(r["ITBIS"]);
                nr["Descuento"] = ToDecimalOrZero(r["Descuento"]);
                nr["Marca"] = ToStringOrEmpty(r["Marca"]);
                nr["id_almacen"] = ToIntOrDefault(r["id_almacen"]);
                tvpProd.Rows.Add(nr);
            }

            // 3) Recálculo de totales (una pasada con Dictionary, sin queries adicionales)
            var sums = tvpProd.AsEnumerable()
                .GroupBy(r => r.Field<int>("Numero_factura"))
                .ToDictionary(g => g.Key, g => new
                {
                    SubTotal = g.Sum(r => Math.Round(r.Field<decimal>("Precio_unitario") * r.Field<decimal>("Cantidad"), 2, MidpointRounding.AwayFromZero)),
                    Desc = g.Sum(r => Math.Round(r.Field<decimal>("Descuento") * r.Field<decimal>("Cantidad"), 2, MidpointRounding.AwayFromZero)),
                    Itbis = g.Sum(r => Math.Round(r.Field<decimal>("ITBIS") * r.Field<decimal>("Cantidad"), 2, MidpointRounding.AwayFromZero))
                });
            // Replaces each invoice's Monto_factura, Descuento and ITBIS with sums over its lines.
            // Each line's price, discount and tax is multiplied by Cantidad and rounded to cents
            // before summing. For example, two lines of 1.005 × 1 give 1.01 + 1.01 = 2.02, not
            // round(2.01) = 2.01. Invoices with no lines keep their source values. Monto_factura
            // ends up as the subtotal before discount and tax.
            foreach (DataRow r in tvp.Rows)
            {
                int nf = r.Field<int>("Numero_factura");
                if (sums.TryGetValue(nf, out var t))
                {
                    r["Monto_factura"] = Math.Round(t.SubTotal, 2, MidpointRounding.AwayFromZero);
                    r["Descuento"] = Math.Round(t.Desc, 2, MidpointRounding.AwayFromZero);
                    r["ITBIS"] = Math.Round(t.Itbis, 2, MidpointRounding.AwayFromZero);
                }
            }

            // 4) Ejecutar el SP con ambos TVP
            int procesadas = 0;
            string eNCF = "";
            // Cleared before the call so that a failure, or a result without UltimaFactura, leaves
            // it empty; imprimirFacturaRemota then falls back to its own MAX query.
            ultimaFactura = "";
            try
            {
                using (var cnn = new SqlConnection(Properties.Settings.Default.nordarioCn))
                using (var cmd = new SqlCommand("dbo.sp_OBVANEXFacturas", cnn))
                {
                    cmd.CommandType = CommandType.StoredProcedure;
                    // The whole backlog goes in one call, so the timeout is raised to 120 seconds.
                    cmd.CommandTimeout = 120;
                    var pFacturas = cmd.Parameters.Add("@tvpFacturas", SqlDbType.Structured);
                    pFacturas.TypeName = "dbo.vptFacturas";
                    pFacturas.Value = tvp;
                    var pp = cmd.Parameters.Add("@tvpProductos", SqlDbType.Structured);
                    pp.TypeName = "dbo.vptProductos_facturados";
                    pp.Value = tvpProd;

                    cnn.Open();
                    using (var rd = cmd.ExecuteReader())
                    {
                        // Only the first row of the first result set is read. FP must be present:
                        // GetOrdinal throws for a missing column, and the outer catch then turns
                        // that into 0 processed. UltimaFactura and eNCF are optional, since their
                        // lookups map a missing column to -1. No row at all leaves procesadas at
                        // 0.
                        if (rd.Read())
                        {
                            int ordFP = rd.GetOrdinal("FP");
                            procesadas = rd.IsDBNull(ordFP) ? 0 : Convert.ToInt32(rd.GetValue(ordFP));
                            int ordUF;
                            try { ordUF = rd.GetOrdinal("UltimaFactura"); } catch { ordUF = -1; }
                            if (ordUF >= 0 && !rd.IsDBNull(ordUF)) ultimaFactura = rd.GetValue(ordUF).ToString();
                            int ordENCF;
                            try { ordENCF = rd.GetOrdinal("eNCF"); } catch { ordENCF = -1; }
                            if (ordENCF >= 0 && !rd.IsDBNull(ordENCF)) eNCF = rd.GetValue(ordENCF).ToString();
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                // Any error reports 0 processed, which skips the XML signing below and makes
                // Sincronizar's mail query use TOP 0.
                MessageBox.Show("Error al ejecutar sp_OBVANEXFacturas:\n" + ex.Message,
                                "Sincronización", MessageBoxButtons.OK, MessageBoxIcon.Error);
                procesadas = 0;
                ultimaFactura = "";
            }

            // 5) Si se obtuvo un eNCF, firmar el XML de la factura con certificado remoto.
            //    El resultado se guarda en <exe>/eNCF/{eNCF} Firmado.xml
            if (procesadas == 1 && !string.IsNullOrEmpty(eNCF))
            {
                // Signing happens only when the procedure processed exactly one invoice; with
                // several, no XML is produced even if an eNCF came back. Exceptions from building,
                // signing or saving are not caught here; they surface at the await in Sincronizar
                // and skip its follow-up steps.
                var factura = ConstruirFactura(ft, pf, eNCF);
                var builder = new FacturaXmlBuilder();
                var xml = builder.CrearXml(factura);

                var signer = new RemoteXmlSigner();
                System.Xml.XmlDocument firmado = await signer.FirmarXml(xml);

                // Guardar el XML firmado
                string carpeta = System.IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "eNCF");
                if (!System.IO.Directory.Exists(carpeta))
                    System.IO.Directory.CreateDirectory(carpeta);
                string rutaFirmada = System.IO.Path.Combine(carpeta, $"{eNCF} Firmado.xml");
                // Save overwrites any earlier file for the same eNCF.
                firmado.Save(rutaFirmada);
            }

            // The count comes from the procedure's FP column, not from the number of rows sent.
            return procesadas;
        }

      


        private bool ckFacturado()
        {
            bool ok = true;
            try
            {
                var cnn = new System.Data.SqlClient.SqlConnection(Properties.Settings.Default.nordarioCn);
                cnn.Open();
                var cmd = new System.Data.SqlClient.SqlCommand("OBVANEXCkProductosFacturados", cnn);
                cmd.CommandType = CommandType.StoredProcedure;
                cmd.Parameters.AddWithValue("@Vend", tbUsuario.Text.Trim());
                cmd.Parameters.AddWithValue("@dias", 1);
                cmd.Parameters.AddWithValue("@Listado", 0);
                var rd = cmd.ExecuteReader();
                string message = "";
                string consulta = "";
                string consulta1 = "";
                if (rd.Read())
                {
                    // Only the first returned row is reported, even if the procedure returns
                    // several.
                    message = "La factura "+ rd["Factura"].ToString() + " de "+ rd["Fecha"].ToString()+ " Monto: "+ rd["Monto"].ToString() + ", vendedor:"+rd["Vendedor"].ToString() + " no se registró correctamente!!";
                    consulta = @"SELECT [Numero_factura], [Tipo_factura], [Fecha_factura], [Monto_factura], [Descuento], [ITBIS], ([Monto_factura]-[Descuento]+[ITBIS]) As Total
  FROM [Nordario].[dbo].[Facturas]
  WHERE [Numero_factura] = "+ rd["Factura"].ToString();
                    consulta1 = @"SELECT [Codigo_producto], [Descripcion], [Cantidad], [Precio_unitario], [Descuento], [ITBIS], ([Cantidad]*([Precio_unitario]-[Descuento]+[ITBIS])) As Monto
  FROM [Nordario].[dbo].[Productos_facturados]
  WHERE [Numero_factura] = "+ rd["Factura"].ToString();
                    ok = false;
                }
                // The connection is closed before the notice is built, and the same object is then
                // handed to agregarConsulta.
                cnn.Close();
                if (!ok)
                {
                    EnviarMsg em = new EnviarMsg();
                    em.agregarConsulta(cnn, consulta);
                    em.agregarConsulta(cnn, consulta1);
                    em.Enviar("avisos@tienda.example", "Notificacion de registro incorrecto", message);
                    // The case-insensitive match runs over the whole message, which includes the
                    // Vendedor value. The warning is shown only to a user whose name appears
                    // there; the email goes out regardless.
                    if (message.ToLower().Contains(tbUsuario.Text.ToLower()))
                    {
                        SonidoError();
                        MessageBox.Show(message, "Mensaje", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                    }
                }
            }
            catch
            {
                SonidoError();
                MessageBox.Show("No se pudo revisar si la factura se guardó correctamente en el servidor!");
            }
            return ok;
        }

        private void tbDescuentoProducto_Enter(object sender, EventArgs e)
        {
            // Clearing on entry lets the typed value replace the old discount instead of adding to
            // it.
            tbDescuentoProducto.Text = "";
        }

        private void tbCodigoProducto_TextChanged(object sender, EventArgs e)
        {


        }

        private void tbDescuentoProducto_KeyPress(object sender, KeyPressEventArgs e)
        {
            if (e.KeyChar == '\r')
            {
                // Pressing Enter in the discount box acts as a click on the add button.
                btAgregar_Click(sender, e);
            }
        }

        private void tbDescuentoProducto_Leave(object sender, EventArgs e)
        {
            // Non-numeric text is reset to "0.00" so later arithmetic on this box can parse it.
            if (!esNumero(tbDescuentoProducto.Text))
            {
                tbDescuentoProducto.Text = "0.00";
            }

        }

        /// <summary>
        /// Works out the change: (payment + credit note) − amount due, shown on btPagar. The amount
        /// due is tbParteEfectivo for "Apartado" invoices and tbTotalNeto otherwise. For example, a
        /// total of 500, a credit of 200 and a payment of 350 show 50.00. It returns early when
        /// there is no invoice, when the payment is not numeric, when the deposit is missing, or
        /// when the credit exceeds the total.
        /// </summary>
        private void CalcularDevuelta()
        {
            /////// SI NO HAY FACTURA SALIR
            if (tbSubTotal.Text == "0.00" | tbPago.Text == "")
                return;
            //Controles monto a pagar y parte en efectivo(caso en que se abone)
            if (!esNumero(tbPago.Text))
            {
                SonidoError();
                MessageBox.Show("Monto del pago no es un número válido!");
                tbPago.SelectAll();
                ActiveControl = tbPago;
                return;
            }
            // An "Apartado" invoice needs a deposit amount before change can be calculated.
            if (tbParteEfectivo.Text == "0.00" & cbTipoFactura.Text == "Apartado")
            {
                MessageBox.Show("No se ha especificado el monto a abonar!");
                ActiveControl = tbParteEfectivo;
                tbParteEfectivo.SelectAll();
                return;
            }
            string aPagar;
            if (cbTipoFactura.Text == "Apartado")
                aPagar = tbParteEfectivo.Text;
            else
                aPagar = tbTotalNeto.Text;
            double pago;
            double ncred = 0;
            // btNC's text counts as a credit only when it is numeric. A credit larger than the net
            // total means the customer must keep buying, so the payment is cleared.
            if (esNumero(btNC.Text))
            {
                if (Convert.ToDouble(btNC.Text) > Convert.ToDouble(tbTotalNeto.Text))
                {
                    MessageBox.Show("No se ha completado el monto del crédito, siga facturando!");
                    tbPago.Text = "";
                    ActiveControl = tbCodigoProducto;
                    return;
                }
                ncred = Convert.ToDouble(btNC.Text);
            }
            if (double.TryParse(tbPago.Text, out pago))
            {
                tbPago.Text = pago.ToString("N");
                // Underpayment restores the figures through CalcularFactura and returns focus to
                // the payment box instead of showing change.
                if (Convert.ToDouble(tbPago.Text) + ncred < Convert.ToDouble(aPagar))
                {
                    SonidoError();
                    MessageBox.Show("El pago no puede ser menor que el monto de la factura!", "Mensaje", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                    CalcularFactura();
                    ActiveControl = tbPago;
                    return;
                }
                lbPantalla.Text = "Cambio";
                // Example for an "Apartado" invoice with a 300.00 deposit, a 1,000.00 payment and
                // no credit: 1000 + 0 − 300 = 700.00 change.
                btPagar.Text = (Convert.ToDouble(tbPago.Text) + ncred - Convert.ToDouble(aPagar)).ToString("N");
                btImprimir.Focus();
            }
            else
            {
                tbPago.Text = "";
                lbPantalla.Text = "Pantalla";
                btPagar.Text = "0.00";
            }

        }

        private void tbPago_KeyPress(object sender, KeyPressEventArgs e)
        {
            if (e.KeyChar == '\r')
            {
                // Enter runs the same logic as leaving the box.
                tbPago_Leave(sender, e);
            }
        }

        /// <summary>
        /// Validates the branch, the "Apartado" deposit, the credit-note amount and the user name
        /// before setting Imprime and saving. The first failed check plays the sound where
        /// applicable, focuses the offending control and stops.
        /// </summary>
        private void btImprimir_Click(object sender, EventArgs e)
        {
            btImprimir.Enabled = false;
            if (cbAlmacen.Text == "")
            {
                SonidoError();
                MessageBox.Show("Usted debe elegir la sucursal en la que está trabajando antes de guardar la factura!");
                ActiveControl = cbAlmacen;
                return;
            }
            if (cbTipoFactura.Text == "Apartado" && (!esNumero(tbParteEfectivo.Text) | tbParteEfectivo.Text == "0.00"))
            {
                SonidoError();
                MessageBox.Show("El monto introducido en abono debe ser mayor que 0!");
                ActiveControl = tbParteEfectivo;
                return;
            }
            // && keeps Convert from running on non-numeric credit text; tbTotalNeto must still
            // parse, or this line throws.
            if (esNumero(btNC.Text) && Convert.ToDouble(btNC.Text) > Convert.ToDouble(tbTotalNeto.Text))
            {
                MessageBox.Show("No se ha completado el monto del crédito, siga facturando!");
                ActiveControl = tbCodigoProducto;
                return;
            }
            if (tbUsuario.Text.Trim() != "")
            {
                Imprime = true;
                guardarFactura();
                BuscarNumeroFactura();
            }
            else
            {
                SonidoError();
                MessageBox.Show("Debe especificar un nombre de usuario válido!", "Mensaje", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                tbUsuario.Focus();
                return;
            }
        }

        /// <summary>
        /// Prints one invoice, either from local data or, with local = false, from the server via
        /// imprimirFacturaRemota. For a server invoice, cbTipoNCF is temporarily switched to match
        /// its stored Tipo_NCF. The saved index in tnc is restored at the end; it stays 0 on the
        /// local path, so that path leaves index 0 selected.
        /// </summary>
        private void Imprimir(bool local = true)
        {
            pbProcesando.Visible = true;
            string numeroFactura;
            int tnc = 0;
            if (local)
            {
                llenarDataTable();
                numeroFactura = tbFactura.Text;
            }
            else
            {
                imprimirFacturaRemota();
                // An invoice number unknown to the server aborts before any report is created.
                if (dtFacturas.Rows.Count == 0)
                {
                    MessageBox.Show("Ese número de factura no existe en la base de datos!");
                    BuscarNumeroFactura();
                    return;
                }
                numeroFactura = dtFacturas.Rows[0]["Numero_factura"].ToString();
                tnc = cbTipoNCF.SelectedIndex;
                // A stored Tipo_NCF of "F" selects index 0; any other value selects index 1.
                cbTipoNCF.SelectedIndex = dtFacturas.Rows[0]["Tipo_NCF"].ToString() == "F" ? 0 : 1;
                if (ttr == "1")
                {
                    // The "1" value makes the paid amount be computed from the stored invoice as
                    // Monto_factura + ITBIS − Descuento. For example, 1000 + 180 − 50 gives
                    // "1,130.00".
                    ttr = (Convert.ToDouble(dtFacturas.Rows[0]["Monto_factura"].ToString()) + Convert.ToDouble(dtFacturas.Rows[0]["ITBIS"].ToString()) - Convert.ToDouble(dtFacturas.Rows[0]["Descuento"].ToString())).ToString("N");
                }
            }
            // Without an entered payment, the report shows the net total as paid.
            if (tbPago.Text == String.Empty)
                tbPago.Text = tbTotalNeto.Text;

            // A printer name containing "POS-80C" uses crFacturaPunto; any other printer uses
            // crFacturaPuntoGen with the same parameters.
            if (cbImpresora.Text.Contains("POS-80C"))
            {
                crFacturaPunto rpt = new crFacturaPunto();
                rpt.PrintOptions.PrinterName = cbImpresora.Text;
                rpt.SetDataSource(datosLocales);
                // The invoice number must parse as an int, or Convert.ToInt32 throws.
                rpt.SetParameterValue("@Factura", Convert.ToInt32(numeroFactura));
                // @Pago is the numeric payment when ttr is "0.00", otherwise ttr's formatted text.
                if (ttr == "0.00")
                    rpt.SetParameterValue("@Pago", Convert.ToDouble(tbPago.Text));
                else
                    rpt.SetParameterValue("@Pago", ttr);
                rpt.SetParameterValue("@TipoNCF", cbTipoNCF.Text);
                rpt.SetParameterValue("@Abono", abono);
                // Nothing is sent to the printer unless Imprime is set. A second copy prints when
                // ckCopia is checked and the number starts with "9". Because of the
                // non-short-circuit &, Substring always runs, so an empty tbFactura throws.
                if (Imprime)
                    rpt.PrintToPrinter(1, false, 0, 0);
                if (ckCopia.Checked & (tbFactura.Text.Substring(0, 1) == "9") && Imprime)
                    rpt.PrintToPrinter(1, false, 0, 0);
                rpt.Dispose();
            }
            else
            {
                crFacturaPuntoGen rpt = new crFacturaPuntoGen();
                rpt.PrintOptions.PrinterName = cbImpresora.Text;
                rpt.SetDataSource(datosLocales);
                rpt.SetParameterValue("@Factura", Convert.ToInt32(numeroFactura));
                if (ttr == "0.00")
                    rpt.SetParameterValue("@Pago", Convert.ToDouble(tbPago.Text));
                else
                    rpt.SetParameterValue("@Pago", ttr);
                rpt.SetParameterValue("@TipoNCF", cbTipoNCF.Text);
                rpt.SetParameterValue("@Abono", abono);
                if (Imprime)
                    rpt.PrintToPrinter(1, false, 0, 0);
                if (ckCopia.Checked & (tbFactura.Text.Substring(0, 1) == "9") && Imprime)
                    rpt.PrintToPrinter(1, false, 0, 0);
                rpt.Dispose();
            }
            cbTipoNCF.SelectedIndex = tnc;
            pbProcesando.Visible = false;
            // Resetting to "0.00" makes the next print use tbPago again unless ttr is set anew.
            ttr = "0.00";
        }
        #region Eventos Click independiente
        private void tbParteEfectivo_Leave(object sender, EventArgs e)
        {
            // Non-numeric deposit text becomes "0.00" before totals are recalculated and focus
            // returns to product entry.
            if (!esNumero(tbParteEfectivo.Text))
            {
                tbParteEfectivo.Text = "0.00";
            }
            CalcularFactura();
            tbCodigoProducto.Focus();
        }
        #endregion

        private void tbParteEfectivo_KeyPress(object sender, KeyPressEventArgs e)
        {
            if (e.KeyChar == '\r')
            {
                // Moving focus away fires tbParteEfectivo_Leave, which validates the deposit and
                // recalculates totals.
                ActiveControl = tbCodigoProducto;
            }
        }

        private void tbPago_Leave(object sender, EventArgs e)
        {
            // Enter calls this directly, and CalcularDevuelta then moves focus to btImprimir,
            // which fires the real Leave event. So it can run twice; the second pass reads the
            // "N"-formatted payment, which parses back to the same value.
            CalcularDevuelta();
        }
    }
}
