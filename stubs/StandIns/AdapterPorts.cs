// Stand-in for the serial adapter driver's list of installed ports, which is not available here.
// The present ports are read from the environment variable BERT_ADAPTER_PORTS as a comma-separated
// list of device:port pairs, e.g. "0:0,0:1,1:0". Unset means one device with two ports (0:0,0:1);
// an empty value means no port is present.
using System;
using System.Collections.Generic;

namespace AdapterDriver
{
    public static class AdapterPorts
    {
        /// <summary>
        /// The present ports as {device, port} pairs, in the order listed.
        /// </summary>
        public static List<int[]> Present()
        {
            string list = Environment.GetEnvironmentVariable("BERT_ADAPTER_PORTS") ?? "0:0,0:1";
            List<int[]> ports = new List<int[]>();
            foreach (string pair in list.Split(new char[] { ',' }, StringSplitOptions.RemoveEmptyEntries))
            {
                string[] parts = pair.Split(':');
                ports.Add(new int[] { Int32.Parse(parts[0]), Int32.Parse(parts[1]) });
            }
            return ports;
        }
    }
}
