/*
 * Records a cash withdrawal typed into the form. The caller sets TurnoActual, UsuarioActual,
 * Almacen and Impresora before showing it. On save, button1_Click checks the fields and builds a
 * two-line accounting entry: a debit to the account of the chosen concept and a credit to the cash
 * account read through CuentaInterfaz. It stores that entry, increments the withdrawal counter in
 * NumFact and inserts a Retiros row that carries both numbers, then sends a notification and calls
 * imprimirRecibo. imprimirRecibo reloads that row, prints it and exports it as a PDF.
 */
using System;
using System.IO;
using System.Data;
using System.Data.SqlClient;
using System.Windows.Forms;
using Factura.Properties;
using CrystalDecisions.Shared;
using CrystalDecisions.CrystalReports.Engine;

namespace Factura
{
    public partial class Retiro : Form
    {
        /// <summary>
        /// Set by the caller before the form is shown; UsuarioActual is upper-cased in the message
        /// and Impresora is searched with Contains, so both must be non-null by the time a save
        /// gets that far.
        /// </summary>
        public short TurnoActual;
        public string UsuarioActual;
        public int Almacen;
        public string Impresora;

        public Retiro()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Fills the concept table behind cbConcepto, so SelectedValue holds the concept's
        /// Numero_cuenta that button1_Click posts the debit to.
        /// </summary>
        private void Retiro_Load(object sender, EventArgs e)
        {
            this.conceptos_de_RetirosTableAdapter.Fill(this.nordarioDataSet.Conceptos_de_Retiros);
        }

        private void button1_Click(object sender, EventArgs e)
        {
            // The button stays disabled after a rejected or failed attempt; the edit and key
            // handlers further down turn it back on.
            button1.Enabled = false;

            double monto;
            // A negative amount passes this check; only empty Recibe or Comentario, unparsable
            // text and exactly zero are rejected, and return leaves the form open.
            if (tbComentario.Text == "" || tbRecibe.Text == "" || !double.TryParse(tbMonto.Text, out monto) || monto == 0 )
            {
                System.Windows.Forms.MessageBox.Show("Faltan datos que son requeridos, llene todos los campos!");
                return;
            }

            // Prepara Asiento contable para retiro

            var AsientoNuevo = new AsientoContable();

            AsientoNuevo.Almacen = Almacen;
            AsientoNuevo.AsientoDescripcion = "Registro de retiro de caja";
            AsientoNuevo.AsientoFecha = DateTime.Now;

            // Balanced pair: for an amount of 150.50 the concept account gets a 150.50 debit and
            // the cash account a 150.50 credit.
            AsientoNuevo.NuevoMovimiento(cbConcepto.SelectedValue.ToString(), "", tbComentario.Text, Convert.ToDecimal(tbMonto.Text), 0);
            AsientoNuevo.NuevoMovimiento(CuentaInterfaz("Cuenta_efectivo"), "", tbComentario.Text, 0, Convert.ToDecimal(tbMonto.Text));

            // The entry is saved before the withdrawal row so its number can go into
            // Asiento_numero. If the database block below fails, this entry is deleted again.
            string AsientoNumero = AsientoNuevo.guardarAsiento("NUEVO");

            // Stays "0" if the database block fails before ExecuteScalar, but that path returns
            // before the number is used.
            object SigRetiro = "0";

            try
            {
                //se conecta a la base de datos
                SqlConnection sqlConnection1 = new SqlConnection(Settings.Default.nordarioCn);
                sqlConnection1.Open();

                //Guarda el número de retiro en la tabla de Numfact
                SqlCommand sqlCommand1 = new SqlCommand("UPDATE [dbo].[NumFact] SET Numero_retiro=Numero_retiro+1", sqlConnection1);
                // Increment then read on the same connection; the value read back becomes this
                // withdrawal's number, e.g. 41 becomes 42.
                sqlCommand1.ExecuteNonQuery();

                SqlCommand sqlRetiro = new SqlCommand("SELECT Numero_retiro FROM [dbo].[NumFact]", sqlConnection1);
                SigRetiro = sqlRetiro.ExecuteScalar();

                // Guarda el retiro realizado en la tabla retiros
                SqlCommand sqlCommand2 = new SqlCommand("INSERT INTO [dbo].[Retiros] ([Turno],[Fecha],[Monto],[Concepto],[Impreso],[Vendedor],[id_almacen],[Num_retiro],[Comentario],[Recibido_por],[Asiento_numero]) "+
                    " VALUES(@Turno,@Fecha,@Monto,@Concepto,0,@Vendedor,@Almacen,@NumRetiro,@Comentario,@Recibe,@Asiento)", sqlConnection1);
                // The Impreso column is written as the literal 0 in the SQL text rather than as a
                // parameter.
                sqlCommand2.Parameters.AddWithValue("@Turno", TurnoActual);
                sqlCommand2.Parameters.AddWithValue("@Fecha", DateTime.Now);
                sqlCommand2.Parameters.AddWithValue("@Monto", Convert.ToDecimal(tbMonto.Text));
                sqlCommand2.Parameters.AddWithValue("@Concepto", cbConcepto.Text);
                // A null user name is stored as an empty string here, although the message below
                // calls ToUpper on it.
                sqlCommand2.Parameters.AddWithValue("@Vendedor", UsuarioActual ?? "");
                sqlCommand2.Parameters.AddWithValue("@Almacen", Almacen);
                sqlCommand2.Parameters.AddWithValue("@NumRetiro", SigRetiro);
                sqlCommand2.Parameters.AddWithValue("@Comentario", tbComentario.Text);
                sqlCommand2.Parameters.AddWithValue("@Recibe", tbRecibe.Text);
                sqlCommand2.Parameters.AddWithValue("@Asiento", AsientoNumero);
                sqlCommand2.ExecuteNonQuery();

                sqlConnection1.Close();
            }
            catch
            {
                System.Windows.Forms.MessageBox.Show("Hubo un error al acceder a la base de datos, puede que el retiro no se haya guardado correctamente, favor informar al administrador del sistema!");
                // guardarAsiento gives "0" when it saved nothing. No e-mail or receipt goes out
                // for a withdrawal that was not recorded.
                if (AsientoNumero != "0") AsientoNuevo.EliminarAsiento(Convert.ToInt32(AsientoNumero));
                return;
            }

            string Mensaje;
            // The amount is copied from the raw text box, so it appears exactly as typed, not
            // reformatted.
            Mensaje = UsuarioActual.ToUpper() + " ha realizado un retiro por un monto de " + tbMonto.Text + " pesos, a nombre de: " + tbRecibe.Text + ", por concepto de: " + cbConcepto.Text + 
                ", con la descripción de:  " + tbComentario.Text + ", en su turno " + TurnoActual.ToString() + ", registrado en el asiento No.: " + AsientoNumero;

            //Envia correo

            EnviarMsg enviamensajes = new EnviarMsg();
            // The subject carries the number read from NumFact.
            enviamensajes.Enviar("notificaciones@tienda.example", "Notificación de retiro de caja No. " + SigRetiro.ToString(), Mensaje, "", "", true);

            // Impimir ticket
            imprimirRecibo(Convert.ToInt64(SigRetiro.ToString()));

            imprimirRecibo(Convert.ToInt64(SigRetiro.ToString()));
            this.Close();
        }

