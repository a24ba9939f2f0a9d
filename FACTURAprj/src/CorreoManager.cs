/*
 * Forwards mail from an Outlook mailbox. It reads messages over IMAP from Inbox or one of its
 * direct subfolders, keeps those whose subject contains a search text, and resends each one over
 * SMTP as an .eml attachment to a single address. ReenviarCorreosEncontradosEnCarpeta drives the
 * flow and calls ReenviarMensajeSmtp once per match, so each forward opens, authenticates and
 * closes its own SMTP connection. Both clients share the stored credentials and one certificate
 * callback, and the user sees outcomes only through message boxes.
 */
using MailKit.Net.Imap;
using MailKit;
using MailKit.Search;
using MimeKit;
using MailKit.Net.Smtp;
using MailKit.Security;
using System;
using System.Windows.Forms;
using System.Threading.Tasks;
using System.Linq;

public class CorreoManager
{
    /// <summary>
    /// Serves as the IMAP and SMTP login and as the sender address of every forwarded message.
    /// </summary>
    private readonly string _emailUser;
    private readonly string _emailPassword;

    // Datos de configuración IMAP y SMTP (Outlook)
    private const string ImapServer = "imap-mail.outlook.com";
    /// <summary>
    /// Port 993 pairs with SslOnConnect (TLS from the first byte), while 587 pairs with StartTls
    /// (plain connection upgraded after connecting).
    /// </summary>
    private const int ImapPort = 993;
    private const string SmtpServer = "smtp-mail.outlook.com";
    private const int SmtpPort = 587; // STARTTLS

    public CorreoManager(string emailUser, string emailPassword)
    {
        _emailUser = emailUser;
        _emailPassword = emailPassword;
    }

    // Reenvía los correos encontrados en una subcarpeta de Inbox
    public async Task ReenviarCorreosEncontradosEnCarpeta(
        string folderName,                  // ← nombre de la subcarpeta
        string subjectQuery,                // ← texto a buscar en el asunto
        string recipientEmail,              // ← dirección destino
        System.Threading.CancellationToken ct = default)
    {
        try
        {
            using (ImapClient imapClient = new ImapClient())
            {
                // Set before ConnectAsync because the callback is consulted during the TLS
                // handshake that ConnectAsync performs.
                imapClient.ServerCertificateValidationCallback = ValidarCertificadoServidor;

                await imapClient.ConnectAsync(ImapServer, ImapPort, SecureSocketOptions.SslOnConnect, ct);
                await imapClient.AuthenticateAsync(_emailUser, _emailPassword, ct);

                // 1) Resolver carpeta
                IMailFolder inbox = imapClient.Inbox;
                await inbox.OpenAsync(FolderAccess.ReadOnly, ct);

                IMailFolder carpeta = inbox;
                // Empty, whitespace or "INBOX" in any casing means Inbox itself. Otherwise only
                // direct children of Inbox are checked, subscribed or not, by case-insensitive
                // name, and the first match wins.
                if (!string.IsNullOrWhiteSpace(folderName) &&
                    !string.Equals(folderName, "INBOX", StringComparison.OrdinalIgnoreCase))
                {
                    var sub = (await inbox.GetSubfoldersAsync(false, ct))
                              .FirstOrDefault(f => string.Equals(f.Name, folderName, StringComparison.OrdinalIgnoreCase));

                    if (sub == null)
                    {
                        MessageBox.Show($"La carpeta '{folderName}' no existe debajo de Inbox.");
                        // Early exits disconnect before returning, and the using block still
                        // disposes the client on every path.
                        await imapClient.DisconnectAsync(true, ct);
                        return;
                    }

                    carpeta = sub;
                    await carpeta.OpenAsync(FolderAccess.ReadOnly, ct);
                }

                // 2) Buscar en esa carpeta
                var uids = await carpeta.SearchAsync(SearchQuery.SubjectContains(subjectQuery), ct);

                if (uids.Count == 0)
                {
                    MessageBox.Show($"No hay correos con asunto que contenga '{subjectQuery}' en '{carpeta.FullName}'.");
                    await imapClient.DisconnectAsync(true, ct);
                    return;
                }

                // 3) Reenviar
                int reenviados = 0;
                // Messages are forwarded one after another in search order. A failure midway jumps
                // to the catch, so earlier forwards stay sent and no count is shown.
                foreach (var uid in uids)
                {
                    var mensajeOriginal = await carpeta.GetMessageAsync(uid, ct);
                    await ReenviarMensajeSmtp(mensajeOriginal, recipientEmail, ct);
                    reenviados++;
                }

                MessageBox.Show($"Se reenviaron {reenviados} correo(s) correctamente.");
                await imapClient.DisconnectAsync(true, ct);
            }
        }
        catch (Exception ex)
        {
            // Every exception ends here, including cancellation through ct and authentication
            // failures, and only its message reaches the user.
            MessageBox.Show("Ha ocurrido un error en la operación: " + ex.Message);
        }
    }

