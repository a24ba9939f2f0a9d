/*
 * Ties a license to the physical disk that holds drive C: and checks an RSA signature for it. Init
 * uses WMI to find the disk with C: and read its serial, builds the text key serial + "_" +
 * LICTYPE, and hashes it into ProductKey. The license file's first line holds a Base64 public key
 * and its second a Base64 signature. Verify checks that signature over the hashed text key. Verify
 * relies on mainDisk and PublicKey, which only Init sets, so Status runs Init first.
 */
using System;
using System.Text;
using System.IO;
using Org.BouncyCastle.Crypto;
using Org.BouncyCastle.Crypto.Parameters;
using Org.BouncyCastle.Crypto.Digests;
using Org.BouncyCastle.Security;
using System.Collections;
using System.Management;

namespace license
{
    /// <summary>
    /// Holds the WMI properties of one disk drive; FoundDiskC is set when any partition of the disk
    /// maps to logical disk C:.
    /// </summary>
    class HardDrive
    {
        private string model;
        public string Model
        {
            get { return model; }
            set { model = value; }
        }
        private string type;
        public string Type
        {
            get { return type; }
            set { type = value; }
        }
        private string serialNo;
        public string SerialNo
        {
            get { return serialNo; }
            set { serialNo = value; }
        }
        private string deviceID;
        public string DeviceID
        {
            get { return deviceID; }
            set { deviceID = value; }
        }
        private bool foundDiskC;
        public bool FoundDiskC
        {
            get { return foundDiskC; }
            set { foundDiskC = value; }
        }
    }
    public class License
    {
        /// <summary>
        /// Appended to the serial in the text key, so a signature made for one LICTYPE value fails
        /// under another.
        /// </summary>
        public int LICTYPE = 1;
        private const string LIC_TMP_FILE = "license.tmp";

        public string LIC_FILE = "license.lic";
        public string PublicKey;
        public string LicenseKey;
        public string ProductKey;
        private HardDrive mainDisk = null;
        /// <summary>
        /// Filled by GetListHDs in Win32_DiskDrive order; GetHDsSerialHardware matches physical
        /// media to these entries by that same index.
        /// </summary>
        private ArrayList hdCollection = new ArrayList();

        public License()
        {
        }
        /// <summary>
        /// Returns true only when the file's first line is non-empty, a disk holding C: was found,
        /// and its serial was read. Without a serial, GetTextKey returns "" and ProductKey stays
        /// "".
        /// </summary>
        public bool Init()
        {
            GetListHDs();
            GetHDsSerialHardware();
            mainDisk = GetMainDisk();
            ProductKey = "";
            string key = GetTextKey();
            if (key != "")
                ProductKey = EncodeText(key);
            if ((GetPublicKey()==true) && (mainDisk != null) && (ProductKey!= ""))
                return true;
            return false;
        }
        /// <summary>
        /// Returns -1 when Init fails (no file, empty first line, no C: disk or no serial), 0 when
        /// the signature check fails, and 1 when it passes.
        /// </summary>
        public short Status()
        {
            if (Init() == true)
            {
                if (Verify() == true)
                    return 1; //valid
                else
                    return 0; //invalid
            }
            return -1;//not find file
        }
        public bool WriteLicenseKey(string lic)
        {
            return WriteLicenseFile(lic);
        }

        /// <summary>
        /// The ASCII bytes go through MD5, and the 16-byte digest becomes a 24-character Base64
        /// string ending in "==". Non-ASCII characters are encoded as '?' before hashing.
        /// </summary>
        private string EncodeText(string textToEncode)
        {
            MD5Digest md5Digest = new MD5Digest();
            byte[] byteValue = Encoding.ASCII.GetBytes(textToEncode);
            md5Digest.BlockUpdate(byteValue, 0, byteValue.Length);
            byte[] hash = new byte[md5Digest.GetDigestSize()];
            md5Digest.DoFinal(hash, 0);
            textToEncode = Convert.ToBase64String(hash).ToString();
            return textToEncode;
        }

