/*
 * Turns the test engine's binary status messages into updates on the front-panel gauges, the
 * statistics objects and the result dialogs, and sends the engine the local user's signal and stop
 * commands. Engine callbacks are moved onto the form's thread with Invoke. DisplayMessageReceived
 * then walks the buffer as a run of fixed-size TLV records, storing each value in m_Stats,
 * m_RoundTripDelayResults or the matching entry of m_SlaveList, and redraws a gauge where the
 * current test type or mode shows it. After the whole buffer it decides whether to sound an alert,
 * using timer_ErrorCount to space sounds out. StopTest and Disconnected bring the panel back to
 * its idle look and can restart a test after a disconnect.
 */
using System;
using System.Collections;
using System.Drawing;
using System.Linq;
using System.Media;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using Steware.Wincontrol.Gauges;

namespace dalsavo
{
    public partial class MainForm : Form
    {
        /// <summary>
        /// Engine callback for a received buffer. Invoke runs DisplayMessageReceived on the thread
        /// that owns the form and blocks until it returns, so the gauges are only touched from that
        /// thread.
        /// </summary>
        private void dalsavo_MessageReceived(BertMessageServer.Client client, byte[] message, int length)
        {
            // DisplayMessageReceived catches and traces its own exceptions, so an error shown here
            // comes from the Invoke call itself rather than from message handling.
            try
            {
                this.Invoke(new BertMessageServer.MessageReceivedHandler(DisplayMessageReceived), client, message, length);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.ToString());
            }
        }

        /// <summary>
        /// Engine callback for a lost connection. It is ignored once m_bClosing is set, so no stop
        /// or restart is started while the form is shutting down.
        /// </summary>
        private void dalsavo_Disconnected(BertMessageServer.Client client)
        {
            if (!m_bClosing)
            {
                this.Invoke(new BertMessageServer.DisconnectedHandler(Disconnected), client);
            }
        }

        /// <summary>
        /// Runs on the form's thread. It stops the test at once, without a TEST_STOP round trip,
        /// and starts a new one if a restart was asked for.
        /// </summary>
        private void Disconnected(BertMessageServer.Client client)
        {
            FsTracer.FsTraceLine (3, "DALSAVO:Stopping due to client disconnect");
            StopTest(false);

            if (m_bRestart)
            {
                // The flag is cleared before StartTest, so one restart request gives exactly one
                // new test.
                m_bRestart = false;
                StartTest();
            }
        }



        /// <summary>
        /// Copies SizeOf(T) bytes starting at data[offset] into unmanaged memory and marshals them
        /// into a T, so T's layout must match the wire record byte for byte. data must hold that
        /// many bytes from offset, or Marshal.Copy throws.
        /// </summary>
        public static T DeserializeMsg<T>(byte[] data, int offset) where T : struct
        {
            int iSize = Marshal.SizeOf(typeof(T));
            IntPtr buffer = Marshal.AllocHGlobal(iSize);
            Marshal.Copy(data, offset, buffer, iSize);
            T result = (T)Marshal.PtrToStructure(buffer, typeof(T));
            Marshal.FreeHGlobal(buffer);
            return result;
        }

        /// <summary>
        /// Shows a count on the four-digit error gauge. For example, 12345 is shown as 2345 with
        /// the overflow lamp yellow, and 9999 is shown as is with the lamp brown. The lamp is
        /// recomputed on every call, so it goes back to brown if a later count is small again.
        /// </summary>
        private void UpdateErrorCounter(Int64 i64)
        {
            if (i64 > 9999)
            {
                i64 %= 10000;
                gauge_ErrorCountOverflow.BackFrame.BackColor = Color.Yellow;
            }
            else
            {
                gauge_ErrorCountOverflow.BackFrame.BackColor = Color.Brown;
            }

            gauge_ErrorCounter.NumberGauges[0].Text = i64.ToString();
        }

        /// <summary>
        /// Same four-digit wrap and overflow lamp as UpdateErrorCounter, applied to the
        /// running-seconds gauge.
        /// </summary>
        private void UpdateRunningCounter(Int64 i64)
        {
            if (i64 > 9999)
            {
                i64 %= 10000;
                gauge_RunningCountOverflow.BackFrame.BackColor = Color.Yellow;
            }
            else
            {
                gauge_RunningCountOverflow.BackFrame.BackColor = Color.Brown;
            }

            gauge_RunningCounter.NumberGauges[0].Text = i64.ToString();
        }