        /// <summary>
        /// Loads the Retiros row with the given Num_retiro into a DataSet, picks one of two report
        /// layouts by printer name, prints one copy only when cbImprimir is checked, and always
        /// exports a PDF under Archivos/Retiros next to the executable. Any failure, including a
        /// failed connection, only shows a message, so the caller continues and closes the form.
        /// </summary>
        private void imprimirRecibo(Int64 nRetiro)
        {
            try
            {
                DataSet RecordIDataSet = new DataSet();

                SqlConnection sqlConnection1 = new SqlConnection(Settings.Default.nordarioCn);

                sqlConnection1.Open();
                // The number is a long formatted into the SQL text, so only digits reach the
                // query.
                SqlDataAdapter sqlDataAdapter1 = new SqlDataAdapter("SELECT *  FROM [dbo].[Retiros] WHERE Num_retiro=" + nRetiro.ToString(), sqlConnection1);
                sqlDataAdapter1.Fill(RecordIDataSet, "Retiros");

                // A printer name containing that text gets the crRetiro layout; every other name
                // gets crRetiroGen.
                if (Impresora.Contains("POS-80C"))
                {
                    crRetiro CrystalReport = new crRetiro();
                    
                    CrystalReport.PrintOptions.PrinterName = Impresora;

                    CrystalReport.SetDataSource(RecordIDataSet);

                    // Unchecking Imprimir skips the paper copy only; the PDF export below still
                    // runs.
                    if (cbImprimir.Checked == true)
                    {
                        CrystalReport.PrintToPrinter(1, false, 0, 0);
                    }

                    // Verifica que exista el directorio
                    if (!Directory.Exists(Path.Combine(Application.StartupPath, @"Archivos/Retiros")))
                    {
                        Directory.CreateDirectory(Path.Combine(Application.StartupPath, @"Archivos/Retiros"));
                    }

                    // Verifica que no exista el archivo
                    if (File.Exists(Path.Combine(Application.StartupPath, @"Archivos/Retiros/RE" + nRetiro.ToString() + ".pdf")))
                    {
                        // Si existe el archivo, se le agrega la hora al nombre para guardar
                        CrystalReport.ExportToDisk(ExportFormatType.PortableDocFormat, Path.Combine(Application.StartupPath, @"Archivos/Retiros/RE" + nRetiro.ToString() + System.DateTime.Now.ToString("-yyyyMMddhhmmss") + ".pdf"));
                    }
                    else
                    {
                        // First export for number 42 is named RE42.pdf; later ones append a dash
                        // and the current time in yyyyMMddhhmmss form, where hh is the 12-hour
                        // field.
                        CrystalReport.ExportToDisk(ExportFormatType.PortableDocFormat, Path.Combine(Application.StartupPath, @"Archivos/Retiros/RE" + nRetiro.ToString() + ".pdf"));
                    }

                    // The connection is still open at this point and is closed only after either
                    // branch finishes.
                    CrystalReport.Dispose();
                }
                else
                {
                    crRetiroGen CrystalReportGen = new crRetiroGen();
                    
                    CrystalReportGen.PrintOptions.PrinterName = Impresora;

                    CrystalReportGen.SetDataSource(RecordIDataSet);

                    if (cbImprimir.Checked == true)
                    {
                        CrystalReportGen.PrintToPrinter(1, false, 0, 0);
                    }

                    if (!Directory.Exists(Path.Combine(Application.StartupPath, @"Archivos/Retiros")))
                    {
                        Directory.CreateDirectory(Path.Combine(Application.StartupPath, @"Archivos/Retiros"));
                    }

                    if (File.Exists(Path.Combine(Application.StartupPath, @"Archivos/Retiros/RE" + nRetiro.ToString() + ".pdf")))
                    {
                        // Same naming rule as the other layout: an existing RE<number>.pdf is kept
                        // and the new file gets a time suffix.
                        CrystalReportGen.ExportToDisk(ExportFormatType.PortableDocFormat, Path.Combine(Application.StartupPath, @"Archivos/Retiros/RE" + nRetiro.ToString() + System.DateTime.Now.ToString("-yyyyMMddhhmmss") + ".pdf"));
                    }
                    else
                    {
                        CrystalReportGen.ExportToDisk(ExportFormatType.PortableDocFormat, Path.Combine(Application.StartupPath, @"Archivos/Retiros/RE" + nRetiro.ToString() + ".pdf"));
                    }

                    CrystalReportGen.Dispose();

                }

                sqlConnection1.Close();
            }
            catch
            {
                System.Windows.Forms.MessageBox.Show("Ocurrió un error al imprimir el retiro de caja!");
            }
        }

