/*
 * Tests MainForm's results windows by driving the form through Harness, which calls its private
 * handlers and reads its private fields by name. Each test resets the settings, can adjust them
 * before the form opens, and then calls Expand to open whichever window the mode selects: the
 * stats panel, the multi-drop slave window or the round-trip delay window. Feed packs TLV records
 * the way the engine would and passes them to the form's message handler. The test then reads the
 * visible texts back from the windows' controls. The constructor sets the thread culture to
 * invariant and Dispose restores it, closing the form if one is open.
 */
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Configuration;
using System.Globalization;
using System.Linq;
using System.Runtime.InteropServices;
using System.Threading;
using System.Windows.Forms;
using System.Windows.Forms.DataVisualization.Charting;
using Xunit;
using M = dalsavo.BertMessageServer.MESSAGES;

namespace dalsavo.Tests
{
    /// <summary>
    /// The results windows the expand button opens (stats panel, multi-drop stats window, RTD
    /// window), the stats configuration dialog and the About box, through MainForm's own
    /// handlers. Figures are fed to MainForm's message handler as the engine's TLV records.
    /// </summary>
    public class ResultsWindowTests : IDisposable
    {
        /// <summary>
        /// The form most recently opened by Open, which Dispose closes.
        /// </summary>
        private MainForm form;
        /// <summary>
        /// Captured before the constructor changes it, so that Dispose can restore it.
        /// </summary>
        private readonly CultureInfo culture = Thread.CurrentThread.CurrentCulture;

        public ResultsWindowTests()
        {
            // Rates are formatted in the current culture; the expected texts are invariant.
            Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture;
        }

        public void Dispose()
        {
            if (form != null)
            {
                Harness.Close(form);
            }
            Thread.CurrentThread.CurrentCulture = culture;
        }

        /// <summary>
        /// Settings are reset before the optional changes are applied, so each test begins from the
        /// same defaults plus only its own changes.
        /// </summary>
        private MainForm Open(Action<ApplicationSettingsBase> settings = null)
        {
            Harness.ResetSettings();
            if (settings != null)
            {
                settings(Harness.Settings);
            }
            form = Harness.Start(false);
            return form;
        }

        /// <summary>A multi-drop master polling slaves 1 and 3 (2 not), all marked to show.</summary>
        private static void Master(ApplicationSettingsBase s, DisplayMode mode)
        {
            StringCollection slaves = new StringCollection();
            // Entries come in triples of slave id, Poll and DisplayStats, so slave 2 is the only
            // one not polled.
            slaves.AddRange(new[] { "1", "True", "True", "2", "False", "True", "3", "True", "True" });
            s["MultiDropMode"] = true;
            s["MultiDropDesignation"] = (int)MultiDropDesignation.Master;
            s["MultiDropSlaveList"] = slaves;
            s["MultiDropDisplayMode"] = (int)mode;
        }

        private void Expand()
        {
            // The same handler both opens and closes the results window; a second call closes it
            // and clears the form's field.
            Harness.Call(form, "ExpandBtn_ClickButtonArea", Harness.Get<object>(form, "ExpandBtn"), EventArgs.Empty);
            // Pumps the message loop so that windows opened or closed by the click have finished
            // updating before the test inspects them.
            Harness.Pump();
        }

        private T Field<T>(string name)
        {
            return Harness.Get<T>(form, name);
        }

        private static BertMessageServer.TLV Rec(M tag, long value)
        {
            BertMessageServer.TLV tlv = new BertMessageServer.TLV();
            tlv.tag = (UInt32)tag;
            tlv.i64Value = value;
            return tlv;
        }

        /// <summary>A multi-drop record: slave id in value1, the figure in i64Value2.</summary>
        private static BertMessageServer.TLV Md(M tag, byte slave, long value)
        {
            BertMessageServer.TLV tlv = new BertMessageServer.TLV();
            tlv.tag = (UInt32)tag;
            tlv.value1 = slave;
            tlv.i64Value2 = value;
            return tlv;
        }

