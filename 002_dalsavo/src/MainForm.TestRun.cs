/*
 * Drives a test run from the main form. StartTest checks the encoding, auto-invert and
 * user-pattern settings and clears the counters through ResetCounters. SetupCmdLine then turns the
 * form's fields into the argument string on m_bms, and StartTest calls m_bms.Start with a pipe
 * name built from the same card and port. RSTBtn_ClickButtonArea switches between StartTest and
 * StopTest, using the shared flags m_bStarting, m_bAbortStart and m_bRSTBtnEnabled. The expand
 * button opens or closes one results window, chosen by global mode and multi-drop mode. The dial
 * helpers rewrite gauge labels from the rate, pattern and test-length tables, and both counters
 * wrap at 9999 and light an overflow frame.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.DataVisualization.Charting;
using Steware.Wincontrol.Gauges;
using Steware.Wincontrol;
using System.Runtime.InteropServices;
using System.IO;
namespace dalsavo
{
    /// <summary>
    /// MainForm
    /// </summary>
    public partial class MainForm : System.Windows.Forms.Form
    {
        /// <summary>
        /// Picks the card and port entry, then writes the whole engine argument string into
        /// m_bms.AppCmdLine. Each branch begins with an assignment, so no earlier value is kept.
        /// Returns false only when m_iCardIdx is -1 and DevInfo reports no device; StartTest then
        /// calls StopTest(false). Otherwise it returns true.
        /// </summary>
        private bool SetupCmdLine()
        {
            int ClockingOptions = 0;
            bool bKey;

            // -1 means no fixed card index was chosen, so the first entry DevInfo lists is used.
            if (m_iCardIdx == -1)
            {
                DevInfo di = new DevInfo();
                int nCnt = di.Count;
                if (nCnt <= 0)
                {
                    MessageBox.Show("No FarSync Port available\n\nEnsure that a Farsync Device/Card is plugged in and listed in\n\n\"Device Manager - FarSync WAN Adapters\"", "FarSync BERT", MessageBoxButtons.OK, MessageBoxIcon.Error);
                    return false;
                }
                // The stored value is a device entry; DeviceEntryToDeviceNumber and
                // DeviceEntryToPortNumber later split it into the -c and -p numbers and the pipe
                // name digits.
                m_iCardIdxInUse = di[0];
            }
            else
                m_iCardIdxInUse = m_iCardIdx;

            UpdatePortDisplay();

            // Round-trip delay mode always runs synchronous whatever m_bAsync holds. It sends +R
            // with payload length, transmit delay and receive timeout in place of the pattern,
            // length and async framing options.
            if (m_GlobalMode == GlobalMode.RTD)
            {
                m_bms.AppCmdLine = "-g";   // Global parms at start
                m_bms.AppCmdLine += " -c" + DevInfo.DeviceEntryToDeviceNumber(m_iCardIdxInUse).ToString();
                m_bms.AppCmdLine += " -p" + DevInfo.DeviceEntryToPortNumber(m_iCardIdxInUse).ToString();
                m_bms.AppCmdLine += " -mSYNC";
                // The interface name is the text of the Modes gauge label, not m_InterfaceType, so
                // whatever that label shows is what the engine receives.
                m_bms.AppCmdLine += " -i" + this.gauge_Modes.Labels[INTERFACE_LABEL_IDX].Text;
                m_bms.AppCmdLine += " -k" + m_RateTable[m_RateIdx].SyncValue;
                // In RTD mode the run is always time-bound: -L is sent and no -l length option.
                m_bms.AppCmdLine += " -L" + m_TestTime;
                m_bms.AppCmdLine += " -n" + m_Encoding;
                if (m_bEnableNRZIClocking)
                    m_bms.AppCmdLine += " -N";
                if (m_bInvertRxClock)
                    m_bms.AppCmdLine += " -x";

                ClockingOptions = 0;
                // Advanced clocking sets only 0x20 and skips the clocking-type bits. External
                // clocking adds no bit here and is signalled only by -e below.
                if (m_bAdvancedClocking) ClockingOptions |= 0x20; else
                {
                    if (m_ClockingType == ClockingType.Int_TT) ClockingOptions |= 0x01;
                    if (m_ClockingType == ClockingType.Ext_TT) ClockingOptions |= 0x02;
                    if (m_ClockingType == ClockingType.Bidirect) ClockingOptions |= 0x10;
                }
                // Nothing is appended when no bit is set, as with a clocking type other than
                // Int_TT, Ext_TT or Bidirect and advanced clocking off.
                if (ClockingOptions != 0)
                    m_bms.AppCmdLine += " +x" + ClockingOptions;

                // -e goes out for both External and Ext_TT, so Ext_TT yields +x2 together with -e.
                if ( (m_ClockingType == ClockingType.External) || (m_ClockingType == ClockingType.Ext_TT) )
                    m_bms.AppCmdLine += " -e";
                if (m_bTermination)
                    m_bms.AppCmdLine += " -r";

                m_bms.AppCmdLine += " +R";
                m_bms.AppCmdLine += " +d" + m_RoundTripDelayPayloadLength;
                m_bms.AppCmdLine += " +t" + m_RoundTripDelayTransmitDelay;
                m_bms.AppCmdLine += " +r" + m_RoundTripDelayReceiveTimeout;
                // In RTD mode -o is sent only with logging on, whereas the BER branch sends -o on
                // every run.
                if (m_bEnableLogging)
                {
                    m_bms.AppCmdLine += " +l";
                    m_bms.AppCmdLine += " -o" + this.m_MaxLogFileSize;
                }
            }
            else
            {
                // BER branch. The assignment restarts the string with global, card and port
                // options, so no arguments from an earlier run carry over.
                m_bms.AppCmdLine = "-g" + " -c" + DevInfo.DeviceEntryToDeviceNumber(m_iCardIdxInUse).ToString() + " -p" + DevInfo.DeviceEntryToPortNumber(m_iCardIdxInUse).ToString();   // Global parms at start
                m_bms.AppCmdLine += " -q3";
                m_bms.AppCmdLine += " -m" + (m_bAsync ? "ASYNC" : "SYNC");
                m_bms.AppCmdLine += " -i" + this.gauge_Modes.Labels[INTERFACE_LABEL_IDX].Text;
                m_bms.AppCmdLine += " -k";
                // The rate column follows m_bAsync; with m_bAsync false, the SyncValue of row
                // m_RateIdx is sent. UpdateRateLabels shows the same column on the dial.
                string rate = m_bAsync ? m_RateTable[m_RateIdx].AsyncValue.ToString() : m_RateTable[m_RateIdx].SyncValue.ToString();
                m_bms.AppCmdLine += rate;
                // m_bUsingUserPattern and m_UserPatternIndex are set by StartTest just before this
                // call. The file name is wrapped in quotes so a path with spaces stays one
                // argument.
                if (m_bUsingUserPattern)
                {
                    m_bms.AppCmdLine += " -tUSER";
                    m_bms.AppCmdLine += " +u\"" + m_UserPatternTable[m_UserPatternIndex].FileName + "\"";
                    m_bms.AppCmdLine += " +U" + m_UserPatternTable[m_UserPatternIndex].Type.ToString();
                }
                else m_bms.AppCmdLine += " -t" + this.m_PatternTable[m_PatternIdx].Name;
                if (this.m_LengthType == LengthType.Length)
                {
                    // The table entry's display name is turned into a number by
                    // TestLengthTableCfgDlg.StrToValue before being sent as -l.
                    m_bms.AppCmdLine += " -l" + TestLengthTableCfgDlg.StrToValue(this.m_TestLengthTable[m_TestLengthIdx].Name).ToString();
                }
                else // LengthType.Time
                {
                    // Time-bound BER runs send both the test time and the sync time.
                    m_bms.AppCmdLine += " -L" + m_TestTime;
                    m_bms.AppCmdLine += " -S" + m_SyncTime;
                }

                if (m_bBurstMode)
                    m_bms.AppCmdLine += " -b";
                if (m_bRxOnlyMode)
                    m_bms.AppCmdLine += " -d3";
                m_bms.AppCmdLine += " -o" + m_MaxLogFileSize;
                m_bms.AppCmdLine += " -n" + m_Encoding;

                if (m_bInvertRxClock)
                    m_bms.AppCmdLine += " -x";
                if (m_bEnableNRZIClocking)
                    m_bms.AppCmdLine += " -N";
                if (m_bTermination)
                    m_bms.AppCmdLine += " -r";
                // Async framing options are appended on every BER run, synchronous ones included.
                m_bms.AppCmdLine += " -a" + m_AsyncDataBits;
                m_bms.AppCmdLine += " -y" + m_AsyncParity;
                m_bms.AppCmdLine += " -z" + m_AsyncStopBits;
                m_bms.AppCmdLine += " -X" + m_AsyncFlowControl;

                ClockingOptions = 0;
                // In BERT mode the TIV bit 0x08 is set before the clocking bits and is ORed with
                // them, so with Int_TT and TIV the engine receives +x9. Multi-drop shows TIV off
                // (SetFunction, MoreBtn), so it no longer sends the bit there either.
                if (m_bTIV && !m_MultiDropMode) ClockingOptions |= 0x08;
                if (m_bAdvancedClocking) ClockingOptions |= 0x20; else
                {
                    if (m_ClockingType == ClockingType.Int_TT) ClockingOptions |= 0x01;
                    if (m_ClockingType == ClockingType.Ext_TT) ClockingOptions |= 0x02;
                    if (m_ClockingType == ClockingType.Bidirect) ClockingOptions |= 0x10;
                }
                if (ClockingOptions != 0)
                    m_bms.AppCmdLine += " +x" + ClockingOptions;

                if ((m_ClockingType == ClockingType.External) || (m_ClockingType == ClockingType.Ext_TT))
                    m_bms.AppCmdLine += " -e";
                if (m_bAutoInvert)
                    m_bms.AppCmdLine += " +v";
                if (m_bEnableLogging)
                    m_bms.AppCmdLine += " +l";
                // +S selects the software engine; hardware mode sends nothing here. StartTest has
                // already refused user patterns in hardware mode.
                if (this.m_BERTEngineMode == BERTEngineMode.Software)
                    m_bms.AppCmdLine += " +S";

                // A master sends +Mm, the slave list from MoreCfgDlg.getSlaveString, the message
                // size and, when m_PollQuietSlaves is set, +q. A slave sends only +Ms followed by
                // its own id.
                if (m_MultiDropMode)
                {
                    if (m_MultiDropDesignation == MultiDropDesignation.Master)
                    {
                        m_bms.AppCmdLine += " +Mm";
                        m_bms.AppCmdLine += MoreCfgDlg.getSlaveString(m_SlaveList);
                        m_bms.AppCmdLine += " +d" + m_MultiDropMessageSize;
                        if (m_PollQuietSlaves)
                            m_bms.AppCmdLine += " +q";
                    }
                    else
                        m_bms.AppCmdLine += " +Ms" + m_MultiDropSlaveId;
                }
            } // End of test parameters

            // Verbosity and Opsys options
            bKey = true;
            // A digit key 0 to 5 held at start picks the verbosity level. Because of the else-if
            // order, the lowest held digit wins.
            if (IsKeyPressed(Keys.D0)) m_bms.AppCmdLine += " -v0";
            else if (IsKeyPressed(Keys.D1)) m_bms.AppCmdLine += " -v1";
            else if (IsKeyPressed(Keys.D2)) m_bms.AppCmdLine += " -v2";
            else if (IsKeyPressed(Keys.D3)) m_bms.AppCmdLine += " -v3";
            else if (IsKeyPressed(Keys.D4)) m_bms.AppCmdLine += " -v4";
            else if (IsKeyPressed(Keys.D5)) m_bms.AppCmdLine += " -v5";
            else bKey = false;

            if (bKey) m_bms.AppCmdLine += " -w";   // For 2K/XP/7 systems

            return true;
        }

        /// <summary>
        /// Zeroes both counter gauges and sets their overflow frames back to brown. It resets
        /// m_Stats and, depending on mode, the multi-drop slave stats or the round-trip results,
        /// then pushes the cleared values to any open results window.
        /// </summary>
        private void ResetCounters()
        {
            // Only a running test turns the error display yellow. StartTest returns early when
            // m_bStarted is true, so its call never takes this path.
            if (m_bStarted)
            {
                UpdateErrorDisplay(Color.Yellow);
            }

            gauge_ErrorCounter.NumberGauges[0].Text = "0";
            gauge_RunningCounter.NumberGauges[0].Text = "0";
            gauge_ErrorCountOverflow.BackFrame.BackColor = Color.Brown;
            gauge_RunningCountOverflow.BackFrame.BackColor = Color.Brown;
            m_Stats.Reset();

            if (m_StatsForm != null)
            {
                m_StatsForm.UpdateStats(m_Stats);
            }

            SetTimeDisplay();

            if (m_GlobalMode == GlobalMode.BER)
            {
                if (m_MultiDropMode == true)
                {
                    // Clearing both invert flags keeps an inversion detected on a slave in one run
                    // from showing in the next.
                    foreach (Modbus s in m_SlaveList)
                    {
                        s.RxInverted = false;
                        s.TxInverted = false;
                        s.Stats.Reset();
                    }

                    if (m_StatsDlg != null)
                    {
                        m_StatsDlg.UpdateStats(m_SlaveList, m_bStarted);
                    }
                }
            }

            if (m_GlobalMode == GlobalMode.RTD)
            {
                m_RoundTripDelayResults.Reset();

                if (m_RoundTripDelayDlg != null)
                {
                    m_RoundTripDelayDlg.UpdateStats();
                }
            }
        }

        /// <summary>
        /// Validates settings, prepares the displays and launches the engine. A failed settings
        /// check shows an error and returns before any counter or flag is reset. A failed command
        /// line or engine start calls StopTest(false) instead.
        /// </summary>
        private void StartTest()
        {
            // A second start while a test runs does nothing.
            if (m_bStarted)
                return;

            m_bCleanedUp = false;   // Allow CleanUp on next Stop

            // The NRZ-on-RS485 check applies only to synchronous runs. The auto-invert check below
            // requires MAN encoding on RS485 whether async or not.
            if (!m_bAsync)
            {
                if ((m_InterfaceType == InterfaceType.RS485_2W) || (m_InterfaceType == InterfaceType.RS485_4W))
                {
                    if (m_Encoding == "NRZ")
                    {
                        MessageBox.Show("NRZ encoding should not be used with RS485.\r\n\r\nPlease select a different encoding mode.", "FarSync BERT", MessageBoxButtons.OK, MessageBoxIcon.Error);
                        return;
                    }
                }
            }

            if (m_bAutoInvert)
            {
                if ((m_InterfaceType == InterfaceType.RS485_2W) || (m_InterfaceType == InterfaceType.RS485_4W))
                {
                    if (m_Encoding != "MAN")
                    {
                        MessageBox.Show("For RS485, Auto Invert cannot be used with " + m_Encoding + " encoding.\r\n\r\nPlease select MAN encoding.", "FarSync BERT", MessageBoxButtons.OK, MessageBoxIcon.Error);
                        return;
                    }
                }
            }

            m_bUsingUserPattern = false;
            
            // A dial pattern counts as a user pattern when its name equals a user table entry's
            // UserName. The first match sets m_UserPatternIndex, which SetupCmdLine reads.
            foreach (UserPatternTableEntry upte in m_UserPatternTable)
            {
                if (upte.UserName.Equals(m_PatternTable[m_PatternIdx].Name))
                {
                    m_UserPatternIndex = m_UserPatternTable.IndexOf(upte);
                    m_bUsingUserPattern = true;
                    break;
                }
            }

            // The file is checked here, so a missing file is reported before the counters are
            // cleared or the engine is started.
            if (m_bUsingUserPattern && !File.Exists(m_UserPatternTable[m_UserPatternIndex].FileName))
            {
                MessageBox.Show("User Pattern [" + m_PatternTable[m_PatternIdx].Name + "]: \r\n\r\n\"" + m_UserPatternTable[m_UserPatternIndex].FileName + "\"\r\n\r\nis not currently accessible", "FarSync BERT", MessageBoxButtons.OK, MessageBoxIcon.Error);
                return;
            }

            if ((m_GlobalMode == GlobalMode.BER) && (m_BERTEngineMode == BERTEngineMode.Hardware) && m_bUsingUserPattern)
            {
                MessageBox.Show("User Patterns cannot be used in Hardware mode.\r\n\r\nPlease select a different configuration.", "FarSync BERT", MessageBoxButtons.OK, MessageBoxIcon.Error);
                return;
            }

            // While m_bRSTBtnEnabled is false, a click on the RST button reaches only the
            // m_bStarting abort path in RSTBtn_ClickButtonArea.
            m_bRSTBtnEnabled = false;

            m_bMIV = false;
            gauge_Indicators.Labels[TIV_LABEL_IDX].Text = "TIV";
            gauge_Indicators.Labels[RIV_LABEL_IDX].Text = "RIV";
            ResetCounters();

            // A run starts with loss of signal and no sync. A BER multi-drop slave and RTD mode
            // start synced with no loss of signal instead, and only the other cases turn the
            // counter display red.
            m_bAchievedSync = false;
            m_bLOS = true;
            if (((m_GlobalMode == GlobalMode.BER) && (m_MultiDropMode) && (m_MultiDropDesignation == MultiDropDesignation.Slave))
                || (m_GlobalMode == GlobalMode.RTD))
            {
                m_bAchievedSync = true;
                m_bLOS = false;
            }
            else
            {
                UpdateCounterDisplay(Color.Red);
            }
            
            UpdateSignalDisplays(m_bLOS, null, gauge_Indicators.Labels[LOS_LABEL_IDX]);

            if (m_GlobalMode == GlobalMode.BER)
            {
                if (m_MultiDropMode == true)
                {
                    // All slaves are marked inactive before the run, and an open stats dialog is
                    // refreshed to show that.
                    foreach (Modbus s in m_SlaveList)
                    {
                        s.Active = false;
                    }
                    
                    if (m_StatsDlg != null)
                    {
                        m_StatsDlg.UpdateStats(m_SlaveList, m_bStarted);
                    }
                }
            }
            
            if (SetupCmdLine() == false)
            {
                StopTest(false);
                return;
            }

            // m_bStarting is set only once the command line is built. A click on RST while it is
            // true sets m_bAbortStart.
            m_bStarting = true;

            // Quiet mode is off only when Ctrl and Shift are both held as the test starts.
            m_bms.QuietMode = (!IsKeyPressed(Keys.ControlKey)) || (!IsKeyPressed(Keys.ShiftKey));
            // The pipe name ends with two-digit device and port numbers; device 1, port 0 gives a
            // name ending -01-00.
            m_bms.PipeName = @"\\.\pipe\FarSyncBERTPipe-" + DevInfo.DeviceEntryToDeviceNumber(m_iCardIdxInUse).ToString("D2") + @"-" + DevInfo.DeviceEntryToPortNumber(m_iCardIdxInUse).ToString("D2");

            // m_bStarted becomes true only when m_bms.Start succeeds, which also swaps the RST
            // image to the stop picture.
            if (m_bms.Start())
            {
                m_bStarted = true;
                UpdateTestLengthLabel();
                RSTBtn.Image = dalsavo.Properties.Resources.stop;

                if (m_GlobalMode == GlobalMode.BER)
                {
                    if (m_MultiDropMode == true)
                    {
                        UpdateSlavePollStatus();
                    }
                }
            }
            else
            {
                MessageBox.Show("Failed to start the FarSync BERT Engine (0)", "FarSync BERT", MessageBoxButtons.OK, MessageBoxIcon.Error);
                StopTest(false);
            }
        }

        /// <summary>
        /// Ends any time-dial edit first. It then either flags an abort of a start in progress or,
        /// when the button is enabled, clears m_bRestart and toggles between stop and start.
        /// </summary>
        private void RSTBtn_ClickButtonArea(System.Object Sender, EventArgs e)
        {
            if (m_TimeEditMode != TimeEditMode.Cont)
            {
                TimeDisplayEditEnd();
            }

            // The abort flag is set before the enabled check, so a click during start-up still
            // reaches it while the button is disabled.
            if (m_bStarting)
            {
                m_bAbortStart = true;
                m_bStarting = false;
            }

            if (!m_bRSTBtnEnabled)
            {
                return;
            }

            m_bRestart = false;

            if (m_bStarted)
            {
                FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_VERBOSE, "DALSAVO: Manual Stop");
                StopTest(true);
            }
            else
            {
                StartTest();
            }
        }

        /// <summary>
        /// Adds count errors one at a time to the error gauge. Stepping past 9999 wraps it to 0 and
        /// turns the overflow frame yellow: 9998 plus 3 gives 9999, then 0, then 1, with the frame
        /// lit. A count of zero or less changes nothing.
        /// </summary>
        private void AddErrors(int count)
        {
            for(int i = 0; i < count; i++)
            {
                // Update Number
                if (gauge_ErrorCounter.NumberGauges[0].Value < 9999)
                {
                    gauge_ErrorCounter.NumberGauges[0].Value++;
                }
                else
                {
                    gauge_ErrorCounter.NumberGauges[0].Value = 0;
                    gauge_ErrorCountOverflow.BackFrame.BackColor = Color.Yellow;
                }
            }
        }

        private void OpenRoundTripDelayDlg()
        {
            // While m_RoundTripDelayDlgLocationSet is false, the dialog goes directly below the
            // main form; otherwise the stored location is reused.
            if (!m_RoundTripDelayDlgLocationSet)
            {
                m_RoundTripDelayDlgLocation = Location;
                m_RoundTripDelayDlgLocation.Y += Size.Height;
            }
            // A new dialog is built on each opening, bound to m_RoundTripDelayResults, so
            // ResetCounters can refresh it through UpdateStats.
            m_RoundTripDelayDlg = new RoundTripDelayDlg(m_RoundTripDelayResults);
            m_RoundTripDelayDlg.StartPosition = FormStartPosition.Manual;
            m_RoundTripDelayDlg.Location = m_RoundTripDelayDlgLocation;
            m_RoundTripDelayDlg.ChartType = m_RoundTripDelayChartType;
            m_RoundTripDelayDlg.UpdateStats();
            m_RoundTripDelayDlg.Show(this);
        }

        private void OpenStatsDlg()
        {
            // Refusing here leaves m_StatsDlg null, so the next expand click tries to open it
            // again.
            if (m_MultiDropDesignation == MultiDropDesignation.Slave)
            {
                MessageBox.Show("Multi-Drop results are only available in Master mode", "FarSync BERT", MessageBoxButtons.OK, MessageBoxIcon.Error);
                return;
            }

            if (!m_StatsDlgLocationSet)
            {
                m_StatsDlgLocation = Location;
                m_StatsDlgLocation.Y += Size.Height;
            }
            m_StatsDlg = new StatsDlg(m_SlaveList, m_MultiDropDisplayMode);
            m_StatsDlg.PRDisplayMode = m_ProportionalRateDisplayMode;
            m_StatsDlg.StartPosition = FormStartPosition.Manual;
            m_StatsDlg.Location = m_StatsDlgLocation;
            m_StatsDlg.Show(this);
            m_StatsDlg.UpdateStats(m_SlaveList, m_bStarted);
        }

        /// <summary>
        /// The stats form takes the main form's width and sits directly under it. MainForm_Move
        /// keeps that offset when the main form moves.
        /// </summary>
        private void OpenStatsForm()
        {
            Point p = Location;
            m_StatsForm = new StatsForm();
            m_StatsForm.MainForm = this;
            m_StatsForm.PRDisplayMode = m_ProportionalRateDisplayMode;
            m_StatsForm.UpdateStats(m_Stats);
            m_StatsForm.Width = Size.Width;
            p.Y = p.Y + Size.Height;
            m_StatsForm.StartPosition = FormStartPosition.Manual;
            m_StatsForm.Location = p;
            m_StatsForm.Show(this);
        }

        /// <summary>
        /// Closes whichever results windows exist and sets their fields to null.
        /// ExpandBtn_ClickButtonArea relies on that null to tell that none is open.
        /// </summary>
        private void CloseResultsDialogs()
        {
            if (m_StatsDlg != null)
            {
                m_StatsDlg.Close();
                m_StatsDlg = null;
            }

            if (m_StatsForm != null)
            {
                m_StatsForm.Close();
                m_StatsForm = null;
            }

            if (m_RoundTripDelayDlg != null)
            {
                m_RoundTripDelayDlg.Close();
                m_RoundTripDelayDlg = null;
            }
        }

        /// <summary>
        /// m_PrevLocation is refreshed on every click, so MainForm_Move measures later moves from
        /// here. RTD mode is checked before multi-drop mode, so it takes precedence.
        /// </summary>
        private void ExpandBtn_ClickButtonArea(System.Object Sender, EventArgs e)
        {
            m_PrevLocation = Location;

            if (m_GlobalMode == GlobalMode.RTD)
            {
                if (m_RoundTripDelayDlg == null)
                {
                    OpenRoundTripDelayDlg();
                }
                else
                {
                    CloseResultsDialogs();
                }
            }
            else if (m_MultiDropMode)
            {
                if (m_StatsDlg == null)
                {
                    OpenStatsDlg();
                }
                else
                {
                    CloseResultsDialogs();
                }
            }
            else
            {
                if (m_StatsForm == null)
                {
                    OpenStatsForm();
                }
                else
                {
                    CloseResultsDialogs();
                }
            }
        }

        /// <summary>
        /// Only the stats form follows the main form. The move delta since m_PrevLocation is
        /// applied to it: a move from (100,100) to (130,90) shifts the stats form by (30,-10).
        /// </summary>
        private void MainForm_Move(object sender, EventArgs e)
        {
            if (m_StatsForm != null)
            {
                Point p = Location;
                p.X -= m_PrevLocation.X;
                p.Y -= m_PrevLocation.Y;
                m_PrevLocation = Location;

                Point s = m_StatsForm.Location;
                s.X += p.X;
                s.Y += p.Y;
                m_StatsForm.Location = s;
            }
        }

        /// <summary>
        /// Rewrites each rate label from the table, showing async values only for async BER runs,
        /// matching the column SetupCmdLine sends. The scale needs at least m_RateTable.Count
        /// custom labels.
        /// </summary>
        private void UpdateRateLabels()
        {
            gauge_Rate.SuspendLayout();
            AnnularScale scale = this.gauge_Rate.AnnularGauges[0].Scales[0];
            for (int i = 0; i < m_RateTable.Count; i++)
            {
                scale.CustomLabels[i].Text = (m_bAsync && (m_GlobalMode == GlobalMode.BER)) ? 
                    m_RateTable[i].AsyncValue.ToString() : m_RateTable[i].SyncValue.ToString();
            }
            // label_rate2 and label_rate6 shift 7 position units from their base for each
            // character short of 7. A 4-character text moves 21 units lower, and text longer than
            // 7 moves higher.
            int InvertedLabelSpaces = 7 - scale.CustomLabels["label_rate2"].Text.Length;
            scale.CustomLabels["label_rate2"].Position = m_RateLeftLabelPosition - (InvertedLabelSpaces * 7);
            int NormalLabelSpaces = 7 - scale.CustomLabels["label_rate6"].Text.Length;
            scale.CustomLabels["label_rate6"].Position = m_RateRightLabelPosition - (NormalLabelSpaces * 7);
            gauge_Rate.ResumeLayout();
        }

        private void UpdatePatternLabels()
        {
            // Same rule as the rate labels: label i shows pattern table row i, so the scale needs
            // as many custom labels as the table has rows.
            gauge_Pattern.SuspendLayout();
            AnnularScale scale = this.gauge_Pattern.AnnularGauges[0].Scales[0];
            for (int i = 0; i < m_PatternTable.Count; i++)
            {
                scale.CustomLabels[i].Text = m_PatternTable[i].Name;
            }
            gauge_Pattern.ResumeLayout();
        }

        private void UpdateTestLengthLabels()
        {
            // Label i shows test length row i by name; StrToValue converts that same name into the
            // -l value.
            gauge_TestLength.SuspendLayout();
            AnnularScale scale = this.gauge_TestLength.AnnularGauges[0].Scales[0];
            for (int i = 0; i < m_TestLengthTable.Count; i++)
            {
                scale.CustomLabels[i].Text = m_TestLengthTable[i].Name;
            }
            gauge_TestLength.ResumeLayout();
        }

        /// <summary>
        /// Only label 0 of the test-length dial changes. It names the unit being edited, or shows
        /// H:M:S for any other edit mode.
        /// </summary>
        private void SetTimeDialLabels()
        {
            AnnularScale scale = this.gauge_TestLength.AnnularGauges[0].Scales[0];
            gauge_TestLength.SuspendLayout();
            if (m_TimeEditMode == TimeEditMode.Hrs)
            {
                scale.CustomLabels[0].Text = "HOURS";
            }
            else if (m_TimeEditMode == TimeEditMode.Mins)
            {
                scale.CustomLabels[0].Text = "MINS";
            }
            else if (m_TimeEditMode == TimeEditMode.Secs)
            {
                scale.CustomLabels[0].Text = "SECS";
            }
            else
            {
                scale.CustomLabels[0].Text = "H:M:S";
            }
            gauge_TestLength.ResumeLayout();
        }

        /// <summary>
        /// Stops any run before the rate table is edited. The dialog opens above the main form at
        /// the cursor's X, or below the form when it would start above y=0. Labels are redrawn only
        /// when the dialog returns OK.
        /// </summary>
        private void gauge_Rate_DoubleClick(object sender, EventArgs e)
        {
            StopTest(true);
            RateTableCfgDlg rtcDlg = new RateTableCfgDlg();
            rtcDlg.RateTable = m_RateTable;
            rtcDlg.DefaultRateTable = m_DefaultRateTable;
            Point p = System.Windows.Forms.Cursor.Position;
            p.Y = Location.Y - rtcDlg.Height;
            if (p.Y < 0)
            {
                p.Y = Location.Y + this.Height;
            }
            rtcDlg.DesktopLocation = p;
            if (rtcDlg.ShowDialog() == DialogResult.OK)
            {
                UpdateRateLabels();
            }
        }
        /// <summary>
        /// Each tick adds one to the running counter, wrapping 9999 to 0 and lighting its overflow
        /// frame, the same rule AddErrors uses.
        /// </summary>
        private void timer_RunningCount_Tick(object sender, EventArgs e)
        {
            // Update Number
            if (gauge_RunningCounter.NumberGauges[0].Value < 9999)
            {
                gauge_RunningCounter.NumberGauges[0].Value++;
            }
            else
            {
                gauge_RunningCounter.NumberGauges[0].Value = 0;
                gauge_RunningCountOverflow.BackFrame.BackColor = Color.Yellow;
            }
        }
    }
}
