// Stand-in for System.Management (WMI), whose queries throw NotImplementedException under Mono.
// Holds only what the program calls (Module_Setup_Environment.GetProcID): the Win32_Processor class,
// its instances and their ProcessorId, read from this machine's /proc/cpuinfo.
using System.Collections;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;

namespace System.Management
{
    /// <summary>
    /// Serves only Win32_Processor, unlike WMI's ManagementClass, which serves any class: other
    /// names throw NotSupportedException. Instances come from /proc/cpuinfo, one per distinct
    /// physical id, with ProcessorId as their only property, and there are none where that file is
    /// absent.
    /// </summary>
    public class ManagementClass
    {
        private readonly string className;

        public ManagementClass(string path)
        {
            className = path;
        }

        public ManagementObjectCollection GetInstances()
        {
            if (!string.Equals(className, "Win32_Processor", StringComparison.OrdinalIgnoreCase))
                throw new NotSupportedException("Only Win32_Processor is served: " + className);
            return new ManagementObjectCollection(Processors());
        }

        // One instance per physical processor. ProcessorId is what CPUID leaf 1 reports: the
        // feature flags (EDX) then the signature (EAX), as sixteen hex digits.
        private static List<ManagementObject> Processors()
        {
            var result = new List<ManagementObject>();
            if (!File.Exists("/proc/cpuinfo")) return result;
            var seen = new HashSet<string>();
            var block = new Dictionary<string, string>();
            foreach (var line in File.ReadAllLines("/proc/cpuinfo").Concat(new[] { "" }))
            {
                int colon = line.IndexOf(':');
                if (colon >= 0) { block[line.Substring(0, colon).Trim()] = line.Substring(colon + 1).Trim(); continue; }
                if (block.ContainsKey("cpu family") && seen.Add(block.ContainsKey("physical id") ? block["physical id"] : ""))
                {
                    var props = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
                    props["ProcessorId"] = ProcessorId(block);
                    result.Add(new ManagementObject(props));
                }
                block.Clear();
            }
            return result;
        }

        private static readonly string[] EdxFlags =
        {
            "fpu", "vme", "de", "pse", "tsc", "msr", "pae", "mce", "cx8", "apic", "", "sep", "mtrr", "pge", "mca", "cmov",
            "pat", "pse36", "pn", "clflush", "", "dts", "acpi", "mmx", "fxsr", "sse", "sse2", "ss", "ht", "tm", "ia64", "pbe",
        };

        private static string ProcessorId(Dictionary<string, string> cpu)
        {
            int Field(string name) => cpu.ContainsKey(name) ? int.Parse(cpu[name], CultureInfo.InvariantCulture) : 0;
            int family = Field("cpu family"), model = Field("model"), stepping = Field("stepping");
            uint eax = (uint)(stepping & 0xF) | (uint)(model & 0xF) << 4 | (uint)Math.Min(family, 15) << 8
                     | (uint)((model >> 4) & 0xF) << 16 | (uint)(Math.Max(family - 15, 0) & 0xFF) << 20;
            var flags = new HashSet<string>((cpu.ContainsKey("flags") ? cpu["flags"] : "").Split(' '));
            uint edx = 0;
            for (int bit = 0; bit < 32; bit++)
                if (EdxFlags[bit] != "" && flags.Contains(EdxFlags[bit])) edx |= 1u << bit;
            return edx.ToString("X8") + eax.ToString("X8");
        }
    }

    public class ManagementObjectCollection : IEnumerable
    {
        private readonly List<ManagementObject> items;

        internal ManagementObjectCollection(List<ManagementObject> items)
        {
            this.items = items;
        }

        public IEnumerator GetEnumerator()
        {
            return items.GetEnumerator();
        }
    }

    public class ManagementObject
    {
        private readonly Dictionary<string, object> properties;

        internal ManagementObject(Dictionary<string, object> properties)
        {
            this.properties = properties;
        }

        /// <summary>
        /// Asking for any property but ProcessorId throws KeyNotFoundException here, where the real
        /// indexer throws ManagementException.
        /// </summary>
        public object this[string propertyName]
        {
            get { return properties[propertyName]; }
        }
    }
}