        /// <summary>
        /// Round-trip delay records carry their figures in dwValue and dwValue2 rather than in the
        /// 64-bit fields.
        /// </summary>
        private static BertMessageServer.TLV Rtd(M tag, uint value, uint value2 = 0)
        {
            BertMessageServer.TLV tlv = new BertMessageServer.TLV();
            tlv.tag = (UInt32)tag;
            tlv.dwValue = value;
            tlv.dwValue2 = value2;
            return tlv;
        }

        /// <summary>One engine message, its records back to back, given to MainForm's handler.</summary>
        private void Feed(params BertMessageServer.TLV[] records)
        {
            int size = Marshal.SizeOf(typeof(BertMessageServer.TLV));
            // Unlike a pipe frame, the message has no 4-byte length prefix: the handler gets the
            // bare records together with their byte count.
            byte[] message = new byte[records.Length * size];
            IntPtr buffer = Marshal.AllocHGlobal(size);
            for (int i = 0; i < records.Length; i++)
            {
                Marshal.StructureToPtr(records[i], buffer, false);
                Marshal.Copy(buffer, message, i * size, size);
            }
            Marshal.FreeHGlobal(buffer);
            // The sender is null because the handler is called directly, not raised by a message
            // server.
            Harness.Call(form, "DisplayMessageReceived", null, message, message.Length);
        }

        /// <summary>The value and rate the stats panel shows beside the given name.</summary>
        private static string[] PanelRow(StatsForm panel, string name)
        {
            TableLayoutPanel table = panel.Controls.OfType<TableLayoutPanel>().Single();
            // Single throws unless exactly one control shows the name, so a renamed or duplicated
            // label fails the test.
            Control label = table.Controls.Cast<Control>().Single(c => c.Text == name);
            TableLayoutPanelCellPosition at = table.GetPositionFromControl(label);
            // The value sits one column to the right of the label and the rate two columns to the
            // right.
            return new[] { table.GetControlFromPosition(at.Column + 1, at.Row).Text, table.GetControlFromPosition(at.Column + 2, at.Row).Text };
        }

        private static ListView SlaveList(StatsDlg dlg)
        {
            return (ListView)dlg.Controls.Find("SlaveListView", true).Single();
        }

        /// <summary>The multi-drop window's column under the given header, one text per row.</summary>
        private static string[] Column(StatsDlg dlg, string header)
        {
            ListView list = SlaveList(dlg);
            // The column is located by its header text, so the check does not depend on column
            // order, which changes with the display mode.
            int column = list.Columns.Cast<ColumnHeader>().Single(c => c.Text == header).Index;
            return list.Items.Cast<ListViewItem>().Select(i => i.SubItems[column].Text).ToArray();
        }

        private static void Click(Form dlg, string button)
        {
            ((Button)dlg.Controls.Find(button, true).Single()).PerformClick();
        }

        private static DataGridView Grid(StatsCfgDlg dlg)
        {
            return (DataGridView)dlg.Controls.Find("SlaveOptionsDataGridView", true).Single();
        }

