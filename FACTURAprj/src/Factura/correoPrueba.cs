/*
 * Holds application and tenant identifiers, a native-client redirect URI and the Mail.Send scope
 * for signing in with the Microsoft identity platform, and exposes SendMailAsync, which takes a
 * recipient address.
 */
using Factura.Properties;
using Microsoft.Graph;
using Microsoft.Identity.Client;
using System.IO;
using System.Net.Http;
using System.Net.Mail;
using System.Security.Cryptography.X509Certificates;
using System.Threading.Tasks;
using System.Windows.Forms;

namespace Factura
{
    public class correoPrueba
    {


        private string clientId = "YOUR_CLIENT_ID"; // Application (client) ID
        private string tenantId = "YOUR_TENANT_ID"; // Directory (tenant) ID
        private string redirectUri = "https://login.microsoftonline.com/common/oauth2/nativeclient";

        private string[] scopes = new[] { "Mail.Send" };
        private string accessToken = "";

        public correoPrueba()
        {
        }

        async public Task SendMailAsync(string destinatario)
        {

        }
    }
}
