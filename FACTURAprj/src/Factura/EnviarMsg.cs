/*
 * Builds an HTML e-mail from accumulated query results and delimited text, and sends it over SMTP
 * with settings read from the database. It can then repeat the message over WhatsApp through
 * WhatsAppSender. agregarConsulta and cadenaTabla must run before Enviar, because they fill the
 * fields Enviar reads: HTML tables for the body and a plain-text copy for WhatsApp. Nothing resets
 * these fields, so a reused instance carries earlier tables into the next message.
 */
using Factura;
using Factura.Properties;
using System;
using System.Data.SqlClient;
using System.Net.Http;
using System.Net.Mail;
using System.Text;
using System.Threading.Tasks;
using System.Windows.Forms;
using System.Collections.Generic;

namespace Factura
{
    public class EnviarMsg
    {
        /// <summary>
        /// HTML tables from every agregarConsulta call, appended in call order and separated by
        /// blank lines.
        /// </summary>
        String tablaConsultas;
        /// <summary>
        /// Holds only the table from the latest cadenaTabla call; each call overwrites it.
        /// </summary>
        String tablaCadena;
        /// <summary>
        /// Plain-text copy of both sources, appended on every call and used as the WhatsApp text.
        /// </summary>
        String wsConsulta;


        public EnviarMsg()
        {
            tablaConsultas = "";
            tablaCadena = "";
            wsConsulta = "";
        }

        
        /// <summary>
        /// The connection must be closed on entry, since it is opened here, and it is closed again
        /// after success. The fields change only at the end, so a failing query leaves them as they
        /// were and the exception is swallowed. Each row also becomes one comma-joined line: a row
        /// 101, Caja gives "101,Caja".
        /// </summary>
        public void agregarConsulta(SqlConnection conexion, String consulta)
        {
            try
            {
                conexion.Open();

                SqlCommand Comando = new SqlCommand(consulta, conexion);
                SqlDataReader Lectura = Comando.ExecuteReader();

                StringBuilder tablaHtml = new StringBuilder();
                StringBuilder registros = new StringBuilder();
              

                // Empieza la tabla
                tablaHtml.Append("<table border='1'>");
                tablaHtml.Append("<tr>");

                // Recorre los encabezados automáticamente
                for (int i = 0; i < Lectura.FieldCount; i++)
                {
                    // Column names from the query become the header row, so aliases in the SQL set
                    // the headings.
                    tablaHtml.AppendFormat("<th>{0}</th>", Lectura.GetName(i));
                }

                tablaHtml.Append("</tr>");

                // Llena los datos automáticamente
                while (Lectura.Read())
                {

                    tablaHtml.Append("<tr>");

                    List<String> fila = new List<string>();

                    for (int i = 0; i < Lectura.FieldCount; i++)
                    { 
                        tablaHtml.AppendFormat("<td>{0}</td>", Lectura[i]);
                        fila.Add(Lectura[i].ToString());
                    }

                    tablaHtml.Append("</tr>");
                    registros.AppendLine(string.Join(",", fila));
                }

                // Cierra la tabla
                tablaHtml.Append("</table>");

                tablaConsultas = tablaConsultas + tablaHtml.ToString() + "<br/><br/>";
                wsConsulta = wsConsulta + registros.ToString();

                Lectura.Close();
                conexion.Close();
            }
            catch
            {

            }


        }

