// Stand-in for the BER test engine (BertClient.exe), which drives the port adapter's hardware and is
// not available here. It takes the command line MainForm.SetupCmdLine builds, connects to the pipe
// named from -c and -p, and works out every report from its options and the messages it gets, as
// if a loopback plug were fitted to the port: what is sent comes back (DTR->DCD, RTS->CTS, data).
// It shares TLV, the message numbers and the framing with BertMessageServer.cs.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.IO.Pipes;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Threading;
using AdapterDriver;
using dalsavo;
using M = dalsavo.BertMessageServer.MESSAGES;

namespace BertClient
{
    class Slave
    {
        public int Id;
        public bool Poll = true;
        public double Bits;
        public long BitErrors, BlockErrors, Available, LosDuration, Lost;
        public Dictionary<long, long> ErrorsPerSecond = new Dictionary<long, long>();
    }

    class Program
    {
        const int TICK_MS = 250;
        const int MAX_RECORDS = 170;            // 4096 bytes of 24-byte records
        const double BITS_PER_BLOCK = 1000;     // single-link block size
        const double SES_RATIO = 1e-3;          // a second is severely errored at this error ratio

        // Options, as MainForm.SetupCmdLine writes them
        static int dev, port, dataBits = 8, slaveId = -1;
        static string iface = "", parity = "None", stopBits = "1", userFile;
        static bool async, software, autoInvert, tiv, master, rtd;
        static long rate;
        static long lengthBits = -1, testTime = -1, syncTime = -1, mdSize = 249, rtdPayload = 1, rtdTxDelay, rtdTimeout = 1000;
        static List<Slave> slaves = new List<Slave>();

        // Run state; times are µs since start. syncStart is where the reported duration counts
        // from: the start, the sync, and each reset of the counters.
        static NamedPipeClientStream pipe;
        static object sync = new object();
        static Stopwatch clock = Stopwatch.StartNew();
        static bool stopRequested, dyingGasp, gone, achieved;
        static long last, syncStart, available, losDuration, lostCount, bitErrors, blockErrors, crcErrors;
        static double rxBits, totalBits;
        static Dictionary<long, long> errorsPerSecond = new Dictionary<long, long>();
        static int nextSlave, ticks;
        static long rtdNext, rtdRx, rtdLost, rtdLastDelay;
        static Queue<long> rtdRecent = new Queue<long>();
        static Queue<BertMessageServer.TLV> pending = new Queue<BertMessageServer.TLV>();

