// Stand-in for the ApplicationUpdater library, which can't be had here: only what MainFRM.TestAppNewVers
// calls. Update downloads the update manifest named by the appSettings key "UpdateManifestUrl" (an http:
// or file: address, or a path relative to the program's folder), reads the <version> it names and
// compares it with the running program's version; of a newer version it tells the user, as an updater's own window
// would, which one is available and where from (nothing is downloaded or installed). RollBack removes what a failed
// Update left behind.
using System;
using System.Configuration;
using System.IO;
using System.Net;
using System.Reflection;
using System.Windows.Forms;
using System.Xml;

namespace ApplicationUpdater
{
    public enum UpdateReturnCode { NoUpdate, UpdateAvailable, Unknown }

    public interface IAutoUpdater
    {
        UpdateReturnCode Update();
        void RollBack();
    }

    public class AutoUpdater : IAutoUpdater
    {
        private string manifestFile;

        public UpdateReturnCode Update()
        {
            string address = ConfigurationManager.AppSettings["UpdateManifestUrl"] ?? "update.xml";
            Uri uri = new Uri(new Uri(AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar) + Path.DirectorySeparatorChar), address);
            manifestFile = Path.GetTempFileName();
            using (WebClient client = new WebClient())
                client.DownloadFile(uri, manifestFile);   // WebException when the address can't be reached
            XmlDocument manifest = new XmlDocument();
            manifest.Load(manifestFile);                  // XmlException when the manifest is malformed
            RollBack();
            XmlNode node = manifest.SelectSingleNode("//version");
            if (node == null) return UpdateReturnCode.Unknown;
            Version latest = new Version(node.InnerText.Trim());
            Version current = Assembly.GetCallingAssembly().GetName().Version;   // the program that asks
            if (latest <= current) return UpdateReturnCode.NoUpdate;
            MessageBox.Show("È disponibile la versione " + latest + " del software." + Environment.NewLine + "Aggiornamento: " + uri,
                "Aggiornamento software", MessageBoxButtons.OK, MessageBoxIcon.Information);
            return UpdateReturnCode.UpdateAvailable;
        }

        public void RollBack()
        {
            if (manifestFile != null && File.Exists(manifestFile)) File.Delete(manifestFile);
            manifestFile = null;
        }
    }
}
