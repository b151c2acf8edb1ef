using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.IO.Pipes;
using System.Runtime.InteropServices;
using System.Threading;

namespace dalsavo
{
    /// <summary>
    /// Named-pipe server that launches the test engine (AppName AppCmdLine) and talks to it.
    /// Each message on the pipe, either way, is a 4-byte little-endian byte count followed by
    /// that many bytes of whole TLV records (at most 4096 bytes, i.e. 170 records). Byte mode
    /// is used because message mode does not work under Mono.
    /// </summary>
    public class BertMessageServer
    {
        /// <summary>
        /// One record on the pipe. value1..3, dwValue and i64Value share bytes 8-15; dwValue2
        /// shares bytes 12-15; i64Value2 has bytes 16-23 to itself.
        /// </summary>
        [StructLayout(LayoutKind.Explicit, Size = 24)]
        public struct TLV
        {
            [FieldOffset(0)] public UInt32 tag;
            [FieldOffset(4)] public UInt32 length;
            [FieldOffset(8)] public Byte value1;
            [FieldOffset(9)] public Byte value2;
            [FieldOffset(10)] public Byte value3;
            [FieldOffset(8)] public UInt32 dwValue;
            [FieldOffset(12)] public UInt32 dwValue2;
            [FieldOffset(8)] public Int64 i64Value;
            [FieldOffset(16)] public Int64 i64Value2;
        }

        public enum MESSAGES : uint
        {
            TEST_START = 1001,
            TEST_STOP = 1002,
            TEST_COMPLETE = 1003,
            BERT_FAILURE = 1004,
            INSERT_ERRORS = 1005,
            RESET_COUNTERS = 1006,
            DYING_GASP = 1007,

            SIGNAL_SET = 2001,
            SIGNAL_GET_RESPONSE = 2002,

            SYNC_STATE = 3001,
            DURATION = 3002,
            RX_COUNT = 3003,
            RATE = 3004,
            BLOCK_COUNT = 3005,
            BIT_ERROR_COUNT = 3006,
            BLOCK_ERROR_COUNT = 3007,
            ES_COUNT = 3008,
            SES_COUNT = 3009,
            AS_COUNT = 3010,
            LOS_DURATION = 3011,
            LOST_COUNT = 3012,
            CRC_ERROR_COUNT = 3013,
            FRAMING_ERROR_COUNT = 3014,
            FRST_COMPLETE = 3015,

            SET_SLAVE_ACTIVE = 4001,
            SYNC_STATE_MD = 4002,
            SET_SLAVE_POLL = 4003,
            SIGNAL_CHANGE_MD = 4004,
            DURATION_MD = 4005,
            RATE_MD = 4006,
            RX_COUNT_MD = 4007,
            BLOCK_COUNT_MD = 4008,
            BIT_ERROR_COUNT_MD = 4009,
            BLOCK_ERROR_COUNT_MD = 4010,
            ES_COUNT_MD = 4011,
            SES_COUNT_MD = 4012,
            AS_COUNT_MD = 4013,
            LOST_COUNT_MD = 4014,
            LOS_DURATION_MD = 4015,
            SYNCT_COUNT_MD = 4016,
            CRC_ERROR_COUNT_MD = 4017,
            FRAMING_ERROR_COUNT_MD = 4018,

            RTD_LOST = 5001,
            RTD_PACKETS = 5002,
            RTD_TIME = 5003,
            RTD_TIMES = 5004,
            RTD_TREND = 5005
        }

        public enum SIGNAL_TYPES : byte
        {
            SIGNAL_OFF = 1,
            SIGNAL_ON = 2
        }

        public enum SIGNAL_CANONICAL_ID : byte
        {
            SIGNAL_DTR = 1,
            SIGNAL_RTS = 2,
            SIGNAL_CTS = 3,
            SIGNAL_DCD = 4,
            SIGNAL_TIV = 5,
            SIGNAL_RIV = 6,
            SIGNAL_MIV = 7
        }

        public enum SIG_SYNC_STATES : byte
        {
            SYNC_STATE_INVALID = 0,
            SYNC_STATE_VALID = 1
        }

        public enum TEST_COMPLETE_CODES : uint
        {
            NORMAL = 0,
            FAILED_TO_OPEN_PORT = 1,
            RATE_NOT_SUITABLE = 2,
            PORT_CANNOT_OPERATE_IN_ASYNC_MODE = 3,
            INCOMPATIBLE_HARDWARE = 4
        }

        /// <summary>
        /// One session: the pipe and the engine process it was started with. Frames sent
        /// before the engine connects wait in Pending.
        /// </summary>
        public class Client
        {
            internal NamedPipeServerStream Pipe;
            internal Process Process;
            internal bool Connected;
            internal volatile bool Stopped;
            internal List<byte[]> Pending = new List<byte[]>();
        }

        public delegate void MessageReceivedHandler(Client client, byte[] message, int length);
        public delegate void StartedHandler(Client client);
        public delegate void DisconnectedHandler(Client client);

        /// <summary>Raised on the session's reader thread, once per frame.</summary>
        public event MessageReceivedHandler MessageReceived;
        /// <summary>Raised on the session's reader thread when the engine has connected.</summary>
        public event StartedHandler Started;
        /// <summary>Raised once on the session's reader thread after its last message, unless
        /// Stop() came first.</summary>
        public event DisconnectedHandler Disconnected;

        public string PipeName { get; set; }
        public string AppName { get; set; }
        public string AppCmdLine { get; set; }
        public bool QuietMode { get; set; }
        public bool Completed { get; set; }