        static int Main(string[] args)
        {
            foreach (string a in args)
            {
                if (a.StartsWith("+Mm")) master = true;
                else if (a.StartsWith("+Ms")) slaveId = Int32.Parse(a.Substring(3));
                else if (a.StartsWith("+s")) foreach (string id in a.Substring(2).Split(',')) slaves.Add(new Slave { Id = Int32.Parse(id) });
                else if (a == "+R") rtd = true;
                else if (a == "+S") software = true;
                else if (a == "+v") autoInvert = true;
                else if (a.StartsWith("+x")) tiv = (Int32.Parse(a.Substring(2)) & 0x08) != 0;
                else if (a.StartsWith("+d")) { if (rtd) rtdPayload = Int64.Parse(a.Substring(2)); else mdSize = Int64.Parse(a.Substring(2)); }
                else if (a.StartsWith("+t")) rtdTxDelay = Int64.Parse(a.Substring(2));
                else if (a.StartsWith("+r")) rtdTimeout = Int64.Parse(a.Substring(2));
                else if (a.StartsWith("+u")) userFile = a.Substring(2).Trim('"');
                else if (a.StartsWith("-c")) dev = Int32.Parse(a.Substring(2));
                else if (a.StartsWith("-p")) port = Int32.Parse(a.Substring(2));
                else if (a.StartsWith("-m")) async = a == "-mASYNC";
                else if (a.StartsWith("-i")) iface = a.Substring(2);
                else if (a.StartsWith("-k")) rate = Int64.Parse(a.Substring(2));
                else if (a.StartsWith("-l")) lengthBits = Int64.Parse(a.Substring(2));
                else if (a.StartsWith("-L")) testTime = Int64.Parse(a.Substring(2));
                else if (a.StartsWith("-S")) syncTime = Int64.Parse(a.Substring(2));
                else if (a.StartsWith("-a")) dataBits = Int32.Parse(a.Substring(2));
                else if (a.StartsWith("-y")) parity = a.Substring(2);
                else if (a.StartsWith("-z")) stopBits = a.Substring(2);
            }

            // The pipe's base name is the front end's own constant, read from its program beside this one.
            string pipeBase = (string)Assembly.LoadFrom(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dalsavo.exe"))
                .GetType("dalsavo.MainForm").GetField("DEFAULT_PIPENAME", BindingFlags.NonPublic | BindingFlags.Static).GetRawConstantValue();
            pipe = new NamedPipeClientStream(".", pipeBase.Replace(@"\\.\pipe\", "") + "-" + dev.ToString("D2") + "-" + port.ToString("D2"), PipeDirection.InOut);
            pipe.Connect(10000);
            Thread reader = new Thread(Read);
            reader.IsBackground = true;
            reader.Start();

            // The port is opened and the options checked before the test starts.
            BertMessageServer.TEST_COMPLETE_CODES code = BertMessageServer.TEST_COMPLETE_CODES.NORMAL;
            if (!AdapterPorts.Present().Exists(p => p[0] == dev && p[1] == port))
                code = BertMessageServer.TEST_COMPLETE_CODES.FAILED_TO_OPEN_PORT;
            else if (async && iface == "X.21")
                code = BertMessageServer.TEST_COMPLETE_CODES.PORT_CANNOT_OPERATE_IN_ASYNC_MODE;
            else if (rate == 0 || (software && rate > 2048000))
                code = BertMessageServer.TEST_COMPLETE_CODES.RATE_NOT_SUITABLE;
            if (code != BertMessageServer.TEST_COMPLETE_CODES.NORMAL)
            {
                Send(Rec(M.TEST_COMPLETE, (uint)code));
                pipe.Dispose();
                return 0;
            }

            // A user pattern the engine cannot load leaves it nothing to send.
            if (userFile != null && (!File.Exists(userFile) || new FileInfo(userFile).Length == 0))
            {
                Send(Rec(M.BERT_FAILURE, 0));
                lock (sync)
                {
                    if (!dyingGasp && !gone) Monitor.Wait(sync, 2000);
                }
                pipe.Dispose();
                return 1;
            }

            List<BertMessageServer.TLV> batch = new List<BertMessageServer.TLV>();
            batch.Add(Rec(M.TEST_START, 0));
            if (master)
            {
                foreach (Slave s in slaves) batch.Add(RecV(M.SET_SLAVE_ACTIVE, s.Id, 1));
            }
            Send(batch.ToArray());
            if (rtd) achieved = true;

            // A report goes every tick; a message wakes the loop to be applied at once.
            lock (sync)
            {
                long next = 0;
                while (!gone)
                {
                    if (Now() >= next || stopRequested)
                    {
                        if (Tick() || stopRequested) break;
                        next = Now() + TICK_MS * 1000;
                    }
                    while (pending.Count > 0)
                    {
                        Advance(Now());
                        Apply(pending.Dequeue());
                    }
                    if (!stopRequested) Monitor.Wait(sync, (int)Math.Max(1, (next - Now()) / 1000));
                }
            }
            if (!gone) Send(Rec(M.TEST_COMPLETE, (uint)BertMessageServer.TEST_COMPLETE_CODES.NORMAL));
            pipe.Dispose();
            return 0;
        }

        static long Now()
        {
            return clock.ElapsedTicks * 1000000 / Stopwatch.Frequency;
        }

        /// <summary>Data bits per second: in ASYNC each character also carries a start bit,
        /// the parity bit and the stop bits.</summary>
        static double DataRate()
        {
            if (!async) return rate;
            return rate * dataBits / (1 + dataBits + (parity == "None" ? 0 : 1) + Double.Parse(stopBits, System.Globalization.CultureInfo.InvariantCulture));
        }

        /// <summary>A transmit-inverted stream is locked only when the receiver may invert too.</summary>
        static bool InSync()
        {
            return !(tiv && !autoInvert);
        }

        /// <summary>Counts what the line carried from the last call up to time t.</summary>
        static void Advance(long t)
        {
            // A timed test stops counting at its -L time, a length test at its -l bits.
            if (achieved && slaveId < 0 && testTime > 0) t = Math.Min(t, syncStart + testTime * 1000000);
            if (achieved && !rtd && lengthBits > 0 && InSync()) t = Math.Min(t, last + (long)Math.Ceiling((lengthBits - totalBits) * 1e6 / DataRate()));
            long dt = t - last;
            last = t;
            if (!achieved || dt <= 0) return;
            if (rtd)
            {
                long delay = (long)Math.Ceiling(8 * (rtdPayload + 6) * 1000.0 / rate);   // ms for one frame round the loop
                while (rtdNext + Math.Min(delay, rtdTimeout) * 1000 <= t)
                {
                    if (delay > rtdTimeout)
                    {
                        rtdLost++;
                        rtdNext += (rtdTimeout + rtdTxDelay) * 1000;
                    }
                    else
                    {
                        rtdRx++;
                        rtdLastDelay = delay;
                        rtdRecent.Enqueue(delay);
                        if (rtdRecent.Count > 10) rtdRecent.Dequeue();
                        rtdNext += (delay + rtdTxDelay) * 1000;
                    }
                }
                return;
            }
            List<Slave> polled = slaves.FindAll(s => s.Poll);
            if (InSync())
            {
                double bits = DataRate() * dt / 1e6;
                if (lengthBits > 0) bits = Math.Min(bits, lengthBits - totalBits);
                rxBits += bits;
                totalBits += bits;
                available += dt;
                foreach (Slave s in polled)
                {
                    s.Bits += bits / polled.Count;
                    s.Available += dt;
                }
            }
            else
            {
                losDuration += dt;
                foreach (Slave s in polled) s.LosDuration += dt;
            }
        }

        /// <summary>One 250 ms step: counts, reports and tells whether the test has ended.</summary>
        static bool Tick()
        {
            long now = Now();
            bool end = false;
            if (slaveId < 0 && !achieved)
            {
                // The receiver locks on the pattern at the second tick, once what the front
                // end sent before the start (slave polls) has been applied.
                if (InSync() && ticks++ > 0)
                {
                    Advance(now);
                    achieved = true;
                    syncStart = now;
                    if (master)
                    {
                        List<BertMessageServer.TLV> b = new List<BertMessageServer.TLV>();
                        b.Add(RecV(M.SYNC_STATE_MD, 0, 1));
                        foreach (Slave s in slaves) b.Add(RecV(M.SYNC_STATE_MD, s.Id, s.Poll ? 1 : 0));
                        Send(b.ToArray());
                    }
                }
                else if (syncTime > 0 && now >= syncStart + syncTime * 1000000)
                {
                    // No sync within the sync time: the test ends.
                    now = syncStart + syncTime * 1000000;
                    end = true;
                }
            }
            Advance(now);
            if (achieved && slaveId < 0)
                end = (testTime > 0 && last >= syncStart + testTime * 1000000) || (!rtd && lengthBits > 0 && totalBits > lengthBits - 0.5);
            now = last;
            long duration = now - syncStart;

            List<BertMessageServer.TLV> batch = new List<BertMessageServer.TLV>();
            if (slaveId >= 0)
            {
                batch.Add(RecMd(M.DURATION_MD, 0, duration));
            }
            else if (rtd)
            {
                batch.Add(Rec(M.RTD_PACKETS, rtdRx));
                batch.Add(Rec(M.RTD_LOST, rtdLost));
                if (rtdRx > 0)
                {
                    long sum = 0;
                    foreach (long d in rtdRecent) sum += d;
                    batch.Add(Rec(M.RTD_TIME, (uint)rtdLastDelay));
                    BertMessageServer.TLV times = Rec(M.RTD_TIMES, (uint)rtdLastDelay);
                    times.dwValue2 = (uint)rtdRx;
                    batch.Add(times);
                    batch.Add(Rec(M.RTD_TREND, (uint)(sum * 10 / rtdRecent.Count)));
                }
                batch.Add(Rec(M.DURATION, duration));
            }
            else if (master)
            {
                foreach (Slave s in slaves)
                {
                    long perSecond = (long)(DataRate() / Math.Max(1, slaves.FindAll(x => x.Poll).Count));
                    batch.Add(RecV(M.SYNC_STATE_MD, s.Id, (s.Poll && achieved && InSync()) ? 1 : 0));
                    batch.Add(RecMd(M.DURATION_MD, s.Id, duration));
                    batch.Add(RecMd(M.RATE_MD, s.Id, (s.Poll && InSync()) ? perSecond : 0));
                    batch.Add(RecMd(M.RX_COUNT_MD, s.Id, (long)Math.Round(s.Bits)));
                    batch.Add(RecMd(M.BLOCK_COUNT_MD, s.Id, (long)(s.Bits / (8 * mdSize))));
                    batch.Add(RecMd(M.BIT_ERROR_COUNT_MD, s.Id, s.BitErrors));
                    batch.Add(RecMd(M.BLOCK_ERROR_COUNT_MD, s.Id, s.BlockErrors));
                    batch.Add(RecMd(M.ES_COUNT_MD, s.Id, s.ErrorsPerSecond.Count));
                    batch.Add(RecMd(M.SES_COUNT_MD, s.Id, Severe(s.ErrorsPerSecond, perSecond)));
                    batch.Add(RecMd(M.AS_COUNT_MD, s.Id, s.Available));
                    batch.Add(RecMd(M.LOST_COUNT_MD, s.Id, s.Lost));
                    batch.Add(RecMd(M.LOS_DURATION_MD, s.Id, s.LosDuration));
                }
                batch.Add(RecMd(M.DURATION_MD, 0, duration));
            }
            else
            {
                batch.Add(RecV(M.SYNC_STATE, achieved && InSync() ? 1 : 0, 0));
                batch.Add(Rec(M.RX_COUNT, (long)Math.Round(rxBits)));
                batch.Add(Rec(M.RATE, achieved && InSync() ? (long)DataRate() : 0));
                batch.Add(Rec(M.BLOCK_COUNT, (long)(rxBits / BITS_PER_BLOCK)));
                batch.Add(Rec(M.BIT_ERROR_COUNT, bitErrors));
                batch.Add(Rec(M.BLOCK_ERROR_COUNT, blockErrors));
                batch.Add(Rec(M.ES_COUNT, errorsPerSecond.Count));
                batch.Add(Rec(M.SES_COUNT, Severe(errorsPerSecond, (long)DataRate())));
                batch.Add(Rec(M.AS_COUNT, available));
                batch.Add(Rec(M.LOS_DURATION, losDuration));
                batch.Add(Rec(M.LOST_COUNT, lostCount));
                batch.Add(Rec(M.CRC_ERROR_COUNT, crcErrors));
                batch.Add(Rec(M.FRAMING_ERROR_COUNT, 0));
                batch.Add(Rec(M.DURATION, duration));
                batch.Add(Rec(M.FRST_COMPLETE, 0));
            }
            Send(batch.ToArray());
            return end;
        }

        static long Severe(Dictionary<long, long> errors, long bitsPerSecond)
        {
            long n = 0;
            foreach (long e in errors.Values) if (e >= SES_RATIO * bitsPerSecond) n++;
            return n;
        }

        /// <summary>Applies one message from the front end.</summary>
        static void Apply(BertMessageServer.TLV tlv)
        {
            switch (tlv.tag)
            {
                case (uint)M.TEST_STOP:
                    stopRequested = true;
                    break;
                case (uint)M.INSERT_ERRORS:
                    // The errors go into the looped-back stream, so they are counted only once it
                    // is locked: n bits in a row within one block and the current second.
                    if (rtd || slaveId >= 0 || !achieved || !InSync()) break;
                    long second = (last - syncStart) / 1000000;
                    Dictionary<long, long> eps = errorsPerSecond;
                    if (master)
                    {
                        List<Slave> polled = slaves.FindAll(s => s.Poll);
                        if (polled.Count == 0) break;
                        Slave target = polled[nextSlave++ % polled.Count];
                        target.BitErrors += tlv.value1;
                        target.BlockErrors++;
                        eps = target.ErrorsPerSecond;
                    }
                    bitErrors += tlv.value1;
                    blockErrors++;
                    long e;
                    eps.TryGetValue(second, out e);
                    eps[second] = e + tlv.value1;
                    // Each character whose data bits hold an odd number of them fails its parity.
                    if (async && parity != "None")
                        for (int b = 0; b < tlv.value1; b += dataBits)
                            if (Math.Min(dataBits, tlv.value1 - b) % 2 == 1) crcErrors++;
                    break;
                case (uint)M.RESET_COUNTERS:
                    // The duration restarts with the counts, and so does the time the test runs.
                    syncStart = last;
                    rxBits = 0;
                    available = losDuration = lostCount = bitErrors = blockErrors = crcErrors = 0;
                    errorsPerSecond.Clear();
                    rtdRx = rtdLost = rtdLastDelay = 0;
                    rtdRecent.Clear();
                    foreach (Slave s in slaves)
                    {
                        s.Bits = 0;
                        s.BitErrors = s.BlockErrors = s.Available = s.LosDuration = s.Lost = 0;
                        s.ErrorsPerSecond.Clear();
                    }
                    break;
                case (uint)M.SIGNAL_SET:
                    byte on = tlv.value2;
                    if (tlv.value1 == (byte)BertMessageServer.SIGNAL_CANONICAL_ID.SIGNAL_DTR)
                        Send(RecV(M.SIGNAL_GET_RESPONSE, (byte)BertMessageServer.SIGNAL_CANONICAL_ID.SIGNAL_DCD, on));
                    else if (tlv.value1 == (byte)BertMessageServer.SIGNAL_CANONICAL_ID.SIGNAL_RTS)
                        Send(RecV(M.SIGNAL_GET_RESPONSE, (byte)BertMessageServer.SIGNAL_CANONICAL_ID.SIGNAL_CTS, on));
                    else if (tlv.value1 == (byte)BertMessageServer.SIGNAL_CANONICAL_ID.SIGNAL_TIV)
                    {
                        bool wasInSync = InSync();
                        tiv = on == (byte)BertMessageServer.SIGNAL_TYPES.SIGNAL_ON;
                        if (achieved && wasInSync && !InSync())
                        {
                            lostCount++;
                            foreach (Slave s in slaves) if (s.Poll) s.Lost++;
                        }
                        // With auto-invert the receiver follows the inverted stream and says so.
                        if (autoInvert)
                            Send(RecV(M.SIGNAL_GET_RESPONSE, (byte)BertMessageServer.SIGNAL_CANONICAL_ID.SIGNAL_RIV, on));
                    }
                    break;
                case (uint)M.SET_SLAVE_POLL:
                    Slave slave = slaves.Find(s => s.Id == tlv.value1);
                    if (slave == null) break;
                    slave.Poll = tlv.value2 != 0;
                    Send(RecV(M.SET_SLAVE_ACTIVE, slave.Id, tlv.value2 != 0 ? 1 : 0),
                         RecV(M.SYNC_STATE_MD, slave.Id, (slave.Poll && achieved && InSync()) ? 1 : 0));
                    break;
            }
        }

        /// <summary>The reader thread: one frame at a time until the front end closes the pipe.</summary>
        static void Read()
        {
            byte[] header = new byte[4];
            try
            {
                while (ReadAll(header, 4))
                {
                    byte[] body = new byte[BitConverter.ToInt32(header, 0)];
                    if (!ReadAll(body, body.Length)) break;
                    int size = Marshal.SizeOf(typeof(BertMessageServer.TLV));
                    for (int offset = 0; offset + size <= body.Length; offset += size)
                    {
                        GCHandle h = GCHandle.Alloc(body, GCHandleType.Pinned);
                        BertMessageServer.TLV tlv = (BertMessageServer.TLV)Marshal.PtrToStructure(h.AddrOfPinnedObject() + offset, typeof(BertMessageServer.TLV));
                        h.Free();
                        lock (sync)
                        {
                            if (tlv.tag == (uint)M.DYING_GASP) dyingGasp = true;
                            else pending.Enqueue(tlv);
                            Monitor.PulseAll(sync);
                        }
                    }
                }
            }
            catch (Exception)
            {
                // A broken pipe ends the run like end of file.
            }
            lock (sync)
            {
                gone = true;
                Monitor.PulseAll(sync);
            }
        }

        static bool ReadAll(byte[] buffer, int count)
        {
            int n = 0;
            while (n < count)
            {
                int r = pipe.Read(buffer, n, count - n);
                if (r == 0) return false;
                n += r;
            }
            return true;
        }

        static BertMessageServer.TLV Rec(M tag, long value)
        {
            BertMessageServer.TLV tlv = new BertMessageServer.TLV();
            tlv.tag = (uint)tag;
            tlv.length = 8;
            tlv.i64Value = value;
            return tlv;
        }

        static BertMessageServer.TLV RecV(M tag, int value1, int value2)
        {
            BertMessageServer.TLV tlv = new BertMessageServer.TLV();
            tlv.tag = (uint)tag;
            tlv.length = 2;
            tlv.value1 = (byte)value1;
            tlv.value2 = (byte)value2;
            return tlv;
        }

        static BertMessageServer.TLV RecMd(M tag, int id, long value)
        {
            BertMessageServer.TLV tlv = RecV(tag, id, 0);
            tlv.length = 16;
            tlv.i64Value2 = value;
            return tlv;
        }

        /// <summary>Writes the records as frames of at most 170 records each.</summary>
        static void Send(params BertMessageServer.TLV[] records)
        {
            int size = Marshal.SizeOf(typeof(BertMessageServer.TLV));
            for (int first = 0; first < records.Length; first += MAX_RECORDS)
            {
                int count = Math.Min(MAX_RECORDS, records.Length - first);
                byte[] frame = new byte[4 + count * size];
                BitConverter.GetBytes(count * size).CopyTo(frame, 0);
                IntPtr buffer = Marshal.AllocHGlobal(size);
                for (int i = 0; i < count; i++)
                {
                    Marshal.StructureToPtr(records[first + i], buffer, false);
                    Marshal.Copy(buffer, frame, 4 + i * size, size);
                }
                Marshal.FreeHGlobal(buffer);
                try
                {
                    lock (pipe) pipe.Write(frame, 0, frame.Length);
                }
                catch (Exception)
                {
                    // The front end has gone; the reader ends the run.
                }
            }
        }
    }
}
