/*
 * Drives MainForm from outside through reflection. Harness.Call invokes its private button and
 * dial handlers, and Harness.Get and Harness.Set reach its private fields and tables. Each form
 * test checks one or both outcomes: the dial labels read back from the gauges, and the engine
 * command line that SetupCmdLine leaves on m_bms. Every test that starts a form closes it in
 * finally, and the tests run one at a time, so each one begins from a fresh form. StrToValue and
 * getSlaveString are called directly, with no form.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using Steware.Wincontrol.Gauges;
using Xunit;

namespace dalsavo.Tests
{
    /// <summary>
    /// The additional configuration and the three dial table editors, opened through MainForm's
    /// own handlers. The modal dialogs are driven as a user would: a timer finds the open dialog,
    /// sets its controls and clicks OK or Cancel.
    /// </summary>
    public class ConfigDialogTests
    {

        /// <summary>
        /// Searches nested containers too, because Find is called with true. Single throws when the
        /// name is missing or appears twice, so a renamed control fails the test instead of being
        /// passed over.
        /// </summary>
        private static T Find<T>(Form dlg, string name) where T : Control
        {
            return (T)dlg.Controls.Find(name, true).Single();
        }

        /// <summary>
        /// PerformClick raises Click as the user would: OK runs the dialog's own validation, and
        /// Cancel closes through its DialogResult.
        /// </summary>
        private static void Click(Form dlg, string button)
        {
            Find<Button>(dlg, button).PerformClick();
        }

        /// <summary>
        /// SetupCmdLine must report true before the string is read. The line is taken back from
        /// m_bms's AppCmdLine property, not rebuilt here.
        /// </summary>
        private static string CmdLine(MainForm form)
        {
            Assert.True((bool)Harness.Call(form, "SetupCmdLine"));
            // Not typed: the engine stand-in compiles its own BertMessageServer too.
            object bms = Harness.Get<object>(form, "m_bms");
            return (string)bms.GetType().GetProperty("AppCmdLine").GetValue(bms, null);
        }

        /// <summary>
        /// Position i is zero-based. The label comes from the first scale of the gauge's first
        /// annular gauge, which is what the dial shows.
        /// </summary>
        private static string DialLabel(MainForm form, string gauge, int i)
        {
            return Harness.Get<Gauge>(form, gauge).AnnularGauges[0].Scales[0].CustomLabels[i].Text;
        }

        /// <summary>
        /// Opens MoreCfgDlg through the More button's handler, with the form as sender, and hands
        /// the open dialog to drive.
        /// </summary>
        private static void More(MainForm form, Action<MoreCfgDlg> drive)
        {
            Harness.WithDialog(() => Harness.Call(form, "MoreBtn_ClickButtonArea", form, EventArgs.Empty), drive);
        }

        /// <summary>
        /// Sets every option of the additional dialog at once, then checks the two ends of the
        /// command line. The middle of the line is left unchecked.
        /// </summary>
        [Fact]
        public void MoreAppliesEveryOptionToTheNextCommandLine()
        {
            MainForm form = Harness.Start();
            try
            {
                // m_bAsync is set before the dialog opens; the expected prefix then carries
                // -mASYNC.
                Harness.Set(form, "m_bAsync", true);
                More(form, dlg =>
                {
                    Find<ComboBox>(dlg, "PortComboBox").SelectedItem = "0:1";
                    Find<ComboBox>(dlg, "EncodingComboBox").SelectedItem = "MAN";
                    foreach (string box in new string[] { "AdvancedClockingCheckBox", "InvertRxClockCheckBox", "NRZIClockingCheckBox", "TerminationCheckBox", "BurstModeCheckBox", "RxOnlyCheckBox", "AutoInvertCheckBox", "LoggingCheckBox", "MultiDropCheckBox", "PollQuietCheckBox" })
                        Find<CheckBox>(dlg, box).Checked = true;
                    Find<ComboBox>(dlg, "DataBitsComboBox").SelectedItem = "7";
                    Find<ComboBox>(dlg, "ParityComboBox").SelectedItem = "Even";
                    Find<ComboBox>(dlg, "StopBitsComboBox").SelectedItem = "2";
                    Find<ComboBox>(dlg, "FlowControlComboBox").SelectedItem = "Hardware";
                    Find<ComboBox>(dlg, "EngineComboBox").SelectedItem = "Software";
                    // Numbers are typed, as a user does: the boxes' Value has not taken them yet.
                    Find<NumericUpDown>(dlg, "MaxLogFileSizeUpDown").Text = "5000";
                    Find<ComboBox>(dlg, "NodeTypeComboBox").SelectedItem = "Master";
                    Find<NumericUpDown>(dlg, "MessageSizeUpDown").Text = "100";
                    // 3 is added twice, and the ids go in out of order. The expected +s1,3,5 shows
                    // the list comes out ascending, with the repeat once.
                    foreach (int id in new int[] { 3, 5, 1, 3 })
                    {
                        Find<NumericUpDown>(dlg, "NewSlaveUpDown").Text = id.ToString();
                        Click(dlg, "AddSlaveBtn");
                    }
                    // Row 1 is the second user pattern, the one that m_UserPatternIndex 1 selects
                    // below; its file is sent as +u"/tmp/pattern.bin".
                    Find<DataGridView>(dlg, "UserPatternGrid").Rows[1].Cells[1].Value = "/tmp/pattern.bin";
                    Click(dlg, "OKBtn");
                });
                // The user pattern is resolved by the start from the dial's name; here directly.
                Harness.Set(form, "m_bUsingUserPattern", true);
                Harness.Set(form, "m_UserPatternIndex", 1);
                string cmdLine = CmdLine(form);
                Assert.StartsWith("-g -c0 -p1 -q3 -mASYNC -i", cmdLine);
                Assert.EndsWith(" -k300 -tUSER +u\"/tmp/pattern.bin\" +UBIN -l0 -b -d3 -o5000 -nMAN -x -N -r -a7 -yEven -z2 -XHardware +x32 +v +l +S +Mm +s1,3,5 +d100 +q", cmdLine);

                // FunctionBtn's handler runs between the two dialogs. The second command line then
                // holds +R, followed by the values typed next.
                Harness.Call(form, "FunctionBtn_ClickButtonArea", form, EventArgs.Empty);
                More(form, dlg =>
                {
                    Find<NumericUpDown>(dlg, "PayloadLengthUpDown").Text = "64";
                    Find<NumericUpDown>(dlg, "TransmitDelayUpDown").Text = "10";
                    Find<NumericUpDown>(dlg, "ReceiveTimeoutUpDown").Text = "500";
                    Click(dlg, "OKBtn");
                });
                // The typed 64, 10 and 500 come out as +d64 +t10 +r500, and the log size of the
                // first dialog is still there as -o5000.
                Assert.Contains(" +R +d64 +t10 +r500 +l -o5000", CmdLine(form));
            }
            finally
            {
                Harness.Close(form);
            }
        }

        /// <summary>
        /// Checks that a refused OK neither closes the editor nor loses the entries made before it,
        /// for both the rate and the length editors.
        /// </summary>
        [Fact]
        public void ARefusedEntryKeepsTheEditorOpenWithItsEdits()
        {
            MainForm form = Harness.Start();
            try
            {
                // OK with position 2 refused; once the dialog's own loop has run on, position 2 is
                // put right and OK pressed again.
                Action<Form, Action> refuseThenCorrect = (dlg, correct) =>
                {
                    // The box catcher is armed before OK so that the error message is dismissed;
                    // the function it returns gives the text, which must name position 2.
                    Func<string> box = Harness.CloseNextBox();
                    Click(dlg, "OKBtn");
                    Assert.Contains("position 2", box());
                    // The correction waits for a timer tick. That way the first OK's handler has
                    // returned and the still-open dialog's loop is running again, so the second OK
                    // proves the dialog stayed open.
                    Timer later = new Timer { Interval = 200 };
                    later.Tick += delegate { later.Dispose(); correct(); Click(dlg, "OKBtn"); };
                    later.Start();
                };
                Harness.WithDialog<RateTableCfgDlg>(() => Harness.Call(form, "gauge_Rate_DoubleClick", form, EventArgs.Empty), dlg =>
                {
                    DataGridView grid = Find<DataGridView>(dlg, "RateGrid");
                    grid.Rows[0].Cells[1].Value = "8000";
                    grid.Rows[1].Cells[1].Value = "96k";
                    refuseThenCorrect(dlg, () => grid.Rows[1].Cells[1].Value = "19200");
                });
                // 8000 was typed before the refused OK and still reaches the dial, so the edits
                // were kept, not reset.
                Assert.Equal("8000", DialLabel(form, "gauge_Rate", 0));
                Assert.Equal("19200", DialLabel(form, "gauge_Rate", 1));

                Harness.WithDialog<TestLengthTableCfgDlg>(() => Harness.Call(form, "gauge_TestLength_DoubleClick", form, EventArgs.Empty), dlg =>
                {
                    // 10^6 passes StrToValue, giving 1,000,000, so only position 2 is refused.
                    Find<ComboBox>(dlg, "LengthComboBox0").Text = "10^6";
                    // An empty name is not CONT, does not end in K and does not start with 10^, so
                    // UInt64.Parse of it throws FormatException.
                    Find<ComboBox>(dlg, "LengthComboBox1").Text = "";
                    refuseThenCorrect(dlg, () => Find<ComboBox>(dlg, "LengthComboBox1").Text = "4096");
                });
                Assert.Equal("10^6", DialLabel(form, "gauge_TestLength", 0));
                Assert.Equal("4096", DialLabel(form, "gauge_TestLength", 1));
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void RateEditorRelabelsTheDialAndChangesTheRateSent()
        {
            MainForm form = Harness.Start();
            try
            {
                Harness.WithDialog<RateTableCfgDlg>(() => Harness.Call(form, "gauge_Rate_DoubleClick", form, EventArgs.Empty), dlg =>
                {
                    Find<DataGridView>(dlg, "RateGrid").Rows[0].Cells[1].Value = "8000";
                    Click(dlg, "OKBtn");
                });
                Assert.Equal("8000", DialLabel(form, "gauge_Rate", 0));
                // The spaces around -k8000 make the match exact, so a longer value that merely
                // starts with 8000 would not pass.
                Assert.Contains(" -k8000 ", CmdLine(form));
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void PatternEditorRelabelsTheDialAndChangesThePatternSent()
        {
            MainForm form = Harness.Start();
            try
            {
                Harness.WithDialog<PatternTableCfgDlg>(() => Harness.Call(form, "gauge_Pattern_DoubleClick", form, EventArgs.Empty), dlg =>
                {
                    ComboBox position1 = Find<ComboBox>(dlg, "PatternComboBox0");
                    // USR3 among the choices shows that the user patterns are offered beside the
                    // built-in ones.
                    Assert.Contains("USR3", position1.Items.Cast<string>());
                    position1.SelectedItem = "QRSS";
                    Click(dlg, "OKBtn");
                });
                Assert.Equal("QRSS", DialLabel(form, "gauge_Pattern", 0));
                Assert.Contains(" -tQRSS ", CmdLine(form));
            }
            finally
            {
                Harness.Close(form);
            }
        }

        [Fact]
        public void LengthEditorRelabelsTheDialAndChangesTheLengthSent()
        {
            MainForm form = Harness.Start();
            try
            {
                Harness.WithDialog<TestLengthTableCfgDlg>(() => Harness.Call(form, "gauge_TestLength_DoubleClick", form, EventArgs.Empty), dlg =>
                {
                    Find<ComboBox>(dlg, "LengthComboBox0").Text = "10^6";
                    Click(dlg, "OKBtn");
                });
                Assert.Equal("10^6", DialLabel(form, "gauge_TestLength", 0));
                // The label keeps the typed form, while the engine gets the expanded value from
                // StrToValue.
                Assert.Contains(" -l1000000 ", CmdLine(form));
            }
            finally
            {
                Harness.Close(form);
            }
        }

        /// <summary>
        /// Traces each kind of name through StrToValue and checks that the odd inputs are refused.
        /// </summary>
        [Fact]
        public void StrToValueReadsContinuousNumbersKilobitsAndPowersOfTen()
        {
            Assert.Equal(0uL, TestLengthTableCfgDlg.StrToValue("CONT"));
            Assert.Equal(2048uL, TestLengthTableCfgDlg.StrToValue("2048"));
            // 10K is 10 × 1024 = 10240, not 10,000, so it cannot be confused with 10^4.
            Assert.Equal(10240uL, TestLengthTableCfgDlg.StrToValue("10K"));
            Assert.Equal(100000uL, TestLengthTableCfgDlg.StrToValue("10^5"));
            // An exponent of 0 runs the loop no times and leaves the starting value 1.
            Assert.Equal(1uL, TestLengthTableCfgDlg.StrToValue("10^0"));
            // Each one reaches a Parse that rejects it. The CONT check is case-sensitive, "K" and
            // "10^" leave an empty number, -1 is not unsigned, and 1e6 is not integer syntax.
            foreach (string bad in new string[] { "cont", "K", "10^", "10^-1", "1e6" })
                Assert.ThrowsAny<Exception>(() => TestLengthTableCfgDlg.StrToValue(bad));
            // ulong tops out near 1.8 × 10^19. The twentieth checked multiply by 10 overflows,
            // rather than wrapping around.
            Assert.Throws<OverflowException>(() => TestLengthTableCfgDlg.StrToValue("10^20"));
        }

        [Fact]
        public void SlaveStringListsTheIdsInOrderAndIsEmptyWithoutSlaves()
        {
            List<Modbus> slaves = new List<Modbus>();
            // An empty list gives an empty string, so nothing is added to the command line.
            Assert.Equal("", MoreCfgDlg.getSlaveString(slaves));
            foreach (int id in new int[] { 1, 2, 247 })
                slaves.Add(new Modbus { SlaveId = id });
            // Otherwise the result is a leading space, then +s, then the ids joined by commas in
            // list order.
            Assert.Equal(" +s1,2,247", MoreCfgDlg.getSlaveString(slaves));
        }

        /// <summary>
        /// The line is taken before any dialog opens. Each editor and the More dialog are then
        /// changed and cancelled, and afterwards line, labels, slave list and user patterns must
        /// all be as they were.
        /// </summary>
        [Fact]
        public void CancelLeavesTablesLabelsAndCommandLineAsTheyWere()
        {
            MainForm form = Harness.Start();
            try
            {
                string before = CmdLine(form);
                Harness.WithDialog<RateTableCfgDlg>(() => Harness.Call(form, "gauge_Rate_DoubleClick", form, EventArgs.Empty), dlg =>
                {
                    Find<DataGridView>(dlg, "RateGrid").Rows[0].Cells[1].Value = "8000";
                    Click(dlg, "CancelBtn");
                });
                Harness.WithDialog<PatternTableCfgDlg>(() => Harness.Call(form, "gauge_Pattern_DoubleClick", form, EventArgs.Empty), dlg =>
                {
                    Find<ComboBox>(dlg, "PatternComboBox0").SelectedItem = "QRSS";
                    Click(dlg, "CancelBtn");
                });
                Harness.WithDialog<TestLengthTableCfgDlg>(() => Harness.Call(form, "gauge_TestLength_DoubleClick", form, EventArgs.Empty), dlg =>
                {
                    Find<ComboBox>(dlg, "LengthComboBox0").Text = "10^6";
                    Click(dlg, "CancelBtn");
                });
                More(form, dlg =>
                {
                    Find<ComboBox>(dlg, "EncodingComboBox").SelectedItem = "MAN";
                    Find<CheckBox>(dlg, "MultiDropCheckBox").Checked = true;
                    Find<ComboBox>(dlg, "NodeTypeComboBox").SelectedItem = "Master";
                    Click(dlg, "AddSlaveBtn");
                    Find<DataGridView>(dlg, "UserPatternGrid").Rows[0].Cells[0].Value = "MINE";
                    Click(dlg, "CancelBtn");
                });
                Assert.Equal(before, CmdLine(form));
                // 4800, 63 and CONT are the first dial labels of a fresh form.
                Assert.Equal("4800", DialLabel(form, "gauge_Rate", 0));
                Assert.Equal("63", DialLabel(form, "gauge_Pattern", 0));
                Assert.Equal("CONT", DialLabel(form, "gauge_TestLength", 0));
                Assert.Empty(Harness.Get<List<Modbus>>(form, "m_SlaveList"));
                Assert.Equal("USR1", Harness.Get<List<UserPatternTableEntry>>(form, "m_UserPatternTable")[0].UserName);
            }
            finally
            {
                Harness.Close(form);
            }
        }

        /// <summary>
        /// Spoils the tables that the editors are given, then checks that Defaults restores them
        /// from the default tables.
        /// </summary>
        [Fact]
        public void DefaultsPutBackWhatTheEditorsAreHanded()
        {
            MainForm form = Harness.Start();
            try
            {
                Harness.Get<List<RateTableEntry>>(form, "m_RateTable")[0].SyncValue = 1;
                // 7 is itself a valid length, so only Defaults can turn position 1 back into CONT.
                Harness.Get<List<ParamTableEntry>>(form, "m_TestLengthTable")[0].Name = "7";
                Harness.WithDialog<RateTableCfgDlg>(() => Harness.Call(form, "gauge_Rate_DoubleClick", form, EventArgs.Empty), dlg =>
                {
                    Click(dlg, "DefaultsBtn");
                    Click(dlg, "OKBtn");
                });
                Harness.WithDialog<TestLengthTableCfgDlg>(() => Harness.Call(form, "gauge_TestLength_DoubleClick", form, EventArgs.Empty), dlg =>
                {
                    Click(dlg, "DefaultsBtn");
                    Click(dlg, "OKBtn");
                });
                // The user patterns reset: a dial position naming a user pattern that is gone goes
                // back to its default pattern.
                Harness.Get<List<UserPatternTableEntry>>(form, "m_UserPatternTable")[0].UserName = "MINE";
                // The dial's position 1 names the renamed user pattern, which is what the user
                // pattern defaults must undo.
                Harness.Get<List<ParamTableEntry>>(form, "m_PatternTable")[0].Name = "MINE";
                More(form, dlg =>
                {
                    Click(dlg, "UserPatternDefaultsBtn");
                    Click(dlg, "OKBtn");
                });
                Assert.Equal("USR1", Harness.Get<List<UserPatternTableEntry>>(form, "m_UserPatternTable")[0].UserName);
                Assert.Equal("63", DialLabel(form, "gauge_Pattern", 0));
                Harness.WithDialog<PatternTableCfgDlg>(() => Harness.Call(form, "gauge_Pattern_DoubleClick", form, EventArgs.Empty), dlg =>
                {
                    Find<ComboBox>(dlg, "PatternComboBox1").SelectedItem = "USR2";
                    Click(dlg, "DefaultsBtn");
                    Click(dlg, "OKBtn");
                });
                // Defaults overrides the USR2 picked just before it, so position 2 returns to 511.
                Assert.Equal("511", DialLabel(form, "gauge_Pattern", 1));
                // The default rate, pattern and length of position 1 all reach the engine again.
                Assert.Contains(" -k4800 -t63 -l0 ", CmdLine(form));
                Assert.Equal("4800", DialLabel(form, "gauge_Rate", 0));
                Assert.Equal("CONT", DialLabel(form, "gauge_TestLength", 0));
            }
            finally
            {
                Harness.Close(form);
            }
        }
    }
}