        /// <summary>
        /// For input "A|1*B|2" with '|' as the column separator and '*' as the row separator, the
        /// table gets two rows, A,1 and B,2.
        /// </summary>
        public void cadenaTabla(String input, char columnSeparator, char rowSeparator)
        {
            
            // Dividir la cadena en filas
            string[] rows = input.Split(rowSeparator);

            // The text copy turns every '*' into a line break whatever rowSeparator is, and it
            // keeps the column separators; the example above adds "A|1\nB|2".
            wsConsulta = wsConsulta + input.Replace("*","\n");

            // Generar la tabla HTML
            StringBuilder table = new StringBuilder();
            table.Append("<table border=\"1\">");
            // Recorrer cada fila y dividir en columnas
            foreach (string row in rows)
            {
                // Dividir la fila en columnas
                string[] columns = row.Split(columnSeparator);

                // Crear una fila HTML
                table.Append("<tr>");
                foreach (string column in columns)
                {
                    table.Append("<td>" + column + "</td>");
                }
                table.Append("</tr>");
            }

            // Finalizar la tabla HTML
            table.Append("</table>");
            tablaCadena = table.ToString();

        }
        /// <summary>
        /// Returns to the caller at the first await, before the mail is sent, and as an async void
        /// method it gives no task to wait on; errors are reported only through message boxes. An
        /// empty adjunto path skips that attachment.
        /// </summary>
        public async void Enviar(String Destinatario,String Asunto,String Mensaje,String adjunto1 ="",String adjunto2 = "",Boolean wsApp=true)
        {
            System.Net.Mail.SmtpClient ServidorSMTP;
            System.Net.Mail.MailMessage Correo;

            try
            {

                SqlConnection conexion = new SqlConnection(Settings.Default.nordarioCn);
                conexion.Open();

                
                // Reads the SMTP host, user, password and display name from the row configured for
                // the sender address; if no row matches, all four stay empty.
                String Consulta4 = "SELECT * FROM OBVANEXCorreo Where [DireccionCorreo]='notificaciones@empresa.example'";
                string SMTPPassword="";
                string ServidorSMTP_valor="";
                string SMTPUsuario="";
                string SMTPNombreUsuario="";

                SqlCommand Comando3 = new SqlCommand(Consulta4, conexion);
                SqlDataReader Lectura3 = Comando3.ExecuteReader();
                if (Lectura3.Read())
                {
                    SMTPPassword = Lectura3["SMTPPassword"].ToString();
                    ServidorSMTP_valor = Lectura3["ServidorSMTP"].ToString();
                    SMTPUsuario = Lectura3["SMTPUsuario"].ToString();
                    SMTPNombreUsuario = Lectura3["Nombre_usuario"].ToString();
                }
                Lectura3.Close();

                conexion.Close();



                ServidorSMTP = new System.Net.Mail.SmtpClient();

                ServidorSMTP.Credentials = new System.Net.NetworkCredential(SMTPUsuario, SMTPPassword);
                ServidorSMTP.Host = ServidorSMTP_valor;
                // Port 587 with EnableSsl makes SmtpClient upgrade the connection with STARTTLS.
                ServidorSMTP.Port = 587;
                ServidorSMTP.EnableSsl = true;
                Correo = new System.Net.Mail.MailMessage();

                Correo.To.Add(Destinatario);
                Correo.From = new System.Net.Mail.MailAddress(SMTPUsuario, SMTPNombreUsuario);

                Correo.Subject = Asunto;
                Correo.SubjectEncoding = System.Text.Encoding.UTF8;
                // The body is HTML, so Mensaje may contain markup; the query tables follow it,
                // then the cadenaTabla table.
                Correo.Body = Mensaje + "<br/><br/>" + tablaConsultas + tablaCadena;
                Correo.BodyEncoding = System.Text.Encoding.UTF8;
                Correo.Priority = System.Net.Mail.MailPriority.Normal;
                Correo.IsBodyHtml = true;

                if (adjunto1 != "")
                {
                    Attachment a = new Attachment(adjunto1);
                    Correo.Attachments.Add(a);
                }
                if (adjunto2 != "")
                {
                    Attachment a = new Attachment(adjunto2);
                    Correo.Attachments.Add(a);
                }

                    // Sending runs on a thread-pool thread; the outer catch covers only reading
                    // the database and building the message, so send errors reach the inner catch.
                    await Task.Run(async () =>
                    {
                        try
                        {
                            ServidorSMTP.Send(Correo);
                            // Disposing the message also disposes its attachments and releases
                            // their files.
                            Correo.Dispose();

                            // The WhatsApp message goes out only after the e-mail is sent, since a
                            // send exception skips this block.
                            if (wsApp == true)
                            {
                                var whatsapp = new WhatsAppSender();

                                // A message containing "autorizacion" (case-sensitive) goes to a
                                // comma-separated list of several numbers, and any other message
                                // goes to one number. Both texts join the subject, the message and
                                // wsConsulta, not the HTML.
                                if (Mensaje.Contains("autorizacion") == true)
                                {
                                    await whatsapp.EnviarMensajeAsync("15550100001, 15550100002, 15550100003, 15550100004", Asunto + "\n\n" + Mensaje + "\n\n" + wsConsulta);
                                }
                                else
                                {
                                    await whatsapp.EnviarMensajeAsync("15550100001", Asunto + "\n\n" + Mensaje + "\n\n" + wsConsulta);
                                }
                            }

                        }

                        catch (Exception ex)
                        {
                            MessageBox.Show("Ha ocurrido un error al enviar la notificacion" + ex.ToString());
                        }

                    });

            }
            catch
            {
                MessageBox.Show("Ha ocurrido un error, no se ha podido comunicar con la base de datos!");
            }

        }
    }
}
