using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.ComponentModel;
using System.Configuration;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Steware.Wincontrol.Gauges;
using Xunit;

namespace dalsavo.Tests
{
    /// <summary>
    /// Whole test runs: MainForm starts a test, its BertMessageServer launches the engine
    /// (BertClient.exe beside the tests) and each test reads what the window then shows.
    /// </summary>
    public class TestRunTests : IDisposable
    {
        private MainForm form;

        public void Dispose()
        {
            if (form != null)
            {
                Harness.Close(form);
            }
            Environment.SetEnvironmentVariable("BERT_ADAPTER_PORTS", null);
        }

        /// <summary>
        /// MainForm started as Program does, over fresh settings changed as given (the settings
        /// are what the dialogs and the last run leave behind).
        /// </summary>
        private void Open(Action<ApplicationSettingsBase> settings = null)
        {
            Harness.ResetSettings();
            if (settings != null)
            {
                settings(Harness.Settings);
            }
            form = Harness.Start(false);
        }

        /// <summary>A click on one of the form's buttons, through its handler.</summary>
        private void Click(string button)
        {
            Harness.Call(form, button + "_ClickButtonArea", Harness.Get<object>(form, button), EventArgs.Empty);
        }

        private T Field<T>(string name)
        {
            return Harness.Get<T>(form, name);
        }

        private Gauge Gauge(string name)
        {
            return Field<Gauge>(name);
        }

        private Color Lamp(int index)
        {
            return Gauge("gauge_Indicators").Labels[index].TextColor;
        }

        private string Counter(string gauge)
        {
            return Gauge(gauge).NumberGauges[0].Text;
        }

        private StatsResults Stats
        {
            get { return Field<StatsResults>("m_Stats"); }
        }

        /// <summary>The run button pressed; true once the engine has started the test.</summary>
        private bool StartRun()
        {
            Click("RSTBtn");
            return Harness.PumpUntil(() => Field<bool>("m_bStarted") && Field<bool>("m_bRSTBtnEnabled"));
        }

        private bool WaitForSync()
        {
            return Harness.PumpUntil(() => Field<bool>("m_bAchievedSync") && !Field<bool>("m_bLOS"));
        }

        private bool WaitForEnd()
        {
            return Harness.PumpUntil(() => !Field<bool>("m_bStarted"));
        }

        [Fact]
        public void StartWatchAndStopABerTest()
        {
            Open(s => { s["TestLengthType"] = (int)MainForm.LengthType.Time; s["DTRState"] = true; });
            Click("RTSBtn");
            Assert.True(StartRun());
            Assert.Equal(Color.Red, Field<Control>("RTSBtn").ForeColor);
            // A loopback: DTR comes back as DCD and RTS as CTS; then the pattern is in sync.
            Assert.True(WaitForSync());
            Assert.True(Harness.PumpUntil(() => Lamp(3) == Color.Yellow && Lamp(2) == Color.Yellow));
            Assert.Equal(Color.DarkSlateGray, Lamp(4));
            Assert.Equal("TIME", Field<Label>("label_Length").Text);

            // Counting: the running counter in seconds, the green countdown from 5:00.
            Assert.True(Harness.PumpUntil(() => Counter("gauge_RunningCounter") == "1"));
            GaugeCollection<NumberGauge> time = Gauge("gauge_TimeDisplay").NumberGauges;
            Assert.Equal(new double[] { 0, 4, 59 }, new[] { time[0].Value, time[1].Value, time[2].Value });
            Assert.Equal(Color.LightGreen, time[0].LedDigital.OnColor);
            Assert.Equal("0", Counter("gauge_ErrorCounter"));
            Assert.Equal(Color.Yellow, Gauge("gauge_ErrorCounter").Labels[0].TextColor);
            Assert.Equal(Color.Brown, Gauge("gauge_ErrorCountOverflow").BackFrame.BackColor);
            Assert.InRange(Stats.RxCount, 4800, 2 * 4800);
            Assert.Equal(4800, Stats.RxRate);

            // The run button stops it: the engine ends the test and the window is reset.
            Click("RSTBtn");
            Assert.True(WaitForEnd());
            Assert.Equal(Color.DarkSlateGray, Lamp(3));
            Assert.Equal(Color.DarkSlateGray, Lamp(2));
            Assert.Equal(Color.Brown, Gauge("gauge_ErrorCounter").Labels[0].TextColor);
            Assert.Equal(Color.Brown, Gauge("gauge_RunningCounter").Labels[0].TextColor);
            Assert.Equal(new double[] { 0, 5, 0 }, new[] { time[0].Value, time[1].Value, time[2].Value });
        }