        [Fact]
        public void TheExpandButtonShowsTheStatsPanelUnderTheWindow()
        {
            Open();
            Expand();
            StatsForm panel = Field<StatsForm>("m_StatsForm");
            Assert.True(panel.Visible);
            Assert.Equal(form.Left, panel.Left);
            // The panel is docked under the main window, with the same left edge and width.
            Assert.Equal(form.Bottom, panel.Top);
            Assert.Equal(form.Width, panel.Width);

            // A batch of figures is shown once the engine marks it complete.
            Feed(Rec(M.RX_COUNT, 1000000), Rec(M.RATE, 64000), Rec(M.BLOCK_COUNT, 1000),
                 Rec(M.BIT_ERROR_COUNT, 5), Rec(M.BLOCK_ERROR_COUNT, 4), Rec(M.CRC_ERROR_COUNT, 7),
                 Rec(M.FRAMING_ERROR_COUNT, 8), Rec(M.SES_COUNT, 1), Rec(M.LOST_COUNT, 2));
            // Records fed without a completion marker are held back, and the panel still shows
            // zero.
            Assert.Equal("0", PanelRow(panel, "Rx Count")[0]);
            Feed(Rec(M.FRST_COMPLETE, 0));
            Assert.Equal(new[] { "1000000", "" }, PanelRow(panel, "Rx Count"));
            Assert.Equal(new[] { "64000", "" }, PanelRow(panel, "Rx Rate"));
            Assert.Equal(new[] { "1000", "" }, PanelRow(panel, "Block Count"));
            // Bit error rate is errors over received bits: 5 / 1000000 = 5.000E-06. Block errors
            // are divided by the block count instead: 4 / 1000 = 4.000E-03.
            Assert.Equal(new[] { "5", "5.000E-06" }, PanelRow(panel, "Bit Errors"));
            Assert.Equal(new[] { "4", "4.000E-03" }, PanelRow(panel, "Block Errors"));
            Assert.Equal(new[] { "7", "" }, PanelRow(panel, "Parity Errors"));
            Assert.Equal(new[] { "8", "" }, PanelRow(panel, "Framing Errors"));
            Assert.Equal("1", PanelRow(panel, "Severely Errored Secs")[0]);
            Assert.Equal(new[] { "2", "" }, PanelRow(panel, "LOS Count"));

            Expand();
            Assert.Null(Field<StatsForm>("m_StatsForm"));
            Assert.False(panel.Visible);
        }

        [Fact]
        public void TheExpandButtonShowsAMastersSlavesWithTheirRunningFigures()
        {
            // A timed run of one second with slaves 1 and 3 polled.
            Open(s => { Master(s, DisplayMode.DisplayBoth); s["TestLengthType"] = (int)MainForm.LengthType.Time; s["TestTime"] = 1; });
            Expand();
            StatsDlg dlg = Field<StatsDlg>("m_StatsDlg");
            Assert.True(dlg.Visible);
            // Only the polled slaves get rows, which is why slave 2 is missing, and before a run
            // starts the State column shows "-".
            Assert.Equal(new[] { "1", "3" }, Column(dlg, "Slave"));
            Assert.Equal(new[] { "-", "-" }, Column(dlg, "State"));

            // A one-second run through the engine: the rows follow it.
            Harness.Call(form, "RSTBtn_ClickButtonArea", Harness.Get<object>(form, "RSTBtn"), EventArgs.Empty);
            // The run goes through the engine, so the test pumps until both slaves report In Sync
            // and the run has stopped.
            Assert.True(Harness.PumpUntil(() => Column(dlg, "State").SequenceEqual(new[] { "In Sync", "In Sync" })));
            Assert.True(Harness.PumpUntil(() => !Field<bool>("m_bStarted")));
            Assert.Equal(new[] { "1", "1" }, Column(dlg, "Duration (s)"));
            Assert.Equal(new[] { "2400", "2400" }, Column(dlg, "Rx Count"));

            Expand();
            Assert.Null(Field<StatsDlg>("m_StatsDlg"));
            Assert.False(dlg.Visible);
            // Closing the window leaves this flag set, recording that the window's position has
            // already been placed.
            Assert.True(Field<bool>("m_StatsDlgLocationSet"));
        }