        /// <summary>
        /// Returns the value of the named column from the first row of Interfaz Contabilidad, or an
        /// empty string when the table has no rows. The argument is spliced into the SELECT as a
        /// column name, so it must be a column name, not a value.
        /// </summary>
        private string CuentaInterfaz(string nCuenta)
        {
            string Cuenta;

            SqlConnection sqlConnection1 = new SqlConnection(Settings.Default.nordarioCn);
            sqlConnection1.Open();

            SqlCommand sqlCommand1 = new SqlCommand("SELECT " + nCuenta + " As Cuenta FROM [Nordario].[dbo].[Interfaz Contabilidad]", sqlConnection1);

            SqlDataReader sqlDataReader1 = sqlCommand1.ExecuteReader();

            // Only the first row is read; any further rows are ignored.
            if (sqlDataReader1.Read())
            {
                Cuenta = sqlDataReader1["Cuenta"].ToString();
            }
            else
            {
                Cuenta = "";
            }

            sqlConnection1.Close();

            return Cuenta;
        }

        private void tbMonto_Click(object sender, EventArgs e)
        {
            tbMonto.SelectAll();
        }

        /// <summary>
        /// Any key in the amount box re-enables saving; Enter also triggers the save directly,
        /// because AcceptsReturn lets the box receive that key.
        /// </summary>
        private void tbMonto_KeyPress(object sender, KeyPressEventArgs e)
        {
            button1.Enabled = true;

            if (e.KeyChar == (char)Keys.Enter)
            {
                button1_Click(sender, e);
            }
        }

        /// <summary>
        /// Changing any required input re-enables the save button after a rejected attempt.
        /// </summary>
        private void cbConcepto_SelectedIndexChanged(object sender, EventArgs e)
        {
            button1.Enabled = true;
        }

        private void tbRecibe_TextChanged(object sender, EventArgs e)
        {
            button1.Enabled = true;
        }

        private void tbComentario_TextChanged(object sender, EventArgs e)
        {
            button1.Enabled = true;
        }
    }
}
