using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.IO.Pipes;
using System.Runtime.InteropServices;
using System.Threading;
using System.Threading.Tasks;
using Xunit;

namespace dalsavo.Tests
{
    /// <summary>
    /// The message server's rules. The test plays the engine's side of the pipe itself; the
    /// launched "engine" is a harmless program that never connects (sleep) or exits at once (true).
    /// </summary>
    public class MessageServerTests
    {
        /// <summary>
        /// Unmanaged size of one TLV record, as Marshal lays it out; every frame length in these
        /// tests is a multiple of it.
        /// </summary>
        private static readonly int Size = Marshal.SizeOf(typeof(BertMessageServer.TLV));

        /// <summary>
        /// The server gets the full local pipe path, while the test's client connects by the bare
        /// name, so both address the same pipe.
        /// </summary>
        private static BertMessageServer NewServer(string pipe, string app, string args)
        {
            BertMessageServer bms = new BertMessageServer();
            bms.PipeName = @"\\.\pipe\" + pipe;
            bms.AppName = app;
            bms.AppCmdLine = args;
            bms.QuietMode = true;
            return bms;
        }

        private static byte[] Frame(params BertMessageServer.TLV[] records)
        {
            // The 4-byte prefix holds the byte count of the records, not the record count: three
            // records give 3 * Size.
            byte[] frame = new byte[4 + records.Length * Size];
            BitConverter.GetBytes(records.Length * Size).CopyTo(frame, 0);
            // The same unmanaged scratch buffer is reused for every record: StructureToPtr
            // marshals the record into it and Marshal.Copy moves it into its slot at 4 + i * Size.
            IntPtr buffer = Marshal.AllocHGlobal(Size);
            for (int i = 0; i < records.Length; i++)
            {
                Marshal.StructureToPtr(records[i], buffer, false);
                Marshal.Copy(buffer, frame, 4 + i * Size, Size);
            }
            Marshal.FreeHGlobal(buffer);
            return frame;
        }

        private static BertMessageServer.TLV Record(BertMessageServer.MESSAGES tag, long i64Value)
        {
            BertMessageServer.TLV tlv = new BertMessageServer.TLV();
            tlv.tag = (UInt32)tag;
            tlv.i64Value = i64Value;
            return tlv;
        }

        /// <summary>
        /// Expects the server to send each record as its own frame, so one read must return exactly
        /// 4 + Size bytes and the prefix must equal Size.
        /// </summary>
        private static BertMessageServer.TLV ReadRecord(Stream engine)
        {
            byte[] frame = new byte[4 + Size];
            Task<int> read = engine.ReadAsync(frame, 0, frame.Length);
            // Fails the test instead of hanging if the server sends nothing within five seconds.
            Assert.True(read.Wait(5000));
            Assert.Equal(new int[] { 4 + Size, Size }, new int[] { read.Result, BitConverter.ToInt32(frame, 0) });
            // The record is read from offset 4, just past the length prefix.
            return MainForm.DeserializeMsg<BertMessageServer.TLV>(frame, 4);
        }

