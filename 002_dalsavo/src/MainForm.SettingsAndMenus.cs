/*
 * Keeps the main window's settings and menus in step with the fields of MainForm, and sends
 * changes to the test engine through m_bms. When the form closes, every working field, table and
 * slave entry is copied into Properties.Settings and saved, which is the only save in this class.
 * The configuration dialog, the reset-to-defaults item and the port, signal and time-entry
 * handlers change the same fields in between, so whatever they leave is what the next launch sees.
 * Keystrokes reach TimeDisplayEditKeyboard only while m_TimeDisplayEdit is set, and that method
 * clears it once the seconds field is complete.
 */
using System;
using System.Collections.Specialized;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;
using System.Runtime.InteropServices;
using System.Threading;
using System.Drawing;

using System.Deployment.Application;
using System.Xml.Serialization;
using Steware.Wincontrol.Gauges;

using System.Windows.Forms.DataVisualization.Charting;


namespace dalsavo
{
    public partial class MainForm : System.Windows.Forms.Form
    {
        /// <summary>
        /// Copies all working state into the settings object and saves it once at the end; any
        /// exception before Save leaves the file as it was.
        /// </summary>
        private void MainForm_FormClosing(object sender, FormClosingEventArgs e)
        {
            m_bClosing = true;
            m_bms.Stop();

            {
                // When the window is maximized or minimized, Location and Size describe that
                // state, so RestoreBounds is stored instead to give the normal-state bounds for
                // the next launch.
                if (WindowState == FormWindowState.Normal)
                {
                    Properties.Settings.Default.MainFormLocation = this.Location;
                    Properties.Settings.Default.MainFormSize = this.Size;
                }
                else
                {
                    Properties.Settings.Default.MainFormLocation = RestoreBounds.Location;
                    Properties.Settings.Default.MainFormSize = RestoreBounds.Size;
                }
                // The state is stored on its own, so a maximized window can reopen maximized over
                // the saved normal bounds.
                Properties.Settings.Default.MainFormWindowState = WindowState;
                Properties.Settings.Default.DTRState = m_bDTR;
                Properties.Settings.Default.RTSState = m_bRTS;
                Properties.Settings.Default.TIVState = m_bTIV;
                Properties.Settings.Default.CardIdx = m_iCardIdx;

                Properties.Settings.Default.Async = m_bAsync;
                // Enums are stored as their int values, so reading them back by casting depends on
                // those values staying the same.
                Properties.Settings.Default.TestType = (int)m_TestType;
                Properties.Settings.Default.InterfaceType = (int)m_InterfaceType;
                Properties.Settings.Default.ClockingType = (int)m_ClockingType;
                Properties.Settings.Default.RateIdx = m_RateIdx;
                Properties.Settings.Default.PatternIdx = m_PatternIdx;
                Properties.Settings.Default.TestLengthIdx = m_TestLengthIdx;
                Properties.Settings.Default.Encoding = m_Encoding;
                Properties.Settings.Default.AdvancedClocking = m_bAdvancedClocking;
                Properties.Settings.Default.InvertRxClock = m_bInvertRxClock;
                Properties.Settings.Default.NRZIClocking = m_bEnableNRZIClocking;
                Properties.Settings.Default.Termination = m_bTermination;
                Properties.Settings.Default.AsyncDataBits = m_AsyncDataBits;
                Properties.Settings.Default.AsyncParity = m_AsyncParity;
                Properties.Settings.Default.AsyncStopBits = m_AsyncStopBits;
                Properties.Settings.Default.AsyncFlowControl = m_AsyncFlowControl;
                Properties.Settings.Default.BurstMode = m_bBurstMode;
                Properties.Settings.Default.AudibleAlerts = m_bAudibleAlerts;
                Properties.Settings.Default.AutoInvert = m_bAutoInvert;
                Properties.Settings.Default.EnableLogging = m_bEnableLogging;
                Properties.Settings.Default.RxOnlyMode = m_bRxOnlyMode;

                Properties.Settings.Default.ProportionalRateDisplayMode = (int)m_ProportionalRateDisplayMode;
                Properties.Settings.Default.MaxLogFileSize = m_MaxLogFileSize;
                Properties.Settings.Default.BERTEngineMode = (int)m_BERTEngineMode;
                // Slots 0 to 7 are written one by one, so the rate table needs at least eight
                // entries; a shorter table throws here and the save below is skipped.
                Properties.Settings.Default.SyncRate0 = m_RateTable[0].SyncValue;
                Properties.Settings.Default.AsyncRate0 = m_RateTable[0].AsyncValue;
                Properties.Settings.Default.SyncRate1 = m_RateTable[1].SyncValue;
                Properties.Settings.Default.AsyncRate1 = m_RateTable[1].AsyncValue;
                Properties.Settings.Default.SyncRate2 = m_RateTable[2].SyncValue;
                Properties.Settings.Default.AsyncRate2 = m_RateTable[2].AsyncValue;
                Properties.Settings.Default.SyncRate3 = m_RateTable[3].SyncValue;
                Properties.Settings.Default.AsyncRate3 = m_RateTable[3].AsyncValue;
                Properties.Settings.Default.SyncRate4 = m_RateTable[4].SyncValue;
                Properties.Settings.Default.AsyncRate4 = m_RateTable[4].AsyncValue;
                Properties.Settings.Default.SyncRate5 = m_RateTable[5].SyncValue;
                Properties.Settings.Default.AsyncRate5 = m_RateTable[5].AsyncValue;
                Properties.Settings.Default.SyncRate6 = m_RateTable[6].SyncValue;
                Properties.Settings.Default.AsyncRate6 = m_RateTable[6].AsyncValue;
                Properties.Settings.Default.SyncRate7 = m_RateTable[7].SyncValue;
                Properties.Settings.Default.AsyncRate7 = m_RateTable[7].AsyncValue;

                // Only the name of each pattern entry is kept, for slots 0 to 7.
                Properties.Settings.Default.Pattern0 = m_PatternTable[0].Name;
                Properties.Settings.Default.Pattern1 = m_PatternTable[1].Name;
                Properties.Settings.Default.Pattern2 = m_PatternTable[2].Name;
                Properties.Settings.Default.Pattern3 = m_PatternTable[3].Name;
                Properties.Settings.Default.Pattern4 = m_PatternTable[4].Name;
                Properties.Settings.Default.Pattern5 = m_PatternTable[5].Name;
                Properties.Settings.Default.Pattern6 = m_PatternTable[6].Name;
                Properties.Settings.Default.Pattern7 = m_PatternTable[7].Name;

                // Each user pattern slot keeps three values (user name, file name, type) under
                // parallel keys, eight slots in all.
                Properties.Settings.Default.UserPatternName0 = m_UserPatternTable[0].UserName;
                Properties.Settings.Default.UserPatternName1 = m_UserPatternTable[1].UserName;
                Properties.Settings.Default.UserPatternName2 = m_UserPatternTable[2].UserName;
                Properties.Settings.Default.UserPatternName3 = m_UserPatternTable[3].UserName;
                Properties.Settings.Default.UserPatternName4 = m_UserPatternTable[4].UserName;
                Properties.Settings.Default.UserPatternName5 = m_UserPatternTable[5].UserName;
                Properties.Settings.Default.UserPatternName6 = m_UserPatternTable[6].UserName;
                Properties.Settings.Default.UserPatternName7 = m_UserPatternTable[7].UserName;
                Properties.Settings.Default.UserPatternFile0 = m_UserPatternTable[0].FileName;
                Properties.Settings.Default.UserPatternFile1 = m_UserPatternTable[1].FileName;
                Properties.Settings.Default.UserPatternFile2 = m_UserPatternTable[2].FileName;
                Properties.Settings.Default.UserPatternFile3 = m_UserPatternTable[3].FileName;
                Properties.Settings.Default.UserPatternFile4 = m_UserPatternTable[4].FileName;
                Properties.Settings.Default.UserPatternFile5 = m_UserPatternTable[5].FileName;
                Properties.Settings.Default.UserPatternFile6 = m_UserPatternTable[6].FileName;
                Properties.Settings.Default.UserPatternFile7 = m_UserPatternTable[7].FileName;
                Properties.Settings.Default.UserPatternType0 = m_UserPatternTable[0].Type;
                Properties.Settings.Default.UserPatternType1 = m_UserPatternTable[1].Type;
                Properties.Settings.Default.UserPatternType2 = m_UserPatternTable[2].Type;
                Properties.Settings.Default.UserPatternType3 = m_UserPatternTable[3].Type;
                Properties.Settings.Default.UserPatternType4 = m_UserPatternTable[4].Type;
                Properties.Settings.Default.UserPatternType5 = m_UserPatternTable[5].Type;
                Properties.Settings.Default.UserPatternType6 = m_UserPatternTable[6].Type;
                Properties.Settings.Default.UserPatternType7 = m_UserPatternTable[7].Type;

                // Test length entries keep only their names.
                Properties.Settings.Default.TestLength0 = m_TestLengthTable[0].Name;
                Properties.Settings.Default.TestLength1 = m_TestLengthTable[1].Name;
                Properties.Settings.Default.TestLength2 = m_TestLengthTable[2].Name;
                Properties.Settings.Default.TestLength3 = m_TestLengthTable[3].Name;
                Properties.Settings.Default.TestLength4 = m_TestLengthTable[4].Name;
                Properties.Settings.Default.TestLength5 = m_TestLengthTable[5].Name;
                Properties.Settings.Default.TestLength6 = m_TestLengthTable[6].Name;
                Properties.Settings.Default.TestLength7 = m_TestLengthTable[7].Name;
                // Both times are whole seconds, the same unit TimeDisplayEditKeyboard splits into
                // hours, minutes and seconds.
                Properties.Settings.Default.TestTime = m_TestTime;
                Properties.Settings.Default.SyncTime = m_SyncTime;
                Properties.Settings.Default.TestLengthType = (int)m_LengthType;

                // Multi-drop enums are stored as ints like those above; the slave list follows as
                // a flat string collection.
                Properties.Settings.Default.MultiDropMode = m_MultiDropMode;
                Properties.Settings.Default.MultiDropDesignation = (int)m_MultiDropDesignation;
                Properties.Settings.Default.MultiDropType = (int)m_MultiDropMessageType;
                Properties.Settings.Default.MultiDropSize = m_MultiDropMessageSize;
                Properties.Settings.Default.MultiDropPollQuietSlaves = m_PollQuietSlaves;
                Properties.Settings.Default.MultiDropSlaveId = m_MultiDropSlaveId;
                Properties.Settings.Default.MultiDropDisplayMode = (int)m_MultiDropDisplayMode;

                // save the slave list
                if (m_MultiDropSC != null)
                {
                    // The collection is reused if it exists; clearing it first means it holds only
                    // the current slaves and not entries it had before.
                    m_MultiDropSC.Clear();
                }
                else
                {
                    // With no collection yet a new one is made, so the setting is written as an
                    // empty list rather than null when there are no slaves.
                    m_MultiDropSC = new StringCollection();
                }

                // With no slaves nothing is added and an empty collection is stored.
                if (m_SlaveList.Count != 0)
                {
                    foreach (Modbus slave in m_SlaveList)
                    {
                        // Each slave adds three strings in a fixed order: id, poll flag, display
                        // flag. A slave with id 3 that polls and shows stats adds "3", "True",
                        // "True", so whatever reads the list must take entries three at a time in
                        // that order.
                        m_MultiDropSC.Add(slave.SlaveId.ToString());
                        m_MultiDropSC.Add(slave.Poll.ToString());
                        m_MultiDropSC.Add(slave.DisplayStats.ToString());
                    }
                }
                Properties.Settings.Default.MultiDropSlaveList = m_MultiDropSC;

                Properties.Settings.Default.RoundTripDelayPayloadLength = m_RoundTripDelayPayloadLength;
                Properties.Settings.Default.RoundTripDelayTransmitDelay = m_RoundTripDelayTransmitDelay;
                Properties.Settings.Default.RoundTripDelayReceiveTimeout = m_RoundTripDelayReceiveTimeout;
                // The mode is stored as a uint, unlike the other enums, which are stored as int.
                Properties.Settings.Default.GlobalMode = (uint)m_GlobalMode;
                Properties.Settings.Default.RoundTripDelayChartType = m_RoundTripDelayChartType;

                // This is the only place in this file where settings are persisted.
                Properties.Settings.Default.Save();

            }
       }