        [Fact]
        public void TheExpandButtonShowsTheRoundTripDelayWindowAndItsChartTypeIsKept()
        {
            Open(s => s["GlobalMode"] = (uint)GlobalMode.RTD);
            Expand();
            RoundTripDelayDlg dlg = Field<RoundTripDelayDlg>("m_RoundTripDelayDlg");
            Assert.True(dlg.Visible);
            Assert.Equal(form.Bottom, dlg.Top);

            // 3 packets of 10 ms and 1 of 20 ms in 2 s, 1 lost.
            Feed(Rec(M.RTD_PACKETS, 4), Rec(M.RTD_LOST, 1), Rtd(M.RTD_TIME, 20), Rtd(M.RTD_TIMES, 10, 3),
                 Rtd(M.RTD_TIMES, 20, 1), Rtd(M.RTD_TREND, 125), Rec(M.DURATION, 2000000));
            ListView list = (ListView)dlg.Controls.Find("RTDListView", true).Single();
            // 5 is the 4 received packets plus the 1 lost, 2.00 is the 2000000 µs duration in
            // seconds, and 12.50 matches the average (3 × 10 + 1 × 20) / 4.
            Assert.Equal(new[] { "1", "5", "4", "2.00", "20", "10", "20", "12.50", "12.50" },
                         list.Items.Cast<ListViewItem>().Select(i => i.SubItems[1].Text));
            Chart chart = (Chart)dlg.Controls.Find("RoundTripDelayChart", true).Single();
            // Each RTD_TIMES record becomes one chart point, with the delay as its X value.
            Assert.Equal(new double[] { 10, 20 }, chart.Series[0].Points.Select(p => p.XValue));
            Assert.Equal(SeriesChartType.Column, chart.Series[0].ChartType);

            // A click on the chart cycles its type; closing keeps the type for next time.
            Harness.Call(dlg, "RoundTripDelayChart_Click", chart, EventArgs.Empty);
            // One click moves the chart from Column to Spline.
            Assert.Equal(SeriesChartType.Spline, chart.Series[0].ChartType);
            Expand();
            Assert.Null(Field<RoundTripDelayDlg>("m_RoundTripDelayDlg"));
            // Closing the window writes the chart type into the settings, and the window opened
            // next reads it back.
            Assert.Equal(SeriesChartType.Spline, Harness.Settings["RoundTripDelayChartType"]);
            Expand();
            Assert.Equal(SeriesChartType.Spline, Field<RoundTripDelayDlg>("m_RoundTripDelayDlg").ChartType);
        }

        [Fact]
        public void PowerEndsTheProgramWhicheverResultsWindowIsOpen()
        {
            // A master's slave window, then the round-trip delay window with its chart turned to Spline.
            Open(s => Master(s, DisplayMode.DisplayBoth));
            Expand();
            Harness.Call(form, "PowerBtn_ClickButtonArea", Field<object>("PowerBtn"), EventArgs.Empty);
            // The power button disposes the form while the slave window is still open.
            Assert.True(Harness.PumpUntil(() => form.IsDisposed));

            Open(s => s["GlobalMode"] = (uint)GlobalMode.RTD);
            Expand();
            RoundTripDelayDlg dlg = Field<RoundTripDelayDlg>("m_RoundTripDelayDlg");
            Harness.Call(dlg, "RoundTripDelayChart_Click", null, EventArgs.Empty);
            Harness.Call(form, "PowerBtn_ClickButtonArea", Field<object>("PowerBtn"), EventArgs.Empty);
            Assert.True(Harness.PumpUntil(() => form.IsDisposed && dlg.IsDisposed));
            // Reloading discards the in-memory values and reads the stored ones back, so these
            // checks show that the chart type and the mode were saved when the program ended.
            Harness.Settings.Reload();
            Assert.Equal(SeriesChartType.Spline, Harness.Settings["RoundTripDelayChartType"]);
            Assert.Equal((uint)GlobalMode.RTD, Harness.Settings["GlobalMode"]);
        }