        [Fact]
        public void SessionKeepsEarlySendsDeliversSplitFramesAndEndsWithOneDisconnect()
        {
            // The launched program sleeps 20 seconds and never opens the pipe, so the test's
            // client is the only one that connects.
            BertMessageServer bms = NewServer("bms-test-session", "/bin/sleep", "20");
            List<string> events = new List<string>();
            ManualResetEvent disconnected = new ManualResetEvent(false);
            bms.Started += c => { lock (events) events.Add("started"); };
            bms.MessageReceived += (c, message, length) =>
            {
                lock (events)
                {
                    // The loop walks only the first length bytes: the expected "/4096" entries
                    // show that the buffer handed to the handler is larger than the records it
                    // holds.
                    for (int offset = 0; offset < length; offset += Size)
                    {
                        BertMessageServer.TLV tlv = MainForm.DeserializeMsg<BertMessageServer.TLV>(message, offset);
                        events.Add(tlv.tag + "=" + tlv.i64Value);
                    }
                    events.Add("/" + message.Length);
                }
            };
            bms.Disconnected += c =>
            {
                lock (events) events.Add("disconnected");
                // Calling Stop from inside Disconnected must not deadlock the reader thread that
                // raised it, and must not produce a second "disconnected" entry.
                bms.Stop();   // as MainForm does, from inside the handler
                disconnected.Set();
            };

            bms.SendMessage(1006u, (byte)1);   // no session yet: dropped
            Assert.True(bms.Start());
            // The two byte arguments fill value1 and value2 and set length to 2, as the kept
            // record's check below confirms.
            bms.SendMessage(4003u, (byte)3, (byte)1);   // before the engine connects: kept
            using (NamedPipeClientStream engine = new NamedPipeClientStream(".", "bms-test-session", PipeDirection.InOut))
            {
                engine.Connect(5000);
                // The first record the engine reads is the one sent after Start, which shows that
                // the 1006 send made before Start was dropped.
                BertMessageServer.TLV kept = ReadRecord(engine);
                Assert.Equal(new uint[] { 4003, 2, 3, 1 }, new uint[] { kept.tag, kept.length, kept.value1, kept.value2 });
                bms.SendMessage((UInt32)BertMessageServer.MESSAGES.TEST_STOP);
                Assert.Equal((uint)BertMessageServer.MESSAGES.TEST_STOP, ReadRecord(engine).tag);

                // One frame of three records, written in pieces that split the header and a record.
                byte[] frame = Frame(Record(BertMessageServer.MESSAGES.RX_COUNT, 48000), Record(BertMessageServer.MESSAGES.DURATION, 1000000), Record(BertMessageServer.MESSAGES.FRST_COMPLETE, 0));
                // The pieces cover bytes 0–1, 2–31 and 32 to the end, so the server has to join
                // partial reads before it can deliver the frame.
                foreach (int[] piece in new int[][] { new int[] { 0, 2 }, new int[] { 2, 30 }, new int[] { 32, frame.Length - 32 } })
                {
                    engine.Write(frame, piece[0], piece[1]);
                    engine.Flush();
                    // The pause lets each piece arrive as a separate read on the server side.
                    Thread.Sleep(100);
                }
                byte[] second = Frame(Record(BertMessageServer.MESSAGES.TEST_COMPLETE, 0));
                engine.Write(second, 0, second.Length);
            }
            // Disposing the client closes the pipe, and that end of stream is what makes the
            // server raise Disconnected.
            Assert.True(disconnected.WaitOne(5000));
            // Leaves time for any stray event after the disconnect to show up in the list before
            // it is compared.
            Thread.Sleep(300);
            // Tags appear as numbers. The split frame comes through as one message of three
            // records in the order they were written, the second frame as its own message, and the
            // session ends with one disconnect.
            Assert.Equal(new string[] { "started", "3003=48000", "3002=1000000", "3015=0", "/4096", "1003=0", "/4096", "disconnected" }, events.ToArray());
        }

        [Fact]
        public void StopNeverBlocksAndSilencesTheSession()
        {
            // Stop on a server that was never started, called twice, must return without throwing.
            BertMessageServer idle = new BertMessageServer();
            idle.Stop();   // never started
            idle.Stop();

            BertMessageServer bms = NewServer("bms-test-stop", "/bin/sleep", "20");
            int messages = 0, disconnects = 0;
            ManualResetEvent inHandler = new ManualResetEvent(false);
            ManualResetEvent release = new ManualResetEvent(false);
            // The handler blocks on release, so the reader thread stays inside the first message
            // until the test lets it go.
            bms.MessageReceived += (c, message, length) =>
            {
                Interlocked.Increment(ref messages);
                inHandler.Set();
                release.WaitOne();   // like Invoke waiting on a busy UI thread
            };
            bms.Disconnected += c => Interlocked.Increment(ref disconnects);
            Assert.True(bms.Start());
            using (NamedPipeClientStream engine = new NamedPipeClientStream(".", "bms-test-stop", PipeDirection.InOut))
            {
                engine.Connect(5000);
                byte[] frame = Frame(Record(BertMessageServer.MESSAGES.DURATION, 1));
                engine.Write(frame, 0, frame.Length);
                // Two frames are queued, but only the first may reach the handler once Stop has
                // run.
                engine.Write(frame, 0, frame.Length);
                Assert.True(inHandler.WaitOne(5000));

                Stopwatch sw = Stopwatch.StartNew();
                bms.Stop();   // while the reader thread is held inside the first message
                bms.Stop();
                // Stop has to return promptly even though the reader thread is still held inside
                // the handler.
                Assert.True(sw.ElapsedMilliseconds < 1000);
                release.Set();
                // Time for the released reader thread to finish; any second message or disconnect
                // it raised would be counted here.
                Thread.Sleep(500);
            }
            Thread.Sleep(300);
            // After Stop the second frame is not delivered and no Disconnected is raised, even
            // when the pipe closes.
            Assert.Equal(1, messages);
            Assert.Equal(0, disconnects);
        }

