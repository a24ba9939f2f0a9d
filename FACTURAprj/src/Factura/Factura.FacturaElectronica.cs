/*
 * Handlers and helpers for the invoice form. The recovery button hands a date range to a replay
 * service on a worker thread and streams its log lines and progress events into a dialog. The
 * payment-type combo switches to a bank-transfer picker or resets for cash entry. Invoice data
 * from two tables (a header row and item rows) becomes an e-CF model with per-line rounded totals;
 * the internal NCF type is mapped to an e-CF code, and XML signing is a JSON POST to a signing
 * endpoint.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using System.Data.OleDb;
using System.Text;
using System.Windows.Forms;
using CrystalDecisions.Shared;
using System.Diagnostics;
using MailKit;
using Microsoft.Graph;
using MimeKit;
using MailKit.Security;
using Microsoft.Identity.Client;
using System.Xml;
using System.IO.Compression;
using System.Net.Http;
using Newtonsoft.Json;
using System.Threading.Tasks;

namespace Factura
{
   public partial class Factura : Form
   {
       /// <summary>
       /// Async void event handler: ProcessRange runs on the thread pool so the form stays
       /// responsive while the dialog shows progress.
       /// </summary>
       private async void btnRecuperar_Click(object sender, EventArgs e)
       {
           var svc = new ReplayerService();
           var dlg = new ProgressDialog(svc.BackupFolder, svc.ArchiveFolder, svc.ErrorsFolder);
           dlg.Show(this);

           // Both Progress<T> objects are created here on the UI thread, so their callbacks run on
           // that thread and may touch the dialog directly.
           var log = new Progress<string>(msg => dlg.AppendLog(msg));
           ProgressEvent ultimo = null;
           // ultimo keeps the most recent event so the dialog can show the final state after the
           // await; it stays null if no event was reported.
           var ui = new Progress<ProgressEvent>(ev => { ultimo = ev; dlg.Report(ev); });

           // .Date drops the time part, so the range covers whole days. If ProcessRange throws,
           // the exception surfaces at this await and MarkCompleted is not reached.
           await System.Threading.Tasks.Task.Run(() =>
               svc.ProcessRange(dtpDesde.Value.Date, dtpHasta.Value.Date, log, ui));

           dlg.MarkCompleted(ultimo);
           dlg.Activate();
       }

        private void label24_Click(object sender, EventArgs e)
        {

        }

        private void cbTipoPago_SelectedIndexChanged(object sender, EventArgs e)
        {
            // Exact text match; any other payment text takes the else branch.
            if (cbTipoPago.Text == "Transferencia") 
            {
                // The transfer combo takes the payment combo's place and opens its list at once so
                // the user picks right away.
                cbTipoPago.Visible = false;
                cbTransferencia.Visible = true;
                cbTransferencia.DroppedDown = true;
                this.ActiveControl = cbTransferencia;
            }
            else
            {
                // Non-transfer payments clear any account left from an earlier choice and move
                // focus to the cash-part field.
                tbCuenta.Text = "";
                this.ActiveControl = tbParteEfectivo;
            }

        }

        private void pictureBox1_Click_1(object sender, EventArgs e)
        {
            var start = new ProcessStartInfo();

            
        }

        // ---------------------------------------
        //  FUNCIONES
        // ---------------------------------------
        private xFactura ConstruirFactura(DataTable ft, DataTable pf, string eNCF)
        {
            // Null or DBNull becomes 0; values round to cents with halves away from zero, so 2.345
            // becomes 2.35.
            decimal R2(object db) =>
                db == null || db == DBNull.Value ? 0m : Math.Round(Convert.ToDecimal(db), 2, MidpointRounding.AwayFromZero);

            string ToStr(object dr) =>
                dr == null || dr == DBNull.Value ? "" : dr.ToString();

            // A missing date falls back to the current local time.
            DateTime ToDate(object dt) =>
                dt == null || dt == DBNull.Value ? DateTime.Now : Convert.ToDateTime(dt);

            // Only the first header row is read; an empty header table stops the build.
            if (ft.Rows.Count == 0)
                throw new Exception("No hay datos de factura");

            var row = ft.Rows[0];

            decimal subTotal = 0m;
            decimal totalGravado = 0m;
            decimal totalExento = 0m;
            decimal itbis = 0m;
            decimal descuento = 0m;
            decimal total = 0m;

            var items = new List<DetalleItem>();
            int linea = 1;

            // Each item row becomes one line, numbered from 1 in table order.
            foreach (DataRow r in pf.Rows)
            {
                decimal cantidad = R2(r["Cantidad"]);
                decimal precio = R2(r["Precio_unitario"]);
                decimal itbisItem = R2(r["ITBIS"]);
                decimal descItem = R2(r["Descuento"]);

                // brutoItem = precio × cantidad
                decimal brutoItem = Math.Round(cantidad * precio, 2, MidpointRounding.AwayFromZero);

                // itbisMonto = itbisItem × cantidad
                decimal itbisMonto = Math.Round(itbisItem * cantidad, 2, MidpointRounding.AwayFromZero);

                // descMonto = descItem × cantidad
                decimal descMonto = Math.Round(descItem * cantidad, 2, MidpointRounding.AwayFromZero);

                // totalLinea = bruto − desc + itbis
                decimal totalLinea = Math.Round(brutoItem - descMonto + itbisMonto, 2, MidpointRounding.AwayFromZero);

                // A line counts as exempt when its per-unit ITBIS is zero or negative; any
                // positive amount is tagged at 18 percent, whatever its actual ratio to the price.
                bool exento = itbisItem <= 0m;
                decimal tasaITBIS = exento ? 0m : 18m;

                // Totals add the already-rounded line amounts, so they match the sum of the lines.
                // Example: 3 units at 10.50 with unit ITBIS 1.89 and discount 0.50 give gross
                // 31.50, ITBIS 5.67, discount 1.50, line total 35.67, and 30.00 goes to the taxed
                // total.
                subTotal += brutoItem;
                itbis += itbisMonto;
                descuento += descMonto;
                total += totalLinea;

                if (exento)
                    totalExento += (brutoItem - descMonto);
                else
                    totalGravado += (brutoItem - descMonto);

                items.Add(new DetalleItem
                {
                    Linea = linea++,
                    Codigo = ToStr(r["Codigo_producto"]),
                    Nombre = ToStr(r["Descripcion"]),
                    Cantidad = cantidad,
                    Precio = precio,
                    ITBIS = itbisItem,
                    Descuento = descItem,
                    TasaITBIS = tasaITBIS,
                    Total = totalLinea
                });
            }


            // A blank RNC marks a final consumer: the client gets the all-zero RNC and type 2
            // instead of type 1.
            string rnc = ToStr(row["RNC"]).Trim();
            bool consumidor = string.IsNullOrWhiteSpace(rnc);

            string formaPago = ToStr(row["Modo_pago"]);


            // The issuer block is fixed and does not come from the tables; the header amounts are
            // sums of two-decimal values, so the final rounding leaves them unchanged.
            var factura = new xFactura
            {
                ENCF = eNCF,
                TipoeCF = MapTipoECF(ToStr(row["Tipo_NCF"])),
                Fecha = ToDate(row["Fecha_factura"]),

                Emisor = new Emisor
                {
                    RNC = "101000000",
                    Nombre = "EMPRESA EJEMPLO SRL",
                    Direccion = "Calle Ejemplo 1, Ciudad Ejemplo, RD",
                    Telefono = "809-555-0100"
                },

                Cliente = new xCliente
                {
                    RNC = consumidor ? "000000000" : rnc,
                    Nombre = ToStr(row["Vendido_cuenta"]),

                    // XSD: 1=Normal, 2=Consumidor, 3=Gubernamental
                    TipoCliente = consumidor ? 2 : 1
                },

                SubTotal = Math.Round(subTotal, 2),
                TotalGravado = Math.Round(totalGravado, 2),
                TotalExento = Math.Round(totalExento, 2),
                ITBIS = Math.Round(itbis, 2),
                Descuento = Math.Round(descuento, 2),
                Total = Math.Round(total, 2),

                FormaPago = formaPago,
                Vendedor = ToStr(row["Vendedor"]),

                Items = items
            };

            return factura;
        }

        // -----------------------------
        //      MAP TIPO e-CF
        // -----------------------------
        private string MapTipoECF(string tipo)
        {
            // Mapear tus tipos internos del sistema viejo → e-CF DGII
            switch (tipo)
            {
                // Internal one-letter codes map to e-CF types 31 to 34; any other value, including
                // an empty one, throws and aborts the invoice build.
                case "C": return "31"; // Crédito Fiscal
                case "F": return "32"; // Factura Consumo
                case "D": return "33"; // Nota Débito
                case "N": return "34"; // Nota Crédito
                default: throw new Exception("Tipo NCF no válido: " + tipo);
            }
        }

        /// <summary>
        /// Sends the unsigned XML as a JSON body and returns the signed XML from the response; the
        /// outcome is judged by the response's Success field, and its Error text becomes the
        /// exception message.
        /// </summary>
        private async Task<string> FirmarXmlRemoto(string xml)
        {
            using (var client = new HttpClient())
            {
                var payload = new SignRequest { Xml = xml };

                var json = new StringContent(
                    JsonConvert.SerializeObject(payload),
                    Encoding.UTF8,
                    "application/json"
                );

                var resp = await client.PostAsync("https://localhost:44356/api/firma/sign", json);
                var body = await resp.Content.ReadAsStringAsync();

                var result = JsonConvert.DeserializeObject<SignResponse>(body);

                if (!result.Success)
                    throw new Exception(result.Error);

                return result.XmlFirmado;
            }
        }

        /// <summary>
        /// Releases the designer-created components before base disposal.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
    }

}
