using System.Drawing;
using System.Windows.Forms;
using Steware.Wincontrol.Gauges;

namespace dalsavo
{
    partial class MainForm
    {
        // DO NOT USE THE VISUAL DESIGNER on this form: it is written by hand.
        // Gauge element locations and sizes are in hundredths of the gauge's client size.

        /// <summary>
        /// Creates and places the controls MainForm.cs declares. The form is borderless and of
        /// fixed size (the constructor sets MinimumSize = MaximumSize = ClientSize); it is moved
        /// with MouseDownSoCheckForMove and closed with PowerBtn.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.label_Logo = new Label();
            this.PowerBtn = new CButtonLib.CButton();
            this.FunctionBtn = new CButtonLib.CButton();
            this.MoreBtn = new CButtonLib.CButton();
            this.ExpandBtn = new CButtonLib.CButton();
            this.DTRBtn = new CButtonLib.CButton();
            this.RTSBtn = new CButtonLib.CButton();
            this.ModeBtn = new CButtonLib.CButton();
            this.TestBtn = new CButtonLib.CButton();
            this.InterfaceBtn = new CButtonLib.CButton();
            this.ClockBtn = new CButtonLib.CButton();
            this.PortBtn = new CButtonLib.CButton();
            this.ResetBtn = new CButtonLib.CButton();
            this.ResetBtn2 = new CButtonLib.CButton();
            this.RSTBtn = new CButtonLib.CButton();
            this.ErrBtn = new CButtonLib.CButton();
            this.gauge_Indicators = new Gauge();
            this.gauge_Modes = new Gauge();
            this.gauge_ErrorCounter = new Gauge();
            this.gauge_ErrorCountOverflow = new Gauge();
            this.gauge_RunningCounter = new Gauge();
            this.gauge_RunningCountOverflow = new Gauge();
            this.gauge_TimeDisplay = new Gauge();
            this.label_Rate = new Label();
            this.label_Pattern = new Label();
            this.label_Length = new Label();
            this.gauge_Rate = new Gauge();
            this.gauge_Pattern = new Gauge();
            this.gauge_TestLength = new Gauge();
            this.label_LeftArrow = new Label();
            this.label_TimeMinus = new Label();
            this.label_TimePlus = new Label();
            this.label_RightArrow = new Label();
            this.gauge1 = new Gauge();
            this.toolTip_MainForm = new ToolTip(this.components);
            this.timer_ErrorCount = new System.Windows.Forms.Timer(this.components);
            this.timer_RunningCount = new System.Windows.Forms.Timer(this.components);
            this.contextMenuStrip1 = new ContextMenuStrip(this.components);
            this.FunctionMenuItem = new ToolStripMenuItem();
            this.FunctionBERTMenuItem = new ToolStripMenuItem();
            this.FunctionRTDMenuItem = new ToolStripMenuItem();
            this.portToolStripMenuItem = new ToolStripMenuItem();
            this.resetToDefaultsToolStripMenuItem = new ToolStripMenuItem();
            this.helpToolStripMenuItem = new ToolStripMenuItem();
            this.aboutToolStripMenuItem = new ToolStripMenuItem();
            this.toolStripComboBox1 = new ToolStripComboBox();
            this.contextMenuStrip1.SuspendLayout();
            this.SuspendLayout();

            Color panel = Color.FromArgb(200, 204, 208);
            Color display = Color.Black;
            Color lampOff = Color.DarkSlateGray;
            Color lit = Color.Yellow;
            Font displayFont = new Font("Arial", 8.25F, FontStyle.Bold);
            Font dialFont = new Font("Arial", 6.75F);