        /// <summary>
        /// Keeps the file's first line (the public key) and writes lineData as the second, dropping
        /// any later lines. Exceptions are swallowed, and the result stays false unless the write
        /// block is reached.
        /// </summary>
        private bool WriteLicenseFile(string lineData)
        {
            bool returnValue = false;
            string[] tmp = new string[2];
            try
            {
                // The method never creates a license file; it returns false when the file is
                // missing.
                if (File.Exists(LIC_FILE) == false)
                {
                    returnValue = false;
                }
                else
                {
                    // Overwrite is allowed, so a leftover temp file from an earlier call does not
                    // make the copy throw.
                    File.Copy(LIC_FILE, LIC_TMP_FILE, true);
                    using (StreamReader sr = new StreamReader(LIC_TMP_FILE))
                    {
                        tmp[0] = sr.ReadLine();
                        tmp[1] = sr.ReadLine();
                    }
                    File.Delete(LIC_TMP_FILE);
                    // An empty first line means there is no public key to keep, so nothing is
                    // written.
                    if ((tmp[0] == null) || tmp[0].Length == 0)
                    {
                        return false;
                    }
                    using (StreamWriter sw = new StreamWriter(LIC_FILE))
                    {
                        sw.WriteLine(tmp[0]);
                        sw.WriteLine(lineData);
                        returnValue = true;
                        sw.Flush();
                        sw.Close();
                    }
                }
            }
            catch (Exception)
            {
            }
            return returnValue;
        }

        /// <summary>
        /// Loads the second line into LicenseKey, which is "" when the file is missing and null
        /// when it has one line. Returns true only for a non-empty value.
        /// </summary>
        public bool GetLicenseKey()
        {
            bool returnValue;
            string strRead = "";
            try
            {
                if (File.Exists(LIC_FILE))
                {
                    using (StreamReader sr = new StreamReader(LIC_FILE))
                    {
                        sr.ReadLine();
                        strRead = sr.ReadLine();
                        sr.Close();
                    }
                }
            }
            catch (Exception)
            {
            }
            returnValue = false;
            LicenseKey = strRead;
            if ((strRead != null) && strRead.Length > 0)
            {
                returnValue = true;
            }
            return returnValue;
        }
        /// <summary>
        /// Loads the first line into PublicKey, which falls back to "" on any read error.
        /// </summary>
        private bool GetPublicKey()
        {
            bool returnValue = false;
            PublicKey = "";
            try
            {
                if (File.Exists(LIC_FILE) == false)
                {
                    returnValue = false;
                }
                else
                {
                    using (StreamReader sr = new StreamReader(LIC_FILE))
                    {
                        PublicKey = sr.ReadLine();
                        sr.Close();
                    }
                }
            }
            catch (Exception)
            {
                PublicKey = "";
            }

            if ((PublicKey != null) && PublicKey.Length > 0)
            {
                returnValue = true;
            }
            return returnValue;
        }

        /// <summary>
        /// "None" is the placeholder GetListHDs gives when no serial was found. For example, serial
        /// "ABC123" with LICTYPE 1 gives "ABC123_1".
        /// </summary>
        public string GetTextKey()
        {
            if (mainDisk == null || mainDisk.SerialNo == "None")
                return "";
            return mainDisk.SerialNo + "_" + LICTYPE;
        }
        /// <summary>
        /// GetLicenseKey runs before the private overload, so LicenseKey is filled by the time it
        /// is Base64-decoded.
        /// </summary>
        public bool Verify()
        {
            string key = GetTextKey();
            if ((GetLicenseKey() == true) && (key != "") && (Verify(EncodeText(key)) == true))
                return true;
            return false;
        }
        /// <summary>
        /// The signed message is the ASCII text of the Base64 MD5 string, not the raw text key. Any
        /// failure (bad Base64, a key that is not RSA, a malformed signature) is caught and treated
        /// as invalid.
        /// </summary>
        private bool Verify(string TextKey)
        {
            bool returnValue;
            string publicKey = PublicKey;
            try
            {
                // PublicKeyFactory expects DER-encoded SubjectPublicKeyInfo bytes; a non-RSA key
                // makes the cast yield null, and signer.Init then throws.
                RsaKeyParameters publicRsaKeyParameter = PublicKeyFactory.CreateKey(Convert.FromBase64String(publicKey)) as RsaKeyParameters;

                byte[] signature = Convert.FromBase64String(LicenseKey);
                byte[] spBytes = Encoding.ASCII.GetBytes(TextKey);
                ISigner signer = SignerUtilities.GetSigner("SHA1WithRSAEncryption");
                signer.Init(false, publicRsaKeyParameter);
                signer.BlockUpdate(spBytes, 0, spBytes.Length);
                returnValue = signer.VerifySignature(signature);
            }
            catch (Exception)
            {
                returnValue = false;
            }
            return returnValue;
        }