        [Fact]
        public void TheStatsConfigurationChangesWhichSlavesArePolledAndShown()
        {
            Open(s => Master(s, DisplayMode.DisplayCountOnly));
            Expand();
            StatsDlg old = Field<StatsDlg>("m_StatsDlg");
            // In count-only mode the slave window has no BER column.
            Assert.DoesNotContain("BER", SlaveList(old).Columns.Cast<ColumnHeader>().Select(c => c.Text));

            // Slave 2 polled, slave 3 no longer shown, counts and rates as percentages.
            Harness.WithDialog<StatsCfgDlg>(() => Harness.Call(old, "ConfigureBtn_Click", null, EventArgs.Empty), dlg =>
            {
                DataGridView grid = Grid(dlg);
                Assert.Equal(new object[] { 1, 2, 3 }, grid.Rows.Cast<DataGridViewRow>().Select(r => r.Cells["slaveId"].Value));
                Assert.Equal(new object[] { true, false, true }, grid.Rows.Cast<DataGridViewRow>().Select(r => r.Cells["Poll"].Value));
                // Grid rows follow slave ids 1, 2 and 3, so row 1 is slave 2 and row 2 is slave 3.
                grid.Rows[1].Cells["Poll"].Value = true;
                grid.Rows[2].Cells["DisplayStats"].Value = false;
                ((ComboBox)dlg.Controls.Find("DisplayModeComboBox", true).Single()).SelectedIndex = 2;
                ((ComboBox)dlg.Controls.Find("DisplayRateComboBox", true).Single()).SelectedIndex = 1;
                Click(dlg, "OKBtn");
            });

            List<Modbus> slaves = Field<List<Modbus>>("m_SlaveList");
            Assert.Equal(new[] { true, true, true }, slaves.Select(m => m.Poll));
            Assert.Equal(new[] { true, true, false }, slaves.Select(m => m.DisplayStats));
            // Combo index 2 gives DisplayBoth and rate index 1 gives Percentage, as these two
            // checks expect.
            Assert.Equal(DisplayMode.DisplayBoth, Field<DisplayMode>("m_MultiDropDisplayMode"));
            Assert.Equal(ProportionalRateDisplayMode.Percentage, Field<ProportionalRateDisplayMode>("m_ProportionalRateDisplayMode"));

            // The window is rebuilt with the new slaves and columns.
            StatsDlg dlg2 = Field<StatsDlg>("m_StatsDlg");
            Assert.NotSame(old, dlg2);
            Assert.False(old.Visible);
            Assert.True(dlg2.Visible);
            // Only slaves that are both polled and shown get rows: slave 3 is still polled, but it
            // now has no row.
            Assert.Equal(new[] { "1", "2" }, Column(dlg2, "Slave"));
            // With no figures received yet, the rate in percentage form reads 0%.
            Assert.Equal(new[] { "0%", "0%" }, Column(dlg2, "BER"));
        }

        [Fact]
        public void CancellingTheStatsConfigurationLeavesEverythingAsItWas()
        {
            Open(s => Master(s, DisplayMode.DisplayCountOnly));
            Expand();
            StatsDlg dlg = Field<StatsDlg>("m_StatsDlg");

            Harness.WithDialog<StatsCfgDlg>(() => Harness.Call(dlg, "ConfigureBtn_Click", null, EventArgs.Empty), cfg =>
            {
                DataGridView grid = Grid(cfg);
                grid.Rows[1].Cells["Poll"].Value = true;
                grid.Rows[0].Cells["DisplayStats"].Value = false;
                ((ComboBox)cfg.Controls.Find("DisplayModeComboBox", true).Single()).SelectedIndex = 2;
                ((ComboBox)cfg.Controls.Find("DisplayRateComboBox", true).Single()).SelectedIndex = 1;
                // Cancel discards all four edits, and the slave window is left as it was.
                Click(cfg, "CancelBtn");
            });

            List<Modbus> slaves = Field<List<Modbus>>("m_SlaveList");
            Assert.Equal(new[] { true, false, true }, slaves.Select(m => m.Poll));
            Assert.Equal(new[] { true, true, true }, slaves.Select(m => m.DisplayStats));
            Assert.Equal(DisplayMode.DisplayCountOnly, Field<DisplayMode>("m_MultiDropDisplayMode"));
            Assert.Equal(ProportionalRateDisplayMode.Ratio, Field<ProportionalRateDisplayMode>("m_ProportionalRateDisplayMode"));
            Assert.Same(dlg, Field<StatsDlg>("m_StatsDlg"));
            Assert.True(dlg.Visible);
            Assert.Equal(new[] { "1", "3" }, Column(dlg, "Slave"));
        }

        [Fact]
        public void AboutShowsTheProgramsNameVersionAndCopyrightNextToTheWindow()
        {
            Open();
            Harness.WithDialog<AboutBox>(() => Harness.Call(form, "aboutToolStripMenuItem_Click", null, EventArgs.Empty), dlg =>
            {
                Assert.Equal("About dalsavo", dlg.Text);
                Assert.Equal("dalsavo", dlg.Controls["labelProductName"].Text);
                Assert.Equal("Version 1.0.0.0", dlg.Controls["labelVersion"].Text);
                Assert.Equal("Copyright © 2026 dalsavo", dlg.Controls["labelCopyright"].Text);
                // The About box sits directly above or directly below the main window, with the
                // same left edge.
                Assert.True(dlg.Bottom == form.Top || dlg.Top == form.Bottom);
                Assert.Equal(form.Left, dlg.Left);
                Click(dlg, "okButton");
            });
        }