        private Client m_client;

        /// <summary>
        /// Opens the pipe and launches AppName from the application's folder. Returns false
        /// when either fails.
        /// </summary>
        public bool Start()
        {
            Client client = new Client();
            try
            {
                client.Pipe = new NamedPipeServerStream(PipeName.Replace(@"\\.\pipe\", ""), PipeDirection.InOut, 1, PipeTransmissionMode.Byte, PipeOptions.Asynchronous);
                ProcessStartInfo psi = new ProcessStartInfo(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, AppName), AppCmdLine);
                psi.UseShellExecute = false;
                psi.CreateNoWindow = QuietMode;
                psi.RedirectStandardOutput = psi.RedirectStandardError = QuietMode;
                client.Process = Process.Start(psi);
                if (QuietMode)
                {
                    client.Process.BeginOutputReadLine();
                    client.Process.BeginErrorReadLine();
                }
            }
            catch (Exception)
            {
                if (client.Pipe != null)
                {
                    client.Pipe.Dispose();
                }
                return false;
            }
            m_client = client;
            Thread thread = new Thread(Run);
            thread.IsBackground = true;
            thread.Start(client);
            return true;
        }

        /// <summary>
        /// Ends the session without waiting for its reader thread; no event of it is raised
        /// afterwards. Does nothing when no session runs.
        /// </summary>
        public void Stop()
        {
            Client client = m_client;
            if (client == null)
            {
                return;
            }
            m_client = null;
            client.Stopped = true;
            client.Pipe.Dispose();
            try
            {
                if (!client.Process.HasExited)
                {
                    client.Process.Kill();
                }
            }
            catch (Exception)
            {
                // The engine exited between the check and the kill.
            }
        }

        public void SendMessage(UInt32 id)
        {
            Send(id, 0, 0, 0);
        }

        public void SendMessage(UInt32 id, Byte value1)
        {
            Send(id, value1, 0, 1);
        }

        public void SendMessage(UInt32 id, Byte value1, Byte value2)
        {
            Send(id, value1, value2, 2);
        }

        /// <summary>
        /// Writes one record as one frame, or keeps it until the engine connects. Without a
        /// session it does nothing.
        /// </summary>
        private void Send(UInt32 id, Byte value1, Byte value2, UInt32 length)
        {
            Client client = m_client;
            if (client == null)
            {
                return;
            }
            TLV tlv = new TLV();
            tlv.tag = id;
            tlv.length = length;
            tlv.value1 = value1;
            tlv.value2 = value2;
            int iSize = Marshal.SizeOf(typeof(TLV));
            byte[] frame = new byte[4 + iSize];
            BitConverter.GetBytes(iSize).CopyTo(frame, 0);
            IntPtr buffer = Marshal.AllocHGlobal(iSize);
            Marshal.StructureToPtr(tlv, buffer, false);
            Marshal.Copy(buffer, frame, 4, iSize);
            Marshal.FreeHGlobal(buffer);
            lock (client)
            {
                if (!client.Connected)
                {
                    client.Pending.Add(frame);
                    return;
                }
                try
                {
                    client.Pipe.Write(frame, 0, frame.Length);
                }
                catch (Exception)
                {
                    // The engine has gone; the reader thread reports the disconnect.
                }
            }
        }

        /// <summary>
        /// The session's reader thread: waits for the engine (or its exit), sends what was kept,
        /// then raises MessageReceived per frame and Disconnected at the end.
        /// </summary>
        private void Run(object o)
        {
            Client client = (Client)o;
            try
            {
                IAsyncResult ar = client.Pipe.BeginWaitForConnection(null, null);
                while (!ar.AsyncWaitHandle.WaitOne(100))
                {
                    // An engine that exits without connecting ends the session; one that
                    // connected just before exiting is given a second to be seen.
                    if (client.Stopped || (client.Process.HasExited && !ar.AsyncWaitHandle.WaitOne(1000)))
                    {
                        throw new IOException("engine exited before connecting");
                    }
                }
                client.Pipe.EndWaitForConnection(ar);
                lock (client)
                {
                    client.Connected = true;
                    foreach (byte[] frame in client.Pending)
                    {
                        client.Pipe.Write(frame, 0, frame.Length);
                    }
                    client.Pending.Clear();
                }
                if (!client.Stopped && Started != null)
                {
                    Started(client);
                }
                byte[] header = new byte[4];
                while (Read(client.Pipe, header, 4))
                {
                    int length = BitConverter.ToInt32(header, 0);
                    // A fresh zeroed 4096-byte buffer: the receiver parses up to that bound.
                    byte[] message = new byte[4096];
                    if (!Read(client.Pipe, message, length))
                    {
                        break;
                    }
                    if (!client.Stopped && MessageReceived != null)
                    {
                        MessageReceived(client, message, length);
                    }
                }
            }
            catch (Exception)
            {
                // A broken or disposed pipe ends the session like end of file.
            }
            if (!client.Stopped && Disconnected != null)
            {
                Disconnected(client);
            }
        }

        /// <summary>
        /// Reads exactly count bytes, across as many reads as it takes. False at end of file.
        /// </summary>
        private static bool Read(Stream stream, byte[] buffer, int count)
        {
            int n = 0;
            while (n < count)
            {
                int r = stream.Read(buffer, n, count - n);
                if (r == 0)
                {
                    return false;
                }
                n += r;
            }
            return true;
        }
    }
}
