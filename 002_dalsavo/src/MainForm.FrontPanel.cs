/*
 * Drives the main form's front panel. It turns mode, clocking, interface, test-type, pattern and
 * test-length selections held in form fields into gauge labels, knob colours and button states. It
 * also turns button clicks and knob moves back into changes to those fields. The Rotate methods
 * step a field through a fixed cycle and then call the matching Set method to refresh its label.
 * SetFunction chooses which controls are enabled from the global mode and multidrop role, reopens
 * any open results window, and ends with SetMode. A message filter, present while the form has a
 * handle, records held keys so click handlers can read a held digit.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Net.Sockets;
using System.Xml.XPath;
using System.IO.Ports;
using System.Deployment.Application;
using System.Runtime.InteropServices;
using System.Windows.Forms.DataVisualization.Charting;
using CButtonLib;

using Steware.Wincontrol.Annunciator;
using Steware.Wincontrol.Gauges;
using Steware.Wincontrol.XmlAccess;

namespace dalsavo
{
	public partial class MainForm : System.Windows.Forms.Form, IMessageFilter
	{
		/// <summary>
		/// Rebuilds the enabled or disabled look of every front-panel control for the current
		/// global mode. It is also where the results windows get swapped to suit that mode. Because
		/// it ends with SetMode, which calls StopTest(true), each call stops any running test.
		/// </summary>
		private void SetFunction()
        {
            // The pattern and test-length dials each use gauge index 0, with its first scale and
            // first knob. The time display reads hours, minutes and seconds from number gauges 0,
            // 1 and 2.
            AnnularGauge Pattern = gauge_Pattern.AnnularGauges[0];
            AnnularScale PatternScale = gauge_Pattern.AnnularGauges[0].Scales[0];
            Knob PatternKnob = gauge_Pattern.AnnularGauges[0].Knobs[0];

            AnnularGauge TestLength = gauge_TestLength.AnnularGauges[0];
            AnnularScale TestLengthScale = gauge_TestLength.AnnularGauges[0].Scales[0];
            Knob TestLengthKnob = gauge_TestLength.AnnularGauges[0].Knobs[0];

            NumberGauge TimeHours = gauge_TimeDisplay.NumberGauges[0];
            NumberGauge TimeMinutes = gauge_TimeDisplay.NumberGauges[1];
            NumberGauge TimeSeconds = gauge_TimeDisplay.NumberGauges[2];
            GaugeLabel TimeMinutesLabel = gauge_TimeDisplay.Labels[0];
            GaugeLabel TimeSecondsLabel = gauge_TimeDisplay.Labels[1];

            NumberGauge BitCounter = gauge_ErrorCounter.NumberGauges[0];
            GaugeLabel BitsLabel = gauge_ErrorCounter.Labels[0];

            NumberGauge RunningCounter = gauge_RunningCounter.NumberGauges[0];
            GaugeLabel RunningLabel = gauge_RunningCounter.Labels[0];

            Color PatternColor, PatternInnerColor;
            Color TestLengthColor, TestLengthInnerColor;

            // Only plain BER mode, meaning neither RTD nor multidrop, sets this from m_bTIV. Every
            // other mode leaves the TIV indicator showing false.
            bool bLoopback = false;

            // Every flag starts true, and the branches below only clear them, so plain BER mode
            // leaves all controls enabled.
            bool bRateEnabled = true;
            bool bPatternEnabled = true;
            bool bTestTypeEnabled = true;
            bool bErrInsertEnabled = true;
            bool bErrCounterEnabled = true;
            bool bTestLengthEnabled = true;
            bool bLengthLabelEnabled = true;
            bool bTimeDialEnabled = true;
            bool bRunningAsync = true;

            // "White" colours are used for button text, knob bodies and scale ticks and labels.
            // "Black" colours are used for knob mark borders. The Label pair is used for the
            // yellow gauge labels and LED counters, and the LEDTime values for the time display.
            Color WhiteNormal = SystemColors.ControlText;
            Color WhiteDisabled = SystemColors.ControlDarkDark;
            Color WhiteNormalLabel = SystemColors.ControlText;
            Color WhiteDisabledLabel = SystemColors.ControlDarkDark;
            Color BlackNormal = Color.White;
            Color BlackDisabled = SystemColors.ControlDark;
            Color BlackNormalLabel = SystemColors.ControlText;
            Color BlackDisabledLabel = SystemColors.ControlDarkDark;
            Color LabelNormal = Color.Yellow;
            Color LabelDisabled = Color.Brown;
            Color LEDTimeOnNormal = Color.LightGreen;
            Color LEDTimeOnDisabled = Color.DarkGreen;
            Color LEDTimeBackground = Color.Black;
            Color LEDTimeBackgroundDisabled = SystemColors.ControlDarkDark;

            // RTD always counts as a Time length, the same substitution the test-length handlers
            // make. Only SyncTime switches the time display from green to red.
            if ((m_GlobalMode == GlobalMode.RTD ? LengthType.Time : m_LengthType) == LengthType.SyncTime) {
                LEDTimeOnNormal = Color.Red;
                LEDTimeOnDisabled = Color.DarkRed;
            }

            gauge_Modes.Labels[FUNCTION_LABEL_IDX].Text = m_GlobalMode == GlobalMode.BER ? "BER" : "RTD";

            // set the Test Length knob
            this.SetTestLengthDial();

            // Results windows are touched only if one is already open. Closing and reopening picks
            // the kind that fits the new mode: round-trip delay in RTD, the stats dialog in
            // multidrop, and the stats form otherwise.
            if (m_StatsDlg != null || m_StatsForm != null || m_RoundTripDelayDlg != null)
            {
                this.CloseResultsDialogs();
                if (m_GlobalMode == GlobalMode.RTD)
                    this.OpenRoundTripDelayDlg();
                else if (m_MultiDropMode)
                    this.OpenStatsDlg();
                else
                    this.OpenStatsForm();
            }


            // RTD disables everything except the test-length dial and time display. Multidrop
            // disables test type and the error counter. A multidrop slave also loses pattern, test
            // length, error insert, the running counter and the time dial. The mode (rate) button
            // is disabled only in RTD.
            if (m_GlobalMode == GlobalMode.RTD)
            {
                bPatternEnabled = false;
                bRateEnabled = false;
                bTestTypeEnabled = false;
                bErrInsertEnabled = false;
                bErrCounterEnabled = false;
                bLengthLabelEnabled = false;
            }
            else if (m_MultiDropMode)
            {
                bTestTypeEnabled = false;
                bErrCounterEnabled = false;

                if (m_MultiDropDesignation == MultiDropDesignation.Slave)
                {
                    bPatternEnabled = false;
                    bTestLengthEnabled = false;
                    bLengthLabelEnabled = false;
                    bErrInsertEnabled = false;
                    bRunningAsync = false;
                    bTimeDialEnabled = false;
                }
            }
            else  // m_GlobalMode == GlobalMode.BER
            {
                bLoopback = m_bTIV;
            }

            // Set the mode button
            ModeBtn.Enabled = bRateEnabled;
            // Each disabled button also gets darker text, so its state is visible on top of the
            // skinned button face.
            ModeBtn.ForeColor = (bRateEnabled ? WhiteNormal : WhiteDisabled);
            // Set the test type button
            TestBtn.Enabled = bTestTypeEnabled;
            TestBtn.ForeColor = bTestTypeEnabled ? WhiteNormal : WhiteDisabled;
            // Set the err ins button
            ErrBtn.Enabled = bErrInsertEnabled;
            ErrBtn.ForeColor = bErrInsertEnabled ? WhiteNormal : WhiteDisabled;
    

            gauge_Modes.Labels[TESTTYPE_LABEL_IDX].TextColor = bTestTypeEnabled ? LabelNormal : LabelDisabled;
            
            BitCounter.LedDigital.OnColor = bErrCounterEnabled ? LabelNormal : LabelDisabled;
            BitsLabel.TextColor = bErrCounterEnabled ? LabelNormal : LabelDisabled;

            RunningCounter.LedDigital.OnColor = bRunningAsync ? LabelNormal : LabelDisabled;
            RunningLabel.TextColor = bRunningAsync ? LabelNormal : LabelDisabled;

            // Shows the loopback state on the TIV indicator label; null is passed for the second
            // display argument.
            this.UpdateSignalDisplays(bLoopback, null, gauge_Indicators.Labels[TIV_LABEL_IDX]);

            // Set the pattern dial and knob
            PatternColor = bPatternEnabled ? WhiteNormal : WhiteDisabled;
            PatternInnerColor = bPatternEnabled ? BlackNormal : BlackDisabled;
            label_Pattern.ForeColor = bPatternEnabled ? WhiteNormalLabel : WhiteDisabledLabel;
            Pattern.Enabled = bPatternEnabled;
            PatternKnob.Color = PatternColor;
            PatternKnob.MarkStyle.BorderColor = PatternInnerColor;
            // One loop index runs over both ticks and labels, bounded by the tick count, so
            // CustomLabels must hold at least as many entries as CustomTicks.
            for (int i = 0; i < PatternScale.CustomTicks.Count; i++)
            {
                PatternScale.CustomTicks[i].Color = PatternColor;
                PatternScale.CustomLabels[i].Color = PatternColor;
            }
            

            // Set the test length dial and knob
            TestLengthColor = bTestLengthEnabled ? WhiteNormal : WhiteDisabled;
            TestLengthInnerColor = bTestLengthEnabled ? BlackNormal : BlackDisabled;
            // In RTD the length label keeps its normal colour even though bLengthLabelEnabled was
            // cleared, because RTD still uses the time length.
            label_Length.ForeColor = m_GlobalMode == GlobalMode.RTD ? WhiteNormalLabel : bLengthLabelEnabled ? WhiteNormalLabel : WhiteDisabledLabel;
            label_LeftArrow.Image = bTestLengthEnabled ? Properties.Resources.leftArrow : Properties.Resources.leftArrowDisabled;
            label_RightArrow.Image = bTestLengthEnabled ? Properties.Resources.rightArrow : Properties.Resources.rightArrowDisabled;
            label_TimePlus.ForeColor = bTestLengthEnabled ? WhiteNormalLabel : WhiteDisabledLabel;
            label_TimeMinus.ForeColor = bTestLengthEnabled ? WhiteNormalLabel : WhiteDisabledLabel;
            TestLength.Enabled = bTestLengthEnabled;
            TestLengthKnob.Color = TestLengthColor;
            TestLengthKnob.MarkStyle.BorderColor = TestLengthInnerColor;
            for (int i = 0; i < TestLengthScale.CustomTicks.Count; i++)
            {
                TestLengthScale.CustomTicks[i].Color = TestLengthColor;
                TestLengthScale.CustomLabels[i].Color = TestLengthColor;
            }


            // Set the time display and dial
            TimeHours.LedDigital.OnColor = bTimeDialEnabled ? LEDTimeOnNormal : LEDTimeOnDisabled;
            // Only the hours gauge's back frame switches background colour. Minutes, seconds and
            // their labels change only the LED colour.
            TimeHours.BackFrame.BackColor = bTimeDialEnabled ? LEDTimeBackground : LEDTimeBackgroundDisabled;
            TimeMinutes.LedDigital.OnColor = bTimeDialEnabled ? LEDTimeOnNormal : LEDTimeOnDisabled;
            TimeSeconds.LedDigital.OnColor = bTimeDialEnabled ? LEDTimeOnNormal : LEDTimeOnDisabled;
            TimeMinutesLabel.TextColor = bTimeDialEnabled ? LEDTimeOnNormal : LEDTimeOnDisabled;
            TimeSecondsLabel.TextColor = bTimeDialEnabled ? LEDTimeOnNormal : LEDTimeOnDisabled;
            gauge_TimeDisplay.Enabled = bTimeDialEnabled;

            // Set the mode text
            SetMode();
        }
		
		/// <summary>
		/// ASYNC is shown only in BER. In RTD the label reads SYNC whatever m_bAsync holds. The
		/// test is stopped before the label and rate labels are refreshed.
		/// </summary>
		private void SetMode()
		{
			bool bAsync = m_bAsync && (m_GlobalMode == GlobalMode.BER);
            StopTest(true);
            gauge_Modes.Labels[MODE_LABEL_IDX].Text = bAsync ? "ASYNC" : "SYNC";
            UpdateRateLabels();
        }

		/// <summary>
		/// Any clocking value without its own case, including Internal, is shown as INTERNAL.
		/// </summary>
		private void SetClockingType()
		{
			string ToSet;
			switch(m_ClockingType)
			{
				case ClockingType.Internal:
					ToSet = "INTERNAL";
					break;
				case ClockingType.External:
					ToSet = "EXTERNAL";
					break;
				case ClockingType.Int_TT:
					ToSet = "INT + TT";
					break;
				case ClockingType.Ext_TT:
					ToSet = "EXT + TT";
					break;
                case ClockingType.Bidirect:
                    ToSet = "BIDIRECT";
                    break;
				default:
					ToSet = "INTERNAL";
					break;
			}
			gauge_Modes.Labels[CLOCKING_LABEL_IDX].Text = ToSet;
		}

		/// <summary>
		/// Stops the test, then cycles Internal, External, INT + TT, EXT + TT, Bidirect and back to
		/// Internal. A value outside that cycle is left unchanged, but the label is still
		/// refreshed.
		/// </summary>
		private void RotateClockingType()
		{
            StopTest(true);
            if (m_ClockingType == ClockingType.Internal)
			{
				m_ClockingType = ClockingType.External;
			}
			else if (m_ClockingType == ClockingType.External)
			{
				m_ClockingType = ClockingType.Int_TT;
			}
			else if (m_ClockingType == ClockingType.Int_TT)
			{
				m_ClockingType = ClockingType.Ext_TT;
			}
			else if (m_ClockingType == ClockingType.Ext_TT)
			{
				m_ClockingType = ClockingType.Bidirect;
			}
			else if (m_ClockingType == ClockingType.Bidirect)
			{
				m_ClockingType = ClockingType.Internal;
			}
			SetClockingType();
		}

		/// <summary>
		/// Sets the test-type label, then recomputes the error counter for the selected type when
		/// statistics exist. The CRC type is labelled PARITY.
		/// </summary>
		private void SetTestType()
		{
			switch(m_TestType)
			{	
				case TestType.All:
					gauge_Modes.Labels[TESTTYPE_LABEL_IDX].Text = "ALL";
					break;
				case TestType.Bit:
					gauge_Modes.Labels[TESTTYPE_LABEL_IDX].Text = "BIT";
					break;
				case TestType.Block:
					gauge_Modes.Labels[TESTTYPE_LABEL_IDX].Text = "BLOCK";
					break;
				case TestType.Sec:
					gauge_Modes.Labels[TESTTYPE_LABEL_IDX].Text = "SECONDS";
					break;
                case TestType.CRC:
                    gauge_Modes.Labels[TESTTYPE_LABEL_IDX].Text = "PARITY";
                    break;
                case TestType.Framing:
                    gauge_Modes.Labels[TESTTYPE_LABEL_IDX].Text = "FRAME";
                    break;
            }
			if(m_Stats != null)
			{
                long Stat;
				switch(m_TestType)
				{
					case TestType.All:
						// "All" sums bit, CRC and framing errors but not block errors or errored
						// seconds. For example, 3 bit + 1 CRC + 2 framing shows 6.
						Stat = m_Stats.BitErrorCount + m_Stats.CRCErrorCount + m_Stats.FramingErrorCount;
						break;
					case TestType.Bit:
						Stat = m_Stats.BitErrorCount;
						break;
					case TestType.Block:
						Stat = m_Stats.BlockErrorCount;
						break;
					case TestType.Sec:
						Stat = m_Stats.ES;
						break;
                    case TestType.CRC:
                        Stat = m_Stats.CRCErrorCount;
                        break;
                    case TestType.Framing:
                        Stat = m_Stats.FramingErrorCount;
                        break;
					default:
						Stat = 0;
						break;
				}
                this.UpdateErrorCounter(Stat);
			}
		}

		/// <summary>
		/// Cycles All, Bit, Block, Sec, CRC, Framing and back to All. Unlike the clocking and
		/// interface rotations it does not stop the test, so the counter switches to the new
		/// statistic live.
		/// </summary>
		private void RotateTestType()
		{
			switch(m_TestType)
			{
				case TestType.All:
					m_TestType = TestType.Bit;
					break;
				case TestType.Bit:
					m_TestType = TestType.Block;
					break;
				case TestType.Block:
					m_TestType = TestType.Sec;
					break;
				case TestType.Sec:
					m_TestType = TestType.CRC;
					break;
                case TestType.CRC:
                    m_TestType = TestType.Framing;
                    break;
                case TestType.Framing:
                    m_TestType = TestType.All;
                    break;
            }
			SetTestType();
		}

		/// <summary>
		/// V24 and any value without its own case are shown as V.24.
		/// </summary>
		private void SetInterfaceType()
		{
			string ToSet;
			switch(m_InterfaceType)
			{
				case InterfaceType.X21:
					ToSet = "X.21";
					break;
				case InterfaceType.V35:
					ToSet = "V.35";
					break;
				case InterfaceType.RS530:
					ToSet = "RS530";
					break;
                case InterfaceType.RS449:
                    ToSet = "RS449";
                    break;
                case InterfaceType.RS485_2W:
                    ToSet = "RS485-2W";
                    break;
                case InterfaceType.RS485_4W:
                    ToSet = "RS485-4W";
                    break;
                default:
					ToSet = "V.24";
					break;
			}
            gauge_Modes.Labels[INTERFACE_LABEL_IDX].Text = ToSet;
        }
		
		/// <summary>
		/// Stops the test, then cycles V.24, X.21, V.35, RS530, RS449, RS485-2W, RS485-4W and back
		/// to V.24, refreshing the label afterwards.
		/// </summary>
		private void RotateInterfaceType()
		{
            StopTest(true);
			if(m_InterfaceType == InterfaceType.V24)
			{
				this.m_InterfaceType = InterfaceType.X21;
			}
			else if(m_InterfaceType == InterfaceType.X21)
			{
				this.m_InterfaceType = InterfaceType.V35;
			}
			else if(m_InterfaceType == InterfaceType.V35)
			{
				this.m_InterfaceType = InterfaceType.RS530;
			}
            else if (m_InterfaceType == InterfaceType.RS530)
            {
                this.m_InterfaceType = InterfaceType.RS449;
            }
            else if (m_InterfaceType == InterfaceType.RS449)
            {
                this.m_InterfaceType = InterfaceType.RS485_2W;
            }
            else if (m_InterfaceType == InterfaceType.RS485_2W)
            {
                this.m_InterfaceType = InterfaceType.RS485_4W;
            }
            else if (m_InterfaceType == InterfaceType.RS485_4W)
            {
                this.m_InterfaceType = InterfaceType.V24;
            }
            SetInterfaceType();
		}

		private void ModeBtn_ClickButtonArea(object Sender, EventArgs e)
		{
            // The flag flips in every mode, but SetMode shows ASYNC only in BER. In RTD the toggle
            // has no visible effect until the mode returns to BER.
            this.m_bAsync = !m_bAsync;
			SetMode();
		}

		/// <summary>
		/// Wraps the raw knob value into 0–80 so the dial can turn past either end. C# % keeps the
		/// dividend's sign, so 85 gives 5, while -5 stays -5 and is then lifted to 75. The wrapped
		/// value is written back to the knob, and the rate index is its truncated quotient by
		/// RTD_TREND_WINDOW_SIZE.
		/// </summary>
		private void gauge_Rate_ValueChanged(object sender, Steware.Wincontrol.Gauges.ValueChangedEventArgs e)
		{
			int Offset = 0;
			FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_VERBOSE,"DALSAVO: Rate changed");
            StopTest(true);
			double Value = e.Value % 80.0;
			if(Value < 0.0)
			{
				Value = (double)80 + Value;
			}
			gauge_Rate.AnnularGauges[0].Knobs[0].Value = Value;
			this.m_RateIdx = (int)(Value / RTD_TREND_WINDOW_SIZE);
			if(Offset != 0)
			{
				this.m_bRestart = true;
			}
		}

		/// <summary>
		/// Same wrap into 0–80 as the rate knob, written back to the knob. Here the truncated
		/// quotient selects m_PatternIdx.
		/// </summary>
		private void gauge_Pattern_ValueChanged(object sender, Steware.Wincontrol.Gauges.ValueChangedEventArgs e)
		{
			int Offset = 0;
			FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_VERBOSE,"DALSAVO: Pattern changed");
            StopTest(true);
            double Value = e.Value % 80.0;
			if(Value < 0.0)
			{
				Value = (double)80 + Value;
			}
            gauge_Pattern.AnnularGauges[0].Knobs[0].Value = Value;
			this.m_PatternIdx = (int)(Value / RTD_TREND_WINDOW_SIZE);
			if(Offset != 0)
			{
				this.m_bRestart = true;
			}
        }

        // Control for use of test length knob
        private void gauge_TestLength_ValueChanged(object sender, Steware.Wincontrol.Gauges.ValueChangedEventArgs e)
        {
            int Offset = 0;

                // Any knob movement stops the running test before the length or time is changed.
                StopTest(true);

                // RTD always edits a time length, matching SetFunction and the double-click
                // handler.
                LengthType currentLengthType;
                if (m_GlobalMode == GlobalMode.RTD) {
                    currentLengthType = LengthType.Time; 
                } else {
                    currentLengthType = m_LengthType;
                }

                if (currentLengthType == LengthType.Time || currentLengthType == LengthType.SyncTime) {  // if Time
                    // In time modes the knob value is truncated to a whole number. In Cont mode
                    // that number is a total in seconds; in the other edit modes it is the value
                    // of the one field being edited.
                    int Value = (int)e.Value; 
                    int userTotalTime;  //local variable to store the total time the user input

                    // In continuous mode the total seconds are split into hours, minutes and
                    // seconds. For example, 3725 gives 1 hour, then a remainder of 125 gives 2
                    // minutes, leaving 5 seconds.
                    if (m_TimeEditMode == TimeEditMode.Cont) {
                        //set the mode back to continuous
                        if (currentLengthType == LengthType.Time) {
                            // Only Time restores green LEDs here. SyncTime keeps the red set up in
                            // SetFunction.
                            Color LEDOn = Color.LightGreen;
                            this.gauge_TimeDisplay.NumberGauges[0].LedDigital.OnColor = LEDOn;
                            this.gauge_TimeDisplay.NumberGauges[1].LedDigital.OnColor = LEDOn;
                            this.gauge_TimeDisplay.NumberGauges[2].LedDigital.OnColor = LEDOn;
                            this.gauge_TimeDisplay.Labels[0].TextColor = LEDOn;
                            this.gauge_TimeDisplay.Labels[1].TextColor = LEDOn;
                        }

                        // Peg the initial input
                        if (Value > 359990) {
                            Value = 359999;
                            this.gauge_TestLength.AnnularGauges[0].Knobs[0].Value = Value;
                        }
                        if (Value < 0) {
                            Value = 0;
                            this.gauge_TestLength.AnnularGauges[0].Knobs[0].Value = Value;
                        }
                        
                        // Convert seconds back into time
                        int Hours = Value / (60 * 60);
                        Value = Value % (60 * 60);
                        int Minutes = Value / 60;
                        Value = Value % 60;
                        int Seconds = Value;

                        //Set the pieces of the new time
                        this.gauge_TimeDisplay.NumberGauges[0].Value = (double)Hours;
                        this.gauge_TimeDisplay.NumberGauges[1].Value = (double)Minutes;
                        this.gauge_TimeDisplay.NumberGauges[2].Value = (double)Seconds;
                    }
                    //Secs
                    else if (m_TimeEditMode == TimeEditMode.Secs) {
                        //Peg the new value  
                        Value = Value % 60;
                        // A negative remainder is lifted into range, so -1 becomes 59 and 61
                        // becomes 1. Only the seconds digit changes; the knob is not rewritten.
                        if (Value < 0) {
                            Value = 60 + Value;
                        }
                        this.gauge_TimeDisplay.NumberGauges[2].Value = (double)Value;

                    }
                    //Mins
                    else if (m_TimeEditMode == TimeEditMode.Mins) {
                        //Peg the new value  
                        Value = Value % 60;
                        // Minutes wrap the same way as seconds, within 0–59, leaving hours and
                        // seconds as they were.
                        if (Value < 0) {
                            Value = 60 + Value;
                        }
                        this.gauge_TimeDisplay.NumberGauges[1].Value = (double)Value;
                    }
                    //Hrs
                    else if (m_TimeEditMode == TimeEditMode.Hrs) {
                        //Peg the new value
                        Value = Value % 100;
                        // Hours wrap within 0–99 to fit two digits, so -3 becomes 97.
                        if (Value < 0) {
                            Value = 100 + Value;
                        }
                        this.gauge_TimeDisplay.NumberGauges[0].Value = (double)Value;
                    }


                    // The total is rebuilt from all three displayed fields, so editing one field
                    // keeps the other two. For example, 1:02:05 gives 3725. The result goes to
                    // m_TestTime for Time and to m_SyncTime for SyncTime.
                    userTotalTime = ((int)this.gauge_TimeDisplay.NumberGauges[0].Value * 3600) + ((int)this.gauge_TimeDisplay.NumberGauges[1].Value * 60) + (int)this.gauge_TimeDisplay.NumberGauges[2].Value;
                    if (currentLengthType == LengthType.Time) {
                        m_TestTime = userTotalTime;
                    } else {
                        m_SyncTime = userTotalTime;
                    }
                    
                } else  // if Bits
                {
                    // In the bit-length case the knob wraps into 0–80 like the rate and pattern
                    // knobs, and the truncated quotient selects m_TestLengthIdx.
                    double Value = e.Value % 80.0;
                    if (Value < 0.0)
                    {
                        Value = 80.0 + Value;
                    }
                    this.gauge_TestLength.AnnularGauges[0].Knobs[0].Value = Value;
                    this.m_TestLengthIdx = (int)(Value / RTD_TREND_WINDOW_SIZE);
                }
                if (Offset != 0)
                {
                    this.m_bRestart = true;
                }
        }

        /// <summary>
        /// Whether the key is held down now, so a held digit counts at the click.
        /// </summary>
        private bool IsKeyPressed(Keys vKey) 
        {
            // GetAsyncKeyState throws under Mono: Ctrl and Shift come from ModifierKeys, other keys
            // from those seen going down and not yet up in any of the program's windows.
            if (vKey == Keys.ControlKey) return (ModifierKeys & Keys.Control) != 0;
            if (vKey == Keys.ShiftKey) return (ModifierKeys & Keys.Shift) != 0;
            // All other keys are answered from the set kept up to date by PreFilterMessage.
            return m_KeysDown.Contains(vKey);
        }
        /// <summary>
        /// Holds the key codes taken from WParam of key-down messages that have not yet seen a
        /// matching key-up.
        /// </summary>
        private System.Collections.Generic.HashSet<Keys> m_KeysDown = new System.Collections.Generic.HashSet<Keys>();
        // Mono replacement for GetAsyncKeyState: the key messages of every window pass this filter.
        public bool PreFilterMessage(ref Message m)
        {
            // HashSet.Add ignores duplicates, so auto-repeat key-downs for a held key add nothing,
            // and a single key-up removes it.
            if (m.Msg == 0x100) m_KeysDown.Add((Keys)(int)m.WParam);         // WM_KEYDOWN
            else if (m.Msg == 0x101) m_KeysDown.Remove((Keys)(int)m.WParam); // WM_KEYUP
            // Returning false passes every message on to its target; the filter only observes.
            return false;
        }
        /// <summary>
        /// The filter is added when the window handle is created and removed when it is destroyed,
        /// so it is registered only while the form has a handle.
        /// </summary>
        protected override void OnHandleCreated(EventArgs e) { Application.AddMessageFilter(this); base.OnHandleCreated(e); }
        protected override void OnHandleDestroyed(EventArgs e) { Application.RemoveMessageFilter(this); base.OnHandleDestroyed(e); }
        /// <summary>
        /// Clearing on deactivation stops a key released while another application had focus from
        /// staying counted as held.
        /// </summary>
        protected override void OnDeactivate(EventArgs e) { m_KeysDown.Clear(); base.OnDeactivate(e); }


        // Holding a key 1-9 while clicking selects the number of error bits to insert
		private void ErrBtn_ClickButtonArea(object Sender, EventArgs e)
        {
            // With no digit held, one error bit is inserted. Digits are checked from 1 up, so
            // holding 2 and 5 together gives 2.
            byte ErrBitCount = 1;
            if (IsKeyPressed(Keys.D1))
            {
                ErrBitCount = 1;
            }
            else if (IsKeyPressed(Keys.D2))
            {
                ErrBitCount = 2;
            }
            else if (IsKeyPressed(Keys.D3))
            {
                ErrBitCount = 3;
            }
            else if (IsKeyPressed(Keys.D4))
            {
                ErrBitCount = 4;
            }
            else if (IsKeyPressed(Keys.D5))
            {
                ErrBitCount = 5;
            }
            else if (IsKeyPressed(Keys.D6))
            {
                ErrBitCount = 6;
            }
            else if (IsKeyPressed(Keys.D7))
            {
                ErrBitCount = 7;
            }
            else if (IsKeyPressed(Keys.D8))
            {
                ErrBitCount = 8;
            }
            else if (IsKeyPressed(Keys.D9))
            {
                ErrBitCount = 9;
            }

            // insert error command
            m_bms.SendMessage((UInt32)BertMessageServer.MESSAGES.INSERT_ERRORS, ErrBitCount);
		}
        
        private void TestBtn_ClickButtonArea(object Sender, EventArgs e)
        {
            this.RotateTestType();
        }
        /// <summary>
        /// Sets the trace level from a held digit 1–3, checked in that order. Clicking with no
        /// digit held sets level 0.
        /// </summary>
        private void label_Logo_Click(object sender, EventArgs e)
        {
            int lvl = 0;
            if (IsKeyPressed(Keys.D1))
            {
                lvl = 1;
            }
            else if (IsKeyPressed(Keys.D2))
            {
                lvl = 2;
            }
            else if (IsKeyPressed(Keys.D3))
            {
                lvl = 3;
            }
            FsTracer.SetTraceLevel(lvl);
        }               
        private void ClockBtn_ClickButtonArea(object Sender, EventArgs e)
        {
            this.RotateClockingType();
        }
        private void gauge1_Click(object sender, EventArgs e)
        {
        }
        private void gauge1_DoubleClick(object sender, EventArgs e)
        {   }

		private void InterfaceBtn_ClickButtonArea(object Sender, EventArgs e)
		{
			this.RotateInterfaceType();
		}

		/// <summary>
		/// Opens the pattern-table dialog only in BER mode, stopping the test first. The form's
		/// current, user and default tables are handed to it, and the pattern labels are refreshed
		/// only when the dialog returns OK.
		/// </summary>
		private void gauge_Pattern_DoubleClick(object sender, EventArgs e)
		{
			if(m_GlobalMode == GlobalMode.BER)
			{
                StopTest(true);
                PatternTableCfgDlg f = new PatternTableCfgDlg();
				f.PatternTable = this.m_PatternTable;
				f.UserPatternTable = this.m_UserPatternTable;
                f.DefaultPatternTable = this.m_DefaultPatternTable;
                // X comes from the cursor, and Y places the dialog just above the form. If that
                // would go above the screen top, it goes just below the form instead. For example,
                // a form at Y 100 with a 300-high dialog gives -200, so the dialog is moved to 100
                // plus the form height.
                Point dialogLocation = System.Windows.Forms.Cursor.Position;
                dialogLocation.Y = this.Location.Y - f.Height;
                if (dialogLocation.Y < 0)
                {
                    dialogLocation.Y = this.Location.Y + this.Height;
                }
                f.DesktopLocation = dialogLocation;
				if(f.ShowDialog() == DialogResult.OK)
				{
					this.UpdatePatternLabels();
				}

			}
		}

        /// <summary>
        /// Leaves field editing and returns to continuous mode. It then refreshes the display
        /// colour, displayed value, dial value and dial labels, in that order.
        /// </summary>
        private void TimeDisplayEditEnd()
        {
            m_TimeEditMode = TimeEditMode.Cont;
            m_TimeDisplayEdit = false;
            SetTimeDisplayColor();
            SetTimeDisplayValue();
            SetTimeDialValue();
            SetTimeDialLabels();
        }

		/// <summary>
		/// Stops the test and clears time-display editing whatever the length type. A Length type
		/// opens the length-table dialog and refreshes the labels on OK. Time types, including RTD,
		/// end any field edit through TimeDisplayEditEnd.
		/// </summary>
		private void gauge_TestLength_DoubleClick(object sender, EventArgs e)
		{
            LengthType currentLengthType;
            if (m_GlobalMode == GlobalMode.RTD)
            {
                currentLengthType = LengthType.Time;
            }
            else
            {
                currentLengthType = m_LengthType;
            }

            this.StopTest(true);
            m_TimeDisplayEdit = false;
            if (currentLengthType == LengthType.Length)
			{
                TestLengthTableCfgDlg f = new TestLengthTableCfgDlg();
                f.TestLengthTable = this.m_TestLengthTable;
                f.DefaultTestLengthTable = this.m_DefaultTestLengthTable;
                Point dialogLocation = System.Windows.Forms.Cursor.Position;
                dialogLocation.Y = this.Location.Y - f.Height;
                if (dialogLocation.Y < 0)
                {
                    dialogLocation.Y = this.Location.Y + this.Height;
                }
                f.DesktopLocation = dialogLocation;
                if (f.ShowDialog() == DialogResult.OK)
				{
					this.UpdateTestLengthLabels();
				}
            }
            else
            {
                TimeDisplayEditEnd();
            }
        }
	}
}
