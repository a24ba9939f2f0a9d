// Stand-in for System.Management (WMI), which Mono does not implement: only the queries that
// license/src/License.cs makes, answered from what Linux shows of this machine's disks
// (/sys/block, /proc/mounts). A query it does not know gives no objects.
using System.Collections;
using System.Collections.Generic;
using System.IO;
using System.Text.RegularExpressions;

namespace System.Management
{
    public class ManagementObject
    {
        private readonly Dictionary<string, object> props = new Dictionary<string, object>();
        internal ManagementObject(params object[] nameValues)
        {
            for (int i = 0; i < nameValues.Length; i += 2) props[(string)nameValues[i]] = nameValues[i + 1];
        }
        public object this[string propertyName]
        {
            get { object v; return props.TryGetValue(propertyName, out v) ? v : null; }
        }
    }

    public class ManagementObjectCollection : IEnumerable
    {
        private readonly List<ManagementObject> items;
        internal ManagementObjectCollection(List<ManagementObject> items) { this.items = items; }
        public IEnumerator GetEnumerator() { return items.GetEnumerator(); }
    }

    public class ManagementObjectSearcher
    {
        private const string SysBlock = "/sys/block";
        private readonly string query;
        public ManagementObjectSearcher(string queryString) { query = queryString; }

        public ManagementObjectCollection Get()
        {
            var result = new List<ManagementObject>();
            Match m = Regex.Match(query, @"^\s*SELECT\s+\*\s+FROM\s+(\w+)\s*$", RegexOptions.IgnoreCase);
            Match a = Regex.Match(query, @"^\s*ASSOCIATORS\s+OF\s+\{(\w+)\.DeviceID='([^']*)'\}\s+WHERE\s+AssocClass\s*=\s*(\w+)\s*$", RegexOptions.IgnoreCase);
            if (m.Success && m.Groups[1].Value.Equals("Win32_DiskDrive", StringComparison.OrdinalIgnoreCase))
            {
                foreach (string d in Disks())
                    result.Add(new ManagementObject("DeviceID", "/dev/" + d, "Model", Read(d, "device/model") ?? "",
                        "InterfaceType", InterfaceType(d)));
            }
            else if (m.Success && m.Groups[1].Value.Equals("Win32_PhysicalMedia", StringComparison.OrdinalIgnoreCase))
            {
                foreach (string d in Disks())
                    result.Add(new ManagementObject("Tag", "/dev/" + d, "SerialNumber", Read(d, "device/serial") ?? Read(d, "serial")));
            }
            else if (a.Success && a.Groups[3].Value.Equals("Win32_DiskDriveToDiskPartition", StringComparison.OrdinalIgnoreCase))
            {
                // The partitions of a disk are the entries of /sys/block/<disk> holding a "partition" file.
                string d = Path.GetFileName(a.Groups[2].Value);
                if (d.Length > 0 && Directory.Exists(Path.Combine(SysBlock, d)))
                    foreach (string p in Directory.GetDirectories(Path.Combine(SysBlock, d)))
                        if (File.Exists(Path.Combine(p, "partition")))
                            result.Add(new ManagementObject("DeviceID", "/dev/" + Path.GetFileName(p)));
            }
            else if (a.Success && a.Groups[3].Value.Equals("Win32_LogicalDiskToPartition", StringComparison.OrdinalIgnoreCase))
            {
                // The logical disks of a partition are the places it is mounted at.
                if (File.Exists("/proc/mounts"))
                    foreach (string line in File.ReadAllLines("/proc/mounts"))
                    {
                        string[] f = line.Split(' ');
                        if (f.Length > 1 && f[0] == a.Groups[2].Value)
                            result.Add(new ManagementObject("DeviceID", f[1].Replace("\\040", " ")));
                    }
            }
            return new ManagementObjectCollection(result);
        }

        // Physical disks: block devices backed by a device (not loop, ram or zram disks).
        private static List<string> Disks()
        {
            var disks = new List<string>();
            if (Directory.Exists(SysBlock))
                foreach (string b in Directory.GetFileSystemEntries(SysBlock))
                    if (Directory.Exists(Path.Combine(b, "device")))
                        disks.Add(Path.GetFileName(b));
            disks.Sort(StringComparer.Ordinal);
            return disks;
        }

        private static string Read(string disk, string file)
        {
            string p = Path.Combine(Path.Combine(SysBlock, disk), file);
            if (!File.Exists(p)) return null;
            string s = File.ReadAllText(p).Trim();
            return s.Length > 0 ? s : null;
        }

        // Linux drives old ATA disks as hd*, every other disk (sd, nvme, vd) through its SCSI layer or like it.
        private static string InterfaceType(string disk) { return disk.StartsWith("hd") ? "IDE" : "SCSI"; }
    }
}
