/*
 * Sends an XML document to a remote signing service as JSON and parses the signed XML it returns.
 * The request carries the document's OuterXml in an Xml property. The reply must have Success true
 * and the signed text in XmlFirmado.
 */
using System;
using System.Net.Http;
using System.Text;
using System.Threading.Tasks;
using System.Xml;
using Newtonsoft.Json;

namespace Factura
{
    public class SignRequest
    {
        public string Xml { get; set; }
    }

    public class SignResponse
    {
        public bool Success { get; set; }
        public string XmlFirmado { get; set; }
        public string Error { get; set; }
    }

    public class RemoteXmlSigner
    {
        private readonly string _url = "https://signer.example/firma/api/firma/sign";

        /// <summary>
        /// A new HttpClient is created and disposed for each call. The HTTP status is not checked:
        /// whatever body comes back is deserialized. Failure surfaces only as a null result,
        /// Success false, or a JSON parse exception.
        /// </summary>
        public async Task<XmlDocument> FirmarXml(XmlDocument xmlDoc)
        {
            if (xmlDoc == null)
                throw new ArgumentNullException("xmlDoc");

            using (var client = new HttpClient())
            {
                var request = new SignRequest
                {
                    Xml = xmlDoc.OuterXml
                };

                var json = JsonConvert.SerializeObject(request);

                var content = new StringContent(
                    json,
                    Encoding.UTF8,
                    "application/json");

                var response = await client.PostAsync(_url, content);

                string body = await response.Content.ReadAsStringAsync();

                var result = JsonConvert.DeserializeObject<SignResponse>(body);

                if (result == null)
                    throw new Exception("Respuesta inválida del servidor");

                // When Error is null, the exception carries the default message.
                if (!result.Success)
                    throw new Exception(result.Error);

                XmlDocument firmado = new XmlDocument();
                firmado.PreserveWhitespace = true;
                // Whitespace is preserved so the signed content is not reformatted on load. A null
                // or malformed XmlFirmado makes LoadXml throw.
                firmado.LoadXml(result.XmlFirmado);

                return firmado;
            }
        }
    }
}