        [Fact]
        public void EngineThatCannotStartOrDiesBeforeConnectingEndsTheSession()
        {
            BertMessageServer missing = NewServer("bms-test-missing", "no-such-engine.exe", "");
            // Start returns false when the engine program cannot be launched, and a later
            // SendMessage must not throw.
            Assert.False(missing.Start());
            missing.SendMessage(1006u, (byte)1);   // still no session

            // The program exits at once without connecting, so the session has to end on its own.
            BertMessageServer bms = NewServer("bms-test-dies", "/bin/true", "");
            int started = 0;
            ManualResetEvent disconnected = new ManualResetEvent(false);
            bms.Started += c => started++;
            bms.Disconnected += c => disconnected.Set();
            Assert.True(bms.Start());
            Assert.True(disconnected.WaitOne(5000));
            // Started is only raised once an engine connects, so a dead engine ends with
            // Disconnected and no Started.
            Assert.Equal(0, started);
            bms.Stop();
        }

        [DllImport("libc")]
        private static extern int setenv(string name, string value, int overwrite);

        [Fact]
        public void DevInfoListsThePortsTheDriverReports()
        {
            string saved = Environment.GetEnvironmentVariable("BERT_ADAPTER_PORTS");
            try
            {
                // With the variable unset, DevInfo reports device 0 with ports 0 and 1.
                Environment.SetEnvironmentVariable("BERT_ADAPTER_PORTS", null);
                DevInfo devs = new DevInfo();
                Assert.Equal(new string[] { "0:0", "0:1" }, new string[] { DevInfo.DeviceEntryToStr(devs[0]), DevInfo.DeviceEntryToStr(devs[1]) });
                Assert.Equal(2, devs.Count);

                // Entries are device:port pairs separated by commas, and DevInfo keeps them in the
                // order given, not sorted.
                Environment.SetEnvironmentVariable("BERT_ADAPTER_PORTS", "0:1,2:0,1:3");
                devs = new DevInfo();
                Assert.Equal(3, devs.Count);
                int[] numbers = new int[6];
                for (int i = 0; i < 3; i++)
                {
                    numbers[2 * i] = DevInfo.DeviceEntryToDeviceNumber(devs[i]);
                    numbers[2 * i + 1] = DevInfo.DeviceEntryToPortNumber(devs[i]);
                }
                Assert.Equal(new int[] { 0, 1, 2, 0, 1, 3 }, numbers);
                Assert.Equal("1:3", DevInfo.DeviceEntryToStr(devs[2]));

                setenv("BERT_ADAPTER_PORTS", "", 1);   // Environment.SetEnvironmentVariable would unset it
                // A variable that is set but empty yields no ports, unlike an unset one.
                Assert.Equal(0, new DevInfo().Count);
            }
            finally
            {
                // Puts the variable back to its earlier value, or removes it if there was none, so
                // other tests see the same environment.
                Environment.SetEnvironmentVariable("BERT_ADAPTER_PORTS", saved);
            }
        }
    }
}