        /// <summary>
        /// Clears the counters both on screen and in the engine.
        /// </summary>
        private void ResetBtn_ClickButtonArea(object Sender, EventArgs e)
       {
            // An unfinished time entry is closed before the counters are cleared.
            if(m_TimeEditMode != TimeEditMode.Cont)
            {
                TimeDisplayEditEnd();
            }
            ResetCounters();
            // Counters are cleared locally before RESET_COUNTERS is sent through m_bms.
            m_bms.SendMessage((UInt32)BertMessageServer.MESSAGES.RESET_COUNTERS, (byte)1);
        }

        /// <summary>
        /// On every repaint the stats form is pulled back under the main window and given focus.
        /// </summary>
        private void MainForm_Paint(object sender, PaintEventArgs e)
        {
            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "MainForm Paint");

            if (m_StatsForm != null)
            {
                FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "Reshow StatsForm");
                m_StatsForm.SuspendLayout();
                // The stats form keeps the main window's X and starts at its bottom edge; a main
                // window at Y 100 that is 200 high puts it at Y 300.
                Point dialogLocation = this.Location;
                dialogLocation.Y += this.Size.Height;
                m_StatsForm.Location = dialogLocation;
                m_StatsForm.Focus();
                m_StatsForm.Invalidate(true);
                m_StatsForm.ResumeLayout();
            }
        }

        private void MainForm_GotFocus(object sender, EventArgs e)
        {
            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "MainForm_GotFocus");
        }

        private void ErrBtn_MouseClick(object sender, MouseEventArgs e)
        {
        }

        /// <summary>
        /// Sets the function check marks and fills the Port submenu before the context menu shows.
        /// </summary>
        private void contextMenuStrip1_Opening(object sender, CancelEventArgs e)
        {
            // Any mode other than BER is shown as RTD checked.
            if (m_GlobalMode == GlobalMode.BER)
            {
                FunctionBERTMenuItem.Checked = true;
                FunctionRTDMenuItem.Checked = false;
            }
            else
            {
                FunctionRTDMenuItem.Checked = true;
                FunctionBERTMenuItem.Checked = false;
            }

            // The Port submenu gets one item per device entry, its text the entry number.
            if (portToolStripMenuItem.DropDownItems.Count == 0)
            {
                // The submenu is filled only while it is empty, so it lists the devices found at
                // its first opening.
                DevInfo devs = new DevInfo();
                for (int i = 0; i < devs.Count; i++)
                {
                    // Every entry calls portToolStripMenuItem_Click, which parses this text back
                    // into m_iCardIdx.
                    portToolStripMenuItem.DropDownItems.Add(devs[i].ToString(), null, portToolStripMenuItem_Click);
                }
            }
        }

        /// <summary>
        /// Opens the about box as a modal dialog placed next to the main window.
        /// </summary>
        private void aboutToolStripMenuItem_Click(object sender, EventArgs e)
        {
            AboutBox dlg = new AboutBox();
            Point dialogLocation = Location;
            // The box sits just above the main window; if that would go past the top of the screen
            // it goes below instead. A window at Y 50 with a 300-high box gives -250, so the box
            // moves to Y 50 plus the window's height.
            dialogLocation.Y = Location.Y - dlg.Height;
            if (dialogLocation.Y < 0)
            {
                dialogLocation.Y = Location.Y + this.Height;
            }
            dlg.DesktopLocation = dialogLocation;

            dlg.ShowDialog();
        }

        /// <summary>
        /// Makes the clicked Port entry the current card and moves the check mark to it.
        /// </summary>
        private void portToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ToolStripMenuItem menuItem = (ToolStripMenuItem)sender;
            // The old check mark is removed first, before the text test below.
            if (m_CurrentPortMenuItem != null)
            {
                m_CurrentPortMenuItem.Checked = false;
            }

            // A click carrying the text Port changes nothing beyond removing the check above.
            if (menuItem.Text != "Port")
            {
                // As PortBtn does: the running test stops and the port display shows the choice.
                StopTest(true);
                // Int32.Parse throws on text that is not an integer, so only the numeric entries
                // built when the menu opens can get here.
                m_iCardIdx = Int32.Parse(menuItem.Text);
                UpdatePortDisplay();
                menuItem.Checked = true;
                m_CurrentPortMenuItem = menuItem;
            }
        }

        /// <summary>
        /// Shows the help file's table of contents with a new, never-shown form as its parent.
        /// </summary>
        private void helpToolStripMenuItem_Click(object sender, EventArgs e)
        {
            Form f = new Form();
            // CreateControl creates the handle without showing the form.
            f.CreateControl();
            Help.ShowHelp(f, "dalsavo.chm", HelpNavigator.TableOfContents);
        }

        /// <summary>
        /// Only writes entry and exit trace lines.
        /// </summary>
        private void MainForm_Activated(object sender, EventArgs e)
        {
            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "==>MainForm_Activated");
            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "<==MainForm_Activated");
        }

        /// <summary>
        /// Only writes a trace line.
        /// </summary>
        private void MainForm_Shown(object sender, EventArgs e)
        {
            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "MainForm_Shown");
        }

        /// <summary>
        /// Takes one digit key into the time being edited, two digits per field, in the order
        /// hours, minutes, seconds, then ends the edit.
        /// </summary>
        private void TimeDisplayEditKeyboard(KeyEventArgs e)
        {
            MainForm.LengthType type;
            Int32 time, hrs, mins, secs;
            int val = 0;
            int newTime = 0;
            Boolean keyConsumed = false;

            // The round trip delay mode always edits the test time; BER edits whichever time the
            // current length type selects.
            if (m_GlobalMode == GlobalMode.RTD)
            {
                type = MainForm.LengthType.Time;
            }
            else
            {
                type = m_LengthType;
            }

            // Every length type other than Time edits the sync time.
            if (type == MainForm.LengthType.Time)
            {
                time = m_TestTime;
            }
            else
            {
                time = m_SyncTime;
            }

            // Splits a time in seconds into fields; 3725 gives 1 hour, 2 minutes and 5 seconds.
            hrs = time / 3600;
            time %= 3600;
            mins = time / 60;
            time %= 60;
            secs = time;

            // Logs the raw key code as a character, which may not match the key's printed symbol.
            Console.WriteLine("keycode was " + ((char)e.KeyCode).ToString());

            /* Here we only care about numeric keyboard keypresses */
            if (e.KeyCode >= Keys.D0 && e.KeyCode <= Keys.D9)
            {
                // Top-row and number-pad digits are both taken; the digit value is the key's
                // offset from its 0 key, so D7 gives 7.
                keyConsumed = true;
                val = e.KeyCode - Keys.D0;
            }
            else if (e.KeyCode >= Keys.NumPad0 && e.KeyCode <= Keys.NumPad9)
            {
                keyConsumed = true;
                val = e.KeyCode - Keys.NumPad0;
            }

            // if we entered a number key, update the next editable item
            if (keyConsumed)
            {
                Console.WriteLine("val is " + val.ToString());

                // The digit count is folded to 0 or 1. A 0 means the first digit of a field, which
                // replaces the whole field; a 1 means the second digit, which is appended and
                // moves on to the next field.
                m_TimeEditDigit %= 2;

                switch (m_TimeEditMode)
                {
                    // In any mode not listed here, including Cont, no field changes, but the count
                    // still rises and the time is written back unchanged.
                    case TimeEditMode.Hrs:
                        if (m_TimeEditDigit == 0)
                        {
                            hrs = val;
                        }
                        else
                        {
                            // Hours are not clamped, so two digits allow up to 99.
                            hrs = hrs * 10 + val;
                            m_TimeEditMode = TimeEditMode.Mins;
                        }
                        break;
                    case TimeEditMode.Mins:
                        if (m_TimeEditDigit == 0)
                        {
                            mins = val;
                        }
                        else
                        {
                            mins = mins * 10 + val;
                            // Minutes above 59 are set to 59; typing 8 then 9 gives 89, stored as
                            // 59.
                            if (mins >= 60) mins = 59;
                            m_TimeEditMode = TimeEditMode.Secs;
                        }
                        break;
                    case TimeEditMode.Secs:
                        if (m_TimeEditDigit == 0)
                        {
                            secs = val;
                        }
                        else
                        {
                            secs = secs * 10 + val;
                            if (secs >= 60) secs = 59;
                            // After the second seconds digit the edit is over: MainForm_KeyDown
                            // stops passing keys here.
                            m_TimeEditMode = TimeEditMode.Cont;
                            m_TimeDisplayEdit = false;
                        }
                        break;
                }
                // The count rises after every digit, so the next key lands on the other half of
                // the field.
                m_TimeEditDigit++;
                // Fields are joined back into seconds; 1 h 47 min 5 s gives 3600 + 2820 + 5 =
                // 6425.
                newTime = hrs * 3600 + mins * 60 + secs;
                if (type == MainForm.LengthType.Time)
                {
                    m_TestTime = newTime;
                }
                else
                {
                    m_SyncTime = newTime;
                }
                // Colour, text, dial value and dial labels are all refreshed from the new time.
                SetTimeDisplayColor();
                SetTimeDisplayValue();
                SetTimeDialValue();
                SetTimeDialLabels();
            }

        }


        /// <summary>
        /// F1 opens help; all other keys, F1 included, go to the time entry while it is active,
        /// where anything but a digit is ignored.
        /// </summary>
        private void MainForm_KeyDown(object sender, KeyEventArgs e)
        {
            // IsKeyPressed is used here, not the event's own key code.
            if (IsKeyPressed(Keys.F1))
            {
                Form f = new Form();
                f.CreateControl();
                Help.ShowHelp(f, "dalsavo.chm", HelpNavigator.TableOfContents);
            }

            if (m_TimeDisplayEdit)
            {
                TimeDisplayEditKeyboard(e);
            }
        }

        /// <summary>
        /// On a left press, moves the borderless window with the mouse until the button is
        /// released.
        /// </summary>
        private void MouseDownSoCheckForMove(object sender, MouseEventArgs e)
        {
            if (label_Logo.ClientRectangle.Contains(e.Location))
            {
                label_Logo_Click(sender, e);
            }

            //enable borderless dragging
            if (e.Button == MouseButtons.Left)
            {
                // The existing note below covers the reason for this approach.
                FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_VERBOSE, "MouseDownSoCheckForMove");
                // ReleaseCapture/SendMessage(WM_NCLBUTTONDOWN, HTCAPTION) throw under Mono: the form
                // follows the mouse's travel over the pressed control until the button goes up.
                Control c = (Control)sender;
                // Both handlers are declared null first so that the up handler can unsubscribe
                // itself and the move handler.
                MouseEventHandler move = null, up = null;
                // The offset is taken from the press point inside the control. The control moves
                // with the form, so the pointer stays near that point and each event adds only the
                // new travel: pressed at (10,10) and moved to (15,12), the form shifts by (5,2).
                move = (s, m) => Location += new Size(m.X - e.X, m.Y - e.Y);
                // Removing both handlers on release keeps handlers from stacking up over later
                // presses.
                up = (s, m) => { c.MouseMove -= move; c.MouseUp -= up; };
                c.MouseMove += move; c.MouseUp += up;
            }
        }

        /// <summary>
        /// Works out which signal label was clicked, in the order DTR, RTS, TIV, and toggles only
        /// the first match.
        /// </summary>
        private void gauge_Indicators_MouseClick(object sender, MouseEventArgs e)
        {
            // DTR
            if (gauge_Indicators.Labels[DTR_LABEL_IDX].ClientRectangle.Contains(e.Location))
            {
                FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "DTR");
                // The flag flips first, and the display and the message both use the new value.
                m_bDTR = !m_bDTR;
                UpdateSignalDisplays(m_bDTR, null, gauge_Indicators.Labels[DTR_LABEL_IDX]);
                // SIGNAL_SET takes the signal number (1 DTR, 2 RTS, 5 TIV) and SIGNAL_ON or
                // SIGNAL_OFF. The local flag and display change before the message is sent.
                m_bms.SendMessage((UInt32)BertMessageServer.MESSAGES.SIGNAL_SET, 1, (Byte)(m_bDTR ? BertMessageServer.SIGNAL_TYPES.SIGNAL_ON : BertMessageServer.SIGNAL_TYPES.SIGNAL_OFF));
            }
            // RTS
            else if (gauge_Indicators.Labels[RTS_LABEL_IDX].ClientRectangle.Contains(e.Location))
            {
                FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "RTS");
                m_bRTS = !m_bRTS;
                UpdateSignalDisplays(m_bRTS, null, gauge_Indicators.Labels[RTS_LABEL_IDX]);
                // RTS is signal 2.
                m_bms.SendMessage((UInt32)BertMessageServer.MESSAGES.SIGNAL_SET, 2, (Byte)(m_bRTS ? BertMessageServer.SIGNAL_TYPES.SIGNAL_ON : BertMessageServer.SIGNAL_TYPES.SIGNAL_OFF));
            }
            // TIV
            else if (gauge_Indicators.Labels[TIV_LABEL_IDX].ClientRectangle.Contains(e.Location))
            {
                // TIV changes only in BER mode with multi-drop off; otherwise the click does
                // nothing, not even a trace.
                if ((m_GlobalMode == GlobalMode.BER) && !m_MultiDropMode)
                {
                    FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "TIV");
                    m_bTIV = !m_bTIV;
                    UpdateSignalDisplays(m_bTIV, null, gauge_Indicators.Labels[TIV_LABEL_IDX]);
                    m_bms.SendMessage((UInt32)BertMessageServer.MESSAGES.SIGNAL_SET, 5, (Byte)(m_bTIV ? BertMessageServer.SIGNAL_TYPES.SIGNAL_ON : BertMessageServer.SIGNAL_TYPES.SIGNAL_OFF));
                }
            }
            else
            {
                FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "None");
            }
        }

        /// <summary>
        /// Stops any test and opens the configuration dialog loaded with the current values; on OK
        /// the values are copied back and the displays rebuilt.
        /// </summary>
        private void MoreBtn_ClickButtonArea(object Sender, EventArgs e)
        {
            //cancel the test if it's running
            StopTest(true);
            //Open the configuration dialog
            MoreCfgDlg dlg = new MoreCfgDlg(m_GlobalMode);
            // Every value is loaded before the dialog is shown, so it opens with the current
            // state.
            dlg.CardIdx = m_iCardIdx;
            dlg.Encoding = m_Encoding;
            dlg.AdvancedClocking = m_bAdvancedClocking;
            dlg.InvertRxClock = m_bInvertRxClock;
            dlg.EnableNRZIClocking = m_bEnableNRZIClocking;
            dlg.Termination = m_bTermination;
            dlg.AsyncEnabled = m_bAsync;
            dlg.AsyncDataBits = m_AsyncDataBits;
            dlg.AsyncParity = m_AsyncParity;
            dlg.AsyncStopBits = m_AsyncStopBits;
            dlg.AsyncFlowControl = m_AsyncFlowControl;
            dlg.BurstMode = m_bBurstMode;
            dlg.AudibleAlerts = m_bAudibleAlerts;
            dlg.AutoInvert = m_bAutoInvert;
            dlg.EnableLogging = m_bEnableLogging;
            dlg.RxOnlyMode = m_bRxOnlyMode;
            dlg.PRDisplayMode = (int)m_ProportionalRateDisplayMode;
            dlg.MaxLogFileSize = m_MaxLogFileSize;
            dlg.BERTEngineMode = (int)m_BERTEngineMode;
            // Tables and the slave list are given to the dialog as the objects the form holds.
            dlg.UserPatternTable = m_UserPatternTable;
            dlg.DefaultUserPatternTable = m_DefaultUserPatternTable;
            dlg.DefaultPatternTable = m_DefaultPatternTable;
            dlg.PatternTable = m_PatternTable;

            // modbus stuff
            dlg.SlaveList = m_SlaveList;
            dlg.MultiDropMode = m_MultiDropMode;
            dlg.MultiDropNodeType = (int)m_MultiDropDesignation;
            dlg.MultiDropType = (int)m_MultiDropMessageType;
            dlg.MultiDropSize = m_MultiDropMessageSize;
            dlg.MultiDropPollQuietSlaves = m_PollQuietSlaves;
            dlg.MultiDropSlaveId = m_MultiDropSlaveId;

            // roundtrip delay stuff
            dlg.RoundTripDelayPayloadLength = m_RoundTripDelayPayloadLength;
            dlg.RoundTripDelayTransmitDelay = m_RoundTripDelayTransmitDelay;
            dlg.RoundTripDelayReceiveTimeout = m_RoundTripDelayReceiveTimeout;

            // X follows the cursor. Y puts the dialog above the main window, or below it if that
            // goes past the top, held up from the primary screen's bottom edge.
            Point dialogLocation = System.Windows.Forms.Cursor.Position;
            // With the window at Y 100 and a dialog 400 high, Y is -300, so the dialog drops to
            // below the window.
            dialogLocation.Y = Location.Y - dlg.Height;
            if (dialogLocation.Y < 0)
            {
                dialogLocation.Y = Location.Y + this.Height;
                if ((dialogLocation.Y + dlg.Height) > Screen.PrimaryScreen.Bounds.Bottom)
                {
                    dialogLocation.Y = Screen.PrimaryScreen.Bounds.Bottom - dlg.Height;
                }
            }

            // make sure the right edge does not go off screen
            if ((dialogLocation.X + dlg.Width) > Screen.PrimaryScreen.Bounds.Right)
            {
                // The right edge is kept on the primary screen by moving the dialog left.
                dialogLocation.X = Screen.PrimaryScreen.Bounds.Right - dlg.Width;
            }

            dlg.DesktopLocation = dialogLocation;
            // The dialog is modal, so nothing below runs until it closes.
            DialogResult result = dlg.ShowDialog();
            // Any other result leaves every field as it was, but the test has already been stopped
            // above.
            if (result == DialogResult.OK)
            {
                m_iCardIdx = dlg.CardIdx;
                m_Encoding = dlg.Encoding;
                m_bAdvancedClocking = dlg.AdvancedClocking;
                m_bInvertRxClock = dlg.InvertRxClock;
                m_bEnableNRZIClocking = dlg.EnableNRZIClocking;
                m_bTermination = dlg.Termination;
                m_AsyncDataBits = dlg.AsyncDataBits;
                m_AsyncParity = dlg.AsyncParity;
                m_AsyncStopBits = dlg.AsyncStopBits;
                m_AsyncFlowControl = dlg.AsyncFlowControl;
                m_bBurstMode = dlg.BurstMode;
                m_bAudibleAlerts = dlg.AudibleAlerts;
                m_bAutoInvert = dlg.AutoInvert;
                m_bEnableLogging = dlg.EnableLogging;
                m_bRxOnlyMode = dlg.RxOnlyMode;
                m_ProportionalRateDisplayMode = (ProportionalRateDisplayMode)dlg.PRDisplayMode;
                m_MaxLogFileSize = dlg.MaxLogFileSize;
                m_BERTEngineMode = (BERTEngineMode)dlg.BERTEngineMode;
                // The tables and slave list are taken back from the dialog's properties as whole
                // objects.
                m_UserPatternTable = dlg.UserPatternTable;
                m_PatternTable = dlg.PatternTable;

                // modbus stuff
                m_SlaveList = dlg.SlaveList;
                m_MultiDropMode = dlg.MultiDropMode;
                m_MultiDropDesignation = (MultiDropDesignation)dlg.MultiDropNodeType;
                m_MultiDropMessageType = (MultiDropMessageType)dlg.MultiDropType;
                m_MultiDropMessageSize = dlg.MultiDropSize;
                m_PollQuietSlaves = dlg.MultiDropPollQuietSlaves;
                m_MultiDropSlaveId = dlg.MultiDropSlaveId;

                // deal with tiv
                UpdateSignalDisplays(!m_MultiDropMode && m_bTIV, null, gauge_Indicators.Labels[TIV_LABEL_IDX]);

                // round trip delay stuff
                m_RoundTripDelayPayloadLength = dlg.RoundTripDelayPayloadLength;
                m_RoundTripDelayTransmitDelay = dlg.RoundTripDelayTransmitDelay;
                m_RoundTripDelayReceiveTimeout = dlg.RoundTripDelayReceiveTimeout;

                // Results windows are reopened only if one was open, so they are rebuilt with the
                // new settings: RTD opens the round trip delay window, BER with multi-drop the
                // stats dialog, and plain BER the stats form.
                if (m_StatsDlg != null || m_StatsForm != null || m_RoundTripDelayDlg != null)
                {
                    CloseResultsDialogs();
                    if (m_GlobalMode == GlobalMode.RTD)
                    {
                        OpenRoundTripDelayDlg();
                    }
                    else
                    {
                        if (m_MultiDropMode)
                        {
                            OpenStatsDlg();
                        }
                        else
                        {
                            OpenStatsForm();
                        }
                    }
                }
                // Pattern labels are updated after the table may have been replaced.
                UpdatePatternLabels();
                // The stats form may have just been reopened, so the display mode is pushed to
                // whichever instance exists now.
                if (m_StatsForm != null)
                {
                    m_StatsForm.PRDisplayMode = m_ProportionalRateDisplayMode;
                }
                // Refreshes the main window's displays from the new field values.
                UpdateDisplay();
            }
        }

        /// <summary>
        /// A click on the modes gauge opens the same configuration dialog as the More button.
        /// </summary>
        private void gauge_Modes_MouseClick(object sender, MouseEventArgs e)
        {
            MoreBtn_ClickButtonArea(sender, e);
        }

        /// <summary>
        /// Stops any test and moves m_iCardIdx to the next device, where -1 means no port. Empty
        /// goes to the first device, the last device goes to -1, and a card no longer present goes
        /// to the first device.
        /// </summary>
        private void PortBtn_ClickButtonArea(object Sender, EventArgs e)
        {
            // The test stops even when the index ends up unchanged.
            StopTest(true);
            int iTemp = 0;
            DevInfo devs = new DevInfo();
            // With no devices the index stays at -1.
            if (m_iCardIdx == -1)
            {
                if(devs.Count > 0)
                {
                    m_iCardIdx = devs[0];
                }
            }
            else
            {
                // The loop finds the position after the current card. With devices [0, 2, 5], card
                // 2 gives position 2, so the card becomes 5; card 5 gives position 3.
                for (int i = 0; i < devs.Count; i++)
                {
                    if (m_iCardIdx == devs[i])
                    {
                        iTemp = i + 1;
                        break;
                    }
                }
                // Position 3 with three devices is past the end, so the card becomes -1. When
                // there are no devices, position 0 also counts as past the end.
                if (iTemp >= devs.Count)
                {
                    m_iCardIdx = -1;
                }
                else
                {
                    m_iCardIdx = devs[iTemp];
                }
            }
            // The display shows the new index, including -1.
            UpdatePortDisplay();
        }

        /// <summary>
        /// Plays any pending alert sounds while a test runs, then switches itself off once no alert
        /// was pending.
        /// </summary>
        private void timer_ErrorCount_Tick(object sender, EventArgs e)
        {
            // While no test runs the tick does nothing and the timer stays enabled.
            if (m_bStarted)
            {
                var shouldContinue = false;
                // Each flag is cleared as its sound plays, so one alert gives one sound per tick.
                if (m_bErrorAlertOutstanding)
                {
                    m_bErrorAlertOutstanding = false;
                    System.Media.SystemSounds.Beep.Play();
                    shouldContinue = true;
                }
                if (m_bLOSAlertOutstanding)
                {
                    m_bLOSAlertOutstanding = false;
                    System.Media.SystemSounds.Exclamation.Play();
                    shouldContinue = true;
                }
                // The timer stays on only if a sound played on this tick; a tick with both flags
                // clear turns it off.
                timer_ErrorCount.Enabled = shouldContinue;
            }
        }

        /// <summary>
        /// Puts the working state back to defaults, from Properties.AppSettings and fixed values
        /// here; nothing is saved until the form closes.
        /// </summary>
        private void resetToDefaultsToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // A pending field edit is closed before the time and length are reset.
            if (m_TimeEditMode != TimeEditMode.Cont)
            {
                TimeDisplayEditEnd();
            }
            {
                // These values come from AppSettings, a separate settings class from the one saved
                // on close.
                m_bDTR = Properties.AppSettings.Default.DTRState;
                m_bRTS = Properties.AppSettings.Default.RTSState;
                m_bTIV = Properties.AppSettings.Default.TIVState;
                m_bAsync = Properties.AppSettings.Default.Async;
                m_iCardIdx = Properties.AppSettings.Default.CardIdx;
                m_TestType = (TestType)Properties.AppSettings.Default.TestType;
                m_InterfaceType = (InterfaceType)Properties.AppSettings.Default.InterfaceType;
                m_ClockingType = (ClockingType)Properties.AppSettings.Default.ClockingType;
                m_RateIdx = Properties.AppSettings.Default.RateIdx;
                m_PatternIdx = Properties.AppSettings.Default.PatternIdx;
                m_TestLengthIdx = Properties.AppSettings.Default.TestLengthIdx;
                m_Encoding = Properties.AppSettings.Default.Encoding;
                m_bAdvancedClocking = Properties.AppSettings.Default.AdvancedClocking;
                m_bInvertRxClock = Properties.AppSettings.Default.InvertRxClock;
                m_bEnableNRZIClocking = Properties.AppSettings.Default.NRZIClocking;
                m_bTermination = Properties.AppSettings.Default.Termination;
                m_AsyncDataBits = Properties.AppSettings.Default.AsyncDataBits;
                m_AsyncParity = Properties.AppSettings.Default.AsyncParity;
                m_AsyncStopBits = Properties.AppSettings.Default.AsyncStopBits;
                m_AsyncFlowControl = Properties.AppSettings.Default.AsyncFlowControl;
                m_bBurstMode = Properties.AppSettings.Default.BurstMode;
                m_bAudibleAlerts = Properties.AppSettings.Default.AudibleAlerts;
                m_bAutoInvert = Properties.AppSettings.Default.AutoInvert;
                m_bEnableLogging = Properties.AppSettings.Default.EnableLogging;
                m_bRxOnlyMode = Properties.AppSettings.Default.RxOnlyMode;
                m_ProportionalRateDisplayMode = (ProportionalRateDisplayMode)Properties.AppSettings.Default.ProportionalRateDisplayMode;
                m_MaxLogFileSize = Properties.AppSettings.Default.MaxLogFileSize;
                m_BERTEngineMode = (BERTEngineMode)Properties.AppSettings.Default.BERTEngineMode;

                // The default tables' values are copied index by index, so that the working
                // tables never share entries with the defaults. The working tables must be at
                // least as long as their default tables.
                for (int i = 0; i < m_DefaultRateTable.Count; i++)
                {
                    // Copying index by index runs to the length of the defaults table, so a longer
                    // working table keeps its extra entries.
                    m_RateTable[i].SyncValue = m_DefaultRateTable[i].SyncValue;
                    m_RateTable[i].AsyncValue = m_DefaultRateTable[i].AsyncValue;
                }
                for (int i = 0; i < m_DefaultPatternTable.Count; i++)
                {
                    m_PatternTable[i].Name = m_DefaultPatternTable[i].Name;
                }
                for (int i = 0; i < m_DefaultTestLengthTable.Count; i++)
                {
                    m_TestLengthTable[i].Name = m_DefaultTestLengthTable[i].Name;
                }

                // The mode goes back to BER whatever it was before.
                m_GlobalMode = GlobalMode.BER;

                // This loop runs to the working table's count, so the default user table must be
                // at least that long.
                for (int i = 0; i < m_UserPatternTable.Count; i++)
                {
                    m_UserPatternTable[i].UserName = m_DefaultUserPatternTable[i].UserName;
                    m_UserPatternTable[i].FileName = m_DefaultUserPatternTable[i].FileName;
                    m_UserPatternTable[i].Type = m_DefaultUserPatternTable[i].Type;
                }

                m_MultiDropMode = false;
                m_MultiDropDesignation = MultiDropDesignation.Slave;
                m_MultiDropMessageType = MultiDropMessageType.Echo;
                // Multi-drop returns to slave, echo messages of the largest size and slave id 1;
                // m_SlaveList is not changed.
                m_MultiDropMessageSize = MULTIDROP_MAX_MSG_SIZE;
                m_PollQuietSlaves = false;
                m_MultiDropSlaveId = 1;

                // Round trip delay goes back to a payload of 1, no transmit delay, a receive
                // timeout of 1000 and a column chart.
                m_RoundTripDelayPayloadLength = 1;
                m_RoundTripDelayTransmitDelay = 0;
                m_RoundTripDelayReceiveTimeout = 1000;
                m_RoundTripDelayChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column;

                // The test runs by length again, with the times back to 300 s and 60 s.
                m_LengthType = LengthType.Length;
                m_TestTime = 300;
                m_SyncTime = 60;
                // The dial is set before the full refresh so that UpdateDisplay shows the reset
                // length.
                SetTestLengthDial();

                UpdateDisplay();

            }
        }

        /// <summary>
        /// Called as the stats dialog closes; it keeps the dialog's position and drops the
        /// reference, so m_StatsDlg must still be set when this runs.
        /// </summary>
        public void NotifyStatsDlgClosing()
        {
            //only save the location if the window is not minimized
            if(m_StatsDlg.WindowState == FormWindowState.Normal)
            {
                // A minimized window's Location is not where it would reappear, so the position is
                // kept only in the normal state.
                m_StatsDlgLocation = m_StatsDlg.Location;
                m_StatsDlgLocationSet = true;
            }
            // Clearing the reference tells the rest of the form the dialog is closed, including
            // the check in MoreBtn_ClickButtonArea.
            m_StatsDlg = null;
        }

        /// <summary>
        /// Keeps the configuration dialog's position whatever its window state; the reference to it
        /// is kept.
        /// </summary>
        public void NotifyStatsCfgDlgClosing()
        {
            m_StatsCfgDlgLocation = m_StatsCfgDlg.Location;
            m_StatsCfgDlgLocationSet = true;
        }

        /// <summary>
        /// Called as the round trip delay window closes; it keeps its position and chart type, then
        /// drops the reference.
        /// </summary>
        public void NotifyRoundTripDelayDlgClosing()
        {
            //only save the location if the window is not minimized
            if (m_RoundTripDelayDlg.WindowState == FormWindowState.Normal)
            {
                m_RoundTripDelayDlgLocation = m_RoundTripDelayDlg.Location;
                m_RoundTripDelayDlgLocationSet = true;
            }
            // The chart type is written to disk when the main form closes.
            m_RoundTripDelayChartType = m_RoundTripDelayDlg.ChartType;
            // This updates only the settings object in memory.
            Properties.Settings.Default.RoundTripDelayChartType = m_RoundTripDelayChartType;
            // Cleared after the chart type is read, since the read goes through this reference.
            m_RoundTripDelayDlg = null;
        }

        /// <summary>
        /// Tells the engine which slaves have polling turned off.
        /// </summary>
        private void UpdateSlavePollStatus()
        {
            //set the poll status for stopped slaves
            foreach (Modbus slave in m_SlaveList)
            {
                // Only slaves with polling off are sent SET_SLAVE_POLL. The slave id is cast to a
                // byte, so ids above 255 wrap.
                if (slave.Poll == false)
                {
                    // Traced at error level, so it shows even at low trace settings.
                    FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_ERROR, "UpdateSlavePollStatus " + slave.SlaveId.ToString() + ", Poll?" + slave.Poll.ToString());
                    // Since only slaves with polling off get here, Convert.ToByte gives 0 for the
                    // flag every time.
                    m_bms.SendMessage((UInt32)BertMessageServer.MESSAGES.SET_SLAVE_POLL, (byte)slave.SlaveId, Convert.ToByte(slave.Poll));
                }
            }
        }
    }
}