        /// <summary>
        /// Shows the time left as hours, minutes and seconds. A multi-drop slave in BER mode keeps
        /// its countdown unchanged.
        /// </summary>
        private void UpdateTimeDisplay(Int64 elapsedSecs)
        {
            if (m_GlobalMode == GlobalMode.BER && m_MultiDropMode && m_MultiDropDesignation == MultiDropDesignation.Slave)
            {
                return;
            }

            if (gauge_TimeDisplay.Visible)
            {
                Int32 iTimeToDisplay;
                Color color;
                // Before sync the countdown runs against the sync budget in red. Once
                // m_bAchievedSync is set it runs against the test length in green. Example:
                // m_TestTime 3725 with elapsed 0 gives 3725, which splits into 1 h, then 125 s
                // left, so 2 min 5 s.
                if (m_bAchievedSync)
                {
                    iTimeToDisplay = m_TestTime - (Int32)elapsedSecs;
                    color = Color.LightGreen;
                }
                else
                {
                    iTimeToDisplay = m_SyncTime - (Int32)elapsedSecs;
                    color = Color.Red;
                }
                gauge_TimeDisplay.NumberGauges[0].LedDigital.OnColor = color;
                gauge_TimeDisplay.NumberGauges[1].LedDigital.OnColor = color;
                gauge_TimeDisplay.NumberGauges[2].LedDigital.OnColor = color;
                gauge_TimeDisplay.Labels[0].TextColor = color;
                gauge_TimeDisplay.Labels[1].TextColor = color;

                Int32 iHour, iMin;
                iHour = iTimeToDisplay / 3600;
                iTimeToDisplay %= 3600;
                iMin = iTimeToDisplay / 60;
                iTimeToDisplay %= 60;

                gauge_TimeDisplay.NumberGauges[0].Value = iHour;
                gauge_TimeDisplay.NumberGauges[1].Value = iMin;
                gauge_TimeDisplay.NumberGauges[2].Value = iTimeToDisplay;
            }
        }

        /// <summary>
        /// Recomputes the round-trip-delay summary from the stored counters and the delay
        /// histogram, then refreshes the delay dialog if it is open.
        /// </summary>
        private void UpdateRoundTripDelay()
        {
            UInt64 ui64Total = 0;
            // Duration holds microseconds (the DURATION case divides it by 1,000,000 for seconds),
            // so it is scaled to seconds before dividing. Example: 5000 packets received over
            // 2,000,000 gives 2500 PPS. With zero duration, PPS keeps its old value.
            float secs = (float)m_Stats.Duration;
            if (secs > 0.0)
            {
                m_RoundTripDelayResults.PPS = ((float)m_RoundTripDelayResults.RxPackets) / (secs / 1000000.0f);
            }
            m_RoundTripDelayResults.TxPackets = m_RoundTripDelayResults.RxPackets + m_RoundTripDelayResults.LostPackets;
            // RTDTimes maps each delay to how many packets had it. The weighted sum divided by
            // RxPackets is the mean delay. Example: {10:3, 20:1} gives 50, and with 4 packets the
            // average is 12.5.
            foreach (DictionaryEntry item in m_RoundTripDelayResults.RTDTimes)
            {
                UInt32 key = Convert.ToUInt32(item.Key);
                UInt32 value = Convert.ToUInt32(item.Value);
                // key is widened to UInt64 before the multiply, so a product above
                // UInt32.MaxValue is added in full.
                ui64Total += (UInt64)key * value;
            }
            // With no packets or an empty histogram, Average keeps its previous value, which also
            // avoids dividing by zero.
            if (ui64Total > 0 && m_RoundTripDelayResults.RxPackets > 0)
            {
                m_RoundTripDelayResults.Average = ((float)ui64Total) / ((float)m_RoundTripDelayResults.RxPackets);
            }
            m_RoundTripDelayResults.Trend = ((float)m_RoundTripDelayResults.TrendTime) / 10.0f;

            if (m_RoundTripDelayDlg != null)
            {
                m_RoundTripDelayDlg.UpdateStats();
            }
        }

