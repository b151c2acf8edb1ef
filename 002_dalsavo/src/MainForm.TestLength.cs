/*
 * Drives the main form's test-length controls: a dial that shows either a length index or a time
 * in seconds, a three-field hours/minutes/seconds display, and the label above them, along with
 * the statistics configuration dialog and switching between BER and RTD. Each method works out the
 * effective length type on its own: RTD always counts as Time, and otherwise m_LengthType is used.
 * Clicking the length label cycles the type and calls SetTestLengthDial, which reconfigures the
 * dial and then calls SetTimeDialLabels, SetTimeDisplay and UpdateTestLengthLabel. Clicking the
 * time display selects one field for editing and refreshes the dial, values, colours and labels in
 * that order. Every mode change stops the test and closes any pending field edit before
 * SetFunction runs.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Runtime.InteropServices;
using System.Collections.Generic;
using System.Xml.Serialization;

using Steware.Wincontrol.Gauges;
using System.Windows.Forms.DataVisualization;

using Steware_Modbus_Generic;

namespace dalsavo
{
    public partial class MainForm : System.Windows.Forms.Form
    {
        /// <summary>
        /// Shows the statistics configuration dialog modally. On OK it sends each slave's poll flag
        /// to the message server, adopts the dialog's two display modes, and replaces any open
        /// statistics window with a new one built from them.
        /// </summary>
        public void DoStatsCfgDlg()
        {
            // A fresh dialog is built on every call, so its placement comes from the form's stored
            // location fields and not from any earlier dialog.
            m_StatsCfgDlg = new StatsCfgDlg();

            List<bool> prevPoll = new List<bool>();

            // Save current checked state of items poll before doing dialog
            foreach (Modbus m in m_SlaveList)
            {
                prevPoll.Add(m.Poll);
            }

            // Pass to dialog
            m_StatsCfgDlg.SlaveList = m_SlaveList;

            // Pass current dialog right view state
            m_StatsCfgDlg.DisplayMode = m_MultiDropDisplayMode;
            // The dialog takes this mode as an int, so the enum is cast here and cast back when
            // the result is read on OK.
            m_StatsCfgDlg.PRDisplayMode = (int)m_ProportionalRateDisplayMode;

            // Set location of dialog
            if (!m_StatsCfgDlgLocationSet)
            {
                // Until m_StatsCfgDlgLocationSet is true the dialog is centred on screen. After
                // that it opens at the stored m_StatsCfgDlgLocation.
                m_StatsCfgDlg.StartPosition = FormStartPosition.CenterScreen;
            }
            else
            {
                m_StatsCfgDlg.StartPosition = FormStartPosition.Manual;
                m_StatsCfgDlg.Location = m_StatsCfgDlgLocation;
            }


            // ShowDialog blocks until the dialog closes. The dialog holds the same list object as
            // m_SlaveList, so any Poll changes it makes are exactly what the loop below sends.
            DialogResult dr = m_StatsCfgDlg.ShowDialog(this);

            switch (dr)
            {

                case System.Windows.Forms.DialogResult.OK:
                    {
                        // Send to slaves
                        int i = 0;
                        foreach (Modbus m in m_SlaveList)
                        {
                            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_ERROR, "BERTGUI SEND POLL SLAVE " + m.SlaveId + ", Poll?" + m.Poll);
                            // Each slave gets SET_SLAVE_POLL with its id and the poll flag as 1 or
                            // 0. The cast keeps only the low 8 bits of SlaveId, so ids must fit in
                            // a byte.
                            m_bms.SendMessage((UInt32)BertMessageServer.MESSAGES.SET_SLAVE_POLL, (byte)m.SlaveId, Convert.ToByte(m.Poll));
                            i++;
                        }

                        // Display mode
                        m_MultiDropDisplayMode = m_StatsCfgDlg.DisplayMode;
                        m_ProportionalRateDisplayMode = (ProportionalRateDisplayMode)m_StatsCfgDlg.PRDisplayMode;

                        // An open statistics window is closed and rebuilt rather than updated,
                        // because the display mode is passed to its constructor.
                        if (m_StatsDlg != null)
                        {
                            m_StatsDlg.Close();
                            m_StatsDlg = null;
                        }

                        m_StatsDlg = new StatsDlg(m_SlaveList, m_MultiDropDisplayMode);
                        m_StatsDlg.PRDisplayMode = m_ProportionalRateDisplayMode;

                        // The new window always opens at m_StatsDlgLocation, unlike the config
                        // dialog, which has a centred first-show case.
                        m_StatsDlg.StartPosition = FormStartPosition.Manual;
                        m_StatsDlg.Location      = m_StatsDlgLocation;
                        
                        m_StatsDlg.Show(this);

                        // The window is filled right away with the current slave list and started
                        // flag, so it does not appear empty.
                        m_StatsDlg.UpdateStats(m_SlaveList, m_bStarted);
                    }
                    break;

                // Any result other than OK, including closing the window, leaves the slaves and
                // display modes untouched; the console text says Cancel whatever the actual result
                // was.
                default:

                    Console.Out.WriteLine("Result was Cancel");
                    break;

            }

        }

        /// <summary>
        /// Shows the time display only when the effective type is Time or SyncTime, then repaints
        /// its colours and values. It forces the edit mode back to Cont, so any highlighted field
        /// is dropped. In Length mode it does nothing, and hiding the display is left to
        /// SetTestLengthDial.
        /// </summary>
        private void SetTimeDisplay()
        {

            LengthType md;
            if (m_GlobalMode == GlobalMode.RTD)
            {
                md = LengthType.Time;
            }
            else
            {
                md = m_LengthType;
            }
            if (md != LengthType.Length)
            {

                m_TimeEditMode = TimeEditMode.Cont;
                gauge_TimeDisplay.Visible = true;

                SetTimeDisplayColor();

                SetTimeDisplayValue();
            }


        }

        /// <summary>
        /// Reconfigures the dial for the effective length type. Length uses a 0 to 80 scale
        /// snapping in steps of 10, with the knob at index times 10; for example, m_TestLengthIdx 3
        /// puts the knob at 30. Time and SyncTime use a 0 to 60 scale with step 1, the knob set to
        /// m_TestTime or m_SyncTime, and the arrow and plus/minus labels shown. Both paths finish
        /// by updating the length label.
        /// </summary>
        private void SetTestLengthDial()
        {


            AnnularScale gs = gauge_TestLength.AnnularGauges[0].Scales[0];

            LengthType ltype;

            if (m_GlobalMode == GlobalMode.RTD)
            {
                ltype = LengthType.Time;
            }
            else
            {
                ltype = m_LengthType;
            }

            if (ltype == LengthType.Length)
            {
                int val = m_TestLengthIdx;

                gauge_TestLength.AnnularGauges[0].Scales[0].Maximum = 80;
                gauge_TestLength.AnnularGauges[0].Knobs[0].SnapValue = 10;
                gauge_TestLength.AnnularGauges[0].Knobs[0].Value = val * 10;

                label_TimePlus.Visible = false;
                label_TimeMinus.Visible = false;

                label_LeftArrow.Visible = false;
                label_RightArrow.Visible = false;

                gauge_TimeDisplay.Visible = false;

                // The loop requires CustomTicks and CustomLabels to hold at least
                // m_TestLengthTable.Count entries each, one tick and label per table entry.
                for (int i = 0; i < m_TestLengthTable.Count; i++)
                {
                    gs.CustomTicks[i].Visible = true;
                    gs.CustomLabels[i].Visible = true;
                }

                // The tick labels are refreshed after they are made visible again.
                UpdateTestLengthLabels();

            }
            else
            {
                gauge_TestLength.AnnularGauges[0].Scales[0].Maximum = 60;
                gauge_TestLength.AnnularGauges[0].Knobs[0].SnapValue = 1;
                if (ltype == LengthType.Time)
                {
                    gauge_TestLength.AnnularGauges[0].Knobs[0].Value = m_TestTime;
                }
                else
                {
                    gauge_TestLength.AnnularGauges[0].Knobs[0].Value = m_SyncTime;
                }

                // Starting at 1 keeps the first tick and label visible in the time modes, while
                // all the others are hidden.
                for (int i = 1; i < m_TestLengthTable.Count; i++)
                {
                    gs.CustomTicks[i].Visible = false;
                    gs.CustomLabels[i].Visible = false;
                }

                label_LeftArrow.Visible = true;
                label_RightArrow.Visible = true;
                label_TimePlus.Visible = true;
                label_TimeMinus.Visible = true;

                // The dial labels are set before SetTimeDisplay, which resets the edit mode to
                // Cont and repaints the display.
                SetTimeDialLabels();
                SetTimeDisplay();
                
            }

            // This runs for every length type, so the text above the dial always matches the
            // dial's new setup.
            UpdateTestLengthLabel();
        }

        /// <summary>
        /// Steps the length type through Length, Time, SyncTime and back to Length, then rebuilds
        /// the dial. Clicks are ignored in RTD and on a BER multidrop slave.
        /// </summary>
        private void label_TestLength_Click(object sender, EventArgs e)
        {

            // && binds tighter than ||, so this reads as (BER and multidrop slave) or RTD.
            if (m_GlobalMode == GlobalMode.BER && m_MultiDropMode && m_MultiDropDesignation == MultiDropDesignation.Slave
                || m_GlobalMode == GlobalMode.RTD)
            {
                // Do not allow this control under conditions above
                return;
            }

            // A pending field edit is closed before the length type moves on.
            if (m_TimeEditMode != TimeEditMode.Cont)
            {
                TimeDisplayEditEnd();
            }


            // Set next testlength value
            if (m_LengthType == LengthType.Length)
            {
                // Any value other than Length or Time falls to the last branch and wraps to
                // Length. Every branch resets the edit mode to Cont, so the new type starts with
                // no field selected.
                m_LengthType = LengthType.Time;
                m_TimeEditMode = TimeEditMode.Cont;
            }
            else if (m_LengthType == LengthType.Time)
            {
                m_LengthType = LengthType.SyncTime;
                m_TimeEditMode = TimeEditMode.Cont;
            }

            else
            {
                m_LengthType = LengthType.Length;
                m_TimeEditMode = TimeEditMode.Cont;
            } 


            SetTestLengthDial();

        }

        /// <summary>
        /// Colours the time display: green when the effective type is Time, red for any other type.
        /// The field being edited stays bright and the other two are dimmed, while Cont lights all
        /// three. Nothing changes on a BER multidrop slave.
        /// </summary>
        private void SetTimeDisplayColor()
        {

            if (m_GlobalMode == GlobalMode.BER && m_MultiDropMode && m_MultiDropDesignation == MultiDropDesignation.Slave)
            {
                // No customizations for this switch in cased of Multidrop in Slave mode
                return;
            }

            LengthType md;
            if (m_GlobalMode == GlobalMode.RTD)
            {
                md = LengthType.Time;
            }
            else
            {
                md = m_LengthType;
            }

            if (md == LengthType.Time)
            {
                gauge_TimeDisplay.Labels[0].TextColor = Color.LightGreen;
                gauge_TimeDisplay.Labels[1].TextColor = Color.LightGreen;

                // NumberGauges 0, 1 and 2 are the hours, minutes and seconds fields, matching Hrs,
                // Mins and Secs.
                switch (m_TimeEditMode)
                {
                    case TimeEditMode.Hrs:
                        gauge_TimeDisplay.NumberGauges[0].LedDigital.OnColor = Color.LightGreen;
                        gauge_TimeDisplay.NumberGauges[1].LedDigital.OnColor = Color.DarkGreen;
                        gauge_TimeDisplay.NumberGauges[2].LedDigital.OnColor = Color.DarkGreen;
                        break;
                    case TimeEditMode.Mins:
                        gauge_TimeDisplay.NumberGauges[0].LedDigital.OnColor = Color.DarkGreen;
                        gauge_TimeDisplay.NumberGauges[1].LedDigital.OnColor = Color.LightGreen;
                        gauge_TimeDisplay.NumberGauges[2].LedDigital.OnColor = Color.DarkGreen;
                        break;
                    case TimeEditMode.Secs:
                        gauge_TimeDisplay.NumberGauges[0].LedDigital.OnColor = Color.DarkGreen;
                        gauge_TimeDisplay.NumberGauges[1].LedDigital.OnColor = Color.DarkGreen;
                        gauge_TimeDisplay.NumberGauges[2].LedDigital.OnColor = Color.LightGreen;
                        break;
                    case TimeEditMode.Cont:
                        gauge_TimeDisplay.NumberGauges[0].LedDigital.OnColor = Color.LightGreen;
                        gauge_TimeDisplay.NumberGauges[1].LedDigital.OnColor = Color.LightGreen;
                        gauge_TimeDisplay.NumberGauges[2].LedDigital.OnColor = Color.LightGreen;
                        break;
                }
            }
            else
            {
                gauge_TimeDisplay.Labels[0].TextColor = Color.Red;
                gauge_TimeDisplay.Labels[1].TextColor = Color.Red;
                switch (m_TimeEditMode)
                {
                    case TimeEditMode.Hrs:
                        gauge_TimeDisplay.NumberGauges[0].LedDigital.OnColor = Color.Red;
                        gauge_TimeDisplay.NumberGauges[1].LedDigital.OnColor = Color.DarkRed;
                        gauge_TimeDisplay.NumberGauges[2].LedDigital.OnColor = Color.DarkRed;
                        break;
                    case TimeEditMode.Mins:
                        gauge_TimeDisplay.NumberGauges[0].LedDigital.OnColor = Color.DarkRed;
                        gauge_TimeDisplay.NumberGauges[1].LedDigital.OnColor = Color.Red;
                        gauge_TimeDisplay.NumberGauges[2].LedDigital.OnColor = Color.DarkRed;
                        break;
                    case TimeEditMode.Secs:
                        gauge_TimeDisplay.NumberGauges[0].LedDigital.OnColor = Color.DarkRed;
                        gauge_TimeDisplay.NumberGauges[1].LedDigital.OnColor = Color.DarkRed;
                        gauge_TimeDisplay.NumberGauges[2].LedDigital.OnColor = Color.Red;
                        break;
                    case TimeEditMode.Cont:
                        gauge_TimeDisplay.NumberGauges[0].LedDigital.OnColor = Color.Red;
                        gauge_TimeDisplay.NumberGauges[1].LedDigital.OnColor = Color.Red;
                        gauge_TimeDisplay.NumberGauges[2].LedDigital.OnColor = Color.Red;
                        break;
                }
            }
        }

        /// <summary>
        /// Splits the stored seconds into hours, minutes and seconds on the three number gauges.
        /// Time reads m_TestTime, and any other type reads m_SyncTime. For example, 3725 gives 1, 2
        /// and 5. Hours have no upper cap, so 90000 shows 25 hours.
        /// </summary>
        private void SetTimeDisplayValue()
        {
            LengthType lt;

            if (m_GlobalMode == GlobalMode.RTD)
            {
                lt = LengthType.Time;
            }
            else
            {
                lt = m_LengthType;
            }

            // While a test is running the display is left as it is.
            if (m_bStarted == false)
            {
                int tt;
                if (lt == LengthType.Time)
                {
                    tt = m_TestTime;
                }
                else
                {
                    tt = m_SyncTime;
                }
                int h = tt / 3600;
                tt = tt % 3600;
                int m = tt / 60;
                tt = tt % 60;
                int s = tt;

                gauge_TimeDisplay.NumberGauges[0].Value = h;
                gauge_TimeDisplay.NumberGauges[1].Value = m;
                gauge_TimeDisplay.NumberGauges[2].Value = s;
            }

        }

        /// <summary>
        /// Sets the dial to the field being edited, using the same hours, minutes and seconds split
        /// as SetTimeDisplayValue. Hrs uses a 0 to 100 scale, Mins and Secs use 0 to 60, and Cont
        /// sets the knob to the full seconds value. For example, 3725 seconds in Mins mode puts the
        /// knob at 2. The knob's snap step is not changed here.
        /// </summary>
        private void SetTimeDialValue()
        {

            LengthType lt;

            if (m_GlobalMode == GlobalMode.RTD)
            {
                lt = LengthType.Time;
            }
            else
            {
                lt = m_LengthType;
            }

            // Nothing is changed while a test runs, which matches the click handler's own started
            // check.
            if (m_bStarted == false)
            {
                int tt;
                if (lt == LengthType.Time)
                {
                    tt = m_TestTime;
                }
                else
                {
                    tt = m_SyncTime;
                }
                int h = tt / 3600;
                tt = tt % 3600;
                int m = tt / 60;
                tt = tt % 60;
                int s = tt;

                if (m_TimeEditMode == TimeEditMode.Hrs)
                {
                    gauge_TestLength.AnnularGauges[0].Scales[0].Maximum = 100;
                    gauge_TestLength.AnnularGauges[0].Knobs[0].Value = h;
                }
                else  if (m_TimeEditMode == TimeEditMode.Mins)
                {
                    gauge_TestLength.AnnularGauges[0].Scales[0].Maximum = 60;
                    gauge_TestLength.AnnularGauges[0].Knobs[0].Value = m;
                }
                else if (m_TimeEditMode == TimeEditMode.Secs)
                {
                    gauge_TestLength.AnnularGauges[0].Scales[0].Maximum = 60;
                    gauge_TestLength.AnnularGauges[0].Knobs[0].Value = s;
                }
                else if (m_TimeEditMode == TimeEditMode.Cont)
                {
                    gauge_TestLength.AnnularGauges[0].Scales[0].Maximum = 60;
                    gauge_TestLength.AnnularGauges[0].Knobs[0].Value = (lt == LengthType.Time) ? m_TestTime : m_SyncTime;
                }
            }

        }

        /// <summary>
        /// Starts editing one time field when no test is running. The click's X position picks the
        /// field: under 34 selects hours, 34 to 64 minutes, and 65 or more seconds; for example, X
        /// = 50 selects minutes. The digit counter restarts at 0, and the dial, values, colours and
        /// labels are refreshed in that order.
        /// </summary>
        private void gauge_TimeDisplay_MouseClick(object sender, MouseEventArgs e)
        {
            if (m_bStarted == false)
            {
                m_TimeDisplayEdit = true;

                m_TimeEditDigit = 0;

                if (e.Location.X < 34)
                {
                    m_TimeEditMode = TimeEditMode.Hrs;
                }
                else if (e.Location.X < 65)
                {
                    m_TimeEditMode = TimeEditMode.Mins;
                }
                else
                {
                    m_TimeEditMode = TimeEditMode.Secs;
                }
                SetTimeDialValue();
                SetTimeDisplayValue();
                SetTimeDisplayColor();
                SetTimeDialLabels();

            }
        }

       
        /// <summary>
        /// Menu choice for BER. It stops the test first and then closes a pending field edit. It
        /// sets both menu check marks so exactly one is checked, and then applies the mode through
        /// SetFunction.
        /// </summary>
        private void ModeBERTMenuItem_Click(object sender, EventArgs e)
        {
            StopTest(true);
            // A pending field edit is closed before the mode changes, as the FUNCTION button does.
            if (m_TimeEditMode != TimeEditMode.Cont)
            {
                TimeDisplayEditEnd();
            }

            FunctionBERTMenuItem.Checked = true;
            FunctionRTDMenuItem.Checked = false;
            m_GlobalMode = GlobalMode.BER;
            SetFunction();
        }

        /// <summary>
        /// Menu choice for RTD, with the same order of steps as the BER item.
        /// </summary>
        private void ModeRTDMenuItem_Click(object sender, EventArgs e)
        {
            StopTest(true);
            if (m_TimeEditMode != TimeEditMode.Cont)
            {
                TimeDisplayEditEnd();
            }

            FunctionRTDMenuItem.Checked = true;
            FunctionBERTMenuItem.Checked = false;
            m_GlobalMode = GlobalMode.RTD;
            SetFunction();
        }

        /// <summary>
        /// Toggles between BER and RTD. Unlike the two menu handlers, it does not update the menu
        /// check marks itself.
        /// </summary>
        private void FunctionBtn_ClickButtonArea(object Sender, System.EventArgs e)
        {
            StopTest(true);

            if (m_TimeEditMode != TimeEditMode.Cont)
            {
                TimeDisplayEditEnd();
            }

            if (m_GlobalMode == GlobalMode.BER)
            {
                m_GlobalMode = GlobalMode.RTD;
            }
            else
            {
                m_GlobalMode = GlobalMode.BER;
            }

            SetFunction();
        }

        /// <summary>
        /// Sets the text and position of the label above the dial. While a test runs in a time
        /// type, it shows SYNC TIME until m_bAchievedSync is set, then TIME. Otherwise the text
        /// follows the effective type. Each text has its own X position at the same height. Nothing
        /// changes on a BER multidrop slave.
        /// </summary>
        private void UpdateTestLengthLabel()
        {

            if (m_GlobalMode == GlobalMode.BER && m_MultiDropMode && m_MultiDropDesignation == MultiDropDesignation.Slave)
            {
                return;
            }

            LengthType md;
            if (m_GlobalMode == GlobalMode.RTD)
            {
                md = LengthType.Time;
            }
            else
            {
                md = m_LengthType;
            }

            if (m_bStarted && md != LengthType.Length)
            {
                if (m_bAchievedSync)
                {
                    label_Length.Location = new System.Drawing.Point(444, 112);
                    label_Length.Text = "TIME";
                }
                else
                {
                    label_Length.Location = new System.Drawing.Point(425, 112);
                    label_Length.Text = "SYNC TIME";
                }
            }
            else
            {
                if (md == LengthType.Length)
                {
                    label_Length.Location = new System.Drawing.Point(434, 112);
                    label_Length.Text = "LENGTH";
                }
                else if (md == LengthType.Time)
                {
                    label_Length.Location = new System.Drawing.Point(444, 112);
                    label_Length.Text = "TIME";
                }
                else
                {
                    label_Length.Location = new System.Drawing.Point(425, 112);
                    label_Length.Text = "SYNC TIME";
                }
            }
        }

        /// <summary>
        /// The three kinds of test length. label_TestLength_Click steps through them in this order
        /// and wraps back to Length.
        /// </summary>
        public enum LengthType     { Length, Time, SyncTime };

        /// <summary>
        /// Cont means no single field is being edited. Hrs, Mins and Secs select NumberGauges 0, 1
        /// and 2 of the time display.
        /// </summary>
        private enum TimeEditMode { Cont = 0, Hrs, Mins, Secs };

        /// <summary>
        /// Disposes the form's component container only when called with disposing true, then hands
        /// off to the base form.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
    }
}