            //
            // label_Logo
            //
            this.label_Logo.BackColor = Color.Transparent;
            this.label_Logo.Font = new Font("Arial", 18F, FontStyle.Bold | FontStyle.Italic);
            this.label_Logo.ForeColor = Color.FromArgb(0, 60, 130);
            this.label_Logo.Location = new Point(10, 8);
            this.label_Logo.Name = "label_Logo";
            this.label_Logo.Size = new Size(130, 34);
            this.label_Logo.Text = "dalsavo";
            this.label_Logo.TextAlign = ContentAlignment.MiddleLeft;
            this.label_Logo.MouseDown += new MouseEventHandler(this.MouseDownSoCheckForMove);
            //
            // the buttons
            //
            this.PlaceButton(this.FunctionBtn, "FunctionBtn", "FUNCTION", 12, 48, 62, 24);
            this.FunctionBtn.ClickButtonArea += new CButtonLib.CButton.ClickButtonAreaEventHandler(this.FunctionBtn_ClickButtonArea);
            this.PlaceButton(this.PowerBtn, "PowerBtn", "POWER", 78, 48, 62, 24);
            this.PowerBtn.ClickButtonArea += new CButtonLib.CButton.ClickButtonAreaEventHandler(this.PowerBtn_ClickButtonArea);
            this.PlaceButton(this.MoreBtn, "MoreBtn", "MORE", 12, 76, 62, 24);
            this.MoreBtn.ClickButtonArea += new CButtonLib.CButton.ClickButtonAreaEventHandler(this.MoreBtn_ClickButtonArea);
            this.PlaceButton(this.ExpandBtn, "ExpandBtn", "RESULTS", 78, 76, 62, 24);
            this.ExpandBtn.ClickButtonArea += new CButtonLib.CButton.ClickButtonAreaEventHandler(this.ExpandBtn_ClickButtonArea);
            this.PlaceButton(this.DTRBtn, "DTRBtn", "DTR", 12, 120, 62, 24);
            this.DTRBtn.ClickButtonArea += new CButtonLib.CButton.ClickButtonAreaEventHandler(this.DTRBtn_ClickButtonArea);
            this.PlaceButton(this.RTSBtn, "RTSBtn", "RTS", 78, 120, 62, 24);
            this.RTSBtn.ClickButtonArea += new CButtonLib.CButton.ClickButtonAreaEventHandler(this.RTSBtn_ClickButtonArea);
            this.PlaceButton(this.ModeBtn, "ModeBtn", "MODE", 12, 150, 62, 24);
            this.ModeBtn.ClickButtonArea += new CButtonLib.CButton.ClickButtonAreaEventHandler(this.ModeBtn_ClickButtonArea);
            this.PlaceButton(this.TestBtn, "TestBtn", "TEST", 78, 150, 62, 24);
            this.TestBtn.ClickButtonArea += new CButtonLib.CButton.ClickButtonAreaEventHandler(this.TestBtn_ClickButtonArea);
            this.PlaceButton(this.InterfaceBtn, "InterfaceBtn", "INTERFACE", 12, 180, 62, 24);
            this.InterfaceBtn.ClickButtonArea += new CButtonLib.CButton.ClickButtonAreaEventHandler(this.InterfaceBtn_ClickButtonArea);
            this.PlaceButton(this.ClockBtn, "ClockBtn", "CLOCK", 78, 180, 62, 24);
            this.ClockBtn.ClickButtonArea += new CButtonLib.CButton.ClickButtonAreaEventHandler(this.ClockBtn_ClickButtonArea);
            this.PlaceButton(this.PortBtn, "PortBtn", "PORT", 12, 210, 128, 24);
            this.PortBtn.ClickButtonArea += new CButtonLib.CButton.ClickButtonAreaEventHandler(this.PortBtn_ClickButtonArea);
            this.PlaceButton(this.ResetBtn, "ResetBtn", "RESET", 536, 72, 114, 26);
            this.ResetBtn.ClickButtonArea += new CButtonLib.CButton.ClickButtonAreaEventHandler(this.ResetBtn_ClickButtonArea);
            // No code names ResetBtn2 and no handler carries its name: it is kept, hidden.
            this.PlaceButton(this.ResetBtn2, "ResetBtn2", "RESET", 536, 72, 114, 26);
            this.ResetBtn2.Visible = false;
            this.PlaceButton(this.RSTBtn, "RSTBtn", "", 536, 120, 114, 66);
            this.RSTBtn.Image = global::dalsavo.Properties.Resources.play;
            this.RSTBtn.ClickButtonArea += new CButtonLib.CButton.ClickButtonAreaEventHandler(this.RSTBtn_ClickButtonArea);
            this.PlaceButton(this.ErrBtn, "ErrBtn", "ERR INSERT", 536, 198, 114, 26);
            this.ErrBtn.ClickButtonArea += new CButtonLib.CButton.ClickButtonAreaEventHandler(this.ErrBtn_ClickButtonArea);
            this.ErrBtn.MouseClick += new MouseEventHandler(this.ErrBtn_MouseClick);
            //
            // gauge_Indicators: the signal lamps, Labels[4] must read exactly "LOS"
            //
            this.PlaceGauge(this.gauge_Indicators, "gauge_Indicators", 150, 8, 256, 24, display);
            string[] indicators = { "DTR", "RTS", "CTS", "DCD", "LOS", "TIV", "RIV" };
            for (int i = 0; i < indicators.Length; i++)
            {
                this.gauge_Indicators.Labels.Add(this.NewLabel(indicators[i], 1 + i * 14, 0, 14, 100, displayFont, lampOff));
            }
            this.gauge_Indicators.MouseClick += new MouseEventHandler(this.gauge_Indicators_MouseClick);
            //
            // gauge_Modes: function, mode, test type, interface, clocking, port
            //
            this.PlaceGauge(this.gauge_Modes, "gauge_Modes", 150, 36, 256, 62, display);
            this.gauge_Modes.Labels.Add(this.NewLabel("BER", 1, 4, 32, 44, displayFont, lit));
            this.gauge_Modes.Labels.Add(this.NewLabel("SYNC", 34, 4, 32, 44, displayFont, lit));
            this.gauge_Modes.Labels.Add(this.NewLabel("BIT", 67, 4, 32, 44, displayFont, lit));
            this.gauge_Modes.Labels.Add(this.NewLabel("V.24", 1, 52, 32, 44, displayFont, lit));
            this.gauge_Modes.Labels.Add(this.NewLabel("INTERNAL", 34, 52, 32, 44, displayFont, lit));
            this.gauge_Modes.Labels.Add(this.NewLabel("ANY", 67, 52, 32, 44, displayFont, lit));
            this.gauge_Modes.MouseClick += new MouseEventHandler(this.gauge_Modes_MouseClick);
            //
            // the counters (4 digits) and their overflow lamps
            //
            this.PlaceGauge(this.gauge_ErrorCounter, "gauge_ErrorCounter", 416, 8, 104, 60, display);
            this.gauge_ErrorCounter.NumberGauges.Add(this.NewNumber(4, 4, 4, 92, 62));
            this.gauge_ErrorCounter.Labels.Add(this.NewLabel("ERRORS", 4, 68, 92, 30, displayFont, lit));
            this.PlaceGauge(this.gauge_ErrorCountOverflow, "gauge_ErrorCountOverflow", 522, 8, 8, 60, Color.Brown);
            this.PlaceGauge(this.gauge_RunningCounter, "gauge_RunningCounter", 536, 8, 104, 60, display);
            this.gauge_RunningCounter.NumberGauges.Add(this.NewNumber(4, 4, 4, 92, 62));
            this.gauge_RunningCounter.Labels.Add(this.NewLabel("SECONDS", 4, 68, 92, 30, displayFont, lit));
            this.PlaceGauge(this.gauge_RunningCountOverflow, "gauge_RunningCountOverflow", 642, 8, 8, 60, Color.Brown);
            //
            // gauge_TimeDisplay: hours, minutes, seconds; 100 px wide so the fields split at
            // x 34 and 65 as gauge_TimeDisplay_MouseClick reads them
            //
            this.PlaceGauge(this.gauge_TimeDisplay, "gauge_TimeDisplay", 410, 72, 100, 30, display);
            this.gauge_TimeDisplay.NumberGauges.Add(this.NewNumber(2, 3, 5, 29, 90));
            this.gauge_TimeDisplay.NumberGauges.Add(this.NewNumber(2, 36, 5, 28, 90));
            this.gauge_TimeDisplay.NumberGauges.Add(this.NewNumber(2, 68, 5, 29, 90));
            this.gauge_TimeDisplay.Labels.Add(this.NewLabel(":", 31, 5, 6, 90, displayFont, Color.LightGreen));
            this.gauge_TimeDisplay.Labels.Add(this.NewLabel(":", 63, 5, 6, 90, displayFont, Color.LightGreen));
            for (int i = 0; i < 3; i++)
            {
                this.gauge_TimeDisplay.NumberGauges[i].LeadingZeros = true;
                this.gauge_TimeDisplay.NumberGauges[i].BackFrame.BackColor = display;
            }
            this.gauge_TimeDisplay.MouseClick += new MouseEventHandler(this.gauge_TimeDisplay_MouseClick);
            //
            // the dial captions
            //
            this.PlaceCaption(this.label_Rate, "label_Rate", "RATE", 202, 112);
            this.PlaceCaption(this.label_Pattern, "label_Pattern", "PATTERN", 323, 112);
            // label_Length moves with its text (UpdateTestLengthLabel): 434 for LENGTH.
            this.PlaceCaption(this.label_Length, "label_Length", "LENGTH", 434, 112);
            this.label_Length.Click += new System.EventHandler(this.label_TestLength_Click);
            //
            // the dials: eight positions, 10 apart on a turn of 80, 0 at the bottom, clockwise
            //
            this.PlaceGauge(this.gauge_Rate, "gauge_Rate", 142, 126, 150, 130, panel);
            this.gauge_Rate.AnnularGauges.Add(this.NewDial(new string[] { "4800", "9600", "48000", "64000", "128000", "512000", "1024000", "2048000" }, dialFont, 34, -26));
            // The two side labels are moved by their text length (UpdateRateLabels).
            this.gauge_Rate.AnnularGauges[0].Scales[0].CustomLabels[2].Name = "label_rate2";
            this.gauge_Rate.AnnularGauges[0].Scales[0].CustomLabels[6].Name = "label_rate6";
            this.gauge_Rate.ValueChanged += new ValueChangedEventHandler(this.gauge_Rate_ValueChanged);
            this.gauge_Rate.DoubleClick += new System.EventHandler(this.gauge_Rate_DoubleClick);
            this.PlaceGauge(this.gauge_Pattern, "gauge_Pattern", 292, 126, 112, 130, panel);
            this.gauge_Pattern.AnnularGauges.Add(this.NewDial(new string[] { "63", "511", "2047", "QRSS", "1:1", "1:7", "MK", "SP" }, dialFont, 37, -18));
            this.gauge_Pattern.ValueChanged += new ValueChangedEventHandler(this.gauge_Pattern_ValueChanged);
            this.gauge_Pattern.DoubleClick += new System.EventHandler(this.gauge_Pattern_DoubleClick);
            this.PlaceGauge(this.gauge_TestLength, "gauge_TestLength", 404, 126, 112, 130, panel);
            this.gauge_TestLength.AnnularGauges.Add(this.NewDial(new string[] { "CONT", "512", "1000", "1024", "2048", "10K", "10^4", "10^5" }, dialFont, 37, -18));
            this.gauge_TestLength.ValueChanged += new ValueChangedEventHandler(this.gauge_TestLength_ValueChanged);
            this.gauge_TestLength.DoubleClick += new System.EventHandler(this.gauge_TestLength_DoubleClick);
            //
            // the turning cues of the time dial (shown in the time modes only)
            //
            this.label_LeftArrow.BackColor = Color.Transparent;
            this.label_LeftArrow.Image = global::dalsavo.Properties.Resources.leftArrow;
            this.label_LeftArrow.Location = new Point(404, 234);
            this.label_LeftArrow.Name = "label_LeftArrow";
            this.label_LeftArrow.Size = new Size(16, 16);
            this.label_TimeMinus.AutoSize = true;
            this.label_TimeMinus.BackColor = Color.Transparent;
            this.label_TimeMinus.Font = new Font("Arial", 11F, FontStyle.Bold);
            this.label_TimeMinus.Location = new Point(420, 232);
            this.label_TimeMinus.Name = "label_TimeMinus";
            this.label_TimeMinus.Text = "-";
            this.label_TimePlus.AutoSize = true;
            this.label_TimePlus.BackColor = Color.Transparent;
            this.label_TimePlus.Font = new Font("Arial", 11F, FontStyle.Bold);
            this.label_TimePlus.Location = new Point(484, 232);
            this.label_TimePlus.Name = "label_TimePlus";
            this.label_TimePlus.Text = "+";
            this.label_RightArrow.BackColor = Color.Transparent;
            this.label_RightArrow.Image = global::dalsavo.Properties.Resources.rightArrow;
            this.label_RightArrow.Location = new Point(500, 234);
            this.label_RightArrow.Name = "label_RightArrow";
            this.label_RightArrow.Size = new Size(16, 16);
            //
            // gauge1: the panel behind everything; a press on it moves the window
            //
            this.PlaceGauge(this.gauge1, "gauge1", 0, 0, 660, 262, panel);
            this.gauge1.Click += new System.EventHandler(this.gauge1_Click);
            this.gauge1.DoubleClick += new System.EventHandler(this.gauge1_DoubleClick);
            this.gauge1.MouseDown += new MouseEventHandler(this.MouseDownSoCheckForMove);
            //
            // toolTip_MainForm
            //
            this.toolTip_MainForm.SetToolTip(this.RSTBtn, "Start / stop the test");
            this.toolTip_MainForm.SetToolTip(this.ErrBtn, "Insert an error (hold 1-9 for that many bits)");
            this.toolTip_MainForm.SetToolTip(this.gauge_Rate, "Turn to choose the rate; double-click to edit the rates");
            this.toolTip_MainForm.SetToolTip(this.gauge_Pattern, "Turn to choose the pattern; double-click to edit the patterns");
            this.toolTip_MainForm.SetToolTip(this.gauge_TestLength, "Turn to choose the test length; double-click to edit the lengths");
            this.toolTip_MainForm.SetToolTip(this.label_Length, "Click for LENGTH, TIME or SYNC TIME");
            this.toolTip_MainForm.SetToolTip(this.gauge_TimeDisplay, "Click hours, minutes or seconds to edit them");
            //
            // timer_ErrorCount: repeats a pending audible alert
            //
            this.timer_ErrorCount.Interval = 1000;
            this.timer_ErrorCount.Tick += new System.EventHandler(this.timer_ErrorCount_Tick);
            //
            // timer_RunningCount
            //
            this.timer_RunningCount.Interval = 1000;
            this.timer_RunningCount.Tick += new System.EventHandler(this.timer_RunningCount_Tick);
            //
            // contextMenuStrip1
            //
            this.contextMenuStrip1.Items.AddRange(new ToolStripItem[] {
                this.FunctionMenuItem,
                this.portToolStripMenuItem,
                this.resetToDefaultsToolStripMenuItem,
                this.helpToolStripMenuItem,
                this.aboutToolStripMenuItem,
                this.toolStripComboBox1});
            this.contextMenuStrip1.Name = "contextMenuStrip1";
            this.contextMenuStrip1.Opening += new System.ComponentModel.CancelEventHandler(this.contextMenuStrip1_Opening);
            this.FunctionMenuItem.DropDownItems.AddRange(new ToolStripItem[] {
                this.FunctionBERTMenuItem,
                this.FunctionRTDMenuItem});
            this.FunctionMenuItem.Name = "FunctionMenuItem";
            this.FunctionMenuItem.Text = "Function";
            this.FunctionBERTMenuItem.Name = "FunctionBERTMenuItem";
            this.FunctionBERTMenuItem.Text = "BERT";
            this.FunctionBERTMenuItem.Click += new System.EventHandler(this.ModeBERTMenuItem_Click);
            this.FunctionRTDMenuItem.Name = "FunctionRTDMenuItem";
            this.FunctionRTDMenuItem.Text = "RTD";
            this.FunctionRTDMenuItem.Click += new System.EventHandler(this.ModeRTDMenuItem_Click);
            // The port items are added when the menu opens (contextMenuStrip1_Opening).
            this.portToolStripMenuItem.Name = "portToolStripMenuItem";
            this.portToolStripMenuItem.Text = "Port";
            this.portToolStripMenuItem.Click += new System.EventHandler(this.portToolStripMenuItem_Click);
            this.resetToDefaultsToolStripMenuItem.Name = "resetToDefaultsToolStripMenuItem";
            this.resetToDefaultsToolStripMenuItem.Text = "Reset to defaults";
            this.resetToDefaultsToolStripMenuItem.Click += new System.EventHandler(this.resetToDefaultsToolStripMenuItem_Click);
            this.helpToolStripMenuItem.Name = "helpToolStripMenuItem";
            this.helpToolStripMenuItem.ShortcutKeyDisplayString = "F1";
            this.helpToolStripMenuItem.Text = "Help";
            this.helpToolStripMenuItem.Click += new System.EventHandler(this.helpToolStripMenuItem_Click);
            this.aboutToolStripMenuItem.Name = "aboutToolStripMenuItem";
            this.aboutToolStripMenuItem.Text = "About";
            this.aboutToolStripMenuItem.Click += new System.EventHandler(this.aboutToolStripMenuItem_Click);
            this.toolStripComboBox1.Name = "toolStripComboBox1";
            this.toolStripComboBox1.Visible = false;
            //
            // MainForm: the controls first added are in front; gauge1 is behind them all
            //
            this.AutoScaleMode = AutoScaleMode.None;
            this.BackColor = panel;
            this.ClientSize = new Size(660, 262);
            this.ContextMenuStrip = this.contextMenuStrip1;
            this.Font = new Font("Arial", 8.25F);
            this.FormBorderStyle = FormBorderStyle.None;
            this.KeyPreview = true;
            this.MaximizeBox = false;
            this.Name = "MainForm";
            this.Text = "dalsavo BERT";
            this.Controls.Add(this.label_Logo);
            this.Controls.Add(this.FunctionBtn);
            this.Controls.Add(this.PowerBtn);
            this.Controls.Add(this.MoreBtn);
            this.Controls.Add(this.ExpandBtn);
            this.Controls.Add(this.DTRBtn);
            this.Controls.Add(this.RTSBtn);
            this.Controls.Add(this.ModeBtn);
            this.Controls.Add(this.TestBtn);
            this.Controls.Add(this.InterfaceBtn);
            this.Controls.Add(this.ClockBtn);
            this.Controls.Add(this.PortBtn);
            this.Controls.Add(this.ResetBtn);
            this.Controls.Add(this.ResetBtn2);
            this.Controls.Add(this.RSTBtn);
            this.Controls.Add(this.ErrBtn);
            this.Controls.Add(this.gauge_Indicators);
            this.Controls.Add(this.gauge_Modes);
            this.Controls.Add(this.gauge_ErrorCounter);
            this.Controls.Add(this.gauge_ErrorCountOverflow);
            this.Controls.Add(this.gauge_RunningCounter);
            this.Controls.Add(this.gauge_RunningCountOverflow);
            this.Controls.Add(this.gauge_TimeDisplay);
            this.Controls.Add(this.label_Rate);
            this.Controls.Add(this.label_Pattern);
            this.Controls.Add(this.label_Length);
            this.Controls.Add(this.label_LeftArrow);
            this.Controls.Add(this.label_TimeMinus);
            this.Controls.Add(this.label_TimePlus);
            this.Controls.Add(this.label_RightArrow);
            this.Controls.Add(this.gauge_Rate);
            this.Controls.Add(this.gauge_Pattern);
            this.Controls.Add(this.gauge_TestLength);
            this.Controls.Add(this.gauge1);
            this.FormClosing += new FormClosingEventHandler(this.MainForm_FormClosing);
            this.Paint += new PaintEventHandler(this.MainForm_Paint);
            this.Activated += new System.EventHandler(this.MainForm_Activated);
            this.Shown += new System.EventHandler(this.MainForm_Shown);
            this.KeyDown += new KeyEventHandler(this.MainForm_KeyDown);
            this.Move += new System.EventHandler(this.MainForm_Move);
            this.MouseDown += new MouseEventHandler(this.MouseDownSoCheckForMove);
            this.contextMenuStrip1.ResumeLayout(false);
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        private void PlaceButton(CButtonLib.CButton button, string name, string text, int x, int y, int width, int height)
        {
            button.BackColor = Color.Gainsboro;
            button.Font = new Font("Arial", 7.5F, FontStyle.Bold);
            button.ForeColor = SystemColors.ControlText;
            button.Location = new Point(x, y);
            button.Name = name;
            button.Size = new Size(width, height);
            button.Text = text;
        }