        /// <summary>
        /// Parses one buffer from the engine on the form's thread. The buffer holds back-to-back
        /// TLV records of one fixed marshalled size each. m_tlv.length is only traced, never used
        /// to advance. Each record updates state by tag. Alert flags gathered across the buffer are
        /// acted on once at the end.
        /// </summary>
        private void DisplayMessageReceived(BertMessageServer.Client client, byte[] message, int length)
        {
            try
            {
                Int32 offset = 0;
                bool bUpdateErrCount = false;
                bool bUpdateLOSDuration = false;
                // The running counter's normal colour is yellow, but brown for a BER multi-drop
                // slave, matching UpdateCounterDisplay.
                Color runningDisplayDefaultColor = Color.Yellow;
                if (m_GlobalMode == GlobalMode.BER && m_MultiDropMode && m_MultiDropDesignation == MultiDropDesignation.Slave)
                {
                    runningDisplayDefaultColor = Color.Brown;
                }

                FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_VERBOSE, "message length=" + length.ToString());

                // A do-while loop, so at least one record is decoded even when length is 0.
                do
                {
                    // The 4096-byte bound stops decoding before a record would start past that
                    // size. The error label goes red and any records already handled keep their
                    // effect.
                    if ((offset + Marshal.SizeOf(typeof(BertMessageServer.TLV))) > 4096)
                    {
                        UpdateErrorDisplay(Color.Red);
                        break;
                    }
                    // m_tlv is a field, so the slave-lookup lambdas below read its value1 from the
                    // record being handled at the time Find runs.
                    m_tlv = DeserializeMsg<BertMessageServer.TLV>(message, offset);
                    offset += Marshal.SizeOf(typeof(BertMessageServer.TLV));

                    FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_VERBOSE, "tag=" + m_tlv.tag.ToString());
                    FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_VERBOSE, "length=" + m_tlv.length.ToString());
                    FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_VERBOSE, "value1=" + m_tlv.value1.ToString());
                    FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_VERBOSE, "value2=" + m_tlv.value2.ToString());

                    switch (m_tlv.tag)
                    {
                        // New test: zero both counters and reset their colours and lamps. Then
                        // push the current DTR (signal 1) and RTS (signal 2) button states to the
                        // engine, using the same ids the DTR and RTS buttons use.
                        case (UInt32)BertMessageServer.MESSAGES.TEST_START:
                            gauge_ErrorCounter.NumberGauges[0].Text = "0";
                            UpdateErrorDisplay(Color.Yellow);
                            gauge_ErrorCountOverflow.BackFrame.BackColor = Color.Brown;
                            gauge_RunningCounter.NumberGauges[0].Text = "0";
                            gauge_RunningCounter.Labels[0].TextColor = runningDisplayDefaultColor;
                            gauge_RunningCountOverflow.BackFrame.BackColor = Color.Brown;
                            m_bms.SendMessage((UInt32)BertMessageServer.MESSAGES.SIGNAL_SET, 1, (Byte)(m_bDTR ? BertMessageServer.SIGNAL_TYPES.SIGNAL_ON : BertMessageServer.SIGNAL_TYPES.SIGNAL_OFF));
                            m_bms.SendMessage((UInt32)BertMessageServer.MESSAGES.SIGNAL_SET, 2, (Byte)(m_bRTS ? BertMessageServer.SIGNAL_TYPES.SIGNAL_ON : BertMessageServer.SIGNAL_TYPES.SIGNAL_OFF));
                            m_bRSTBtnEnabled = true;
                            m_bStarting = false;
                            // A stop asked for while the start was pending is carried out now that
                            // the start is confirmed, through the TEST_STOP path because
                            // m_bStarted is expected to be set by then.
                            if (m_bAbortStart)
                            {
                                StopTest(true);
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.BERT_FAILURE:
                            // The only reply to a BERT failure report is a DYING_GASP message. No
                            // display changes here.
                            m_bms.SendMessage((UInt32)BertMessageServer.MESSAGES.DYING_GASP);
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.TEST_COMPLETE:
                            // Completion is recorded before the code is checked. A NORMAL code
                            // shows nothing, and every other code, known or not, shows an error
                            // box.
                            m_bms.Completed = true;
                            FsTracer.FsTraceLine (3,"DALSAVO: Test Complete:" + m_tlv.dwValue.ToString());
                            // The card index is copied before the modal box, which keeps the
                            // message tied to the port that was in use.
                            int iCardIdxInUse = m_iCardIdxInUse;
                            switch ((BertMessageServer.TEST_COMPLETE_CODES)m_tlv.dwValue)
                            {
                                case BertMessageServer.TEST_COMPLETE_CODES.NORMAL:
                                    break;
                                case BertMessageServer.TEST_COMPLETE_CODES.FAILED_TO_OPEN_PORT:
                                    // For Int_TT and Ext_TT clocking, the open-failure message
                                    // adds a hint about Terminal Timing support.
                                    bool bENSTtype = (m_ClockingType == ClockingType.Int_TT || m_ClockingType == ClockingType.Ext_TT);
                                    MessageBox.Show("Failed to open the FarSync Port [" + DevInfo.DeviceEntryToStr(iCardIdxInUse) + "].\n\nEnsure that the Farsync Device/Card is plugged in, listed in\n\n   \"Device Manager - FarSync WAN Adapters\" as SDCI" + DevInfo.DeviceEntryToDeviceNumber(iCardIdxInUse) + "\n\nand is not already in use." + (bENSTtype ? "\n\nIf the device is listed and available then ensure that Terminal Timing is supported by the FarSync device in use." : ""), "FarSync BERT", MessageBoxButtons.OK, MessageBoxIcon.Error);
                                    break;
                                case BertMessageServer.TEST_COMPLETE_CODES.RATE_NOT_SUITABLE:
                                    MessageBox.Show("The selected rate cannot be currently used for the selected FarSync port.\n\nNote that rates above 2Mbps require the BERT's Additional Configuration 'BERT Support' setting to be set to 'Hardware' and for a high-speed-compatible FarSync port to be selected", "FarSync BERT", MessageBoxButtons.OK, MessageBoxIcon.Error);
                                    break;
                                case BertMessageServer.TEST_COMPLETE_CODES.PORT_CANNOT_OPERATE_IN_ASYNC_MODE:
                                    MessageBox.Show("Async Mode is not supported by the selected FarSync port", "FarSync BERT", MessageBoxButtons.OK, MessageBoxIcon.Error);
                                    break;
                                case BertMessageServer.TEST_COMPLETE_CODES.INCOMPATIBLE_HARDWARE:
                                    MessageBox.Show("The FarSync BERT cannot be used with the selected FarSync port", "FarSync BERT", MessageBoxButtons.OK, MessageBoxIcon.Error);
                                    break;
                                default:
                                    MessageBox.Show(String.Format("Unexpected Error {0}", m_tlv.dwValue), "FarSync BERT", MessageBoxButtons.OK, MessageBoxIcon.Error);
                                    break;
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.SIGNAL_GET_RESPONSE:
                            // value1 picks the signal: 3 is CTS, 4 DCD, 6 RIV, 7 MIV. Any other id
                            // is ignored. value2 compared with SIGNAL_ON gives the state.
                            if (m_tlv.value1 == 3)
                            {
                                m_bCTS = m_tlv.value2 == (Byte)BertMessageServer.SIGNAL_TYPES.SIGNAL_ON;
                                UpdateSignalDisplays(m_bCTS, null, gauge_Indicators.Labels[CTS_LABEL_IDX]);
                            }
                            else if (m_tlv.value1 == 4)
                            {
                                m_bDCD = m_tlv.value2 == (Byte)BertMessageServer.SIGNAL_TYPES.SIGNAL_ON;
                                UpdateSignalDisplays(m_bDCD, null, gauge_Indicators.Labels[DCD_LABEL_IDX]);
                            }
                            else if (m_tlv.value1 == 6)
                            {
                                m_bRIV = m_tlv.value2 == (Byte)BertMessageServer.SIGNAL_TYPES.SIGNAL_ON;
                                UpdateSignalDisplays(m_bRIV, null, gauge_Indicators.Labels[RIV_LABEL_IDX]);
                            }
                            else if (m_tlv.value1 == 7)
                            {
                                // For MIV only the flag is stored, and the TIV and RIV labels are
                                // renamed with a trailing period instead of being recoloured.
                                m_bMIV = m_tlv.value2 == (Byte)BertMessageServer.SIGNAL_TYPES.SIGNAL_ON;
                                gauge_Indicators.Labels[TIV_LABEL_IDX].Text = "TIV.";
                                gauge_Indicators.Labels[RIV_LABEL_IDX].Text = "RIV.";
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.SYNC_STATE:
                            // The old LOS state is kept so the move from loss to sync can be
                            // detected and the running counter recoloured only on that change.
                            bool bOldLOSState = m_bLOS;
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_VERBOSE, "SyncState --> " + m_tlv.value1.ToString());
                            m_bLOS = m_tlv.value1 == (byte)BertMessageServer.SIG_SYNC_STATES.SYNC_STATE_INVALID;
                            UpdateSignalDisplays(m_bLOS, null, gauge_Indicators.Labels[LOS_LABEL_IDX]);
                            if (bOldLOSState && !m_bLOS)
                            {
                                UpdateCounterDisplay(runningDisplayDefaultColor);
                            }
                            // The first sync-valid report sets m_bAchievedSync for good. From then
                            // on UpdateTimeDisplay counts down the test length instead of the sync
                            // budget. This happens even if LOS was never seen.
                            if (!m_bLOS && !m_bAchievedSync)
                            {
                                m_bAchievedSync = true;
                                UpdateTestLengthLabel();
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.DURATION:
                            // i64Value is in microseconds. Integer division by 1,000,000 gives
                            // whole seconds, so 2,999,999 shows as 2.
                            m_Stats.Duration = m_tlv.i64Value;
                            UpdateRunningCounter(m_Stats.Duration / 1000000);
                            UpdateTimeDisplay(m_Stats.Duration / 1000000);
                            if (m_GlobalMode == GlobalMode.RTD)
                            {
                                UpdateRoundTripDelay();
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.RX_COUNT:
                            m_Stats.RxCount = m_tlv.i64Value;
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.RATE:
                            m_Stats.RxRate = m_tlv.i64Value;
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.BLOCK_COUNT:
                            m_Stats.BlockCount = m_tlv.i64Value;
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.BIT_ERROR_COUNT:
                            // The error flag is raised only when the count actually changes, so a
                            // repeated unchanged count does not sound an alert. The gauge is
                            // redrawn either way.
                            if (m_Stats.BitErrorCount != m_tlv.i64Value)
                            {
                                m_Stats.BitErrorCount = m_tlv.i64Value;
                                bUpdateErrCount = true;
                            }
                            if (m_TestType == TestType.Bit)
                            {
                                UpdateErrorCounter(m_Stats.BitErrorCount);
                            }
                            // For an All test, the display shows the sum of bit, CRC and
                            // framing errors, using the stored values for any counts not in this
                            // message.
                            if (m_TestType == TestType.All)
                            {
                                UpdateErrorCounter(m_Stats.BitErrorCount + m_Stats.CRCErrorCount + m_Stats.FramingErrorCount);
                            }

                            break;
                        // Block errors feed the gauge only for a Block test and never raise an
                        // alert flag.
                        case (UInt32)BertMessageServer.MESSAGES.BLOCK_ERROR_COUNT:
                            m_Stats.BlockErrorCount = m_tlv.i64Value;
                            if (m_TestType == TestType.Block)
                            {
                                UpdateErrorCounter(m_Stats.BlockErrorCount);
                            }
                            break;
                        // Errored seconds drive the gauge only when the test type is Sec.
                        case (UInt32)BertMessageServer.MESSAGES.ES_COUNT:
                            m_Stats.ES = m_tlv.i64Value;
                            if (m_TestType == TestType.Sec)
                            {
                                UpdateErrorCounter(m_Stats.ES);
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.SES_COUNT:
                            m_Stats.SES = m_tlv.i64Value;
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.AS_COUNT:
                            m_Stats.AS = m_tlv.i64Value;
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.LOS_DURATION:
                            m_Stats.LOSDuration = m_tlv.i64Value;
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.LOST_COUNT:
                            // A changed lost count raises the LOS alert flag, which wins over the
                            // error alert when both happen in one buffer.
                            if (m_Stats.LOSTCount != m_tlv.i64Value)
                            {
                                m_Stats.LOSTCount = m_tlv.i64Value;
                                bUpdateLOSDuration = true;
                            }
                            break;
                        // The cases above only store values in m_Stats. The statistics form sees
                        // them all at once when this marker arrives.
                        case (UInt32)BertMessageServer.MESSAGES.FRST_COMPLETE:
                            if (m_StatsForm != null)
                            {
                                m_StatsForm.UpdateStats(m_Stats);
                            }
                            break;
                        // CRC errors follow the same change-detection and display rules as bit
                        // errors.
                        case (UInt32)BertMessageServer.MESSAGES.CRC_ERROR_COUNT:
                            if (m_Stats.CRCErrorCount != m_tlv.i64Value)
                            {
                                m_Stats.CRCErrorCount = m_tlv.i64Value;
                                bUpdateErrCount = true;
                            }
                            if (m_TestType == TestType.CRC)
                            {
                                UpdateErrorCounter(m_Stats.CRCErrorCount);
                            }
                            if (m_TestType == TestType.All)
                            {
                                UpdateErrorCounter(m_Stats.BitErrorCount + m_Stats.CRCErrorCount + m_Stats.FramingErrorCount);
                            }
                            break;
                        // Framing errors follow the same change-detection and display rules as bit
                        // errors.
                        case (UInt32)BertMessageServer.MESSAGES.FRAMING_ERROR_COUNT:
                            if (m_Stats.FramingErrorCount != m_tlv.i64Value)
                            {
                                m_Stats.FramingErrorCount = m_tlv.i64Value;
                                bUpdateErrCount = true;
                            }
                            if (m_TestType == TestType.Framing)
                            {
                                UpdateErrorCounter(m_Stats.FramingErrorCount);
                            }
                            if (m_TestType == TestType.All)
                            {
                                UpdateErrorCounter(m_Stats.BitErrorCount + m_Stats.CRCErrorCount + m_Stats.FramingErrorCount);
                            }
                            break;
                        // In the _MD messages value1 is a slave id. Id 0 drives this panel's own
                        // countdown and running counter and refreshes the statistics dialog. Any
                        // other id updates only that slave's stored duration. Ids not in
                        // m_SlaveList are dropped.
                        case (UInt32)BertMessageServer.MESSAGES.DURATION_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "DURATION: slaveId " + m_tlv.value1.ToString() + " value " + m_tlv.i64Value2.ToString());
                            if (m_tlv.value1 == 0)
                            {
                                UpdateTimeDisplay(m_tlv.i64Value2 / 1000000);
                                UpdateRunningCounter(m_tlv.i64Value2 / 1000000);
                                if (m_StatsDlg != null)
                                {
                                    m_StatsDlg.UpdateStats(m_SlaveList, m_bStarted);
                                }
                            }
                            else
                            {
                                //Find the desired slave and update its duration
                                Modbus item = m_SlaveList.Find(i => i.SlaveId == m_tlv.value1);
                                if (item != null)
                                {
                                    item.Stats.Duration = m_tlv.i64Value2;
                                }
                            }
                            break;
                        // The per-slave cases that follow store i64Value2 raw, except AS and LOS
                        // duration, which are divided by 1,000,000 when stored.
                        case (UInt32)BertMessageServer.MESSAGES.RATE_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "RATE: slaveId " + m_tlv.value1.ToString() + " value " + m_tlv.i64Value2.ToString());
                            //Find the desired slave and update its rate
                            Modbus item2 = m_SlaveList.Find(i => i.SlaveId == m_tlv.value1);
                            if (item2 != null)
                            {
                                item2.Stats.RxRate = m_tlv.i64Value2;
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.RX_COUNT_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "RX_COUNT: slaveId " + m_tlv.value1.ToString() + " value " + m_tlv.i64Value2.ToString());
                            //Find the desired slave and update its rx count
                            Modbus item3 = m_SlaveList.Find(i => i.SlaveId == m_tlv.value1);
                            if (item3 != null)
                            {
                                item3.Stats.RxCount = m_tlv.i64Value2;
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.BLOCK_COUNT_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "BLOCK_COUNT: slaveId " + m_tlv.value1.ToString() + " value " + m_tlv.i64Value2.ToString());
                            //Find the desired slave and update its block count
                            Modbus item4 = m_SlaveList.Find(i => i.SlaveId == m_tlv.value1);
                            if (item4 != null)
                            {
                                item4.Stats.BlockCount = m_tlv.i64Value2;
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.BIT_ERROR_COUNT_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "BIT_ERROR_COUNT: slaveId " + m_tlv.value1.ToString() + " value " + m_tlv.i64Value2.ToString());
                            //Find the desired slave and update its bit error count
                            Modbus item5 = m_SlaveList.Find(i => i.SlaveId == m_tlv.value1);
                            if (item5 != null)
                            {
                                item5.Stats.BitErrorCount = m_tlv.i64Value2;
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.BLOCK_ERROR_COUNT_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_ERROR, "BLOCK_ERROR_COUNT: slaveId " + m_tlv.value1.ToString() + " value " + m_tlv.i64Value2.ToString());
                            //Find the desired slave and update its block error count
                            Modbus item6 = m_SlaveList.Find(i => i.SlaveId == m_tlv.value1);
                            if (item6 != null)
                            {
                                item6.Stats.BlockErrorCount = m_tlv.i64Value2;
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.ES_COUNT_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "ES_COUNT: slaveId " + m_tlv.value1.ToString() + " value " + m_tlv.i64Value2.ToString());
                            //Find the desired slave and update its ES count
                            Modbus item7 = m_SlaveList.Find(i => i.SlaveId == m_tlv.value1);
                            if (item7 != null)
                            {
                                item7.Stats.ES = m_tlv.i64Value2;
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.SES_COUNT_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "SES_COUNT: slaveId " + m_tlv.value1.ToString() + " value " + m_tlv.i64Value2.ToString());
                            //Find the desired slave and update its SES count
                            Modbus item8 = m_SlaveList.Find(i => i.SlaveId == m_tlv.value1);
                            if (item8 != null)
                            {
                                item8.Stats.SES = m_tlv.i64Value2;
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.AS_COUNT_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "TEST: AS_COUNT: slaveId " + m_tlv.value1.ToString() + " value " + m_tlv.i64Value2.ToString());
                            //Find the desired slave and update its AS count
                            Modbus item9 = m_SlaveList.Find(i => i.SlaveId == m_tlv.value1);
                            // AS is stored in whole seconds for slaves: 3,500,000 becomes 3. The
                            // non-multi-drop AS_COUNT case stores the raw value.
                            if (item9 != null)
                            {
                                item9.Stats.AS = m_tlv.i64Value2 / 1000000;
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.LOST_COUNT_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "LOST_COUNT: slaveId " + m_tlv.value1.ToString() + " value " + m_tlv.i64Value2.ToString());
                            //Find the desired slave and update its lost count
                            Modbus item10 = m_SlaveList.Find(i => i.SlaveId == m_tlv.value1);
                            if (item10 != null)
                            {
                                item10.Stats.LOSTCount = m_tlv.i64Value2;
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.LOS_DURATION_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "LOS_DURATION: slaveId " + m_tlv.value1.ToString() + " value " + m_tlv.i64Value2.ToString());
                            //Find the desired slave and update its LOS duration
                            Modbus item11 = m_SlaveList.Find(i => i.SlaveId == m_tlv.value1);
                            if (item11 != null)
                            {
                                // LOS duration is likewise divided to whole seconds for slaves,
                                // unlike the raw LOS_DURATION case.
                                item11.Stats.LOSDuration = m_tlv.i64Value2 / 1000000;
                            }
                            break;
                        // These three per-slave counts are traced only. Nothing is stored.
                        case (UInt32)BertMessageServer.MESSAGES.SYNCT_COUNT_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "SYNCT_COUNT: slaveId " + m_tlv.value1.ToString() + " value " + m_tlv.i64Value2.ToString());
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.CRC_ERROR_COUNT_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "CRC_ERROR_COUNT: slaveId " + m_tlv.value1.ToString() + " value " + m_tlv.i64Value2.ToString());
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.FRAMING_ERROR_COUNT_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "FRAMING_ERROR_COUNT: slaveId " + m_tlv.value1.ToString() + " value " + m_tlv.i64Value2.ToString());
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.SET_SLAVE_ACTIVE:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "SLAVE_ACTIVE: slaveId " + m_tlv.value1.ToString() + " active " + m_tlv.value2.ToString());
                            //Find the desired slave and update its active state
                            Modbus item12 = m_SlaveList.Find(i => i.SlaveId == m_tlv.value1);
                            if (item12 != null)
                            {
                                // Convert.ToBoolean on a byte treats any non-zero value as active.
                                item12.Active = Convert.ToBoolean(m_tlv.value2);
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.SIGNAL_CHANGE_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "SIGNAL_CHANGE: slaveId " + m_tlv.value1.ToString() + " type " + m_tlv.value2.ToString() + "val" + m_tlv.value3.ToString());
                            //Find the desired slave and update its signal state
                            Modbus item13 = m_SlaveList.Find(i => i.SlaveId == m_tlv.value1);
                            if (item13 != null)
                            {
                                // A DCD change sets the slave's RxInverted and a CTS change sets
                                // TxInverted, each true when the signal is ON. Other signal types
                                // are ignored. The dialog is refreshed even when the slave was not
                                // found.
                                if (m_tlv.value2 == (Byte)BertMessageServer.SIGNAL_CANONICAL_ID.SIGNAL_DCD)
                                {
                                    item13.RxInverted = m_tlv.value3 == (Byte)BertMessageServer.SIGNAL_TYPES.SIGNAL_ON;
                                }
                                else if(m_tlv.value2 == (Byte)BertMessageServer.SIGNAL_CANONICAL_ID.SIGNAL_CTS)
                                {
                                    item13.TxInverted = m_tlv.value3 == (Byte)BertMessageServer.SIGNAL_TYPES.SIGNAL_ON;
                                }
                            }
                            if (m_StatsDlg != null)
                            {
                                m_StatsDlg.UpdateStats(m_SlaveList, m_bStarted);
                            }                               
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.SYNC_STATE_MD:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "SYNC_STATE: slaveId " + m_tlv.value1.ToString() + " Sync value:" + m_tlv.value2.ToString());
                            // For slave id 0 only value2 == 1 acts, and only the first time. It
                            // marks sync, clears the LOS lamp, recolours the counter and zeroes
                            // every slave's stats, so the counts start from sync.
                            if (m_tlv.value1 == 0)
                            {
                                if (m_tlv.value2 == 1)
                                {
                                    if (!m_bAchievedSync)
                                    {
                                        m_bAchievedSync = true;
                                        UpdateSignalDisplays(false, null, gauge_Indicators.Labels[LOS_LABEL_IDX]);
                                        UpdateCounterDisplay(runningDisplayDefaultColor);
                                        UpdateTestLengthLabel();
                                        foreach (Modbus item in m_SlaveList)
                                        {
                                            item.Stats.Reset();
                                        }
                                        if (m_StatsDlg != null)
                                        {
                                            m_StatsDlg.UpdateStats(m_SlaveList, m_bStarted);
                                        }
                                    }
                                }
                            }
                            else
                            {
                                //Find the desired slave and update its sync state
                                Modbus item = m_SlaveList.Find(i => i.SlaveId == m_tlv.value1);
                                if (item != null)
                                {
                                    // Any non-zero value2 marks that slave as in sync.
                                    item.InSync = Convert.ToBoolean(m_tlv.value2);
                                }
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.RTD_LOST:
                            m_RoundTripDelayResults.LostPackets = m_tlv.i64Value;
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.RTD_PACKETS:
                            m_RoundTripDelayResults.RxPackets = m_tlv.i64Value;
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.RTD_TIME:
                            m_RoundTripDelayResults.RTDTime = m_tlv.dwValue;
                            break;
                        // Each record gives one histogram bucket: dwValue is the delay and
                        // dwValue2 the count. An existing bucket's count is replaced, not added
                        // to, so the engine is expected to send running totals.
                        case (UInt32)BertMessageServer.MESSAGES.RTD_TIMES:
                            {
                                UInt32 resultTime = (UInt32)m_tlv.dwValue;
                                UInt32 resultCount = (UInt32)m_tlv.dwValue2;
                                if (m_RoundTripDelayResults.RTDTimes.ContainsKey(resultTime))
                                {
                                    m_RoundTripDelayResults.RTDTimes[resultTime] = resultCount;
                                }
                                else
                                {
                                    m_RoundTripDelayResults.RTDTimes.Add(resultTime, resultCount);
                                }
                                // Each delay is checked against both Min and Max (an else-if
                                // here left Max at 0 when the first delay set Min).
                                if (resultTime < m_RoundTripDelayResults.Min)
                                {
                                    m_RoundTripDelayResults.Min = resultTime;
                                }
                                if (resultTime > m_RoundTripDelayResults.Max)
                                {
                                    m_RoundTripDelayResults.Max = resultTime;
                                }
                            }
                            break;
                        case (UInt32)BertMessageServer.MESSAGES.RTD_TREND:
                            m_RoundTripDelayResults.TrendTime = m_tlv.dwValue;
                            break;
                        default:
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_ERROR, "Unknown Message" + m_tlv.tag.ToString());
                            break;
                    }
                } while (offset < length);

                // Runs once per buffer. While timer_ErrorCount is running no sound plays, and the
                // outstanding flags only record that another alert arrived. Otherwise one sound
                // plays (LOS before errors) and the timer starts.
                if (m_bAudibleAlerts)
                {
                    if (timer_ErrorCount.Enabled)
                    {
                        if (bUpdateLOSDuration)
                        {
                            m_bLOSAlertOutstanding = true;
                        }
                        else if (bUpdateErrCount)
                        {
                            m_bErrorAlertOutstanding = true;
                        }
                    }
                    else
                    {
                        if (bUpdateLOSDuration)
                        {
                            System.Media.SystemSounds.Exclamation.Play();
                            timer_ErrorCount.Enabled = true;
                        }
                        else if (bUpdateErrCount)
                        {
                            System.Media.SystemSounds.Beep.Play();
                            timer_ErrorCount.Enabled = true;
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                // Failures are traced and dropped. Records decoded before the failure keep their
                // effect, and the alert step is skipped for this buffer.
                System.Diagnostics.Trace.WriteLine(ex.ToString());
            }

        }



        private void PowerBtn_ClickButtonArea(Object Sender, EventArgs e)
        {
            // Mono replacement: its Application.Exit closes the owned results windows with no Owner.
            CloseResultsDialogs();
            Application.Exit();
        }

        /// <summary>
        /// Sets the lit or dark colour of one indicator label and, if given, its button. When on,
        /// the button is red, and the label is red for the LOS label and yellow for any other. When
        /// off, both are dark slate grey. Pass null for indicators that have no button.
        /// </summary>
        private void UpdateSignalDisplays(bool bOn, CButtonLib.CButton button, GaugeLabel label)
        {
            if (bOn)
            {
                if (button != null)
                {
                    button.ForeColor = Color.Red;
                }
                label.TextColor = label.Text == "LOS" ? Color.Red : Color.Yellow;
            }
            else
            {
                if (button != null)
                {
                    button.ForeColor = Color.DarkSlateGray;
                }
                label.TextColor = Color.DarkSlateGray;
            }
        }

        /// <summary>
        /// With advanced clocking on, the clock button is greyed and disabled and the clocking
        /// label goes dark red. Otherwise both are restored.
        /// </summary>
        private void UpdateClockingDisplay()
        {
            if (m_bAdvancedClocking)
            {
                gauge_Modes.Labels[CLOCKING_LABEL_IDX].TextColor = Color.DarkRed;
                ClockBtn.ForeColor = SystemColors.ControlDarkDark;
                ClockBtn.Enabled = false;
            }
            else
            {
                gauge_Modes.Labels[CLOCKING_LABEL_IDX].TextColor = Color.Yellow;
                ClockBtn.ForeColor = SystemColors.ControlText;
                ClockBtn.Enabled = true;
            }
        }

        /// <summary>
        /// Sets the LED colour of the running counter digits. Callers pass the colour for the
        /// current state, which a BER multi-drop slave overrides.
        /// </summary>
        private void UpdateCounterDisplay(Color color)
        {
            NumberGauge ngRunningCounter = gauge_RunningCounter.NumberGauges[0];
            
            Color totalStatsColor = color;
            //If multidrop and a slave then must use brown
            if (m_GlobalMode == GlobalMode.BER && m_MultiDropMode && m_MultiDropDesignation == MultiDropDesignation.Slave)
            {
                totalStatsColor = Color.Brown;
            }

            ngRunningCounter.LedDigital.OnColor = totalStatsColor;
        }

        /// <summary>
        /// Sets the error counter label colour, with brown forced in RTD and multi-drop modes.
        /// </summary>
        private void UpdateErrorDisplay(Color color)
        {
            Color errorColor = color;
            // RTD and multi-drop show the error counter disabled (SetFunction), so its label stays
            // brown there.
            if (m_GlobalMode == GlobalMode.RTD || m_MultiDropMode)
            {
                errorColor = Color.Brown;
            }

            gauge_ErrorCounter.Labels[0].TextColor = errorColor;
        }

        /// <summary>
        /// m_iCardIdx of -1 means no fixed port was chosen. The label then shows the card in use,
        /// or "ANY" when there is none, as after StopTest sets m_iCardIdxInUse to -1.
        /// </summary>
        private void UpdatePortDisplay()
        {
            string strPort = "ANY";
            if (m_iCardIdx == -1)
            {
                if (m_iCardIdxInUse != -1)
                {
                    strPort = DevInfo.DeviceEntryToStr(m_iCardIdxInUse);
                }
            }
            else
            {
                strPort = DevInfo.DeviceEntryToStr(m_iCardIdx);
            }

            gauge_Modes.Labels[PORT_LABEL_IDX].Text = strPort;
        }

        /// <summary>
        /// Toggles RTS, updates its button and label, and sends the new state as signal 2, the same
        /// id TEST_START uses.
        /// </summary>
        private void RTSBtn_ClickButtonArea(Object Sender, EventArgs e)
        {
            CButtonLib.CButton btb = (CButtonLib.CButton)Sender;

            m_bRTS = !m_bRTS;
            UpdateSignalDisplays(m_bRTS, btb, gauge_Indicators.Labels[RTS_LABEL_IDX]);
            m_bms.SendMessage((UInt32)BertMessageServer.MESSAGES.SIGNAL_SET, 2, (Byte)(m_bRTS ? BertMessageServer.SIGNAL_TYPES.SIGNAL_ON : BertMessageServer.SIGNAL_TYPES.SIGNAL_OFF));
        }

        /// <summary>
        /// Toggles DTR, updates its button and label, and sends the new state as signal 1.
        /// </summary>
        private void DTRBtn_ClickButtonArea(Object Sender, EventArgs e)
        {
            CButtonLib.CButton btb = (CButtonLib.CButton)Sender;

            m_bDTR = !m_bDTR;
            UpdateSignalDisplays(m_bDTR, btb, gauge_Indicators.Labels[DTR_LABEL_IDX]);
            m_bms.SendMessage((UInt32)BertMessageServer.MESSAGES.SIGNAL_SET, 1, (Byte)(m_bDTR ? BertMessageServer.SIGNAL_TYPES.SIGNAL_ON : BertMessageServer.SIGNAL_TYPES.SIGNAL_OFF));
        }

        /// <summary>
        /// With a running test and bWaitForConfirmation, it only sends TEST_STOP and disables the
        /// start/stop button. The panel reset is left for a later immediate stop, such as the one
        /// Disconnected makes. Otherwise it stops the server at once and resets the panel.
        /// </summary>
        private void StopTest(bool bWaitForConfirmation)
        {
            if (m_bStarted && bWaitForConfirmation)
            {
                m_bms.SendMessage((UInt32)BertMessageServer.MESSAGES.TEST_STOP);
                m_bRSTBtnEnabled = false;
            }
            else
            {
                m_bms.Stop();
                m_bRSTBtnEnabled = true;
                // The engine-reported inputs and LOS are cleared and their lamps darkened, so
                // stale states do not stay lit after the test.
                m_bCTS = m_bDCD = m_bRIV = m_bLOS = false;
                UpdateSignalDisplays(m_bCTS, null, gauge_Indicators.Labels[CTS_LABEL_IDX]);
                UpdateSignalDisplays(m_bDCD, null, gauge_Indicators.Labels[DCD_LABEL_IDX]);
                UpdateSignalDisplays(m_bRIV, null, gauge_Indicators.Labels[RIV_LABEL_IDX]);
                UpdateSignalDisplays(m_bLOS, null, gauge_Indicators.Labels[LOS_LABEL_IDX]);

                // Stopping the alert timer and clearing both outstanding flags means no alert from
                // this test carries over.
                timer_ErrorCount.Enabled = false;
                m_bErrorAlertOutstanding = false;
                m_bLOSAlertOutstanding = false;
                timer_RunningCount.Enabled = false;

                gauge_ErrorCounter.Labels[0].TextColor = Color.Brown;
                gauge_RunningCounter.Labels[0].TextColor = Color.Brown;

                UpdateCounterDisplay(Color.Yellow);

                m_bStarted = false;

                RSTBtn.Image = global::dalsavo.Properties.Resources.play;

                m_iCardIdxInUse = -1;
                UpdatePortDisplay();

                m_bStarting = m_bAbortStart = false;

                // m_bCleanedUp makes the test-length label and time display reset run only once
                // per cleanup, even if StopTest is called again.
                if (!m_bCleanedUp)
                {
                    UpdateTestLengthLabel();
                    SetTimeDisplay();
                    m_bCleanedUp = true;
                }
            }
        }
    }
}
