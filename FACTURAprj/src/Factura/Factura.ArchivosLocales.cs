/*
 * Keeps a Windows Forms invoice screen and two local text files in step. One file holds invoice
 * headers and the other holds invoice lines; each record is a run of fields that each end in '♠',
 * with the invoice number first. Deleting one invoice, clearing synced ones and pruning by user
 * all rewrite a .txt from its .bak copy, keeping only the lines that pass a filter;
 * depurarVendedor needs hacerBakup to have made those copies first. Reloading an invoice parses
 * both files field by field into the controls and the grid, then recalculates the totals. Customer
 * and stock lookups query SQL Server, and most failures end in SonidoError plus a message box.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using System.Data.SqlClient;
using System.IO;
using CrystalDecisions.CrystalReports.Engine;
using CrystalDecisions.Shared;
using MimeKit;
using MailKit.Security;
using MimeKit.Text;
using System.Data;
using System.Net.Http.Headers;
using Microsoft.Win32;
using System.IO.Compression;
using Newtonsoft.Json;

namespace Factura
{
    /// <summary>
    /// Clase principal de Facturación
    /// </summary>
    public partial class Factura : Form
    {
        /// <summary>
        /// Método para capturar la fila de la factura cuando se elija y presente en los controles correspondientes para su edición
        /// </summary>
        /// <param name="sender"> Dependiendo del qüe haya llamado al método
        /// </param>
        /// <param name="e">Argumentos del evento
        /// </param>
        private void dataGridView1_CellDoubleClick(object sender, DataGridViewCellEventArgs e)
        {
            // Loads the double-clicked row back into the entry controls and then removes it from
            // the grid, so that adding the edited article again does not count it twice. The code
            // column is read by position and the rest by column name.
            tbCodigoProducto.Text = dataGridView1.CurrentRow.Cells[0].Value.ToString();
            tbDescripcion.Text = dataGridView1.CurrentRow.Cells["Descripcion"].Value.ToString();
            tbCantidad.Text = dataGridView1.CurrentRow.Cells["Cantidad"].Value.ToString();
            // A row with ITBIS above zero stores a pre-tax price. It is shown tax-included by
            // multiplying by 1.18 and rounding to a whole amount: a stored 84.75 gives 100.005,
            // shown as 100.00. A row without ITBIS shows its price unchanged.
            if (Convert.ToDecimal(dataGridView1.CurrentRow.Cells["ITBIS"].Value.ToString()) > 0)
            {
                tbPrecio.Text = (Math.Round(Convert.ToDecimal(dataGridView1.CurrentRow.Cells["Precio"].Value.ToString()) * 1.18M, 0)).ToString("N");
            }
            else
            {
                tbPrecio.Text = Convert.ToDouble(dataGridView1.CurrentRow.Cells["Precio"].Value.ToString()).ToString("N");
            }
            // The discount percentage is not stored in the row, so it is recovered from the gross
            // amount (shown price times quantity) and the row's net Monto. Price 118, quantity 2
            // and Monto 212.40 give gross 236 and (236 - 212.40) / 236 * 100 = 10.00. Because the
            // shown price was rounded above, the percentage is relative to that rounded price.
            if (Convert.ToDecimal(dataGridView1.CurrentRow.Cells["Descuento"].Value.ToString()) > 0)
            {
                // tbPrecio holds "N"-formatted text here; it converts back because decimal
                // conversion under the current culture accepts group separators.
                decimal bruto = Convert.ToDecimal(tbPrecio.Text) * Convert.ToDecimal(tbCantidad.Text), neto = Convert.ToDecimal(dataGridView1.CurrentRow.Cells["Monto"].Value.ToString());
                tbDescuentoProducto.Text = (Math.Round(((bruto - neto) / bruto) * 100, 2, MidpointRounding.AwayFromZero)).ToString("N");
            }
            else
            {
                tbDescuentoProducto.Text = "0";
            }
            // A Vendedor value of 0 marks a row without a salesperson and hides the picker. Any
            // other value selects that employee and shows the picker. The value must fit a 16-bit
            // integer for Convert.ToInt16.
            if (Convert.ToInt16(dataGridView1.CurrentRow.Cells["Vendedor"].Value.ToString()) == 0)
            {
                lbVendedor.Visible = false;
                cbEmpleados.Visible = false;
            }
            else
            {
                cbEmpleados.SelectedValue = dataGridView1.CurrentRow.Cells["Vendedor"].Value.ToString();
                lbVendedor.Visible = true;
                cbEmpleados.Visible = true;
            }
            //Cuando se edita la fila se borra la factura de la tabla para volver a sumar sus totales                
            dataGridView1.Rows.Remove(dataGridView1.CurrentRow);
            // Totals are recomputed after the removal, so they exclude the row being edited until
            // it is added again.
            CalcularFactura();
            // With no rows left, saving and printing stay disabled until an article is added.
            if (dataGridView1.Rows.Count == 0)
            {
                btGuardar.Enabled = false;
                btImprimir.Enabled = false;
            }
            // ckAvance stays unchecked for the whole CodigoChange call, which gets false as its
            // third argument, and is checked again only after focus has moved. The quantity text
            // is selected so the next keystroke replaces it.
            ckAvance.Checked = false;
            CodigoChange(sender, e, false);
            tbCantidad.SelectAll();
            this.ActiveControl = tbCantidad;
            ckAvance.Checked = true;
        }
        /// <summary>
        /// Método para mostrar información al usuario acerca del método para modificar una factura ya registrada
        /// </summary>
        /// <param name="sender"> Dependiendo del qüe haya llamado al método
        /// </param>
        /// <param name="e">Argumentos del evento
        /// </param>
        private void button2_Click(object sender, EventArgs e)
        {
            MessageBox.Show("Para modificar un artículo haga doble click en la fila correspondiente y regístrelo nuevamente.",
                "Mensaje", MessageBoxButtons.OK, MessageBoxIcon.Information);
        }
        /// <summary>
        /// Método para eliminar la factura desde el control dataGridView1 y actualizar los controles correspondientes
        /// </summary>
        /// <param name="sender"> Dependiendo del qüe haya llamado al método
        /// </param>
        /// <param name="e">Argumentos del evento
        /// </param>
        private void button3_Click(object sender, EventArgs e)
        {
            // The dialog result is compared through its string form. BorrarFactura runs first
            // because it filters the files by the number still shown in tbFactura; LimpiarFactura
            // and BuscarNumeroFactura follow.
            if (MessageBox.Show("Seguro que quieres eliminar esta factura?.",
            "Mensaje", MessageBoxButtons.YesNo, MessageBoxIcon.Information).ToString() == "Yes")
            {
                BorrarFactura();
                LimpiarFactura();
                BuscarNumeroFactura();
            }
        }
        /// <summary>
        /// Método para crear bakcup del txt de la factura local
        /// </summary>
        private void hacerBakup()
        {
            // Refreshes the .bak copies of both local files, overwriting older ones.
            // depurarVendedor rebuilds the .txt files from these copies, so this must run before
            // it. If the second copy fails, the first .bak has already been replaced and only one
            // message is shown.
            try
            {
                System.IO.File.Copy(System.IO.Path.Combine(Application.StartupPath, "Archivos/Factura.txt"),
                System.IO.Path.Combine(Application.StartupPath, "Archivos/Factura.bak"), true);
                System.IO.File.Copy(System.IO.Path.Combine(Application.StartupPath, "Archivos/ProductosFacturados.txt"),
                System.IO.Path.Combine(Application.StartupPath, "Archivos/ProductosFacturados.bak"), true);
            }
            catch
            {
                SonidoError();
                MessageBox.Show("No se pudo hacer el backup de los archivos locales!");
            }
        }
        /// <summary>
        /// Método para excluir o incluir las líneas de factura de un o todos vendedor que no se va a hacer uso para depuración del txt
        /// </summary>
        /// <param name="incluir">Para hacer cargo si se incluye o excluye el vendedor
        /// </param>
        private void depurarVendedor(Boolean incluir)
        {
            // Rebuilds both local files from their .bak copies. When incluir is true it keeps the
            // lines of the user in tbUsuario; when false it keeps all other lines. The test looks
            // for the user wrapped in '♠' on both sides, so it matches a whole field and never the
            // leading invoice number, which has no '♠' before it. For user ANA, a line containing
            // ♠ANA♠ gives an index above 0, while a line without it gives -1. Each call starts
            // again from the .bak, not from the current .txt.
            try
            {
                StreamReader des = new StreamReader(System.IO.Path.Combine(Application.StartupPath, "Archivos/Factura.bak"));
                // Opening with append false empties Factura.txt first, so its content comes only
                // from the lines written below.
                StreamWriter sc = new StreamWriter(System.IO.Path.Combine(Application.StartupPath, "Archivos/Factura.txt"), false);
                string s = des.ReadLine();
                while (s != null)
                {
                    if (incluir)
                    {
                        if (s.IndexOf("♠" + tbUsuario.Text.Trim() + "♠") > 0)
                        {
                            sc.WriteLine(s);
                        }
                    }
                    else
                    {
                        // An index below 1 covers "not found" (-1) and a match at the very start.
                        // Lines that begin with a number have no '♠' at position 0.
                        if (s.IndexOf("♠" + tbUsuario.Text.Trim() + "♠") < 1)
                        {
                            sc.WriteLine(s);
                        }
                    }
                    s = des.ReadLine();
                }
                sc.Close();
                des.Close();


                // The invoice-line file gets the same filter, so a user's headers and their lines
                // are kept or dropped together.
                des = new StreamReader(System.IO.Path.Combine(Application.StartupPath, "Archivos/ProductosFacturados.bak"));
                sc = new StreamWriter(System.IO.Path.Combine(Application.StartupPath, "Archivos/ProductosFacturados.txt"), false);
                s = des.ReadLine();
                while (s != null)
                {
                    if (incluir)
                    {
                        if (s.IndexOf("♠" + tbUsuario.Text.Trim() + "♠") > 0)
                        {
                            sc.WriteLine(s);
                        }
                    }
                    else
                    {
                        if (s.IndexOf("♠" + tbUsuario.Text.Trim() + "♠") < 1)
                        {
                            sc.WriteLine(s);
                        }
                    }
                    s = des.ReadLine();
                }
                sc.Close();
                des.Close();
            }
            catch
            {
                SonidoError();
                MessageBox.Show("Error depurando el vendedor!");
            }
        }
        /// <summary>
        /// Método para borrar una factura del txt local
        /// </summary>
        private void BorrarFactura()
        {
            // Removes every header and line record whose first field equals tbFactura.Text. Each
            // file is first copied to its .bak; the .bak is then read and the .txt rewritten
            // without the matching lines. The comparison is on exact text, so "0105" does not
            // remove invoice "105".
            try
            {
                System.IO.File.Copy(System.IO.Path.Combine(Application.StartupPath, "Archivos/Factura.txt"),
                System.IO.Path.Combine(Application.StartupPath, "Archivos/Factura.bak"), true);
                StreamReader des = new StreamReader(System.IO.Path.Combine(Application.StartupPath, "Archivos/Factura.bak"));
                StreamWriter sc = new StreamWriter(System.IO.Path.Combine(Application.StartupPath, "Archivos/Factura.txt"), false);

                string numero, linea = des.ReadLine();
                while (linea != null)
                {
                    // The number is everything before the first '♠'. A line with no '♠', such as
                    // an empty one, makes Substring throw and ends in the catch message.
                    numero = linea.Substring(0, linea.IndexOf("♠"));
                    if (numero != tbFactura.Text)
                    {
                        sc.WriteLine(linea);
                    }
                    linea = des.ReadLine();
                }
                sc.Close();
                des.Close();

                // The invoice-line file is backed up separately and filtered by the same number.
                System.IO.File.Copy(System.IO.Path.Combine(Application.StartupPath, "Archivos/ProductosFacturados.txt"),
                System.IO.Path.Combine(Application.StartupPath, "Archivos/ProductosFacturados.bak"), true);
                des = new StreamReader(System.IO.Path.Combine(Application.StartupPath, "Archivos/ProductosFacturados.bak"));
                sc = new StreamWriter(System.IO.Path.Combine(Application.StartupPath, "Archivos/ProductosFacturados.txt"), false);

                linea = des.ReadLine();
                while (linea != null)
                {
                    numero = linea.Substring(0, linea.IndexOf("♠"));
                    if (numero != tbFactura.Text)
                    {
                        sc.WriteLine(linea);
                    }
                    linea = des.ReadLine();
                }
                sc.Close();
                des.Close();

            }
            catch
            {
                SonidoError();
                MessageBox.Show("Error borrando la factura!");
            }
        }
        /// <summary>
        /// Reports whether dtFacturas has a row whose Numero_factura text equals the given number.
        /// The scan visits every row even after a match, and an empty table gives false.
        /// borrarTodasFacturas uses it to keep invoices still listed there.
        /// </summary>
        private Boolean facturaPendiente(String factura)
        {
            Boolean respuesta = false;
            foreach (DataRow fc in dtFacturas.Rows)
            {
                if (fc["Numero_factura"].ToString() == factura)
                {
                    respuesta = true;
                }
            }
            return respuesta;
        }
        /// <summary>
        /// Método para borrar todas las facturas del local txt y respaldar por si acaso
        /// </summary>
        private void borrarTodasFacturas()
        {
            // Clears the local files after synchronization while keeping any invoice named in
            // excepcion or still present in dtFacturas.
            try
            {
                // With no exceptions and no listed invoices, both files are first copied to
                // backups named FT or PF plus the current time as yyyyMMddhhmmss, where hh is the
                // 12-hour hour. Both files are then emptied: a StreamWriter opened with append
                // false and closed at once leaves a zero-length file.
                if (excepcion.Count() == 0 && dtFacturas.Rows.Count == 0)
                {
                    String fecha = DateTime.Now.ToString("yyyyMMddhhmmss");
                    System.IO.File.Copy(System.IO.Path.Combine(Application.StartupPath, "Archivos/Factura.txt"),
                    System.IO.Path.Combine(Application.StartupPath, "Archivos/FT" + fecha + ".bak"), true);
                    System.IO.File.Copy(System.IO.Path.Combine(Application.StartupPath, "Archivos/ProductosFacturados.txt"),
                    System.IO.Path.Combine(Application.StartupPath, "Archivos/PF" + fecha + ".bak"), true);
                    StreamWriter sc = new StreamWriter(System.IO.Path.Combine(Application.StartupPath, "Archivos/Factura.txt"), false);
                    StreamWriter pf = new StreamWriter(System.IO.Path.Combine(Application.StartupPath, "Archivos/ProductosFacturados.txt"), false);
                    sc.Close();
                    pf.Close();

                }
                else
                {
                    // Otherwise each file is filtered through its .bak copy, keeping only lines
                    // whose number is an exception or is still listed.
                    System.IO.File.Copy(System.IO.Path.Combine(Application.StartupPath, "Archivos/Factura.txt"),
                     System.IO.Path.Combine(Application.StartupPath, "Archivos/Factura.bak"), true);
                    StreamReader des = new StreamReader(System.IO.Path.Combine(Application.StartupPath, "Archivos/Factura.bak"));
                    StreamWriter sc = new StreamWriter(System.IO.Path.Combine(Application.StartupPath, "Archivos/Factura.txt"), false);

                    string numero, linea = des.ReadLine();
                    while (linea != null)
                    {
                        numero = linea.Substring(0, linea.IndexOf("♠"));
                        // excepcion is read as space-separated numbers. A leading space is added
                        // so the first number can match, and each number must be followed by a
                        // space. With excepcion "105 112 " the text " 105 112 " contains " 112 ",
                        // so 112 is kept, while 11 is not, since " 11 " does not occur. A final
                        // number with no space after it is not matched.
                        if ((" " + excepcion).Contains(" " + numero + " ") || facturaPendiente(numero))
                        {
                            sc.WriteLine(linea);
                        }
                        linea = des.ReadLine();
                    }
                    sc.Close();
                    des.Close();

                    System.IO.File.Copy(System.IO.Path.Combine(Application.StartupPath, "Archivos/ProductosFacturados.txt"),
                    System.IO.Path.Combine(Application.StartupPath, "Archivos/ProductosFacturados.bak"), true);
                    des = new StreamReader(System.IO.Path.Combine(Application.StartupPath, "Archivos/ProductosFacturados.bak"));
                    sc = new StreamWriter(System.IO.Path.Combine(Application.StartupPath, "Archivos/ProductosFacturados.txt"), false);

                    linea = des.ReadLine();
                    while (linea != null)
                    {
                        // The invoice-line file is filtered by the same two tests, so kept headers
                        // keep their lines.
                        numero = linea.Substring(0, linea.IndexOf("♠"));
                        if ((" " + excepcion).Contains(" " + numero + " ") || facturaPendiente(numero))
                        {
                            sc.WriteLine(linea);
                        }
                        linea = des.ReadLine();
                    }
                    sc.Close();
                    des.Close();
                }

            }
            catch
            {
                SonidoError();
                MessageBox.Show("Error borrando las facturas sincronizadas!");
            }
        }
        /// <summary>
        /// Función utilizada para buscar el cliente correspondiente en función del código o del RNC/Cédula 
        /// </summary>
        /// <param name="cd">Código del cliente
        /// </param>
        /// <param name="rn">RNC/Cédula del cliente
        /// </param>

        private void buscarCodigoRNC(String cd = "", String rn = "")
        {
            // Looks up a customer by RNC/cédula when rn is given, otherwise by code. An empty
            // lookup value first resets the form to the generic customer. When connected and the
            // value is not "CLIENTE", the database decides; otherwise the name comes from
            // BuscarNombreCliente for the code shown.
            String parametro;
            if (rn != "")
            {
                parametro = rn;
            }
            else
            {
                parametro = cd;
            }
            if (parametro == "")
            {
                tbClienteCodigo.Text = "CLIENTE";
                tbClienteNombre.Text = "Cliente Genérico";
                tbRNC.Text = "";
            }

            // Both operands of & are always evaluated; with bool operands the result is the same
            // as with &&.
            if (Conectado & parametro != "CLIENTE")
            {
                try
                {
                    SqlConnection objCon = new SqlConnection(Properties.Settings.Default.nordarioCn);
                    objCon.Open();
                    // One parameter is tested against both the account code and the cédula. A
                    // cédula that is empty or made only of zeros is never greater than the same
                    // number of zeros, so placeholder cédulas never match. "000000000" is
                    // excluded, while "001234567" can match.
                    SqlCommand objCommand = new SqlCommand("SELECT Codigo_cuenta, Nombre_cuenta, Cedula " +
                                "FROM Clientela WHERE (Codigo_cuenta = @parametro" +
                                " OR (Cedula = @parametro AND Cedula > REPLICATE('0',LEN(Cedula))))", objCon);
                    objCommand.Parameters.AddWithValue("@parametro", parametro.Trim());
                    SqlDataReader reader = objCommand.ExecuteReader();
                    // Only the first returned row is used. If the code of one customer and the
                    // cédula of another both match, the query does not set which comes first,
                    // since it has no ORDER BY.
                    if (reader.Read())
                    {
                        tbClienteCodigo.Text = reader["Codigo_cuenta"].ToString();
                        tbClienteNombre.Text = reader["Nombre_cuenta"].ToString();
                        tbRNC.Text = reader["Cedula"].ToString();
                    }
                    else
                    {
                        SonidoError();
                        MessageBox.Show("Ese Cliente no existe! ",
               "Mensaje", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                        // The RNC is cleared only when a specific customer code was shown; with
                        // the generic code already in place, a typed RNC is left as it is.
                        if (tbClienteCodigo.Text != "CLIENTE")
                        {
                            tbRNC.Text = "";
                        }
                        tbClienteCodigo.Text = "CLIENTE";
                        tbClienteNombre.Text = "Cliente Genérico";
                        this.ActiveControl = tbCodigoProducto;
                    }
                    objCon.Close();
                    this.ActiveControl = tbCodigoProducto;
                }
                catch
                {
                    SonidoError();
                    MessageBox.Show("No se pudo realizar la conexion a la base de datos para buscar el cliente! ",
                "Mensaje", MessageBoxButtons.OK, MessageBoxIcon.Warning); tbClienteCodigo.Text = "CLIENTE";
                    tbClienteNombre.Text = "Cliente Genérico";
                    tbRNC.Text = "";
                    this.ActiveControl = tbCodigoProducto;
                }

            }
            else
            {
                // Offline, or when the value is "CLIENTE", only a specific code is checked,
                // through BuscarNombreCliente. An empty name is taken as "not found" and resets
                // the form to the generic customer.
                if (tbClienteCodigo.Text != "CLIENTE")
                {
                    tbClienteNombre.Text = BuscarNombreCliente(tbClienteCodigo.Text);
                    if (tbClienteNombre.Text == "")
                    {
                        MessageBox.Show("Codigo de cliente no encontrado!");
                        tbClienteCodigo.Text = "CLIENTE";
                        tbClienteNombre.Text = "Cliente Genérico";
                        tbRNC.Text = "";
                        // With NCF type index 1 the name is left blank and focus goes to the RNC
                        // box; otherwise focus goes to the name box.
                        if (cbTipoNCF.SelectedIndex == 1)
                        {
                            tbClienteNombre.Text = "";
                            this.ActiveControl = tbRNC;
                        }
                        else
                        {
                            this.ActiveControl = tbClienteNombre;
                        }
                    }
                }
            }
            // Whatever path was taken, NCF type index 1 with an empty RNC sends focus to the RNC
            // box.
            if ((cbTipoNCF.SelectedIndex == 1) & tbRNC.Text == "")
            {
                this.ActiveControl = tbRNC;
            }
        }
        /// <summary>
        /// Función que se ejecuta cuando el foco sale de Cliente Código con el objetivo de verificar los datos
        /// relacionados con el cliente
        /// </summary>
        /// <param name="sender">Objeto que hace la llamada</param>
        /// <param name="e">Argumentos del evento</param>
        private void tbClienteCodigo_Leave(object sender, EventArgs e)
        {
            // Runs only for invoice numbers starting with '9'. tbFactura must hold at least one
            // character, since Substring(0, 1) throws on empty text. An empty code falls back to
            // the generic customer.
            if (tbFactura.Text.Substring(0, 1) != "9")
                return;

            if (tbClienteCodigo.Text == "")
            {
                tbClienteCodigo.Text = "CLIENTE";
                tbClienteNombre.Text = "Cliente Genérico";
                tbRNC.Text = "";
            }
            // vacio is a string of zeros as long as the RNC. An RNC typed as nine zeros compares
            // equal to it, and the check at the end treats it like an empty RNC.
            String vacio = new string('0', tbRNC.TextLength);
            if (Conectado && (tbClienteCodigo.Text != "CLIENTE" || tbRNC.Text != "" || tbRNC.Text != vacio))
            {

                try
                {
                    SqlConnection objCon = new SqlConnection(Properties.Settings.Default.nordarioCn);


                    objCon.Open();
                    // Unlike buscarCodigoRNC, code and cédula are passed as separate parameters
                    // and the generic account row is excluded. A typed RNC can therefore find its
                    // customer while the code box still reads "CLIENTE".
                    SqlCommand objCommand = new SqlCommand("SELECT Codigo_cuenta, Nombre_cuenta, Cedula " +
                                "FROM Clientela WHERE Codigo_cuenta != 'CLIENTE' and (Codigo_cuenta = @codigo" +
                                " OR (Cedula = @cedula AND Cedula > REPLICATE('0',LEN(Cedula))))", objCon);
                    objCommand.Parameters.AddWithValue("@codigo", tbClienteCodigo.Text.Trim());
                    objCommand.Parameters.AddWithValue("@cedula", tbRNC.Text.Trim());
                    SqlDataReader reader = objCommand.ExecuteReader();
                    if (reader.Read())
                    {
                        tbClienteCodigo.Text = reader["Codigo_cuenta"].ToString();
                        tbClienteNombre.Text = reader["Nombre_cuenta"].ToString();
                        tbRNC.Text = reader["Cedula"].ToString();
                    }
                    else
                    {
                        SonidoError();
                        MessageBox.Show("Ese código de Cliente no existe! ",
               "Mensaje", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                        if (tbClienteCodigo.Text != "CLIENTE")
                        {
                            tbRNC.Text = "";
                        }
                        tbClienteCodigo.Text = "CLIENTE";
                        tbClienteNombre.Text = "Cliente Genérico";
                        // With NCF type index 1 and no customer found, the type is switched to
                        // "Consumidor final" and its list is opened. Otherwise focus returns to
                        // the code box.
                        if (cbTipoNCF.SelectedIndex == 1)
                        {
                            cbTipoNCF.SelectedItem = "Consumidor final";
                            cbTipoNCF.DroppedDown = true;
                            this.ActiveControl = cbTipoNCF;
                        }
                        else
                        {
                            this.ActiveControl = tbClienteCodigo;
                        }
                    }
                    objCon.Close();
                }
                catch
                {
                    SonidoError();
                    MessageBox.Show("No se pudo realizar la conexion a la base de datos para buscar el cliente! ",
                "Mensaje", MessageBoxButtons.OK, MessageBoxIcon.Warning); tbClienteCodigo.Text = "CLIENTE";
                    tbClienteNombre.Text = "Cliente Genérico";
                    tbRNC.Text = "";
                    this.ActiveControl = tbCodigoProducto;
                }

            }
            else
            {
                // The offline branch repeats the BuscarNombreCliente lookup on the code, with the
                // same reset and focus rules as buscarCodigoRNC.
                if (tbClienteCodigo.Text != "CLIENTE" || tbRNC.Text != "" || tbRNC.Text != vacio)
                {
                    tbClienteNombre.Text = BuscarNombreCliente(tbClienteCodigo.Text);
                    if (tbClienteNombre.Text == "")
                    {
                        MessageBox.Show("Codigo de cliente no encontrado!");
                        tbClienteCodigo.Text = "CLIENTE";
                        tbClienteNombre.Text = "Cliente Genérico";
                        tbRNC.Text = "";
                        if (cbTipoNCF.SelectedIndex == 1)
                        {
                            tbClienteNombre.Text = "";
                            this.ActiveControl = tbRNC;
                        }
                        else
                        {
                            this.ActiveControl = tbClienteNombre;
                        }
                    }
                }
            }
            // At the end, NCF type index 1 with an RNC that is empty or all zeros sends focus to
            // the RNC box and warns that the fiscal receipt number is not correct.
            if ((cbTipoNCF.SelectedIndex == 1) & (tbRNC.Text == "" || tbRNC.Text == vacio))
            {
                MessageBox.Show(this.ActiveControl.Name);
                this.ActiveControl = tbRNC;
                MessageBox.Show("El numero de comprobante fiscal no es correcto!");
            }
        }
        /// <summary>
        /// Función que con Enter pasa al nombre del cliente y con Escape vuelve al primer tipo de comprobante
        /// </summary>
        /// <param name="sender">Objeto que hace la llamada</param>
        /// <param name="e">Argumentos del evento</param>
        private void tbClienteCodigo_KeyPress(object sender, KeyPressEventArgs e)
        {
            // Uses the same '9' prefix guard as the Leave handler. Escape sets the NCF type back
            // to index 0 before calling button1_Click with this handler's arguments.
            if (tbFactura.Text.Substring(0, 1) != "9")
                return;
            if (e.KeyChar == (char)Keys.Enter)
            {
                this.ActiveControl = tbClienteNombre;
            }
            if (e.KeyChar == (char)Keys.Escape)
            {
                cbTipoNCF.SelectedIndex = 0;
                button1_Click(sender, e);
            }
        }
        /// <summary>
        /// Función para abrir la caja de la POS-80C, si hay una POS-80C conectada a la computadora y configuradad en windows
        /// </summary>
        /// <param name="sender">Objeto que hace la llamada</param>
        /// <param name="e">Argumentos del evento</param>
        private void btAbrirCaja_Click(object sender, EventArgs e)
        {
            // Only printer names containing "POS-80C" trigger the drawer. The empty-name check
            // below is always true inside this branch.
            if (cbImpresora.Text.Contains("POS-80C"))
            {
                // ImprimirPunto is printed through the Crystal Reports API. PrintToPrinter(1,
                // true, 0, 0) sends one collated copy, and 0 for both page bounds means all pages.
                ImprimirPunto objrep = new ImprimirPunto();
                if (cbImpresora.Text != "")
                {
                    objrep.PrintOptions.PrinterName = cbImpresora.Text;
                }
                objrep.PrintOptions.NoPrinter = true;

                objrep.PrintToPrinter(1, true, 0, 0);
            }
            // Focus returns to the product code whether or not anything was printed.
            this.ActiveControl = tbCodigoProducto;
        }
        /// <summary>
        /// Función para navegar al control que viene después de Tipo Pago
        /// </summary>
        /// <param name="sender">Objeto que hace la llamada</param>
        /// <param name="e">Argumentos del evento</param>
        private void button6_Click(object sender, EventArgs e)
        {
            tbPago.Focus();
        }
        /// <summary>
        /// Función que busca existencia
        /// </summary>
        /// <param name="codigo">Código de artículo a buscar existencia</param>
        /// <param name="almancen">Almacén a buscar existencia</param>
        public Decimal TotalExistencia(String codigo, int almancen)
        {
            // Returns the stock of one article in one warehouse, or 0 when no row exists or the
            // query fails. A failure also shows a message, but the caller receives the same 0 as
            // for an empty stock. The warehouse id is an int, so appending it to the SQL text adds
            // only digits and an optional minus sign. A null Existencia becomes empty text, which
            // Convert.ToDecimal rejects, so it ends in the catch.
            Decimal respuesta;
            respuesta = 0;
            try
            {
                SqlConnection objCon = new SqlConnection(Properties.Settings.Default.nordarioCn);
                objCon.Open();
                SqlCommand objCommand = new SqlCommand("SELECT [Existencia] FROM " +
                    "[nordario].[dbo].[Existencia por Almacen] Where codigo_articulo=@codigo" +
                    " and id_almacen=" + almancen.ToString(), objCon);
                objCommand.Parameters.AddWithValue("@codigo", codigo.Trim());
                SqlDataReader reader = objCommand.ExecuteReader();
                if (reader.Read())
                {
                    respuesta = Convert.ToDecimal(reader["Existencia"].ToString());
                }
                objCon.Close();

            }
            catch
            {
                SonidoError();
                MessageBox.Show("No se pudo realizar la conexion a la base de datos al buscar la existencia! ",
           "Mensaje", MessageBoxButtons.OK, MessageBoxIcon.Warning);
            }
            return respuesta;
        }
        /// <summary>
        /// Función que al presionar Enter agrega el artículo si el precio es un número válido, en otro caso avisa del error.
        /// </summary>
        /// <param name="sender">Objeto que hace la llamada</param>
        /// <param name="e">Argumentos del evento</param>
        private void tbPrecio_KeyPress(object sender, KeyPressEventArgs e)
        {
            // Enter adds the article only when esNumero accepts the price text; other keys pass
            // through untouched.
            if (e.KeyChar == (char)Keys.Enter)
            {
                if (esNumero(tbPrecio.Text))
                {
                    btAgregar_Click(sender, e);
                }
                else
                {
                    SonidoError();
                    MessageBox.Show("El monto no es un número válido!");
                }
            }

        }
        /// <summary>
        /// Función que busca una factura en el txt local de la aplicación para completar los datos del control de la factura
        /// </summary>
        /// <param name="numero">Factura a buscar</param>
        private void BuscarFacturaLocal(String numero)
        {
            // Loads a saved invoice from the local files into the form. The header fills the form
            // fields, each matching line record becomes a grid row, and the totals are then
            // recalculated. An invoice whose user field differs from tbUsuario, ignoring case and
            // spaces, is refused, as is a number that is not found; both cases show a message and
            // call BuscarNumeroFactura.
            System.IO.StreamReader desFacturas = new System.IO.StreamReader(System.IO.Path.Combine(Application.StartupPath, "Archivos/Factura.txt"));
            System.IO.StreamReader desProductos = new System.IO.StreamReader(System.IO.Path.Combine(Application.StartupPath, "Archivos/ProductosFacturados.txt"));
            String linea;
            Boolean encontrado = false;
            // NuevaFactura stays true unless the header is found and owned by the current user.
            NuevaFactura = true;
            string[] Campos;


            try
            {
                linea = desFacturas.ReadLine();
                while (linea != null)
                {
                    // Blank lines are skipped, since the number is cut at the first '♠'.
                    if (linea.Trim() != "")
                    {
                        string numerosis, vendedorsis;
                        numerosis = linea.Substring(0, linea.IndexOf("♠"));
                        linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                        // The scan continues after a match, so each owned header with this number
                        // overwrites the controls and the last one wins.
                        if (numerosis == numero)
                        {
                            encontrado = true;
                            Campos = linea.Split('♠');
                            // After the number is removed, Campos[10] is the 11th remaining field,
                            // which is the user field later read into tbUsuario. Invoices owned by
                            // another user are refused.
                            vendedorsis = Campos[10].ToString();
                            if (vendedorsis.Trim().ToUpper() == tbUsuario.Text.Trim().ToUpper())
                            {
                                NuevaFactura = false;
                                // Fields are taken from the front one at a time, each cut at the
                                // next '♠'. After the number the order is: invoice type, date,
                                // customer name, subtotal, discount, ITBIS, customer code, NCF,
                                // NCF-type flag, warehouse, user, cash part, RNC and payment type.
                                // The last field can be cut the same way because every written
                                // field ends in '♠'.
                                cbTipoFactura.Text = linea.Substring(0, linea.IndexOf("♠"));
                                linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                                // The date is parsed and shown in the current culture's default
                                // format.
                                tbFecha.Text = Convert.ToDateTime(linea.Substring(0, linea.IndexOf("♠"))).ToString();
                                linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                                tbClienteNombre.Text = linea.Substring(0, linea.IndexOf("♠"));
                                linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                                tbSubTotal.Text = linea.Substring(0, linea.IndexOf("♠"));
                                linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                                tbDescuento.Text = linea.Substring(0, linea.IndexOf("♠"));
                                linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                                tbItbis.Text = linea.Substring(0, linea.IndexOf("♠"));
                                linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                                tbClienteCodigo.Text = linea.Substring(0, linea.IndexOf("♠"));
                                linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                                tbNCF.Text = linea.Substring(0, linea.IndexOf("♠"));
                                linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                                // A flag of "F" selects NCF type index 0; any other text selects
                                // index 1.
                                if (linea.Substring(0, linea.IndexOf("♠")) == "F")
                                {
                                    cbTipoNCF.SelectedIndex = 0;
                                }
                                else
                                {
                                    cbTipoNCF.SelectedIndex = 1;
                                }
                                linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                                cbAlmacen.SelectedValue = Convert.ToInt16(linea.Substring(0, linea.IndexOf("♠")));
                                linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                                tbUsuario.Text = linea.Substring(0, linea.IndexOf("♠"));
                                linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                                tbParteEfectivo.Text = linea.Substring(0, linea.IndexOf("♠"));
                                linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                                tbRNC.Text = linea.Substring(0, linea.IndexOf("♠"));
                                linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                                cbTipoPago.Text = linea.Substring(0, linea.IndexOf("♠"));
                                // For "Transferencia" invoices the transfer controls are shown and
                                // tbCuenta is filled from the remaining text. The first
                                // cbTransferencia item whose text contains that value is then
                                // selected.
                                if (cbTipoFactura.Text == "Transferencia")
                                {
                                    lbTipoPago.Visible = true;
                                    cbTransferencia.Visible = true;
                                    tbCuenta.Text = linea.Substring(0, linea.IndexOf("♠"));
                                    foreach (Object item in cbTransferencia.Items)
                                    {
                                        if (item.ToString().Contains(tbCuenta.Text))
                                        {
                                            cbTransferencia.SelectedItem = item;
                                            break;
                                        }
                                    }
                                }
                            }
                            else
                            {
                                // Both readers are closed here because return skips the closing
                                // calls further down.
                                SonidoError();
                                MessageBox.Show("La factura " + numero + " pertenece a " + vendedorsis.ToUpper() + "!");
                                BuscarNumeroFactura();
                                desFacturas.Close();
                                desProductos.Close();
                                return;
                            }
                        }

                    }
                    linea = desFacturas.ReadLine();
                }
                desFacturas.Close();

                // When the number is not found, no header field has been set, so the form only
                // receives a new number.
                if (!encontrado)
                {
                    SonidoError();
                    MessageBox.Show("Factura no encontrada!");
                    BuscarNumeroFactura();
                    desFacturas.Close();
                    desProductos.Close();
                    return;
                }


                // Line record fields after the number are: product code, quantity, description,
                // price, a skipped field, ITBIS, discount, a skipped field, warehouse, a skipped
                // field and salesperson. Each line for the number becomes a grid row with code,
                // description, quantity, price, ITBIS, discount, Monto and salesperson.
                linea = desProductos.ReadLine();
                while (linea != null)
                {
                    if (linea.Trim() != "")
                    {
                        string numerosis;
                        numerosis = linea.Substring(0, linea.IndexOf("♠"));
                        linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                        if (numerosis == numero)
                        {
                            tbCodigoProducto.Text = linea.Substring(0, linea.IndexOf("♠"));
                            linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                            tbCantidad.Text = linea.Substring(0, linea.IndexOf("♠"));
                            linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                            tbDescripcion.Text = linea.Substring(0, linea.IndexOf("♠"));
                            linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                            tbPrecio.Text = linea.Substring(0, linea.IndexOf("♠"));
                            linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                            linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                            // tbItbis and tbDescuento are reused here as per-unit values,
                            // overwriting the header totals loaded above.
                            tbItbis.Text = linea.Substring(0, linea.IndexOf("♠"));
                            linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                            tbDescuento.Text = linea.Substring(0, linea.IndexOf("♠"));
                            linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                            linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                            cbAlmacen.SelectedValue = Convert.ToInt16(linea.Substring(0, linea.IndexOf("♠")));
                            linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                            linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                            cbEmpleados.SelectedValue = Convert.ToInt16(linea.Substring(0, linea.IndexOf("♠")));
                            linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                            Double Precio = Convert.ToDouble(tbPrecio.Text);
                            Double Itbis;
                            Double Descuento = Convert.ToDouble(tbDescuento.Text);

                            Itbis = Convert.ToDouble(tbItbis.Text);
                            // ITBIS and discount are per-unit amounts: price 100, discount 10,
                            // ITBIS 16.20 and quantity 2 give (100 - 10 + 16.20) * 2 = 212.40.
                            Double Monto = (Precio - Descuento + Itbis) * Convert.ToDouble(tbCantidad.Text);
                            dataGridView1.Rows.Add(tbCodigoProducto.Text, tbDescripcion.Text, tbCantidad.Text,
                                tbPrecio.Text, tbItbis.Text, tbDescuento.Text, Monto.ToString("N"), cbEmpleados.SelectedValue.ToString());
                        }
                    }
                    linea = desProductos.ReadLine();
                }
                desProductos.Close();


                // CalcularFactura runs once all rows are in the grid, before LimpiarProducto.
                CalcularFactura();
                LimpiarProducto();
            }
            catch
            {
                SonidoError();
                MessageBox.Show("Error al buscar la factura guardada localmente!");
            }
        }
        /// <summary>
        /// Función que busca un producto en el txt local de la aplicación para completar los datos del control de la factura
        /// </summary>
        /// <param name="codigo">Código del producto a buscar</param>
        private String[] BuscarProductoLocal(String codigo)
        {
            // Finds a product in Productos.txt by its first or second code, ignoring case and
            // surrounding spaces. It returns nine strings: the first code, the quantity from
            // tbCantidad, the next six fields and the trimmed rest of the line. Without a match
            // the defaults remain: "" for text slots and "0" for the others. The scan does not
            // stop at a match, so the last matching line wins.
            System.IO.StreamReader desProductos = new System.IO.StreamReader(System.IO.Path.Combine(Application.StartupPath, "Archivos/Productos.txt"));
            String linea, codigo1, codigo2;

            String[] Producto = new String[9];

            Producto[0] = "";
            Producto[1] = "0";
            Producto[2] = "";
            Producto[3] = "0";
            Producto[4] = "";
            Producto[5] = "0";
            Producto[6] = "0";
            Producto[7] = "0";
            Producto[8] = "0";

            try
            {
                linea = desProductos.ReadLine();
                while (linea != null)
                {
                    // A line without '♠' throws here and ends in the catch message, returning
                    // whatever slots were filled so far.
                    codigo1 = linea.Substring(0, linea.IndexOf("♠"));
                    linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                    codigo2 = linea.Substring(0, linea.IndexOf("♠"));
                    linea = linea.Remove(0, linea.IndexOf("♠") + 1);
                    if (codigo1.ToUpper().Trim() == codigo.ToUpper().Trim() ||
                        codigo2.ToUpper().Trim() == codigo.ToUpper().Trim())
                    {
                        // An alternate code in tbCodigoProducto is replaced by the line's first
                        // code.
                        tbCodigoProducto.Text = codigo1;
                        Producto[0] = codigo1;

                        Producto[1] = tbCantidad.Text;

                        Producto[2] = linea.Substring(0, linea.IndexOf("♠"));
                        linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                        Producto[3] = linea.Substring(0, linea.IndexOf("♠"));
                        linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                        Producto[4] = linea.Substring(0, linea.IndexOf("♠"));
                        linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                        Producto[5] = linea.Substring(0, linea.IndexOf("♠"));
                        linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                        Producto[6] = linea.Substring(0, linea.IndexOf("♠"));
                        linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                        Producto[7] = linea.Substring(0, linea.IndexOf("♠"));
                        linea = linea.Remove(0, linea.IndexOf("♠") + 1);

                        Producto[8] = linea.Trim();
                    }

                    linea = desProductos.ReadLine();
                }


            }
            catch
            {
                SonidoError();
                MessageBox.Show("Error al buscar el producto localmente!");
            }
            // The reader is closed after the try, so this also runs after the catch.
            desProductos.Close();
            return Producto;
        }
        /// <summary>
        /// Función que agrega una linea al txt local de la aplicación
        /// </summary>
        /// <param name="linea">Linea a agregar</param>
        /// <param name="Archivo">Archivo a agregar</param>
        /// <param name="Adicionar">Dependiendo si solo se equiere adicionar</param>
        private Boolean AgregarLineaArchivoLocal(String[] linea, String Archivo, Boolean Adicionar)
        {
            StreamWriter objWriter = new System.IO.StreamWriter(System.IO.Path.Combine(Application.StartupPath, "Archivos/" + Archivo.Trim() + ".txt"), Adicionar);

            try
            {
                for (int i = 0; i < linea.Count(); i++)
                {
                    objWriter.Write(linea[i] + "♠");
                }
                objWriter.WriteLine();
                objWriter.Close();
                return true;
            }
            catch
            {
                SonidoError();
                MessageBox.Show("No se pudo guardar la linea en " + Archivo.Trim() + ".txt");
                return false;
            }
        }
    }
}
