/*
 * Tests that drive MainForm the way a user would, with Harness doing the plumbing. Each test
 * starts a form, with the persisted settings reset or with chosen values saved first, and fires
 * the controls' protected handlers, window messages or menu clicks. It then reads private fields,
 * gauge labels and knob values to check the result. Settings live on disk between runs, so tests
 * reset them before starting. Some tests close one form and start another to check what was saved.
 * Every test closes its form in a finally block, so that a failed assertion does not leave a
 * window behind for the next test.
 */
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Configuration;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using CButtonLib;
using Steware.Wincontrol.Gauges;
using Xunit;

namespace dalsavo.Tests
{
    /// <summary>
    /// The main window's jobs, driven through the controls' own events (a click, a press on a
    /// dial, a key), and the rules they rest on.
    /// </summary>
    public class MainWindowTests
    {
        /// <summary>
        /// Reads a private field through Harness.Get, which searches base classes too. A misspelt
        /// name throws MissingFieldException rather than returning a default.
        /// </summary>
        private static T Field<T>(MainForm form, string name)
        {
            return Harness.Get<T>(form, name);
        }

        /// <summary>
        /// Calling the protected OnClick raises the Click event directly, with no mouse message
        /// involved.
        /// </summary>
        private static void Click(Control control)
        {
            Harness.Call(control, "OnClick", EventArgs.Empty);
        }

        /// <summary>
        /// what names a protected handler such as OnMouseDown. It gets a single left-button event
        /// at (x, y) in the control's client coordinates.
        /// </summary>
        private static void Mouse(Control control, string what, int x, int y)
        {
            Harness.Call(control, what, new MouseEventArgs(MouseButtons.Left, 1, x, y, 0));
        }

        /// <summary>A press (and release) on a dial, dx, dy pixels from the dial's centre.</summary>
        private static void PressDial(MainForm form, string gauge, int dx, int dy)
        {
            // For a gauge 130 px wide, dx = -15 and dy = 0 press at (50, 65), which is 15 px left
            // of the dial centre.
            Gauge g = Field<Gauge>(form, gauge);
            // The designer centres each dial across the gauge and 65 px down.
            Mouse(g, "OnMouseDown", g.Width / 2 + dx, 65 + dy);
            Mouse(g, "OnMouseUp", g.Width / 2 + dx, 65 + dy);
        }

        /// <summary>A turn of a dial: pressed at one point and dragged to another (offsets from
        /// the centre).</summary>
        private static void TurnDial(MainForm form, string gauge, int fromDx, int fromDy, int toDx, int toDy)
        {
            // Only the move step carries the turn. Down fixes the start angle, and up is sent at
            // the same point as the move, so it adds no further change.
            Gauge g = Field<Gauge>(form, gauge);
            Mouse(g, "OnMouseDown", g.Width / 2 + fromDx, 65 + fromDy);
            Mouse(g, "OnMouseMove", g.Width / 2 + toDx, 65 + toDy);
            Mouse(g, "OnMouseUp", g.Width / 2 + toDx, 65 + toDy);
        }

        /// <summary>
        /// The key goes down and then up, so it does not stay held for later steps (IsKeyPressed
        /// would still see a key whose up was never sent).
        /// </summary>
        private static void Key(MainForm form, Keys key)
        {
            Harness.Key(form, key, true);
            Harness.Key(form, key, false);
        }

        /// <summary>
        /// Positions in the mode strip: 0 is the function (BER/RTD), 1 is SYNC/ASYNC, 2 is the test
        /// type, 3 is the interface, 4 is the clocking and 5 is the last entry.
        /// </summary>
        private static string[] Modes(MainForm form)
        {
            return Field<Gauge>(form, "gauge_Modes").Labels.Select(l => l.Text).ToArray();
        }

        /// <summary>
        /// Label i of the dial's first scale. The dial positions and their texts follow the same
        /// index.
        /// </summary>
        private static string DialLabel(MainForm form, string gauge, int i)
        {
            return Field<Gauge>(form, gauge).AnnularGauges[0].Scales[0].CustomLabels[i].Text;
        }

        private static double Knob(MainForm form, string gauge)
        {
            return Field<Gauge>(form, gauge).AnnularGauges[0].Knobs[0].Value;
        }

