/*
 * Builds one accounting entry in memory and writes it to the Asientos table, one database row per
 * movement. Callers set the header properties, add movements with NuevoMovimiento, then call
 * guardarAsiento. For a new entry, guardarAsiento gets a number from CalcularNumAsiento; for an
 * existing one, it first deletes the stored rows. It then inserts the current movements in one
 * transaction. After a successful save, limpiar empties dtMovimientos and resets the number, so
 * the object can take the next entry. EliminarAsiento removes a stored entry by number.
 */
using System;
using System.Linq;
using System.Data.SqlClient;
using System.Data;
using Factura.Properties;

namespace Factura
{
    public class AsientoContable
    {
        int asientoNumero;
        string asientoDescripcion;
        DateTime asientoFecha;
        int almacen;


        /// <summary>
        /// Public, so code outside the class can replace this table or edit its rows; each row
        /// becomes one database row when saved.
        /// </summary>
        public DataTable dtMovimientos;
        public AsientoContable()
        {
            dtMovimientos = new DataTable();

            AsientoNumero = 0;
            AsientoDescripcion = "";
            AsientoFecha = DateTime.Now;
            Almacen=0;


            // The columns are added without a type, so they hold strings; the decimals passed to
            // NuevoMovimiento are stored as text and parsed back with the table's Locale in
            // guardarAsiento.
            if (dtMovimientos.Columns.Contains("Cuenta") == false)
            {
                dtMovimientos.Columns.Add("Cuenta");
                dtMovimientos.Columns.Add("Nombre");
                dtMovimientos.Columns.Add("Descripcion");
                dtMovimientos.Columns.Add("Debito");
                dtMovimientos.Columns.Add("Credito");
            }
        }
        public int AsientoNumero
        {
            get { return asientoNumero; }
            set { asientoNumero = value; }
        }

        public string AsientoDescripcion
        {
            get { return asientoDescripcion; }
            set { asientoDescripcion = value; }
        }
        public DateTime AsientoFecha
        {
            get { return asientoFecha; }
            set { asientoFecha = value; }
        }
        public int Almacen
        {
            get { return almacen; }
            set { almacen = value; }
        }

        public void NuevoMovimiento(string cNumero, string cNombre, string cDescripcion, decimal db, decimal cr)
        {
          
            // Checked again because dtMovimientos is a public field and may have been replaced
            // since construction by a table without these columns.
            if (dtMovimientos.Columns.Contains("Cuenta") == false)
            {
                dtMovimientos.Columns.Add("Cuenta");
                dtMovimientos.Columns.Add("Nombre");
                dtMovimientos.Columns.Add("Descripcion");
                dtMovimientos.Columns.Add("Debito");
                dtMovimientos.Columns.Add("Credito");
            }

            DataRow nuevo = dtMovimientos.NewRow();
            nuevo["Cuenta"] = cNumero; 
            nuevo["Nombre"] = cNombre;
            nuevo["Descripcion"] = cDescripcion; 
            nuevo["Debito"] = db; 
            nuevo["Credito"] = cr;

            dtMovimientos.Rows.Add(nuevo);
        }
        
        /// <summary>
        /// Resets only the number and the rows; the description, date, Almacen and the table's
        /// columns stay as they were.
        /// </summary>
        public void limpiar()
        {
            this.AsientoNumero = 0;
            this.dtMovimientos.Rows.Clear();
        }

        /// <summary>
        /// Deletes every stored row carrying that number, on its own connection and outside any
        /// transaction.
        /// </summary>
        public void EliminarAsiento(int Asiento)
        {
            SqlConnection conexion = new SqlConnection(Settings.Default.nordarioCn);
            conexion.Open();

            SqlCommand comando = new SqlCommand();
            string consulta = "DELETE [dbo].[Asientos] WHERE Asiento_numero=" + Asiento.ToString().Trim();

            comando = new SqlCommand(consulta, conexion);
            comando.ExecuteNonQuery();
            conexion.Close();
        }
        /// <summary>
        /// Returns the next number as text: "42" when the highest stored number is 41, or "1" on an
        /// empty table. It uses its own connection, outside the transaction of guardarAsiento.
        /// </summary>
        private string CalcularNumAsiento()
        {
            string nAsiento;
            SqlConnection conexion = new SqlConnection(Settings.Default.nordarioCn);
            conexion.Open();

            SqlCommand comando = new SqlCommand();
            // On an empty table MAX returns NULL, so ISNULL makes the first number 1.
            comando.CommandText = "Select ISNULL(Max(Asiento_numero),0)+1  as nAsiento FROM Asientos";
            comando.Connection = conexion;

            SqlDataReader dr = comando.ExecuteReader();
            if (dr.Read()==true)
            {
                nAsiento = dr["nAsiento"].ToString();
            }
            else
            {
                nAsiento = "";
            }
            conexion.Close();

            return nAsiento;
        }