        [Fact]
        public void ATestEndsByItself()
        {
            // At its -L time: one second at the first rate, 4800 bit/s.
            Open(s => { s["TestLengthType"] = (int)MainForm.LengthType.Time; s["TestTime"] = 1; });
            Assert.True(StartRun());
            Assert.True(WaitForEnd());
            Assert.Equal(1000000, Stats.Duration);
            Assert.Equal(4800, Stats.RxCount);
            Assert.Equal(Color.Brown, Gauge("gauge_RunningCounter").Labels[0].TextColor);
            Harness.Close(form);

            // At its -l length: the dial's "2048" bits take 2048/4800 s.
            Open(s => s["TestLengthIdx"] = 4);
            Assert.True(StartRun());
            Assert.True(WaitForEnd());
            Assert.Equal(2048, Stats.RxCount);
            Assert.Equal(426667, Stats.Duration);
            Harness.Close(form);

            // At its -S time when sync never comes: TIV on without auto-invert.
            Open(s => { s["TestLengthType"] = (int)MainForm.LengthType.Time; s["SyncTime"] = 1; s["TIVState"] = true; });
            Assert.True(StartRun());
            Assert.True(WaitForEnd());
            Assert.False(Field<bool>("m_bAchievedSync"));
            Assert.Equal(1000000, Stats.Duration);
            Assert.Equal(0, Stats.RxCount);
        }

        [Fact]
        public void CompletionErrorsShowTheirBoxes()
        {
            Func<string> box;

            // X.21 (the first interface) has no async mode.
            Open(s => s["Async"] = true);
            box = Harness.CloseNextBox();
            Click("RSTBtn");
            Assert.True(Harness.PumpUntil(() => box() != null));
            Assert.StartsWith("Async Mode is not supported", box());
            Assert.True(WaitForEnd());
            Harness.Close(form);

            // The software engine runs up to 2 Mbit/s.
            Open(s => { s["SyncRate7"] = 4096000UL; s["RateIdx"] = 7; s["BERTEngineMode"] = (int)BERTEngineMode.Software; });
            box = Harness.CloseNextBox();
            Click("RSTBtn");
            Assert.True(Harness.PumpUntil(() => box() != null));
            Assert.StartsWith("The selected rate cannot be currently used", box());
            Assert.True(WaitForEnd());
            Harness.Close(form);

            // The chosen port (entry 1, device 0 port 1) has gone from the adapter.
            Open(s => s["CardIdx"] = 1);
            Environment.SetEnvironmentVariable("BERT_ADAPTER_PORTS", "0:0");
            box = Harness.CloseNextBox();
            Click("RSTBtn");
            Assert.True(Harness.PumpUntil(() => box() != null));
            Assert.Contains("Port [0:1]", box());
            Assert.True(WaitForEnd());
            Assert.True(Field<bool>("m_bRSTBtnEnabled"));
        }

        [Fact]
        public void AnEngineFailureIsAnsweredAndEndsTheTest()
        {
            // A user pattern file the engine cannot use (empty) makes it fail; the front end
            // answers with DYING_GASP, on which the engine ends at once (else after 2 s).
            string empty = Path.GetTempFileName();
            try
            {
                Open(s => { s["Pattern0"] = "USR1"; s["UserPatternFile0"] = empty; s["BERTEngineMode"] = (int)BERTEngineMode.Software; });
                Stopwatch failed = new Stopwatch();
                Field<BertMessageServer>("m_bms").MessageReceived += (c, m, l) => failed.Start();
                Click("RSTBtn");
                Assert.Contains(" -tUSER +u\"" + empty + "\" +UBIN ", Field<BertMessageServer>("m_bms").AppCmdLine);
                Assert.True(WaitForEnd());
                Assert.True(failed.IsRunning);
                Assert.InRange(failed.ElapsedMilliseconds, 0, 1500);
                Assert.True(Field<bool>("m_bRSTBtnEnabled"));
            }
            finally
            {
                File.Delete(empty);
            }
        }