        private void PlaceGauge(Gauge gauge, string name, int x, int y, int width, int height, Color back)
        {
            gauge.BackFrame.BackColor = back;
            gauge.ForeColor = SystemColors.ControlText;
            gauge.Location = new Point(x, y);
            gauge.Name = name;
            gauge.Size = new Size(width, height);
        }

        private void PlaceCaption(Label label, string name, string text, int x, int y)
        {
            label.AutoSize = true;
            label.BackColor = Color.Transparent;
            label.Font = new Font("Arial", 8.25F, FontStyle.Bold);
            label.Location = new Point(x, y);
            label.Name = name;
            label.Text = text;
        }

        private GaugeLabel NewLabel(string text, float x, float y, float width, float height, Font font, Color color)
        {
            GaugeLabel label = new GaugeLabel();
            label.Font = font;
            label.Location = new GaugeLocation(x, y);
            label.Size = new GaugeSize(width, height);
            label.Text = text;
            label.TextColor = color;
            return label;
        }

        private NumberGauge NewNumber(int digits, float x, float y, float width, float height)
        {
            NumberGauge number = new NumberGauge();
            number.DigitNumber = digits;
            number.LedDigital.OnColor = Color.Yellow;
            number.Location = new GaugeLocation(x, y);
            number.Size = new GaugeSize(width, height);
            return number;
        }