        [Fact]
        public void RatesShowAsRatiosOrPercentagesAndAsZeroWithoutATotal()
        {
            Open(s => s["ProportionalRateDisplayMode"] = (int)ProportionalRateDisplayMode.Percentage);
            Expand();
            StatsForm panel = Field<StatsForm>("m_StatsForm");
            Feed(Rec(M.RX_COUNT, 1000000), Rec(M.BIT_ERROR_COUNT, 5), Rec(M.BLOCK_ERROR_COUNT, 4), Rec(M.FRST_COMPLETE, 0));
            // In percentage form, 5 / 1000000 × 100 gives 0.0005%.
            Assert.Equal("0.0005%", PanelRow(panel, "Bit Errors")[1]);
            // No blocks counted yet.
            Assert.Equal("0%", PanelRow(panel, "Block Errors")[1]);

            // The format chosen in the configuration (MainForm sets it on OK) redraws at once.
            panel.PRDisplayMode = ProportionalRateDisplayMode.Ratio;
            // Setting the panel's mode redraws the figures at once, without any new records.
            Assert.Equal("5.000E-06", PanelRow(panel, "Bit Errors")[1]);
            Assert.Equal("0.000E+00", PanelRow(panel, "Block Errors")[1]);
        }

        [Fact]
        public void MicrosecondsAreShownAsSecondsForTheStationAndItsSlaves()
        {
            // The station's own AS and LOS duration arrive and stay in microseconds.
            Open();
            Expand();
            StatsForm panel = Field<StatsForm>("m_StatsForm");
            Feed(Rec(M.DURATION, 90500000), Rec(M.ES_COUNT, 9), Rec(M.AS_COUNT, 87000000),
                 Rec(M.LOS_DURATION, 3000000), Rec(M.FRST_COMPLETE, 0));
            // 90500000 µs shows as 90 s, but the rates are worked out from the full 90.5 s: 9 /
            // 90.5 = 9.945E-02, 87 / 90.5 = 9.613E-01, 3 / 90.5 = 3.315E-02.
            Assert.Equal(new[] { "90", "" }, PanelRow(panel, "Duration (s)"));
            Assert.Equal(new[] { "9", "9.945E-02" }, PanelRow(panel, "Errored Secs"));
            Assert.Equal(new[] { "87", "9.613E-01" }, PanelRow(panel, "Available Secs"));
            Assert.Equal(new[] { "3", "3.315E-02" }, PanelRow(panel, "LOS Duration (s)"));
            Harness.Close(form);

            // A slave's duration stays in microseconds, its AS and LOS duration become seconds.
            Open(s => Master(s, DisplayMode.DisplayBoth));
            Expand();
            StatsDlg dlg = Field<StatsDlg>("m_StatsDlg");
            // All records but the last address slave 1, so row 0 of the window shows its figures.
            Feed(Md(M.DURATION_MD, 1, 90500000), Md(M.ES_COUNT_MD, 1, 9), Md(M.AS_COUNT_MD, 1, 87000000),
                 Md(M.LOS_DURATION_MD, 1, 3000000), Md(M.DURATION_MD, 0, 90500000));
            Assert.Equal("90", Column(dlg, "Duration (s)")[0]);
            Assert.Equal("87", Column(dlg, "AS (s)")[0]);
            Assert.Equal("3", Column(dlg, "LOS (s)")[0]);
            Assert.Equal("9.945E-02", Column(dlg, "ES Rate")[0]);
            Assert.Equal("9.613E-01", Column(dlg, "AS Rate")[0]);
            Assert.Equal("3.315E-02", Column(dlg, "LOS Rate")[0]);
        }
    }
}