        [Fact]
        public void ErrorsAreInsertedAHeldDigitPickingTheCount()
        {
            Open();
            Assert.True(StartRun());
            Assert.True(WaitForSync());
            // A digit held in the results panel counts as well as one held in the main window.
            Click("ExpandBtn");
            StatsForm panel = Field<StatsForm>("m_StatsForm");
            Harness.Key(panel, Keys.D3, true);
            Click("ErrBtn");
            Harness.Key(panel, Keys.D3, false);
            Click("ErrBtn");
            Assert.True(Harness.PumpUntil(() => Counter("gauge_ErrorCounter") == "4"));
            Assert.Equal(2, Stats.BlockErrorCount);
            Assert.InRange(Stats.ES, 1, 2);

            // 1111 more of 9 pass the counter's four digits: 10003 shows as 3 with its lamp lit.
            Harness.Key(form, Keys.D9, true);
            for (int i = 0; i < 1111; i++)
            {
                Click("ErrBtn");
            }
            Harness.Key(form, Keys.D9, false);
            Assert.True(Harness.PumpUntil(() => Counter("gauge_ErrorCounter") == "3"));
            Assert.Equal(10003, Stats.BitErrorCount);
            Assert.Equal(Color.Yellow, Gauge("gauge_ErrorCountOverflow").BackFrame.BackColor);
            Assert.InRange(Stats.SES, 1, 2);
        }

        [Fact]
        public void CountersAreReset()
        {
            Open();
            Assert.True(StartRun());
            Assert.True(WaitForSync());
            Click("ErrBtn");
            Click("ErrBtn");
            Assert.True(Harness.PumpUntil(() => Counter("gauge_ErrorCounter") == "2" && Stats.Duration >= 1000000));
            long duration = Stats.Duration;

            Click("ResetBtn");
            Assert.Equal("0", Counter("gauge_ErrorCounter"));
            // The engine's next reports count from zero again, the seconds too.
            Assert.True(Harness.PumpUntil(() => Stats.Duration > 0));
            Assert.InRange(Stats.Duration, 1, duration - 1);
            Harness.Pump(300);
            Assert.Equal("0", Counter("gauge_ErrorCounter"));
            Assert.Equal(0, Stats.BitErrorCount);
            Assert.Equal(0, Stats.BlockErrorCount);
            Assert.Equal(0, Stats.ES);
            Assert.InRange(Stats.RxCount, 1, 4800 * Stats.Duration / 1000000 + 1);
        }

        [Fact]
        public void OutputSignalsAreToggled()
        {
            Open();
            Assert.True(StartRun());
            Assert.True(WaitForSync());
            Gauge indicators = Gauge("gauge_Indicators");
            Action<int> clickLamp = i => Harness.Call(form, "gauge_Indicators_MouseClick", indicators,
                new MouseEventArgs(MouseButtons.Left, 1, indicators.Labels[i].ClientRectangle.X + indicators.Labels[i].ClientRectangle.Width / 2,
                    indicators.Labels[i].ClientRectangle.Y + indicators.Labels[i].ClientRectangle.Height / 2, 0));

            // DTR by its button, RTS by its lamp: the loopback answers with DCD and CTS.
            Click("DTRBtn");
            Assert.Equal(Color.Yellow, Lamp(0));
            Assert.Equal(Color.Red, Field<Control>("DTRBtn").ForeColor);
            Assert.True(Harness.PumpUntil(() => Lamp(3) == Color.Yellow));
            clickLamp(1);
            Assert.Equal(Color.Yellow, Lamp(1));
            Assert.True(Harness.PumpUntil(() => Lamp(2) == Color.Yellow));
            Click("DTRBtn");
            Assert.True(Harness.PumpUntil(() => Lamp(3) == Color.DarkSlateGray));

            // An inverted transmitter without auto-invert loses sync until TIV is off again.
            clickLamp(5);
            Assert.Equal(Color.Yellow, Lamp(5));
            Assert.True(Harness.PumpUntil(() => Lamp(4) == Color.Red && Stats.LOSTCount == 1));
            clickLamp(5);
            Assert.True(Harness.PumpUntil(() => Lamp(4) == Color.DarkSlateGray));
            Harness.Close(form);

            // With auto-invert the receiver follows: RIV lights and sync holds.
            Open(s => s["AutoInvert"] = true);
            Assert.True(StartRun());
            Assert.True(WaitForSync());
            clickLamp(5);
            Assert.True(Harness.PumpUntil(() => Lamp(6) == Color.Yellow));
            Harness.Pump(300);
            Assert.Equal(Color.DarkSlateGray, Lamp(4));
            Assert.Equal(0, Stats.LOSTCount);
        }