        /// <summary>
        /// A knob in a ring with eight ticks and labels at 0, 10 .. 70 on a turn of 80; the
        /// ring has the given radius and the labels sit labelPosition outside it. The dial's area is the gauge's width and
        /// 60 hundredths of its height (130 px: units of 0.78 px), centred 65 px down.
        /// </summary>
        private AnnularGauge NewDial(string[] labels, Font font, float radius, float labelPosition)
        {
            AnnularGauge dial = new AnnularGauge();
            AnnularScale scale = new AnnularScale();
            dial.Size = new GaugeSize(100, 60);
            dial.Scales.Add(scale);
            scale.Location = new GaugeLocation(50, 83);
            scale.Maximum = 80;
            scale.Radius = radius;
            scale.StartAngle = 0;
            scale.SweepAngle = 360;
            for (int i = 0; i < labels.Length; i++)
            {
                CustomTickMark tick = new CustomTickMark();
                tick.Length = 5;
                tick.Value = i * 10;
                tick.Width = 2;
                scale.CustomTicks.Add(tick);
                CustomTickLabel label = new CustomTickLabel();
                label.Font = font;
                label.Name = "label" + i;
                label.Position = labelPosition;
                label.Text = labels[i];
                label.Value = i * 10;
                scale.CustomLabels.Add(label);
            }
            Knob knob = new Knob();
            knob.Color = SystemColors.ControlText;
            knob.MarkStyle.BorderColor = Color.White;
            knob.Radius = 75;
            knob.ScaleID = 0;
            knob.SnapValue = 10;
            dial.Knobs.Add(knob);
            return dial;
        }
    }
}
