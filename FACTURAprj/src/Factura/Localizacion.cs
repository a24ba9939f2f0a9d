/*
 * Finds the city of the machine's public IP address. Ciudad first gets the address as plain text
 * from ipify, then asks ipinfo.io for that address as JSON and reads its city field. Any exception
 * from either request is caught and returned as text starting with "Error: ". Callers therefore
 * get a string either way and must check that prefix to tell a failure from a city.
 */
using Newtonsoft.Json;
using System;

namespace Factura
{
    class Localizacion
    {
        public string Ciudad()
        {
            try
            {
                string ipAddress = GetPublicIpAddress();
                return GetCityFromIp(ipAddress);
            }
            catch (Exception ex)
            {
                return "Error: " + ex.Message;
            }
        }

        private string GetPublicIpAddress()
        {
            string ip = "";
            using (var client = new System.Net.WebClient())
            {
                // Usar el servicio correcto api64.ipify.org
                ip = client.DownloadString("https://api64.ipify.org?format=text");
            }
            return ip;
        }

        private string GetCityFromIp(string ipAddress)
        {
            using (var client = new System.Net.WebClient())
            {
                // Construir la URL usando el formato adecuado
                string url = "https://ipinfo.io/" + ipAddress + "/json";
                // The response text is put into the URL as-is, without trimming.
                string json = client.DownloadString(url);
                dynamic jsonObj = JsonConvert.DeserializeObject(json);
                // The city is read dynamically from the parsed JSON and returned as a string.
                return jsonObj.city;
            }
        }


    }
}
