/*
 * Converts database cell values to numbers, text or dates, and syncs invoices one at a time. Each
 * converter maps null and DBNull to a default (0, empty string or null) and otherwise uses
 * Convert, so values that can't be converted still throw. procFact takes the first header row of
 * fte and the detail rows of pfe with the same Numero_factura, and passes both to
 * sincronizarFactura on a thread-pool thread. On a positive result it deletes that invoice's rows
 * from both caller tables, which moves the loop on; otherwise it stops.
 */
using System;
using System.Data;
using System.Windows.Forms;
namespace Factura
{
    public partial class Factura : Form
    {
        // ===================== Helpers de conversión segura (INTERNO DEL PROYECTO) =====================
        internal static decimal DecimalSeguro(object v)
        {
            if (v == null || v == DBNull.Value) return 0m;
            // Rounds to two places with midpoints away from zero, so 2.345 becomes 2.35 and -2.345
            // becomes -2.35.
            return Math.Round(Convert.ToDecimal(v), 2, MidpointRounding.AwayFromZero);
        }
        internal static int EnteroSeguro(object v)
        {
            if (v == null || v == DBNull.Value) return 0;
            return Convert.ToInt32(v);
        }
        internal static long LargoSeguro(object v)
        {
            if (v == null || v == DBNull.Value) return 0L;
            return Convert.ToInt64(v);
        }
        internal static short CortoSeguro(object v)
        {
            if (v == null || v == DBNull.Value) return 0;
            return Convert.ToInt16(v);
        }
        internal static string TextoSeguro(object v)
        {
            if (v == null || v == DBNull.Value) return string.Empty;
            return v.ToString();
        }
        internal static DateTime? FechaSegura(object v)
        {
            if (v == null || v == DBNull.Value) return null;
            return Convert.ToDateTime(v);
        }
        // ==============================================================================================
        public async System.Threading.Tasks.Task procFact(DataTable fte, DataTable pfe)
        {
            // Clone copies only the schema, so imported rows fit the same columns and the caller's
            // rows stay in place.
            DataTable ft1 = fte.Clone();
            DataTable pf1 = pfe.Clone();

            while (fte.Rows.Count > 0)
            {
                // Cleared on each pass so each sync call gets only the current invoice.
                ft1.Clear(); pf1.Clear();

                ft1.ImportRow(fte.Rows[0]);
                string numFactura = ft1.Rows[0]["Numero_factura"].ToString();

                foreach (DataRow r in pfe.Rows)
                {
                    // Rows are matched on the string form of Numero_factura, not its typed value.
                    if (r["Numero_factura"].ToString() == numFactura)
                    {
                        pf1.ImportRow(r);
                    }
                }

                int res = 0;
                // The sync call blocks while it runs, so it runs on a pool thread and the awaiting
                // method is not held up.
                await System.Threading.Tasks.Task.Run(() =>
                {
                    res = sincronizarFactura(ft1, pf1).GetAwaiter().GetResult();
                });

                // Only a positive result removes the invoice. Otherwise the loop breaks, leaving
                // this and later invoices in fte and pfe.
                if (res > 0)
                {
                    i = i + res;
                    fte.Rows.RemoveAt(0);
                    // Walks backwards so RemoveAt doesn't shift rows that are still to be checked.
                    for (int d = pfe.Rows.Count - 1; d >= 0; d--)
                    {
                        if (pfe.Rows[d]["Numero_factura"].ToString() == numFactura) pfe.Rows.RemoveAt(d);
                    }
                    if (fCount > 1)
                        Invoke((MethodInvoker)(() => lbEspere.Text = i.ToString() + " de " + fCount.ToString() + " facturas procesadas correctamente!"));
                }
                else { MessageBox.Show("Ocurrió un error y no se pudo sincronizar todas las facturas!"); break; }
            }
            // Runs after the loop ends, including after a break.
            if (esNumero(NotaCredito)) registrarUsoNC();
        }
    }
}