        /// <summary>
        /// Hours, minutes and seconds of the time display. For example, 3725 s reads {1, 2, 5}.
        /// </summary>
        private static int[] Time(MainForm form)
        {
            return Field<Gauge>(form, "gauge_TimeDisplay").NumberGauges.Select(n => (int)n.Value).ToArray();
        }

        [Fact]
        public void StartRestoresTheSettingsDrawsThePanelAndPlacesTheWindow()
        {
            Harness.ResetSettings();
            ApplicationSettingsBase settings = Harness.Settings;
            settings["Async"] = true;
            settings["RateIdx"] = 3;
            settings["TestType"] = (int)TestType.CRC;
            settings["InterfaceType"] = (int)InterfaceType.V35;
            settings["ClockingType"] = (int)ClockingType.Ext_TT;
            settings["Pattern4"] = "PRBS";
            settings["TestLengthType"] = 1;
            settings["TestTime"] = 3725;
            settings["MainFormLocation"] = new Point(150, 120);
            settings.Save();
            settings.Reload();
            // false keeps the values saved just above; the default would wipe them before the form
            // loads.
            MainForm form = Harness.Start(false);
            try
            {
                Assert.Equal(new Point(150, 120), form.Location);
                Assert.Equal(FormBorderStyle.None, form.FormBorderStyle);
                // The borderless window cannot be made larger than its client area.
                Assert.Equal(form.ClientSize, form.MaximumSize);
                Assert.Equal(new[] { "BER", "ASYNC", "PARITY", "V.35", "EXT + TT", "ANY" }, Modes(form));
                Assert.Equal(new[] { "DTR", "RTS", "CTS", "DCD", "LOS", "TIV", "RIV" }, Field<Gauge>(form, "gauge_Indicators").Labels.Select(l => l.Text));
                Assert.Equal("2400", DialLabel(form, "gauge_Rate", 3));
                // The rate knob moves 10 per dial position, so index 3 gives 30.
                Assert.Equal(30, Knob(form, "gauge_Rate"));
                Assert.Equal("PRBS", DialLabel(form, "gauge_Pattern", 4));
                Assert.Equal("TIME", Field<Label>(form, "label_Length").Text);
                Assert.Equal("H:M:S", DialLabel(form, "gauge_TestLength", 0));
                Assert.True(Field<Gauge>(form, "gauge_TimeDisplay").Visible);
                // 3725 = 1 × 3600 + 2 × 60 + 5.
                Assert.Equal(new[] { 1, 2, 5 }, Time(form));
                // Every gauge paints; the rate knob (its mark up-left at 3) round its centre.
                foreach (Gauge gauge in form.Controls.OfType<Gauge>())
                {
                    // Each gauge is drawn into a bitmap of its own size, so painting any of them
                    // must not throw.
                    using (Bitmap picture = new Bitmap(gauge.Width, gauge.Height))
                    {
                        gauge.DrawToBitmap(picture, new Rectangle(Point.Empty, gauge.Size));
                        if (gauge.Name == "gauge_Rate")
                        {
                            // The probe pixel is 6 px across and 6 px up from the dial centre at
                            // (Width / 2, 65), and it must be in the text colour.
                            Assert.Equal(SystemColors.ControlText.ToArgb(), picture.GetPixel(gauge.Width / 2 + 6, 65 - 6).ToArgb());
                        }
                    }
                }
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void TheFunctionSwitchesBetweenBerAndRtdByButtonAndMenu()
        {
            MainForm form = Harness.Start();
            try
            {
                // In RTD the test-type and sync/async buttons are disabled, and the length caption
                // is forced to TIME.
                Click(Field<CButton>(form, "FunctionBtn"));
                Assert.Equal("RTD", Modes(form)[0]);
                Assert.False(Field<CButton>(form, "TestBtn").Enabled);
                Assert.False(Field<CButton>(form, "ModeBtn").Enabled);
                Assert.Equal("TIME", Field<Label>(form, "label_Length").Text);

                // The menu items set a function directly instead of toggling. Back in BER, the
                // caption returns to the LENGTH it had after reset.
                Field<ToolStripMenuItem>(form, "FunctionBERTMenuItem").PerformClick();
                Assert.Equal("BER", Modes(form)[0]);
                Assert.True(Field<CButton>(form, "TestBtn").Enabled);
                Assert.Equal("LENGTH", Field<Label>(form, "label_Length").Text);

                Field<ToolStripMenuItem>(form, "FunctionRTDMenuItem").PerformClick();
                Assert.Equal("RTD", Modes(form)[0]);
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void TheModeButtonSwitchesSyncAndAsyncRates()
        {
            MainForm form = Harness.Start();
            try
            {
                // The rate table holds a sync and an async value per entry. Position 7 shows
                // 115200 in async and 2048000 in sync.
                Click(Field<CButton>(form, "ModeBtn"));
                Assert.Equal("ASYNC", Modes(form)[1]);
                Assert.Equal("115200", DialLabel(form, "gauge_Rate", 7));
                Click(Field<CButton>(form, "ModeBtn"));
                Assert.Equal("SYNC", Modes(form)[1]);
                Assert.Equal("2048000", DialLabel(form, "gauge_Rate", 7));
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void TheTestTypeButtonShowsTheNextCount()
        {
            MainForm form = Harness.Start();
            try
            {
                // Set before the click, so the error counter shows 7 only if switching to BLOCK
                // reads the block count anew.
                Field<StatsResults>(form, "m_Stats").BlockErrorCount = 7;
                Click(Field<CButton>(form, "TestBtn"));
                Assert.Equal("BLOCK", Modes(form)[2]);
                Assert.Equal("7", Field<Gauge>(form, "gauge_ErrorCounter").NumberGauges[0].Text);

                // Two quick clicks, the second of which Mono delivers as a double click, move on twice.
                CButton button = Field<CButton>(form, "TestBtn");
                // The display moves BLOCK → the next test type → PARITY: one step per click,
                // including the one that arrives as a double click.
                foreach (int msg in new[] { 0x201, 0x202, 0x203, 0x202 })   // WM_LBUTTONDOWN, UP, DBLCLK, UP
                {
                    // wParam is 1 (left button held) for down and double click, and 0 for up.
                    // lParam packs y into the high word and x into the low word, placing the click
                    // at (10, 10).
                    Harness.Call(button, "WndProc", Message.Create(button.Handle, msg, (IntPtr)(msg == 0x202 ? 0 : 1), (IntPtr)(10 << 16 | 10)));
                }
                Assert.Equal("PARITY", Modes(form)[2]);
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void TheInterfaceButtonChoosesTheNextInterface()
        {
            MainForm form = Harness.Start();
            try
            {
                Click(Field<CButton>(form, "InterfaceBtn"));
                Assert.Equal("V.35", Modes(form)[3]);
                // The private field must follow the label, not only the text shown.
                Assert.Equal(InterfaceType.V35, Field<InterfaceType>(form, "m_InterfaceType"));
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void TheClockButtonChoosesTheNextClocking()
        {
            MainForm form = Harness.Start();
            try
            {
                Click(Field<CButton>(form, "ClockBtn"));
                Assert.Equal("EXTERNAL", Modes(form)[4]);
                // As with the interface, the click changes both the label and the stored clocking.
                Assert.Equal(ClockingType.External, Field<ClockingType>(form, "m_ClockingType"));
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void TurningTheDialsChoosesTheirEntriesAndStopsARunningTest()
        {
            MainForm form = Harness.Start();
            try
            {
                // Set directly, so the dial handler takes its running-test path without starting
                // an engine.
                Harness.Set(form, "m_bStarted", true);
                // Position 0 is at the bottom and the positions run clockwise: 2 left, 4 top, 6 right.
                PressDial(form, "gauge_Rate", -15, 0);
                // The press 15 px left of centre selects position 2, and the knob snaps to 2 × 10.
                Assert.Equal(2, Field<int>(form, "m_RateIdx"));
                Assert.Equal(20, Knob(form, "gauge_Rate"));
                // The running test was asked to stop (TEST_STOP), so RST waits for the engine.
                Assert.False(Field<bool>(form, "m_bRSTBtnEnabled"));
                // 15 px above centre is position 4 and 15 px right is position 6, the same layout
                // on each dial.
                PressDial(form, "gauge_Pattern", 0, -15);
                Assert.Equal(4, Field<int>(form, "m_PatternIdx"));
                PressDial(form, "gauge_TestLength", 15, 0);
                Assert.Equal(6, Field<int>(form, "m_TestLengthIdx"));
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void TheLengthLabelCyclesLengthTimeAndSyncTime()
        {
            MainForm form = Harness.Start();
            try
            {
                Label label = Field<Label>(form, "label_Length");
                Gauge time = Field<Gauge>(form, "gauge_TimeDisplay");
                // The caption cycles LENGTH → TIME → SYNC TIME → LENGTH. TIME shows the default
                // test time of 300 s ({0, 5, 0}), and SYNC TIME shows 60 s ({0, 1, 0}).
                Click(label);
                Assert.Equal("TIME", label.Text);
                // In TIME the caption also moves to a fixed position.
                Assert.Equal(new Point(444, 112), label.Location);
                Assert.True(time.Visible);
                Assert.Equal(new[] { 0, 5, 0 }, Time(form));
                Click(label);
                Assert.Equal("SYNC TIME", label.Text);
                Assert.Equal(new[] { 0, 1, 0 }, Time(form));
                Click(label);
                Assert.Equal("LENGTH", label.Text);
                Assert.False(time.Visible);
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void TheTimeDigitsAreEditedByFieldKnobAndKeys()
        {
            MainForm form = Harness.Start();
            try
            {
                Click(Field<Label>(form, "label_Length"));
                Gauge display = Field<Gauge>(form, "gauge_TimeDisplay");
                // Hours (x below 34): the knob sets them, a turn being 100.
                Mouse(display, "OnMouseClick", 10, 15);
                Assert.Equal("HOURS", DialLabel(form, "gauge_TestLength", 0));
                // The top of the dial is half a turn. At 100 a turn that sets the hours to 50,
                // while minutes and seconds keep their values: 50 h 5 min 0 s.
                PressDial(form, "gauge_TestLength", 0, -15);
                Assert.Equal(new[] { 50, 5, 0 }, Time(form));
                Assert.Equal(50 * 3600 + 5 * 60, Field<int>(form, "m_TestTime"));
                // Minutes (x 34 to 64): typed digits, then on to the seconds.
                Mouse(display, "OnMouseClick", 50, 15);
                Assert.Equal("MINS", DialLabel(form, "gauge_TestLength", 0));
                // Two minutes digits make 12, and the second one moves the edit on to the seconds.
                // 3 then 0 make 30.
                Key(form, Keys.D1);
                Key(form, Keys.D2);
                Assert.Equal("SECS", DialLabel(form, "gauge_TestLength", 0));
                Key(form, Keys.D3);
                Key(form, Keys.D0);
                Assert.Equal(new[] { 50, 12, 30 }, Time(form));
                Assert.Equal(50 * 3600 + 12 * 60 + 30, Field<int>(form, "m_TestTime"));
                // The second seconds digit ended the edit.
                Assert.False(Field<bool>(form, "m_TimeDisplayEdit"));
                Assert.Equal("H:M:S", DialLabel(form, "gauge_TestLength", 0));
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void ATimeEditIsEndedByTheCaptionResetAndFunctionMenu()
        {
            MainForm form = Harness.Start();
            try
            {
                Label label = Field<Label>(form, "label_Length");
                Gauge display = Field<Gauge>(form, "gauge_TimeDisplay");
                // Each action must end an hours edit. The first click pair goes TIME → SYNC TIME →
                // LENGTH. Reset also leaves LENGTH. So the Click at the top of the next pass
                // reaches TIME again.
                Action[] leave =
                {
                    () => { Click(label); Click(label); },
                    () => Field<ToolStripMenuItem>(form, "resetToDefaultsToolStripMenuItem").PerformClick(),
                    () => Field<ToolStripMenuItem>(form, "FunctionRTDMenuItem").PerformClick(),
                };
                foreach (Action action in leave)
                {
                    // The hours of the test time are clicked, the edit left another way, a digit typed.
                    Click(label);
                    Mouse(display, "OnMouseClick", 10, 15);
                    action();
                    // This digit would set the hours if the edit were still open. Unchanged
                    // defaults of 300 s and 60 s show that it was closed.
                    Key(form, Keys.D1);
                    Assert.Equal(300, Field<int>(form, "m_TestTime"));
                    Assert.Equal(60, Field<int>(form, "m_SyncTime"));
                    // In RTD the length dial shows H:M:S, as in TIME; after the other two actions
                    // it shows the CONT label.
                    Assert.Equal(Field<GlobalMode>(form, "m_GlobalMode") == GlobalMode.RTD ? "H:M:S" : "CONT", DialLabel(form, "gauge_TestLength", 0));
                }
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void ResetToDefaultsRestoresWhatAFirstStartShows()
        {
            Harness.ResetSettings();
            // Held in memory only, not saved. The exit later has to write the default over it.
            Harness.Settings["RoundTripDelayChartType"] = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline;
            MainForm form = Harness.Start(false);
            try
            {
                string[] first = Modes(form);
                Click(Field<CButton>(form, "ModeBtn"));
                Click(Field<CButton>(form, "TestBtn"));
                Click(Field<CButton>(form, "InterfaceBtn"));
                Click(Field<CButton>(form, "ClockBtn"));
                // The changes cover every mode button, a dial and the caption, so the reset has to
                // restore each of them.
                PressDial(form, "gauge_Rate", -15, 0);
                Click(Field<Label>(form, "label_Length"));
                Click(Field<CButton>(form, "FunctionBtn"));

                Field<ToolStripMenuItem>(form, "resetToDefaultsToolStripMenuItem").PerformClick();
                Assert.Equal(first, Modes(form));
                // After reset the rate knob is at position 0, and that position's label is the
                // default 4800.
                Assert.Equal(0, Knob(form, "gauge_Rate"));
                Assert.Equal("4800", DialLabel(form, "gauge_Rate", 0));
                Assert.Equal("LENGTH", Field<Label>(form, "label_Length").Text);
                Assert.False(Field<Gauge>(form, "gauge_TimeDisplay").Visible);
                // The working table keeps entries of its own: editing one leaves the default as it was.
                Field<List<RateTableEntry>>(form, "m_RateTable")[0].SyncValue = 1;
                Assert.Equal(4800UL, Field<List<RateTableEntry>>(form, "m_DefaultRateTable")[0].SyncValue);
                // The exit saves the default chart type with the rest.
                Harness.Close(form);
                Harness.Settings.Reload();
                Assert.Equal(System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column, Harness.Settings["RoundTripDelayChartType"]);
            }
            finally
            {
                // Already disposed by then, so Close only pumps messages.
                Harness.Close(form);
            }
        }

        [Fact]
        public void ExitSavesTheSettingsAndTheNextStartRestoresThem()
        {
            MainForm form = Harness.Start();
            Click(Field<CButton>(form, "ModeBtn"));
            Click(Field<CButton>(form, "TestBtn"));
            Click(Field<CButton>(form, "InterfaceBtn"));
            Click(Field<CButton>(form, "ClockBtn"));
            Click(Field<CButton>(form, "DTRBtn"));
            PressDial(form, "gauge_Pattern", 0, -15);
            Click(Field<Label>(form, "label_Length"));
            form.Location = new Point(200, 150);
            // The power button closes the window itself. PumpUntil waits for it to go, and Close
            // disposes what remains.
            Click(Field<CButton>(form, "PowerBtn"));
            Harness.PumpUntil(() => form.IsDisposed || !form.Visible);
            Harness.Close(form);

            Harness.Settings.Reload();
            // false keeps the file the exit just wrote. Reload above made the settings object read
            // that file again.
            form = Harness.Start(false);
            try
            {
                // Each click stepped one entry from the reset state: ASYNC, BLOCK, V.35 and
                // EXTERNAL.
                Assert.Equal(new[] { "BER", "ASYNC", "BLOCK", "V.35", "EXTERNAL", "ANY" }, Modes(form));
                Assert.True(Field<bool>(form, "m_bDTR"));
                // The DTR state comes back both as the flag and as the button's red text.
                Assert.Equal(Color.Red, Field<CButton>(form, "DTRBtn").ForeColor);
                // The pattern was pressed at the top, position 4, so the knob is at 4 × 10.
                Assert.Equal(40, Knob(form, "gauge_Pattern"));
                Assert.Equal("TIME", Field<Label>(form, "label_Length").Text);
                Assert.Equal(new Point(200, 150), form.Location);
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void TheWindowIsDraggedByItsBackground()
        {
            MainForm form = Harness.Start();
            try
            {
                Gauge background = Field<Gauge>(form, "gauge1");
                Point start = form.Location;
                // The down fixes the grab point. The move of (+30, +20) shifts the window by the
                // same amount.
                Mouse(background, "OnMouseDown", 300, 100);
                Mouse(background, "OnMouseMove", 330, 120);
                Assert.Equal(new Point(start.X + 30, start.Y + 20), form.Location);
                Mouse(background, "OnMouseUp", 330, 120);
                // After the button is released, moves no longer drag the window.
                Mouse(background, "OnMouseMove", 360, 150);
                Assert.Equal(new Point(start.X + 30, start.Y + 20), form.Location);
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void TheLogoPressedWithADigitHeldSetsTheTraceLevel()
        {
            MainForm form = Harness.Start();
            try
            {
                Label logo = Field<Label>(form, "label_Logo");
                // Only the down is sent before the logo press, so D2 counts as held while the
                // press runs.
                Harness.Key(form, Keys.D2, true);
                Mouse(logo, "OnMouseDown", 5, 5);
                Mouse(logo, "OnMouseUp", 5, 5);
                Harness.Key(form, Keys.D2, false);
                // FsTracer keeps the level in a static field, read by passing the type as target.
                Assert.Equal(2, Harness.Get<int>(typeof(FsTracer), "m_TraceLevel"));
                // A press with no digit held returns the level to 0.
                Mouse(logo, "OnMouseDown", 5, 5);
                Mouse(logo, "OnMouseUp", 5, 5);
                Assert.Equal(0, Harness.Get<int>(typeof(FsTracer), "m_TraceLevel"));
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void HelpIsAskedForByF1AndByTheMenu()
        {
            MainForm form = Harness.Start();
            try
            {
                // Mono's Help.ShowHelp does nothing: what shows is that F1 is seen as held while
                // MainForm_KeyDown runs (GetAsyncKeyState threw here) and nothing fails.
                Harness.Key(form, Keys.F1, true);
                // IsKeyPressed reports true only between the key's down and its up.
                Assert.True((bool)Harness.Call(form, "IsKeyPressed", Keys.F1));
                Harness.Key(form, Keys.F1, false);
                Assert.False((bool)Harness.Call(form, "IsKeyPressed", Keys.F1));
                Field<ToolStripMenuItem>(form, "helpToolStripMenuItem").PerformClick();
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void TheDialsWrapRoundAndTheTimeKnobKeepsItsRange()
        {
            MainForm form = Harness.Start();
            try
            {
                // Turned back from position 0 (bottom) to 7 (lower right): -10 is 7.
                TurnDial(form, "gauge_Rate", 0, 15, 11, 11);
                Assert.Equal(7, Field<int>(form, "m_RateIdx"));
                Assert.Equal(70, Knob(form, "gauge_Rate"));
                // On from 7 to 0: 80 is 0 again.
                TurnDial(form, "gauge_Rate", 11, 11, 0, 15);
                Assert.Equal(0, Field<int>(form, "m_RateIdx"));
                Assert.Equal(0, Knob(form, "gauge_Rate"));

                // TIME: the knob carries the whole time in seconds, a turn being 60 s. Turned back
                // from 300 s (the 0 s mark, bottom) to the 50 s mark (lower right): 290 s.
                Click(Field<Label>(form, "label_Length"));
                // 300 s is five whole turns and sits at the 0 s mark. Moving back to the 50 s mark
                // subtracts 10 s: 290 s = 0 h 4 min 50 s.
                TurnDial(form, "gauge_TestLength", 0, 15, 13, 7);
                Assert.Equal(290, Field<int>(form, "m_TestTime"));
                Assert.Equal(new[] { 0, 4, 50 }, Time(form));
                // Turned back from 5 s past 0 s, it stops at 0.
                Harness.Set(form, "m_TestTime", 5);
                Harness.Call(form, "SetTestLengthDial");
                // From the 5 s mark back to the 50 s mark is -15 s. The total seconds do not wrap,
                // so the time stops at 0 instead of going negative.
                TurnDial(form, "gauge_TestLength", -7, 13, 13, 7);
                Assert.Equal(0, Field<int>(form, "m_TestTime"));
                Assert.Equal(0, Knob(form, "gauge_TestLength"));
                // The hours field (a turn of 100) turned back from 0 goes round to 90.
                Mouse(Field<Gauge>(form, "gauge_TimeDisplay"), "OnMouseClick", 10, 15);
                // Unlike the total seconds, the hours field wraps. Going back from the 0 mark to
                // the 90 mark gives 90 h, so the test time is 324000 s.
                TurnDial(form, "gauge_TestLength", 0, 15, 9, 12);
                Assert.Equal(new[] { 90, 0, 0 }, Time(form));
                Assert.Equal(90 * 3600, Field<int>(form, "m_TestTime"));
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void TypedTimesAreClampedOnlyWhereTheyCannotBe()
        {
            MainForm form = Harness.Start();
            try
            {
                // Not editing: digits change nothing.
                Click(Field<Label>(form, "label_Length"));
                // Outside an hours, minutes or seconds edit, the digit leaves the 300 s default
                // alone.
                Key(form, Keys.D7);
                Assert.Equal(300, Field<int>(form, "m_TestTime"));
                // Hours take 99; minutes 75 and seconds 99 become 59.
                Mouse(Field<Gauge>(form, "gauge_TimeDisplay"), "OnMouseClick", 10, 15);
                // Digits typed in pairs give 99 hours, then 75 minutes, then 99 seconds. The
                // number-pad keys count as digits too.
                foreach (Keys key in new[] { Keys.D9, Keys.D9, Keys.D7, Keys.D5, Keys.NumPad9, Keys.NumPad9 })
                {
                    Key(form, key);
                }
                // Hours may be 99, but minutes and seconds are clamped to 59.
                Assert.Equal(new[] { 99, 59, 59 }, Time(form));
                Assert.Equal(99 * 3600 + 59 * 60 + 59, Field<int>(form, "m_TestTime"));
            }
            finally
            {
                Harness.Close(form);
            }
        }

        /// <summary>A value of the setting's type other than its default.</summary>
        private static object Other(SettingsProperty property)
        {
            // Each branch derives a new value from the current value's type. Any type not listed
            // gets the chart type Spline.
            object value = Harness.Settings[property.Name];
            if (value is bool) return !(bool)value;
            if (value is int) return (int)value + 2;
            if (value is uint) return (uint)value + 2;
            if (value is ulong) return (ulong)value + 2;
            if (value is string) return (string)value + "x";
            if (value is Point) return new Point(((Point)value).X + 2, 7);
            if (value is Size) return new Size(((Size)value).Width + 2, 7);
            if (value is FormWindowState) return FormWindowState.Maximized;
            // A StringCollection value gets this fixed list of three strings.
            if (property.PropertyType == typeof(StringCollection)) return new StringCollection { "3", "True", "False" };
            return System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline;
        }

        [Fact]
        public void EverySettingKeepsAChangedValueOnDisk()
        {
            Harness.ResetSettings();
            ApplicationSettingsBase settings = Harness.Settings;
            SettingsProperty[] all = settings.Properties.Cast<SettingsProperty>().ToArray();
            // This count fails the test when a setting is added or removed without updating the
            // test.
            Assert.Equal(103, all.Length);
            object[] changed = all.Select(Other).ToArray();
            for (int i = 0; i < all.Length; i++)
            {
                settings[all[i].Name] = changed[i];
            }
            settings.Save();
            settings.Reload();
            for (int i = 0; i < all.Length; i++)
            {
                object value = settings[all[i].Name];
                // A StringCollection compares by reference, so both sides are turned into arrays
                // and compared element by element.
                if (value is StringCollection)
                {
                    value = ((StringCollection)value).Cast<string>().ToArray();
                    changed[i] = ((StringCollection)changed[i]).Cast<string>().ToArray();
                }
                // The setting's name is the assertion message, so a failure names the setting that
                // did not survive the round trip.
                Assert.True(Equals(changed[i], value) || (value is string[] && ((string[])value).SequenceEqual((string[])changed[i])), all[i].Name);
            }
            // The changed values were saved to disk, so they are reset again before the next test
            // starts.
            Harness.ResetSettings();
        }

        [Fact]
        public void TheResetDefaultsAreTheFirstStartDefaults()
        {
            Harness.ResetSettings();
            // AppSettings holds the values Reset to Defaults applies.
            ApplicationSettingsBase defaults = (ApplicationSettingsBase)typeof(MainForm).Assembly.GetType("dalsavo.Properties.AppSettings").GetProperty("Default").GetValue(null, null);
            Assert.Equal(28, defaults.Properties.Count);
            foreach (SettingsProperty property in defaults.Properties)
            {
                // Each of the 28 defaults must equal the value the same setting has after a reset.
                Assert.Equal(Harness.Settings[property.Name], defaults[property.Name]);
            }
        }
    }
}