        /// <summary>
        /// Any accion other than "NUEVO", in any letter case, counts as an edit of the entry
        /// numbered AsientoNumero. Returns the saved number as text, or "0" if any step throws; on
        /// failure the rows and number are kept, so the save can be retried.
        /// </summary>
        public string guardarAsiento(string accion)
        {
            SqlConnection conexion = null;
            try
            {
                conexion = new SqlConnection(Settings.Default.nordarioCn);
                conexion.Open();
                SqlTransaction transaccion = conexion.BeginTransaction();

                SqlCommand comando = new SqlCommand();
                comando.Connection = conexion;
                comando.Transaction = transaccion;

                //Si el asiento ya ha sido guardado hay que eliminarlo
                if (accion.ToUpper() != "NUEVO")
                {
                    // The delete runs in the same transaction as the inserts, so a failed insert
                    // leaves the old rows in place.
                    comando.CommandText = "DELETE [dbo].[Asientos] WHERE Asiento_numero=@numero";
                    comando.Parameters.AddWithValue("@numero", this.AsientoNumero);
                    comando.ExecuteNonQuery();
                }
                else
                {
                    // The number is computed as MAX+1 at save time, so a new entry with no
                    // movements inserts no rows and the next new entry gets the same number.
                    AsientoNumero = Convert.ToInt32(CalcularNumAsiento());
                }

                // For an edit with an empty table, the delete above still commits, so saving an
                // entry without movements removes it from the database.
                if (this.dtMovimientos.Rows.Count > 0)
                {
                    foreach (DataRow dr in this.dtMovimientos.Rows)
                    {
                        // Debito_anterior and Credito_anterior are always written as 0, and every
                        // movement gets the header's number, date and Almacen.
                        comando.CommandText = "INSERT INTO [dbo].[Asientos] ([Asiento_numero],[Fecha_asiento],[Cuenta_asiento],[Descripcion],[Debito],[Credito],[Debito_anterior],[Credito_anterior],[id_almacen]) VALUES (@numero, @fecha, @cuenta, @descripcion, @debito, @credito, 0, 0, @almacen)";
                        // Clearing also drops the @numero parameter added for the delete, so each
                        // insert starts with only its own seven parameters.
                        comando.Parameters.Clear();
                        comando.Parameters.AddWithValue("@numero", this.AsientoNumero);
                        // Only the date part is stored; the time of AsientoFecha is dropped.
                        comando.Parameters.AddWithValue("@fecha", this.AsientoFecha.Date);
                        comando.Parameters.AddWithValue("@cuenta", dr["Cuenta"].ToString());
                        comando.Parameters.AddWithValue("@descripcion", dr["Descripcion"].ToString());
                        // Parsed with the table's Locale, so the decimal separator in the stored
                        // text is read by that culture's rules.
                        comando.Parameters.AddWithValue("@debito", Convert.ToDecimal(dr["Debito"], this.dtMovimientos.Locale));
                        comando.Parameters.AddWithValue("@credito", Convert.ToDecimal(dr["Credito"], this.dtMovimientos.Locale));
                        comando.Parameters.AddWithValue("@almacen", this.Almacen);

                        comando.ExecuteNonQuery();

                    }
                }

                transaccion.Commit();
                conexion.Close();


                // Read before limpiar, which sets AsientoNumero back to 0.
                string xnumero = this.AsientoNumero.ToString();
                this.limpiar();
                return xnumero;

            }
            catch
            {
                // Closing the connection rolls back any pending transaction.
                if (conexion != null)
                {
                    conexion.Close();
                }
                return "0";
            }



        }
    }
}
