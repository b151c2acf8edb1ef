using System.Collections.Generic;
using AdapterDriver;

namespace dalsavo
{
    /// <summary>
    /// The adapter ports present, as device entries. One entry number holds both the device
    /// and the port: device * 100 + port, so device 1 port 0 is entry 100.
    /// </summary>
    public class DevInfo
    {
        private List<int> entries = new List<int>();

        public DevInfo()
        {
            foreach (int[] port in AdapterPorts.Present())
            {
                entries.Add(port[0] * 100 + port[1]);
            }
        }

        public int Count
        {
            get { return entries.Count; }
        }

        public int this[int i]
        {
            get { return entries[i]; }
        }

        /// <summary>
        /// Short name for the port display, e.g. "1:0" for entry 100.
        /// </summary>
        public static string DeviceEntryToStr(int entry)
        {
            return DeviceEntryToDeviceNumber(entry) + ":" + DeviceEntryToPortNumber(entry);
        }

        public static int DeviceEntryToDeviceNumber(int entry)
        {
            return entry / 100;
        }

        public static int DeviceEntryToPortNumber(int entry)
        {
            return entry % 100;
        }
    }
}