        [Fact]
        public void ARoundTripDelayTestRuns()
        {
            // 1 payload byte + 6 make a 56-bit frame: 12 ms round the loop at 4800 bit/s.
            Open(s => { s["GlobalMode"] = (uint)GlobalMode.RTD; s["TestTime"] = 1; });
            Assert.True(StartRun());
            Assert.Contains(" +R +d1 +t0 +r1000", Field<BertMessageServer>("m_bms").AppCmdLine);
            Assert.True(WaitForEnd());
            RoundTripDelay rtd = Field<RoundTripDelay>("m_RoundTripDelayResults");
            Assert.Equal(83, rtd.RxPackets);
            Assert.Equal(0, rtd.LostPackets);
            Assert.Equal(83, rtd.TxPackets);
            Assert.Equal(12u, rtd.RTDTime);
            Assert.Equal(83u, Convert.ToUInt32(rtd.RTDTimes[12u]));
            Assert.Equal(12u, rtd.Min);
            Assert.Equal(12u, rtd.Max);
            Assert.Equal(12f, rtd.Average);
            Assert.Equal(12f, rtd.Trend);
            Assert.Equal(83f, rtd.PPS);

            // A bucket whose delay times count passes 2^32 still counts in full.
            rtd.RTDTimes.Clear();
            rtd.RTDTimes.Add(2000u, 3000000u);
            rtd.RxPackets = 3000000;
            Harness.Call(form, "UpdateRoundTripDelay");
            Assert.Equal(2000f, rtd.Average);
            Harness.Close(form);

            // A receive timeout shorter than the delay loses every packet.
            Open(s => { s["GlobalMode"] = (uint)GlobalMode.RTD; s["TestTime"] = 1; s["RoundTripDelayReceiveTimeout"] = 10u; });
            Assert.True(StartRun());
            Assert.True(WaitForEnd());
            rtd = Field<RoundTripDelay>("m_RoundTripDelayResults");
            Assert.Equal(0, rtd.RxPackets);
            Assert.Equal(100, rtd.LostPackets);
        }

        /// <summary>Slaves 1 and 3 polled, 2 not.</summary>
        private static StringCollection Slaves()
        {
            StringCollection slaves = new StringCollection();
            slaves.AddRange(new[] { "1", "True", "True", "2", "False", "True", "3", "True", "True" });
            return slaves;
        }

        [Fact]
        public void AMultiDropMasterTestRuns()
        {
            Open(s =>
            {
                s["MultiDropMode"] = true;
                s["MultiDropDesignation"] = (int)MultiDropDesignation.Master;
                s["MultiDropSlaveList"] = Slaves();
                s["TIVState"] = true;   // left from a single-link test; not sent in multi-drop
                s["TestLengthType"] = (int)MainForm.LengthType.Time;
                s["TestTime"] = 1;
            });
            Assert.True(StartRun());
            Assert.EndsWith(" -XNone +Mm +s1,2,3 +d249", Field<BertMessageServer>("m_bms").AppCmdLine);
            Assert.True(Harness.PumpUntil(() => Field<bool>("m_bAchievedSync")));
            Assert.Equal(Color.DarkSlateGray, Lamp(4));
            // The error counter is shown disabled in multi-drop, also once the test has started.
            Assert.Equal(Color.Brown, Gauge("gauge_ErrorCounter").Labels[0].TextColor);
            Click("ErrBtn");
            Assert.True(WaitForEnd());

            // The polled slaves share the line and the inserted error went to the first of them.
            List<Modbus> slaves = Field<List<Modbus>>("m_SlaveList");
            Assert.Equal(new[] { true, false, true }, slaves.Select(m => m.Active));
            Assert.Equal(new[] { true, false, true }, slaves.Select(m => m.InSync));
            Assert.Equal(new long[] { 2400, 0, 2400 }, slaves.Select(m => m.Stats.RxRate));
            Assert.Equal(new long[] { 2400, 0, 2400 }, slaves.Select(m => m.Stats.RxCount));
            Assert.Equal(new long[] { 1, 0, 0 }, slaves.Select(m => m.Stats.BitErrorCount));
            Assert.Equal(new long[] { 1000000, 1000000, 1000000 }, slaves.Select(m => m.Stats.Duration));
            Assert.Equal(new long[] { 1, 0, 1 }, slaves.Select(m => m.Stats.AS));
        }

        [Fact]
        public void AMultiDropSlaveTestRuns()
        {
            Open(s => { s["MultiDropMode"] = true; s["MultiDropSlaveId"] = 5u; });
            Assert.True(StartRun());
            Assert.EndsWith(" +Ms5", Field<BertMessageServer>("m_bms").AppCmdLine);
            // Only the running counter moves, in brown; the time display stays as it was.
            NumberGauge seconds = Gauge("gauge_TimeDisplay").NumberGauges[2];
            double shown = seconds.Value;
            Assert.True(Harness.PumpUntil(() => Counter("gauge_RunningCounter") == "1"));
            Assert.Equal(Color.Brown, Gauge("gauge_RunningCounter").NumberGauges[0].LedDigital.OnColor);
            Assert.Equal(shown, seconds.Value);
            Click("RSTBtn");
            Assert.True(WaitForEnd());
        }

