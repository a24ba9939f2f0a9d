/*
 * Keeps local text copies of server lists in the Archivos folder beside the executable and reads
 * them back to fill combo boxes, autocomplete lists and lookups. The copiar methods query SQL
 * Server through the configured connection and rewrite each file as lines of fields joined by "♠";
 * mostrarEmpleados, mostrarSucursales, llenarClientes and BuscarNombreCliente split those same
 * layouts, so a change to field order must be made on both sides. RNC lookups scan the
 * pipe-delimited DGII_RNC.TXT and join physical lines until a record is complete. Local invoice
 * numbers come from Factura.txt. The remaining handlers check input, move focus, show tips, and
 * allow cuadre, retiro and cobro only with a server connection and a turno greater than zero.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.Drawing;
using System.IO;
using System.Windows.Forms;

namespace Factura
{
    public partial class Factura : Form
    {
        /// <summary>
        /// Scans DGII_RNC.TXT for a record whose first field equals textoABuscar exactly and
        /// returns its second field, or "" when none matches. A line whose second field has no
        /// closing pipe is kept in acumu and put in front of the next line. For example, "101|ACME
        /// SRL|x" collapses to "101|ACME SRL|x", so vc is "101" and the result is "ACME SRL".
        /// </summary>
        private string buscarRNCbien(string textoABuscar)
        {
            int q = 0;
            SqlConnection cn = new SqlConnection(Properties.Settings.Default.nordarioCn);
            cn.Open();

            using (StreamReader listado = new StreamReader(Path.Combine(Application.StartupPath, "Archivos\\DGII_RNC.TXT")))
            {
                // acumu holds "code|partial text" from a line whose second field has not ended
                // yet; it is "" once a record is complete.
                string vl, vc, vn, acumu = "";

                while ((vl = listado.ReadLine()) != null)
                {
                    if (vl.Trim() != "")
                    {
                        int pos;
                        q += 1;
                        // Each pass turns every pair of spaces into one, so a run of four spaces
                        // becomes two and then one; ten passes flatten long padding runs.
                        for (int su = 0; su < 10; su++)
                        {
                            vl = vl.Replace("  ", " ");
                        }
                        // The carried text is joined with no space in between, and the joined line
                        // is trimmed again.
                        vl = acumu + vl.Trim();
                        pos = vl.IndexOf("|");
                        // A non-blank line with no pipe at all gives IndexOf -1, and Substring(0,
                        // -1) throws ArgumentOutOfRangeException.
                        vc = vl.Substring(0, pos);
                        vl = vl.Substring(pos + 1);
                        pos = vl.IndexOf("|");
                        // No second pipe means the name runs on to the next physical line, so the
                        // code and the text so far are carried forward.
                        if (pos == -1)
                        {
                            acumu = vc + "|" + vl;
                        }
                        else
                        {
                            acumu = "";
                            vn = vl.Substring(0, vl.IndexOf("|"));
                            // The comparison is exact: neither side is trimmed, and leading zeros
                            // or dashes must match.
                            if (vc == textoABuscar)
                            {
                                return vn;
                            }
                        }
                    }
                }
            }

            cn.Close();

            return "";
        }

        /// <summary>
        /// Counts how many times ch occurs in linea; an empty string gives 0. buscarRNC uses it to
        /// tell when a joined record holds all of its separators.
        /// </summary>
        private int contarCaracter(string linea, char ch)
        {
            int i = 0;
            string palabra = linea;
            for (int q = 0; q < palabra.Length; q++)
            {
                if (palabra[q] == ch)
                    i++;
            }
            return i;
        }
        /// <summary>
        /// Returns the name (second field) of the DGII_RNC.TXT record whose first field equals rnc,
        /// or "" when the file is missing or nothing matches. A record counts as complete when it
        /// has exactly ten pipes. Shorter text is carried in acumulado and put in front of the next
        /// line. For example, "123|JUAN" (one pipe) followed by " PEREZ|a|b|c|d|e|f|g|h|" (nine
        /// pipes) joins into one ten-pipe record. The busy image pbProcesando is shown for the
        /// length of the scan.
        /// </summary>
        private string buscarRNC(string rnc)
        {
            pbProcesando.Visible = true;
            bool encontrado = false;
            string nombre = "";
            string acumulado = "";


            if (File.Exists(Path.Combine(Application.StartupPath, "Archivos/DGII_RNC.TXT")))
            {
                StreamReader listado = new StreamReader(Path.Combine(Application.StartupPath, "Archivos/DGII_RNC.TXT"));

                string linea = listado.ReadLine();
                // The loop stops at end of file or at the first match, so later duplicates of the
                // same code are never read.
                while (linea != null & encontrado == false)
                {
                    // Only the carried part is trimmed; the new line is appended as read, so a
                    // leading space on it stays inside the name.
                    linea = acumulado.Trim() + linea;
                    // A line with more than ten pipes cannot become a record and is dropped, so
                    // later records in the file are still matched.
                    if (contarCaracter(linea, '|') == 10)
                    {
                        acumulado = "";
                        // Exact, case-sensitive match against the first field, with no trimming of
                        // rnc.
                        if (rnc == linea.Substring(0, linea.IndexOf("|")))
                        {
                            linea = linea.Remove(0, linea.IndexOf("|") + 1);
                            nombre = linea.Substring(0, linea.IndexOf("|"));
                            // Twenty passes of pair-to-single replacement squeeze any run of
                            // spaces in the name down to one.
                            for (int g = 0; g < 20; g++)
                            {
                                nombre = nombre.Replace("  ", " ");
                            }
                            encontrado = true;
                        }
                    }
                    else
                    {
                        // With fewer than ten pipes the text is kept to be joined with the next
                        // line.
                        acumulado = contarCaracter(linea, '|') > 10 ? "" : linea;
                    }
                    linea = listado.ReadLine();
                }

                listado.Close();
            }



            pbProcesando.Visible = false;
            return nombre;
        }
        /// <summary>
        /// Returns one more than the highest invoice number in Factura.txt, starting from 899999.
        /// An empty or new file therefore gives 900000, and lines "900003♠…" and "900001♠…" give
        /// 900004. Numbers from 900000 to 999999 begin with "9", which is the first character that
        /// tbRNC_Leave and the client-name handlers test in tbFactura. If the file is missing it is
        /// created empty first.
        /// </summary>
        private int siguienteNumeroFactura()
        {
            int vlr = 899999;
            string linea;
            try
            {
                if (!File.Exists(Path.Combine(Application.StartupPath, "Archivos/Factura.txt")))
                {
                    StreamWriter hm = new StreamWriter(Path.Combine(Application.StartupPath, "Archivos/Factura.txt"), false);
                    hm.Write("");
                    hm.Close();
                }
                StreamReader leer = new StreamReader(Path.Combine(Application.StartupPath, "Archivos/Factura.txt"));

                linea = leer.ReadLine();
                while (linea != null)
                {
                    if (linea.Trim() != "")
                    {
                        // Each non-blank line should start with a number followed by the separator;
                        // a line without the separator, or without a number, is skipped.
                        int numact;
                        int sep = linea.IndexOf("♠");
                        // Only numbers above the current maximum replace it, so entries at or
                        // below 899999 never change the result.
                        if (sep >= 0 && int.TryParse(linea.Substring(0, sep), out numact) && numact > vlr)
                        {
                            vlr = numact;
                        }
                    }
                    linea = leer.ReadLine();
                }
                leer.Close();
            }
            catch
            {

                SonidoError();
                MessageBox.Show("Error al calcular el numero de facturas locales!");
            }

            vlr += 1;

            return vlr;
        }

        /// <summary>
        /// Loads Empleados.txt, written by copiarEmpleados as "id♠name" lines, into a two-column
        /// table and binds it to cbEmpleados with id as the value and name as the text. Any
        /// exception, including a line without the separator, lands in the catch and shows the "not
        /// found" message; cbEmpleados then keeps its earlier data source.
        /// </summary>
        private void mostrarEmpleados()
        {
            try
            {
                StreamReader entrada = new StreamReader(Path.Combine(Application.StartupPath, "Archivos/Empleados.txt"));
                DataTable resl = new DataTable();
                resl.Columns.Add("id");
                resl.Columns.Add("nombre");
                resl.Clear();
                string linea = entrada.ReadLine();
                while (linea != null)
                {
                    DataRow fila = resl.NewRow();
                    // The id is the text before the first separator; everything after it, trimmed,
                    // is the name, so extra separators stay inside the name.
                    fila["id"] = linea.Substring(0, linea.IndexOf("♠"));
                    linea = linea.Remove(0, linea.IndexOf("♠") + 1);
                    fila["nombre"] = linea.Trim();
                    resl.Rows.Add(fila);
                    linea = entrada.ReadLine();
                }
                entrada.Close();
                cbEmpleados.DataSource = resl;
                cbEmpleados.ValueMember = "id";
                cbEmpleados.DisplayMember = "nombre";
                return;
            }
            catch
            {

                SonidoError();
                MessageBox.Show("No se encontró el listado de Empleados!");
                return;
            }
        }
        /// <summary>
        /// Returns "first last" for the client in Clientes.txt whose trimmed code equals the
        /// trimmed codigo, and also writes that client's cedula into tbRNC. Lines follow the
        /// copiarClientes layout code♠first♠last♠cedula♠phone♠address. The whole file is always
        /// read, so if codes repeat, the last match wins. Lines without any separator are skipped.
        /// A line with the separator but fewer than four of them throws, which ends the search and
        /// returns "" even if a match came earlier.
        /// </summary>
        private string BuscarNombreCliente(string codigo)
        {
            try
            {
                StreamReader listado = new StreamReader(Path.Combine(Application.StartupPath, "Archivos/Clientes.txt"));
                string linea;
                string nombre = "";

                linea = listado.ReadLine();
                while (linea != null)
                {
                    if (linea.Contains("♠"))
                    {
                        string codigoc = linea.Substring(0, linea.IndexOf("♠"));
                        linea = linea.Remove(0, linea.IndexOf("♠") + 1);
                        string nom1 = linea.Substring(0, linea.IndexOf("♠"));
                        linea = linea.Remove(0, linea.IndexOf("♠") + 1);
                        nom1 = nom1 + " " + linea.Substring(0, linea.IndexOf("♠"));
                        linea = linea.Remove(0, linea.IndexOf("♠") + 1);
                        string cedulac = linea.Substring(0, linea.IndexOf("♠"));

                        if (codigo.Trim() == codigoc.Trim())
                        {
                            nombre = nom1;
                            tbRNC.Text = cedulac;
                        }
                    }
                    linea = listado.ReadLine();
                }
                listado.Close();
                return nombre;
            }
            catch
            {
                return "";
            }
        }
        /// <summary>
        /// Same parsing as mostrarEmpleados, for Sucursales.txt ("id♠name" lines from
        /// copiarSucursales), bound to cbAlmacen. Any error shows the message and leaves
        /// cbAlmacen's earlier source in place.
        /// </summary>
        private void mostrarSucursales()
        {
            try
            {
                StreamReader entrada = new StreamReader(Path.Combine(Application.StartupPath, "Archivos/Sucursales.txt"));
                DataTable resl = new DataTable();
                resl.Columns.Add("id");
                resl.Columns.Add("nombre");
                resl.Clear();
                string linea = entrada.ReadLine();
                while (linea != null)
                {
                    DataRow fila = resl.NewRow();
                    fila["id"] = linea.Substring(0, linea.IndexOf("♠"));
                    linea = linea.Remove(0, linea.IndexOf("♠") + 1);
                    fila["nombre"] = linea.Trim();
                    resl.Rows.Add(fila);
                    linea = entrada.ReadLine();
                }
                entrada.Close();
                cbAlmacen.DataSource = resl;
                cbAlmacen.ValueMember = "id";
                cbAlmacen.DisplayMember = "nombre";
                return;
            }
            catch
            {

                SonidoError();
                MessageBox.Show("No se pudo llenar el listado de Sucursales!");
                return;
            }
        }
        /// <summary>
        /// Each time the list opens, the mouse pointer jumps to the middle of the primary screen
        /// and the form's cursor becomes the arrow, wherever the form itself is.
        /// </summary>
        private void cbEmpleados_DropDown(object sender, EventArgs e)
        {
            Cursor.Position = new Point(Screen.PrimaryScreen.Bounds.Width / 2, Screen.PrimaryScreen.Bounds.Height / 2);
            this.Cursor = Cursors.Arrow;
        }
        /// <summary>
        /// Runs once the form is first shown and uses state set on the form before: nombreUsuario
        /// fills the locked user box, numeroSucursal picks the branch, and Salir closes the form. A
        /// branch of "0" makes the user pick one from the opened list; any other value is selected
        /// and the list is locked.
        /// </summary>
        private void Factura_Shown(object sender, EventArgs e)
        {
            this.StartPosition = FormStartPosition.CenterScreen;

            tbUsuario.Text = nombreUsuario;
            tbUsuario.Enabled = false;

            if (numeroSucursal == "0" & !Salir)
            {
                MessageBox.Show("Seleccione la sucursal en la que va a facturar!");
                cbAlmacen.SelectedValue = 0;
                cbAlmacen.Enabled = true;
                cbAlmacen.DroppedDown = true;
                ActiveControl = cbAlmacen;
            }
            else
            {
                // Convert.ToInt16 throws FormatException if numeroSucursal is not a whole number,
                // and OverflowException above 32767.
                cbAlmacen.SelectedValue = Convert.ToInt16(numeroSucursal);
                cbAlmacen.Enabled = false;
            }

            // The check comes after the branch handling, so with Salir set the branch is still
            // selected before the form closes.
            if (Salir)
                this.Close();

        }

        /// <summary>
        /// Writes Empleados.txt as "number♠first last" lines for active employees with
        /// Comision_venta = 1, which mostrarEmpleados then reads. On any failure the connection is
        /// closed if it was opened, an error sound and a message are shown, and the file is not
        /// written.
        /// </summary>
        private void copiarEmpleados()
        {
            SqlConnection cn = null;
            try
            {
                // The list is built in memory and the old file is replaced only after the query
                // runs; if the connection fails, the local list is left as it was.
                StringWriter escribir = new StringWriter();

                string consulta;
                cn = new SqlConnection(Properties.Settings.Default.nordarioCn);
                cn.Open();

                // The UNION ALL puts a "Ninguno" row with number 0 first, so the employee list
                // always offers a no-employee choice.
                SqlCommand cmd = new SqlCommand("SELECT 0 As Numero_empleado, 'Ninguno' As Nombre UNION ALL SELECT [Numero_empleado],[Nombre_empleado]+' '+[Apellido_empleado] As Nombre FROM [nordario].[dbo].[Maestro de Empleados] WHERE Estatus='A' and Comision_venta=1", cn);
                SqlDataReader rs = cmd.ExecuteReader();

                while (rs.Read())
                {
                    consulta = rs["Numero_empleado"].ToString() + "♠" + rs["Nombre"].ToString();
                    escribir.WriteLine(consulta);
                }
                rs.Close();

                File.WriteAllText(Path.Combine(Application.StartupPath, "Archivos/Empleados.txt"), escribir.ToString());
                escribir.Close();
                cn.Close();
                return;
            }
            catch
            {
                // cn is still null if the constructor itself threw, which is why it is checked
                // before Close.
                if (cn != null) cn.Close();

                SonidoError();
                MessageBox.Show("No se pudo copiar el listado de empleados localmente!");
                return;
            }
        }
        /// <summary>
        /// Writes Clientes.txt as lines of code, first name, last name, cedula, phone and address,
        /// joined by "♠". llenarClientes and BuscarNombreCliente read the first three or four
        /// fields by position. A value that itself contains "♠" moves the later fields for those
        /// readers. Null columns are written as empty text. On failure the old file stays as it
        /// was.
        /// </summary>
        private void copiarClientes()
        {
            SqlConnection cn = null;
            try
            {
                StringWriter escribir = new StringWriter();

                string consulta;
                cn = new SqlConnection(Properties.Settings.Default.nordarioCn);
                cn.Open();

                SqlCommand cmd = new SqlCommand("SELECT [Codigo_cuenta], [Nombre_cliente], [Apellido_cliente],[Cedula],[Telefono1],[Direccion] FROM [nordario].[dbo].[Clientela]", cn);
                SqlDataReader rs = cmd.ExecuteReader();

                while (rs.Read())
                {
                    consulta = rs["Codigo_cuenta"].ToString() + "♠" + rs["Nombre_cliente"].ToString() + "♠" + rs["Apellido_cliente"].ToString()  + "♠" + rs["Cedula"].ToString()  + "♠" + rs["Telefono1"].ToString()  + "♠" + rs["Direccion"].ToString();

                    escribir.WriteLine(consulta);
                }
                rs.Close();

                File.WriteAllText(Path.Combine(Application.StartupPath, "Archivos/Clientes.txt"), escribir.ToString());
                escribir.Close();
                cn.Close();
                return;
            }
            catch
            {
                if (cn != null) cn.Close();

                SonidoError();
                MessageBox.Show("No se pudo copiar el listado de clientes localmente!");
                return;
            }
        }
        /// <summary>
        /// Writes Sucursales.txt as "id♠name" lines for warehouses with Decomiso = 0, for
        /// mostrarSucursales to bind.
        /// </summary>
        private void copiarSucursales()
        {
            SqlConnection cn = null;
            try
            {
                StringWriter escribir = new StringWriter();

                string consulta;
                cn = new SqlConnection(Properties.Settings.Default.nordarioCn);
                cn.Open();

                SqlCommand cmd = new SqlCommand("SELECT [id_almacen] As id,[Ubicacion] As Nombre FROM [nordario].[dbo].[Almacenes] WHERE Decomiso=0", cn);
                SqlDataReader rs = cmd.ExecuteReader();

                while (rs.Read())
                {
                    consulta = rs["id"].ToString() + "♠" + rs["Nombre"].ToString();

                    escribir.WriteLine(consulta);
                }
                rs.Close();

                File.WriteAllText(Path.Combine(Application.StartupPath, "Archivos/Sucursales.txt"), escribir.ToString());
                escribir.Close();
                cn.Close();
                return;
            }
            catch
            {
                if (cn != null) cn.Close();

                SonidoError();
                MessageBox.Show("No se pudo copiar el listado de sucursales localmente, cierra la aplicacion y vuelve a intentarlo!");
                // Unlike the other copy methods, a failure here also sets UsuarioAutentificado to
                // false.
                UsuarioAutentificado = false;
                return;
            }
        }
        private void copiarProductos()
        {
            SqlConnection cn = null;
            try
            {
                DataTable dt = new DataTable();
                cn = new SqlConnection(Properties.Settings.Default.nordarioCn);
                cn.Open();
                SqlCommand cmd = new SqlCommand("SELECT [Codigo_articulo],[Descripcion],[Marca],[Unidad],[Existencia],[Precio_Venta],[Precio_compra],[Existencia_minima],[Departamento],[Cod_Barra],[Entrada],[Salida],[Opening_balance], [Precio_PEPS] ,[Precio_UEPS] ,[Precio_Promedio] ,[Ubicacion] ,[Cantidad_pedir] ,[Foto] ,[Categoria] ,[Tipo] ,[paga_ITBIS] ,[PrecioB] ,[PrecioC] ,[PrecioCreditoA] ,[PrecioCreditoB] ,[PrecioCreditoC] ,[Porciento_venta] ,[Cuenta_asiento] ,[Lleva_serial] ,[CodigoBarra_opcional] ,[Cantidad_PorMayor] ,[Precio_PorMayor] ,[Precio_PorMayorB] ,[Precio_PorMayorC] ,[Medida_PorMayor] ,[Comision] ,[Existencia_fisica] ,[Existencia_fisicaMayor] ,[ImagenPrevia] ,[Foto2] ,[Foto3] ,[Oferta] ,[Estilo] ,[Size] ,[Suplidor1] ,[Suplidor2] ,[Suplidor3] ,[Porciento_ventaB] ,[Porciento_ventaC] ,[Porciento_creditoA] ,[Porciento_creditoB] ,[Porciento_creditoC] ,[Alias] ,[Comision_porDefecto] ,[Con_receta] FROM MAESTRO", cn);


                // DataTable.Load reads all rows into memory, so the connection can be closed
                // before the file is built.
                dt.Load(cmd.ExecuteReader());
                cn.Close();

                StringWriter escribir = new StringWriter();

                foreach (DataRow row in dt.Rows)
                {
                    // "Cod_barra" and "Precio_venta" differ in case from the selected column
                    // names; DataTable name lookup falls back to a case-insensitive match, so they
                    // still resolve. The price format gives, for example, 1234.5 as "1,234.50",
                    // with the group and decimal marks taken from the current culture.
                    escribir.WriteLine(row["Codigo_articulo"].ToString() + "♠" + row["Cod_barra"].ToString() + "♠" + row["Descripcion"].ToString() + "♠" + Convert.ToDouble(row["Precio_venta"].ToString()).ToString("###,##0.00") + "♠" + row["Tipo"].ToString() + "♠" + (row["Comision"].ToString() == "" ? "0" : row["Comision"].ToString()) + "♠" + (row["Comision_porDefecto"].ToString() == "" ? "0" : row["Comision_porDefecto"].ToString()) + "♠" + row["paga_ITBIS"].ToString() + "♠" + (row["Oferta"].ToString() == "no" ? "0" : row["Oferta"].ToString()));
                }
                File.WriteAllText(Path.Combine(Application.StartupPath, "Archivos/Productos.txt"), escribir.ToString());
                escribir.Close();
            }
            catch
            {
                if (cn != null) cn.Close();
                SonidoError();
                MessageBox.Show("Ha ocurrido un error guardando el listado de productos!");
            }

            return;
        }

        /// <summary>
        /// Same pointer move as cbEmpleados_DropDown, for the branch list.
        /// </summary>
        private void cbAlmacen_DropDown(object sender, EventArgs e)
        {
            Cursor.Position = new Point(Screen.PrimaryScreen.Bounds.Width / 2, Screen.PrimaryScreen.Bounds.Height / 2);
            this.Cursor = Cursors.Arrow;
        }
        /// <summary>
        /// Any text that does not parse as a number, including an empty box, is reset to "0" when
        /// focus leaves.
        /// </summary>
        private void tbDescuentoGlobal_Leave(object sender, EventArgs e)
        {
            if (!esNumero(tbDescuentoGlobal.Text))
            {
                tbDescuentoGlobal.Text = "0";
            }
        }
        /// <summary>
        /// Only Enter acts: the discount must parse as a double before aplicarDescuentoGlobal runs
        /// and focus moves on to the product code. Other keys pass through unchanged.
        /// </summary>
        private void tbDescuentoGlobal_KeyPress(object sender, KeyPressEventArgs e)
        {
            if (e.KeyChar == (char)Keys.Enter)
            {
                Double num = new Double();
                if (!Double.TryParse(tbDescuentoGlobal.Text, out num))
                {
                    SonidoError();
                    MessageBox.Show("El descuento debe ser un numero válido!");
                    ActiveControl = tbDescuentoGlobal;
                    return;
                }

                aplicarDescuentoGlobal();
                this.ActiveControl = tbCodigoProducto;

            }

        }
        /// <summary>
        /// Opens the product search as a modal dialog and copies its codigoBuscado into the code
        /// box. An empty result returns focus to the code box; otherwise CodigoChange runs at once
        /// with its flag set to true.
        /// </summary>
        private void btBuscador_Click(object sender, EventArgs e)
        {
            buscador busque = new buscador();

            busque.ShowDialog();
            tbCodigoProducto.Text = busque.codigoBuscado;

            if (tbCodigoProducto.Text == "")
            {
                this.ActiveControl = tbCodigoProducto;
            }
            else
            {
                this.CodigoChange(sender, e, true);
            }
        }
        private void tbDescuentoGlobal_Enter(object sender, EventArgs e)
        {
            tbDescuentoGlobal.SelectAll();
        }
        /// <summary>
        /// A tbFactura value of "900000", the number siguienteNumeroFactura returns when
        /// Factura.txt holds no invoice numbers, counts as nothing pending. Otherwise, unless Salir
        /// is set, the user is asked whether to sync. On Yes a connection is tried first, and the
        /// sync handler runs only if Conectado is true afterwards. Closing is never cancelled here.
        /// </summary>
        private void Factura_FormClosing(object sender, FormClosingEventArgs e)
        {
            if (tbFactura.Text != "900000" & !Salir)
            {
                DialogResult dr;
                dr = MessageBox.Show("Existen facturas que no han sido sincronizadas. Desea hacerlo ahora?", "ATENCION", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk);
                if (dr.ToString() == "Yes")
                {
                    if (!Conectado) { btConectado_Click(sender, e); }
                    if (Conectado) { button5_Click(sender, e); }
                }
            }
        }
        /// <summary>
        /// Any edit to the NCF box is undone: after the message the box is emptied, so this form
        /// never keeps an NCF value.
        /// </summary>
        private void tbNCF_TextChanged(object sender, EventArgs e)
        {
            SonidoError();
            MessageBox.Show("Si desea una factura con valor fiscal, facturar en la Pagina Web!");
            tbNCF.Text = "";
        }
        private void tbParteEfectivo_Enter(object sender, EventArgs e)
        {
            tbParteEfectivo.SelectAll();
        }
        /// <summary>
        /// New clients can only be created while connected. The code returned by the dialog is then
        /// loaded as if the user had left the client-code box.
        /// </summary>
        private void pictureBox1_Click(object sender, EventArgs e)
        {
            if (Conectado)
            {

                Cliente CuentaCl = new Cliente();
                CuentaCl.ShowDialog();
                tbClienteCodigo.Text = CuentaCl.cod;
                tbClienteCodigo_Leave(sender, e);

            }
            else
            {

                SonidoError();
                MessageBox.Show("Para crear un nuevo cliente debe estar conectado al servidor!");

            }
        }
        /// <summary>
        /// Runs only for invoice numbers starting with "9"; tbFactura must hold at least one
        /// character or Substring throws. For the NCF type at index 1, an RNC is required and must
        /// be found in DGII_RNC.TXT. If it is not found and the form is connected, the client-code
        /// lookup gets a chance to fill the name. If the name or the RNC is still empty, the type
        /// falls back to "Consumidor final" and its list is opened.
        /// </summary>
        private void tbRNC_Leave(object sender, EventArgs e)
        {

            if (tbFactura.Text.Substring(0, 1) != "9")
                return;

            if (cbTipoNCF.SelectedIndex == 1)
            {
                if (tbRNC.Text == "")
                {
                    SonidoError();
                    MessageBox.Show("El numero de RNC es obligatorio para las facturas con valor fiscal, se ha seleccionado Consumidor final!");
                    cbTipoNCF.SelectedItem = "Consumidor final";
                    cbTipoNCF.DroppedDown = true;
                    ActiveControl = cbTipoNCF;
                    return;
                }

                // buscarRNC returns "" when there is no match, which is what the next check tests.
                tbClienteNombre.Text = buscarRNC(tbRNC.Text);
                if (tbClienteNombre.Text == "")
                {
                    if (Conectado)
                    {
                        tbClienteCodigo_Leave(sender, e);
                    }
                    if (tbClienteNombre.Text.Trim() == "" || tbRNC.Text.Trim() == "" )
                    {
                        SonidoError();
                        MessageBox.Show("Ese número de RNC no fue encontrado en el listado de la DGII!");
                        cbTipoNCF.SelectedItem = "Consumidor final";
                        cbTipoNCF.DroppedDown = true;
                        ActiveControl = cbTipoNCF;
                        return;
                    }
                }
                else
                {
                    ActiveControl = tbCodigoProducto;
                }
            }

        }

        private void tbRNC_Enter(object sender, EventArgs e)
        {
            tbRNC.SelectAll();
        }
        private void tbClienteCodigo_Enter(object sender, EventArgs e)
        {
            tbClienteCodigo.SelectAll();
        }
        /// <summary>
        /// Sets ttr to "1" before printing the last invoice stored on the server, and prints only
        /// while connected. BuscarNumeroFactura runs afterwards whether or not anything was
        /// printed.
        /// </summary>
        private void pictureBox2_Click(object sender, EventArgs e)
        {
            ttr = "1";
            pbProcesando.Visible = true;

            if (Conectado)
            {
                Imprimir(false);
            }
            else
            {
                MessageBox.Show("Para imprimir la factura guardada en el servidor debe estar conectado!");
            }
            pbProcesando.Visible = false;
            BuscarNumeroFactura();
        }
        private void pictureBox1_MouseHover(object sender, EventArgs e)
        {
            lbTips.Text = "Para crear un nuevo cliente!";
        }
        private void pictureBox1_MouseLeave(object sender, EventArgs e)
        {
            lbTips.Text = "";
        }

        private void pictureBox2_MouseHover(object sender, EventArgs e)
        {
            lbTips.Text = "Imprime la última factura guardada en el servidor!";
        }
        private void pictureBox2_MouseLeave(object sender, EventArgs e)
        {
            lbTips.Text = "";
        }
        /// <summary>
        /// True when num parses as a double under the current culture, so accepted decimal and
        /// thousands marks follow the regional settings; null or empty text gives false.
        /// </summary>
        private bool esNumero(string num)
        {
            Double valor = new Double();
            if (!Double.TryParse(num, out valor))
            {
                return false;
            }
            else
            {
                return true;
            }
        }
     
        /// <summary>
        /// Invalid text keeps focus in the quantity box with its text selected, so the user cannot
        /// move on until it parses.
        /// </summary>
        private void tbCantidad_Leave(object sender, EventArgs e)
        {
            if (!esNumero(tbCantidad.Text))
            {
                SonidoError();
                MessageBox.Show("El valor introducido no es un número válido!");
                tbCantidad.SelectAll();
                ActiveControl = tbCantidad;
            }
        }
        private void tbPrecio_Leave(object sender, EventArgs e)
        {
            if (!esNumero(tbPrecio.Text))
            {
                SonidoError();
                MessageBox.Show("El valor introducido no es un número válido!");
                tbPrecio.SelectAll();
                ActiveControl = tbPrecio;
            }
        }
        /// <summary>
        /// Once an employee is picked, focus jumps to the quantity box with its text selected.
        /// </summary>
        private void cbEmpleados_DropDownClosed(object sender, EventArgs e)
        {
            tbCantidad.SelectAll();
            ActiveControl = tbCantidad;
        }
        /// <summary>
        /// Leaving the branch list empty reopens it and keeps focus on it. Any non-empty text sends
        /// a mensajeWS notice with the user, branch, label24 text and current time, and it does so
        /// on every leave, not only the first.
        /// </summary>
        private void cbAlmacen_Leave(object sender, EventArgs e)
        {
            if (cbAlmacen.Text == "")
            {
                SonidoError();
                MessageBox.Show("Debe seleccionar una sucursal!");
                cbAlmacen.DroppedDown = true;
                ActiveControl = cbAlmacen;
            }
            else
            {
                mensajeWS(nombreUsuario.ToUpper() + " ha iniciado sesión en la sucursal " + cbAlmacen.Text.ToUpper() + ", "+label24.Text+" hoy : " + DateTime.Now.ToString());
            }
        }
        /// <summary>
        /// Cuadre needs a connection, no local invoices for this user in Factura.txt, and a turno
        /// above 0 from buscarTurno. The branch comes from cbAlmacen.SelectedValue through
        /// Convert.ToInt16.
        /// </summary>
        private void pbCuadre_Click(object sender, EventArgs e)
        {
            if (Conectado)
            {
                if (!HayFacturasLocales())
                {
                    Cuadre cuadre = new Cuadre();
                    cuadre.impresora = cbImpresora.Text;
                    cuadre.VendedorActual = tbUsuario.Text.Trim();
                    cuadre.TurnoActual = buscarTurno();
                    cuadre.Almacen = Convert.ToInt16(cbAlmacen.SelectedValue);
                    if (cuadre.TurnoActual > 0)
                        cuadre.ShowDialog(this);
                    else
                        MessageBox.Show("No se pudo verificar el turno, por favor trate de nuevo!");

                }
                else
                {
                    MessageBox.Show("Tienes facturas guardadas localmente, antes de cuadrar debes sicronizarlas!");
                }
            }
            else
            {
                MessageBox.Show("Para poder cuadrar tienes que conectarte al servidor!");
            }
        }
        /// <summary>
        /// Reads Turno_actual for the user, matching the upper-cased, trimmed name against
        /// Upper(Nombre_usuario) through a parameter. It returns 0 when no row matches and when any
        /// error occurs, including a null turno that cannot be converted; callers treat 0 as "turno
        /// not verified".
        /// </summary>
        private short buscarTurno()
        {
            short turno = 0;
            try
            {
                SqlConnection cn = new SqlConnection(Properties.Settings.Default.nordarioCn);
                cn.Open();

                SqlCommand cmd2 = new SqlCommand("SELECT [Turno_actual] FROM [Nordario].[dbo].[Usuarios] WHERE Upper(Nombre_usuario)=@usuario", cn);
                cmd2.Parameters.AddWithValue("@usuario", tbUsuario.Text.Trim().ToUpper());
                SqlDataReader rs2 = cmd2.ExecuteReader();

                if (rs2.Read())
                {

                    turno = Convert.ToInt16(rs2["Turno_actual"].ToString());

                }
                cn.Close();
            }
            catch
            {
                MessageBox.Show("No se pudo conseguir el Turno Actual, lo siento!");
            }
            return turno;
        }
        private void pbRetiro_MouseHover(object sender, EventArgs e)
        {
            lbTips.Text = "Retiro de caja!";
        }
        private void pbRetiro_MouseLeave(object sender, EventArgs e)
        {
            lbTips.Text = "";
        }
        private void pbCuadre_MouseHover(object sender, EventArgs e)
        {
            lbTips.Text = "Realizar cuadre de caja!";
        }
        private void pbCuadre_MouseLeave(object sender, EventArgs e)
        {
            lbTips.Text = "";
        }
        /// <summary>
        /// True when any line of Factura.txt contains the user's trimmed name, ignoring case. This
        /// is a substring test, so a name found inside a longer name also counts, and an empty user
        /// name matches any line. There is no catch here, so a missing file throws to the caller.
        /// </summary>
        private bool HayFacturasLocales()
        {
            StreamReader archivos = new StreamReader(Path.Combine(Application.StartupPath, "Archivos/Factura.txt"));
            string facLeida = archivos.ReadLine();
            bool exis = false;
            while (facLeida != null & !exis)
            {
                exis = facLeida.ToUpper().Contains(tbUsuario.Text.Trim().ToUpper());
                facLeida = archivos.ReadLine();
            }
            archivos.Close();

            return exis;

        }
        /// <summary>
        /// Retiro needs a connection and a turno above 0; unlike cuadre, pending local invoices do
        /// not block it.
        /// </summary>
        private void pbRetiro_Click(object sender, EventArgs e)
        {
            if (Conectado)
            {
                Retiro retiro = new Retiro();
                retiro.UsuarioActual = tbUsuario.Text.Trim();
                retiro.Almacen = Convert.ToInt16(cbAlmacen.SelectedValue);
                retiro.Impresora = cbImpresora.Text;
                retiro.TurnoActual = buscarTurno();
                if (retiro.TurnoActual > 0)
                    retiro.ShowDialog();
                else
                    MessageBox.Show("No se pudo verificar el turno, por favor trate de nuevo!");
            }
            else
            {
                MessageBox.Show("Para poder hacer retiros tienes que conectarte al servidor!");
            }
        }
        private void pbCobro_MouseHover(object sender, EventArgs e)
        {
            lbTips.Text = "Registrar pago de clientes!";
        }
        private void pbCobro_MouseLeave(object sender, EventArgs e)
        {
            lbTips.Text = "";
        }
        /// <summary>
        /// Cobro follows the same rules as retiro: a connection and a turno above 0.
        /// </summary>
        private void pbCobro_Click(object sender, EventArgs e)
        {
            if (Conectado)
            {
                Cobro cobro = new Cobro();
                cobro.UsuarioActual = tbUsuario.Text.Trim();
                cobro.Almacen = Convert.ToInt16(cbAlmacen.SelectedValue);
                cobro.Impresora = cbImpresora.Text;
                cobro.TurnoActual = buscarTurno();
                if (cobro.TurnoActual > 0)
                    cobro.ShowDialog();
                else
                    MessageBox.Show("No se pudo verificar el turno actual, por favor trate de nuevo!");
            }
            else
            {
                MessageBox.Show("Para poder registrar cobros tienes que conectarte al servidor!");
            }
        }

        /// <summary>
        /// Fills the autocomplete lists for client code and client name. Offline it falls back to
        /// llenarClientes and Clientes.txt; online it queries Clientela directly, with no catch
        /// around the query.
        /// </summary>
        private void AutoCompletarCodigo()
        {
            if (!Conectado)
            {
                llenarClientes();
                return;
            }
            AutoCompleteStringCollection claves = new AutoCompleteStringCollection();
            AutoCompleteStringCollection nombres = new AutoCompleteStringCollection();

            SqlConnection cn = new SqlConnection(Properties.Settings.Default.nordarioCn);
            cn.Open();
            SqlCommand cmd = new SqlCommand("SELECT Codigo_cuenta As Codigo, Nombre_cuenta As Nombre FROM [Nordario].[dbo].[Clientela]", cn);
            SqlDataReader rs = cmd.ExecuteReader();
            while (rs.Read())
            {
                claves.Add(rs["Codigo"].ToString());
                // Each name ends in " ->code"; tbClienteNombre_Leave and btAutoCompletar_Click
                // split on "->" to get the code back.
                nombres.Add(rs["Nombre"].ToString() + " ->" + rs["Codigo"].ToString());
            }

            tbClienteCodigo.AutoCompleteCustomSource = claves;
            tbClienteNombre.AutoCompleteCustomSource = nombres;

            cn.Close();

        }


        /// <summary>
        /// Runs only for invoice numbers starting with "9". A chosen "name -&gt;code" entry puts
        /// the text after the first "-&gt;" into the code box, so "JUAN PEREZ -&gt;0042" gives
        /// "0042", and the code lookup runs. Plain text just moves focus to the product code.
        /// seleccionado is reset so the next click selects all again, and AcceptButton is cleared.
        /// </summary>
        private void tbClienteNombre_Leave(object sender, EventArgs e)
        {

            if (tbFactura.Text.Substring(0, 1) != "9")
                return;

            seleccionado = false;
            if (tbClienteNombre.Text.Contains("->"))
            {
                tbClienteCodigo.Text = tbClienteNombre.Text.Remove(0, tbClienteNombre.Text.IndexOf("->") + 2);
                tbClienteCodigo_Leave(sender, e);
            }
            else
            {
                this.ActiveControl = tbCodigoProducto;
            }
            this.AcceptButton = null;

        }
        /// <summary>
        /// Same split as tbClienteNombre_Leave, but without the invoice-number check and without
        /// moving focus when there is no "-&gt;".
        /// </summary>
        private void btAutoCompletar_Click(object sender, EventArgs e)
        {
            if (tbClienteNombre.Text.Contains("->"))
            {
                tbClienteCodigo.Text = tbClienteNombre.Text.Remove(0, tbClienteNombre.Text.IndexOf("->") + 2);
                tbClienteCodigo_Leave(sender, e);
            }

        }
        private void tbClienteNombre_Enter(object sender, EventArgs e)
        {
            tbClienteNombre.SelectAll();
        }
        /// <summary>
        /// Clicks alternate through seleccionado: the first click selects all the text, and the
        /// next one only clears the flag so the caret stays where the user clicked.
        /// </summary>
        private void tbClienteNombre_Click(object sender, EventArgs e)
        {
            if (seleccionado)
            {
                seleccionado = false;
                return;
            }
            tbClienteNombre.SelectAll();
            seleccionado = true;

        }
        private void tbParteEfectivo_Click(object sender, EventArgs e)
        {
            tbParteEfectivo.SelectAll();
        }
        private void tbClienteCodigo_KeyUp(object sender, KeyEventArgs e)
        {
            if (e.KeyValue == (int)Keys.Enter)
                this.ActiveControl = tbCodigoProducto;
        }
        /// <summary>
        /// Enter with a non-empty name moves focus to the code box, and leaving the name box then
        /// runs tbClienteNombre_Leave.
        /// </summary>
        private void tbClienteNombre_KeyUp(object sender, KeyEventArgs e)
        {
            if (tbFactura.Text.Substring(0, 1) != "9")
                return;

            if (e.KeyValue == (int)Keys.Enter & tbClienteNombre.Text != "")
                this.ActiveControl = tbClienteCodigo;
        }
        /// <summary>
        /// Builds the autocomplete lists from the first three fields of Clientes.txt: codes, and
        /// "first last -&gt;code" names. The lists are assigned only after the whole file parses;
        /// any error, including a line with fewer than three separators, is swallowed and the
        /// earlier lists stay.
        /// </summary>
        private void llenarClientes()
        {
            AutoCompleteStringCollection claves = new AutoCompleteStringCollection();
            AutoCompleteStringCollection nombres = new AutoCompleteStringCollection();
            try
            {
                StreamReader clientes = new StreamReader(Path.Combine(Application.StartupPath, "Archivos/Clientes.txt"));
                string linea = clientes.ReadLine();
                while (linea != null)
                {
                    if (linea.Contains("♠"))
                    {
                        string cod = linea.Substring(0, linea.IndexOf("♠"));
                        linea = linea.Remove(0, linea.IndexOf("♠") + 1);
                        string nom = linea.Substring(0, linea.IndexOf("♠"));
                        linea = linea.Remove(0, linea.IndexOf("♠") + 1);
                        nom = nom + " " + linea.Substring(0, linea.IndexOf("♠"));

                        claves.Add(cod);
                        nombres.Add(nom + " ->" + cod);
                    }
                    linea = clientes.ReadLine();
                }
                clientes.Close();
                tbClienteCodigo.AutoCompleteCustomSource = claves;
                tbClienteNombre.AutoCompleteCustomSource = nombres;
            }
            catch
            {
            }
        }
        /// <summary>
        /// abono follows the cash-part text on every change, as raw text with no parsing.
        /// </summary>
        private void tbParteEfectivo_TextChanged(object sender, EventArgs e)
        {
            abono = tbParteEfectivo.Text;
        }
        private void tbDescuentoManual_KeyPress(object sender, KeyPressEventArgs e)
        {
            if (e.KeyChar == (char)Keys.Enter)
            {
                ActiveControl = tbCodigoProducto;
            }
        }
        /// <summary>
        /// The placeholder "Manual" is cleared on entry so typing replaces it; any other text is
        /// just selected.
        /// </summary>
        private void tbDescuentoManual_Enter(object sender, EventArgs e)
        {
            if (tbDescuentoManual.Text == "Manual")
            {
                tbDescuentoManual.Text = "";
            }
            tbDescuentoManual.SelectAll();
        }
    }
}