        /// <summary>
        /// Writes one line per collected disk, with its fields separated by " | ".
        /// </summary>
        public override string ToString()
        {
            string s = "";
            foreach (HardDrive hd in hdCollection)
            {
                s = s + hd.Model + " | " + hd.SerialNo + " | " + hd.Type + " | "
                    + hd.DeviceID + " | " + hd.FoundDiskC + "" + "\n";
            }
            return s;
        }

        /// <summary>
        /// Returns the first disk flagged as holding C:, or null when there is none, which makes
        /// Init fail.
        /// </summary>
        private HardDrive GetMainDisk()
        {
            HardDrive h = null;
            foreach (HardDrive hd in hdCollection)
            {
                if (hd.FoundDiskC == true)
                {
                    h = hd;
                    break;
                }
            }
            return h;
        }

        /// <summary>
        /// Walks Win32_PhysicalMedia in order and pairs each entry with the hdCollection entry at
        /// the same index. This relies on both WMI queries listing disks in the same order. Only
        /// the C: disk gets a serial, and the loop stops there.
        /// </summary>
        private void GetHDsSerialHardware()
        {
            ManagementObjectSearcher searcher = new
            ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia");
            int order = 0;
            HardDrive hd = null;
            foreach (ManagementObject wmi_HD in searcher.Get())
            {
                // Media entries beyond the number of collected disks are passed over without
                // effect.
                if (hdCollection.Count > order)
                {
                    hd = (HardDrive)hdCollection[order];
                    // A null serial on the C: disk is skipped, leaving "None", which GetTextKey
                    // treats as no key.
                    if ((hd != null) && hd.FoundDiskC && (wmi_HD["SerialNumber"] != null))
                    {
                        hd.SerialNo = wmi_HD["SerialNumber"].ToString().Trim();
                        break;
                    }
                    order++;
                }
            }
        }

        /// <summary>
        /// For each disk drive, follows disk to partitions to logical disks through WMI ASSOCIATORS
        /// OF queries. The disk is flagged when any of its logical disks is "C:".
        /// </summary>
        private void GetListHDs()
        {
            ManagementObjectSearcher searcher = new
            ManagementObjectSearcher("SELECT * FROM Win32_DiskDrive");
            foreach (ManagementObject wmi_HD in searcher.Get())
            {
                HardDrive hd = new HardDrive();
                hd.Model = wmi_HD["Model"].ToString();
                hd.Type = wmi_HD["InterfaceType"].ToString();
                hd.DeviceID = wmi_HD["DeviceID"].ToString();
                // The serial starts as "None" and is filled later by GetHDsSerialHardware, only
                // for the C: disk.
                hd.SerialNo = "None";
                ManagementObjectSearcher searcher1 = new ManagementObjectSearcher("ASSOCIATORS OF {Win32_DiskDrive.DeviceID='" + wmi_HD["DeviceID"].ToString() + "'} WHERE AssocClass = Win32_DiskDriveToDiskPartition");
                foreach (ManagementObject ob1 in searcher1.Get())
                {
                    ManagementObjectSearcher searcher2 = new ManagementObjectSearcher("ASSOCIATORS OF {Win32_DiskPartition.DeviceID='" + ob1["DeviceID"].ToString() + "'} WHERE AssocClass = Win32_LogicalDiskToPartition");
                    foreach (ManagementObject ob2 in searcher2.Get())
                    {
                        if (ob2["DeviceID"].ToString() == "C:")
                        {
                            hd.FoundDiskC = true;
                        }
                    }
                }
                hdCollection.Add(hd);
            }
        }
    }
}