        [Fact]
        public void NoPortPresentIsReported()
        {
            // A list without a pair (an empty value would remove the variable).
            Environment.SetEnvironmentVariable("BERT_ADAPTER_PORTS", ",");
            Open();
            Func<string> box = Harness.CloseNextBox();
            Click("RSTBtn");
            Assert.Contains("Port available", box());
            Assert.False(Field<bool>("m_bStarted"));
            Assert.True(Field<bool>("m_bRSTBtnEnabled"));
        }

        private string PortLabel
        {
            get { return Gauge("gauge_Modes").Labels[5].Text; }
        }

        [Fact]
        public void ThePortButtonCyclesThroughThePorts()
        {
            Open();
            Assert.Equal("ANY", PortLabel);
            Click("PortBtn");
            Assert.Equal("0:0", PortLabel);
            Click("PortBtn");
            Assert.Equal("0:1", PortLabel);
            // The engine of port 0:1 serves that port's pipe.
            Assert.True(StartRun());
            Assert.StartsWith("-g -c0 -p1 ", Field<BertMessageServer>("m_bms").AppCmdLine);
            // Back to ANY: the running test is stopped first.
            Click("PortBtn");
            Assert.True(WaitForEnd());
            Assert.Equal("ANY", PortLabel);
        }

        [Fact]
        public void APortIsChosenFromTheMenu()
        {
            Open();
            Harness.Call(form, "contextMenuStrip1_Opening", Field<ContextMenuStrip>("contextMenuStrip1"), new CancelEventArgs());
            ToolStripItemCollection ports = Field<ToolStripMenuItem>("portToolStripMenuItem").DropDownItems;
            Assert.Equal(new[] { "0", "1" }, ports.Cast<ToolStripItem>().Select(i => i.Text));
            ports[1].PerformClick();
            Assert.True(((ToolStripMenuItem)ports[1]).Checked);
            Assert.Equal("0:1", PortLabel);
            Assert.True(StartRun());
            Assert.StartsWith("-g -c0 -p1 ", Field<BertMessageServer>("m_bms").AppCmdLine);
            Assert.Equal("0:1", PortLabel);
        }

        [Fact]
        public void TheCommandLineCarriesEachModesOptions()
        {
            Open();
            BertMessageServer bms = Field<BertMessageServer>("m_bms");
            Func<string> cmdLine = () => { Assert.True((bool)Harness.Call(form, "SetupCmdLine")); return bms.AppCmdLine; };
            Assert.Equal("-g -c0 -p0 -q3 -mSYNC -iX.21 -k4800 -t63 -l0 -o1000000 -nNRZ -a8 -yNone -z1 -XNone", cmdLine());

            // Timed, transmit-inverted with Int+TT clocking (0x08 | 0x01), auto-invert, software
            // engine, a digit held for the verbosity.
            Harness.Set(form, "m_LengthType", MainForm.LengthType.Time);
            Harness.Set(form, "m_bTIV", true);
            Harness.Set(form, "m_ClockingType", ClockingType.Int_TT);
            Harness.Set(form, "m_bAutoInvert", true);
            Harness.Set(form, "m_BERTEngineMode", BERTEngineMode.Software);
            Harness.Key(form, Keys.D3, true);
            Assert.Equal("-g -c0 -p0 -q3 -mSYNC -iX.21 -k4800 -t63 -L300 -S60 -o1000000 -nNRZ -a8 -yNone -z1 -XNone +x9 +v +S -v3 -w", cmdLine());
            Harness.Key(form, Keys.D3, false);

            // Ext+TT adds -e to its bit; a multi-drop slave gives its id.
            Harness.Set(form, "m_bTIV", false);
            Harness.Set(form, "m_ClockingType", ClockingType.Ext_TT);
            Harness.Set(form, "m_MultiDropMode", true);
            Assert.EndsWith(" +x2 -e +v +S +Ms1", cmdLine());

            // Round-trip delay: its own set, always SYNC at the sync rate, no TIV bit.
            Harness.Set(form, "m_GlobalMode", GlobalMode.RTD);
            Harness.Set(form, "m_bTIV", true);
            Harness.Set(form, "m_bAsync", true);
            Assert.Equal("-g -c0 -p0 -mSYNC -iX.21 -k4800 -L300 -nNRZ +x2 -e +R +d1 +t0 +r1000", cmdLine());
        }
    }
}
