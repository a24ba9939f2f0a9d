/*
 * Sends one text message through a hosted WhatsApp messaging web API. It posts a form with the
 * token, the recipient and the body to the chat endpoint of the configured instance. The caller in
 * EnviarMsg may pass several numbers in one comma-separated string.
 */
using Factura;
using System;
using System.Net.Http;
using System.Threading.Tasks;

namespace Factura
{
    public class WhatsAppSender
    {
        private readonly string instanceId = "YOUR_INSTANCE_ID"; // Tu Instance ID
        private readonly string token = "YOUR_TOKEN";     // Tu token

        public async Task EnviarMensajeAsync(string numero, string mensaje)
        {
            using (var client = new HttpClient())
            {
                // Configuración de la solicitud
                string url = "https://api.ultramsg.com/" + instanceId + "/messages/chat";
                var content = new FormUrlEncodedContent(new[]
                {
                    new System.Collections.Generic.KeyValuePair<string, string>("token", token),
                    new System.Collections.Generic.KeyValuePair<string, string>("to", numero),
                    new System.Collections.Generic.KeyValuePair<string, string>("body", mensaje)
                });

                // Enviar solicitud
                var respuesta = await client.PostAsync(url, content);
                // PostAsync raises only transport failures; an error reply is read like any other
                // and written to the console.
                var respuestaContenido = await respuesta.Content.ReadAsStringAsync();
                Console.WriteLine(respuestaContenido);
            }
        }
    }
}