    /// <summary>
    /// Reenvía un MimeMessage agregándolo como adjunto .eml al correo reenviado
    /// </summary>
    private async Task ReenviarMensajeSmtp(MimeMessage original, string recipientEmail, System.Threading.CancellationToken ct = default)
    {
        using (var smtpClient = new SmtpClient())
        {
            smtpClient.ServerCertificateValidationCallback = ValidarCertificadoServidor;

            await smtpClient.ConnectAsync(SmtpServer, SmtpPort, SecureSocketOptions.StartTls, ct);
            await smtpClient.AuthenticateAsync(_emailUser, _emailPassword, ct);

            var forwarded = new MimeMessage();
            // Display name and address are both the account user.
            forwarded.From.Add(new MailboxAddress(_emailUser, _emailUser));

            // Setear destino
            forwarded.To.Add(new MailboxAddress(recipientEmail, recipientEmail));
            // A null original subject yields just "Fwd: ".
            forwarded.Subject = "Fwd: " + original.Subject;

            var builder = new BodyBuilder
            {
                TextBody = "Mensaje reenviado automáticamente."
            };

            // Guardar el original como .eml y adjuntarlo
            using (var ms = new System.IO.MemoryStream())
            {
                // The whole original message is serialized into memory and attached as
                // message/rfc822, so mail clients can open it as an email rather than a plain
                // file.
                original.WriteTo(ms);
                builder.Attachments.Add(
                    SanearNombre(original.Subject) + ".eml",
                    ms.ToArray(),
                    new ContentType("message", "rfc822")
                );
            }

            forwarded.Body = builder.ToMessageBody();

            await smtpClient.SendAsync(forwarded, ct);
            await smtpClient.DisconnectAsync(true, ct);
        }
    }

    // Valida error en cadena TLS para MailKit.
    private bool ValidarCertificadoServidor(object sender, System.Security.Cryptography.X509Certificates.X509Certificate certificate,
            System.Security.Cryptography.X509Certificates.X509Chain chain, System.Net.Security.SslPolicyErrors errors)
    {
        // Accepts the certificate only when TLS reported no policy errors.
        if (errors == System.Net.Security.SslPolicyErrors.None)
        {
            return true;
        }
        // On any error, the chain is rebuilt with online revocation checks (root excluded) at the
        // current UTC time. This fills ChainStatus for the console log, and the certificate is
        // then rejected in every case.
        if (chain != null)
        {
            chain.ChainPolicy.RevocationMode = System.Security.Cryptography.X509Certificates.X509RevocationMode.Online;
            chain.ChainPolicy.RevocationFlag = System.Security.Cryptography.X509Certificates.X509RevocationFlag.ExcludeRoot;
            chain.ChainPolicy.VerificationFlags = System.Security.Cryptography.X509Certificates.X509VerificationFlags.NoFlag;
            chain.ChainPolicy.VerificationTime = DateTime.UtcNow;
            chain.Build((System.Security.Cryptography.X509Certificates.X509Certificate2)certificate);
        }
        Console.WriteLine($"TLS: {errors}\n" + (chain != null && chain.ChainStatus != null ? string.Join("\n", chain.ChainStatus.Select(s => $"{s.Status}: {s.StatusInformation}")) : "(sin detalles de cadena)"));
        return false;
    }

    /// <summary>
    /// Replaces each character from the platform's invalid file name list with an underscore, for
    /// example "Factura 1/2" becomes "Factura 1_2".
    /// </summary>
    private static string SanearNombre(string s)
    {
        foreach (var c in System.IO.Path.GetInvalidFileNameChars())
            s = s.Replace(c, '_');
        return s;
    }

}
