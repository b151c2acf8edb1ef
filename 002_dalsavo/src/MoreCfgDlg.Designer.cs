namespace dalsavo
{
    partial class MoreCfgDlg
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.LineGroupBox = new System.Windows.Forms.GroupBox();
            this.PortLabel = new System.Windows.Forms.Label();
            this.PortComboBox = new System.Windows.Forms.ComboBox();
            this.EncodingLabel = new System.Windows.Forms.Label();
            this.EncodingComboBox = new System.Windows.Forms.ComboBox();
            this.AdvancedClockingCheckBox = new System.Windows.Forms.CheckBox();
            this.InvertRxClockCheckBox = new System.Windows.Forms.CheckBox();
            this.NRZIClockingCheckBox = new System.Windows.Forms.CheckBox();
            this.TerminationCheckBox = new System.Windows.Forms.CheckBox();
            this.AsyncGroupBox = new System.Windows.Forms.GroupBox();
            this.DataBitsLabel = new System.Windows.Forms.Label();
            this.DataBitsComboBox = new System.Windows.Forms.ComboBox();
            this.ParityLabel = new System.Windows.Forms.Label();
            this.ParityComboBox = new System.Windows.Forms.ComboBox();
            this.StopBitsLabel = new System.Windows.Forms.Label();
            this.StopBitsComboBox = new System.Windows.Forms.ComboBox();
            this.FlowControlLabel = new System.Windows.Forms.Label();
            this.FlowControlComboBox = new System.Windows.Forms.ComboBox();
            this.BERTGroupBox = new System.Windows.Forms.GroupBox();
            this.BurstModeCheckBox = new System.Windows.Forms.CheckBox();
            this.RxOnlyCheckBox = new System.Windows.Forms.CheckBox();
            this.AutoInvertCheckBox = new System.Windows.Forms.CheckBox();
            this.AudibleAlertsCheckBox = new System.Windows.Forms.CheckBox();
            this.EngineLabel = new System.Windows.Forms.Label();
            this.EngineComboBox = new System.Windows.Forms.ComboBox();
            this.RateDisplayLabel = new System.Windows.Forms.Label();
            this.RateDisplayComboBox = new System.Windows.Forms.ComboBox();
            this.LoggingGroupBox = new System.Windows.Forms.GroupBox();
            this.LoggingCheckBox = new System.Windows.Forms.CheckBox();
            this.MaxLogFileSizeLabel = new System.Windows.Forms.Label();
            this.MaxLogFileSizeUpDown = new System.Windows.Forms.NumericUpDown();
            this.UserPatternGroupBox = new System.Windows.Forms.GroupBox();
            this.UserPatternGrid = new System.Windows.Forms.DataGridView();
            this.UserPatternDefaultsBtn = new System.Windows.Forms.Button();
            this.MultiDropGroupBox = new System.Windows.Forms.GroupBox();
            this.MultiDropCheckBox = new System.Windows.Forms.CheckBox();
            this.NodeTypeLabel = new System.Windows.Forms.Label();
            this.NodeTypeComboBox = new System.Windows.Forms.ComboBox();
            this.MessageTypeLabel = new System.Windows.Forms.Label();
            this.MessageTypeComboBox = new System.Windows.Forms.ComboBox();
            this.MessageSizeLabel = new System.Windows.Forms.Label();
            this.MessageSizeUpDown = new System.Windows.Forms.NumericUpDown();
            this.SlaveIdLabel = new System.Windows.Forms.Label();
            this.SlaveIdUpDown = new System.Windows.Forms.NumericUpDown();
            this.PollQuietCheckBox = new System.Windows.Forms.CheckBox();
            this.SlavesLabel = new System.Windows.Forms.Label();
            this.SlaveListBox = new System.Windows.Forms.ListBox();
            this.NewSlaveUpDown = new System.Windows.Forms.NumericUpDown();
            this.AddSlaveBtn = new System.Windows.Forms.Button();
            this.RemoveSlaveBtn = new System.Windows.Forms.Button();
            this.RTDGroupBox = new System.Windows.Forms.GroupBox();
            this.PayloadLengthLabel = new System.Windows.Forms.Label();
            this.PayloadLengthUpDown = new System.Windows.Forms.NumericUpDown();
            this.TransmitDelayLabel = new System.Windows.Forms.Label();
            this.TransmitDelayUpDown = new System.Windows.Forms.NumericUpDown();
            this.ReceiveTimeoutLabel = new System.Windows.Forms.Label();
            this.ReceiveTimeoutUpDown = new System.Windows.Forms.NumericUpDown();
            this.OKBtn = new System.Windows.Forms.Button();
            this.CancelBtn = new System.Windows.Forms.Button();
            this.UserNameColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.FileNameColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.TypeColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.LineGroupBox.SuspendLayout();
            this.AsyncGroupBox.SuspendLayout();
            this.BERTGroupBox.SuspendLayout();
            this.LoggingGroupBox.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.MaxLogFileSizeUpDown)).BeginInit();
            this.UserPatternGroupBox.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.UserPatternGrid)).BeginInit();
            this.MultiDropGroupBox.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.MessageSizeUpDown)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.SlaveIdUpDown)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.NewSlaveUpDown)).BeginInit();
            this.RTDGroupBox.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.PayloadLengthUpDown)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.TransmitDelayUpDown)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ReceiveTimeoutUpDown)).BeginInit();
            this.SuspendLayout();
            // 
            // LineGroupBox
            // 
            this.LineGroupBox.Text = "Port and Line";
            this.LineGroupBox.Location = new System.Drawing.Point(10, 10);
            this.LineGroupBox.Name = "LineGroupBox";
            this.LineGroupBox.Size = new System.Drawing.Size(290, 170);
            this.LineGroupBox.Controls.Add(this.PortLabel);
            this.LineGroupBox.Controls.Add(this.PortComboBox);
            this.LineGroupBox.Controls.Add(this.EncodingLabel);
            this.LineGroupBox.Controls.Add(this.EncodingComboBox);
            this.LineGroupBox.Controls.Add(this.AdvancedClockingCheckBox);
            this.LineGroupBox.Controls.Add(this.InvertRxClockCheckBox);
            this.LineGroupBox.Controls.Add(this.NRZIClockingCheckBox);
            this.LineGroupBox.Controls.Add(this.TerminationCheckBox);
            // 
            // PortLabel
            // 
            this.PortLabel.AutoSize = true;
            this.PortLabel.Text = "Port";
            this.PortLabel.Location = new System.Drawing.Point(12, 24);
            this.PortLabel.Name = "PortLabel";
            // 
            // PortComboBox
            // 
            this.PortComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.PortComboBox.Location = new System.Drawing.Point(110, 20);
            this.PortComboBox.Name = "PortComboBox";
            this.PortComboBox.Size = new System.Drawing.Size(165, 21);
            // 
            // EncodingLabel
            // 
            this.EncodingLabel.AutoSize = true;
            this.EncodingLabel.Text = "Encoding";
            this.EncodingLabel.Location = new System.Drawing.Point(12, 51);
            this.EncodingLabel.Name = "EncodingLabel";
            // 
            // EncodingComboBox
            // 
            this.EncodingComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.EncodingComboBox.Items.AddRange(new object[] {"NRZ", "NRZI", "FM0", "FM1", "MAN"});
            this.EncodingComboBox.Location = new System.Drawing.Point(110, 47);
            this.EncodingComboBox.Name = "EncodingComboBox";
            this.EncodingComboBox.Size = new System.Drawing.Size(165, 21);
            // 
            // AdvancedClockingCheckBox
            // 
            this.AdvancedClockingCheckBox.Text = "Advanced clocking";
            this.AdvancedClockingCheckBox.Location = new System.Drawing.Point(15, 76);
            this.AdvancedClockingCheckBox.Name = "AdvancedClockingCheckBox";
            this.AdvancedClockingCheckBox.Size = new System.Drawing.Size(200, 20);
            // 
            // InvertRxClockCheckBox
            // 
            this.InvertRxClockCheckBox.Text = "Invert Rx clock";
            this.InvertRxClockCheckBox.Location = new System.Drawing.Point(15, 98);
            this.InvertRxClockCheckBox.Name = "InvertRxClockCheckBox";
            this.InvertRxClockCheckBox.Size = new System.Drawing.Size(200, 20);
            // 
            // NRZIClockingCheckBox
            // 
            this.NRZIClockingCheckBox.Text = "NRZI clocking";
            this.NRZIClockingCheckBox.Location = new System.Drawing.Point(15, 120);
            this.NRZIClockingCheckBox.Name = "NRZIClockingCheckBox";
            this.NRZIClockingCheckBox.Size = new System.Drawing.Size(200, 20);
            // 
            // TerminationCheckBox
            // 
            this.TerminationCheckBox.Text = "Termination";
            this.TerminationCheckBox.Location = new System.Drawing.Point(15, 142);
            this.TerminationCheckBox.Name = "TerminationCheckBox";
            this.TerminationCheckBox.Size = new System.Drawing.Size(200, 20);
            // 
            // AsyncGroupBox
            // 
            this.AsyncGroupBox.Text = "Async Framing";
            this.AsyncGroupBox.Location = new System.Drawing.Point(10, 185);
            this.AsyncGroupBox.Name = "AsyncGroupBox";
            this.AsyncGroupBox.Size = new System.Drawing.Size(290, 130);
            this.AsyncGroupBox.Controls.Add(this.DataBitsLabel);
            this.AsyncGroupBox.Controls.Add(this.DataBitsComboBox);
            this.AsyncGroupBox.Controls.Add(this.ParityLabel);
            this.AsyncGroupBox.Controls.Add(this.ParityComboBox);
            this.AsyncGroupBox.Controls.Add(this.StopBitsLabel);
            this.AsyncGroupBox.Controls.Add(this.StopBitsComboBox);
            this.AsyncGroupBox.Controls.Add(this.FlowControlLabel);
            this.AsyncGroupBox.Controls.Add(this.FlowControlComboBox);
            // 
            // DataBitsLabel
            // 
            this.DataBitsLabel.AutoSize = true;
            this.DataBitsLabel.Text = "Data bits";
            this.DataBitsLabel.Location = new System.Drawing.Point(12, 24);
            this.DataBitsLabel.Name = "DataBitsLabel";
            // 
            // DataBitsComboBox
            // 
            this.DataBitsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.DataBitsComboBox.Items.AddRange(new object[] {"5", "6", "7", "8"});
            this.DataBitsComboBox.Location = new System.Drawing.Point(110, 20);
            this.DataBitsComboBox.Name = "DataBitsComboBox";
            this.DataBitsComboBox.Size = new System.Drawing.Size(165, 21);
            // 
            // ParityLabel
            // 
            this.ParityLabel.AutoSize = true;
            this.ParityLabel.Text = "Parity";
            this.ParityLabel.Location = new System.Drawing.Point(12, 51);
            this.ParityLabel.Name = "ParityLabel";
            // 
            // ParityComboBox
            // 
            this.ParityComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.ParityComboBox.Items.AddRange(new object[] {"None", "Odd", "Even", "Mark", "Space"});
            this.ParityComboBox.Location = new System.Drawing.Point(110, 47);
            this.ParityComboBox.Name = "ParityComboBox";
            this.ParityComboBox.Size = new System.Drawing.Size(165, 21);
            // 
            // StopBitsLabel
            // 
            this.StopBitsLabel.AutoSize = true;
            this.StopBitsLabel.Text = "Stop bits";
            this.StopBitsLabel.Location = new System.Drawing.Point(12, 78);
            this.StopBitsLabel.Name = "StopBitsLabel";
            // 
            // StopBitsComboBox
            // 
            this.StopBitsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.StopBitsComboBox.Items.AddRange(new object[] {"1", "2"});
            this.StopBitsComboBox.Location = new System.Drawing.Point(110, 74);
            this.StopBitsComboBox.Name = "StopBitsComboBox";
            this.StopBitsComboBox.Size = new System.Drawing.Size(165, 21);
            // 
            // FlowControlLabel
            // 
            this.FlowControlLabel.AutoSize = true;
            this.FlowControlLabel.Text = "Flow control";
            this.FlowControlLabel.Location = new System.Drawing.Point(12, 105);
            this.FlowControlLabel.Name = "FlowControlLabel";
            // 
            // FlowControlComboBox
            // 
            this.FlowControlComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.FlowControlComboBox.Items.AddRange(new object[] {"None", "Hardware", "Software"});
            this.FlowControlComboBox.Location = new System.Drawing.Point(110, 101);
            this.FlowControlComboBox.Name = "FlowControlComboBox";
            this.FlowControlComboBox.Size = new System.Drawing.Size(165, 21);
            // 
            // BERTGroupBox
            // 
            this.BERTGroupBox.Text = "BERT Options";
            this.BERTGroupBox.Location = new System.Drawing.Point(10, 320);
            this.BERTGroupBox.Name = "BERTGroupBox";
            this.BERTGroupBox.Size = new System.Drawing.Size(290, 170);
            this.BERTGroupBox.Controls.Add(this.BurstModeCheckBox);
            this.BERTGroupBox.Controls.Add(this.RxOnlyCheckBox);
            this.BERTGroupBox.Controls.Add(this.AutoInvertCheckBox);
            this.BERTGroupBox.Controls.Add(this.AudibleAlertsCheckBox);
            this.BERTGroupBox.Controls.Add(this.EngineLabel);
            this.BERTGroupBox.Controls.Add(this.EngineComboBox);
            this.BERTGroupBox.Controls.Add(this.RateDisplayLabel);
            this.BERTGroupBox.Controls.Add(this.RateDisplayComboBox);
            // 
            // BurstModeCheckBox
            // 
            this.BurstModeCheckBox.Text = "Burst mode";
            this.BurstModeCheckBox.Location = new System.Drawing.Point(15, 20);
            this.BurstModeCheckBox.Name = "BurstModeCheckBox";
            this.BurstModeCheckBox.Size = new System.Drawing.Size(200, 20);
            // 
            // RxOnlyCheckBox
            // 
            this.RxOnlyCheckBox.Text = "Rx only mode";
            this.RxOnlyCheckBox.Location = new System.Drawing.Point(15, 42);
            this.RxOnlyCheckBox.Name = "RxOnlyCheckBox";
            this.RxOnlyCheckBox.Size = new System.Drawing.Size(200, 20);
            // 
            // AutoInvertCheckBox
            // 
            this.AutoInvertCheckBox.Text = "Auto invert";
            this.AutoInvertCheckBox.Location = new System.Drawing.Point(15, 64);
            this.AutoInvertCheckBox.Name = "AutoInvertCheckBox";
            this.AutoInvertCheckBox.Size = new System.Drawing.Size(200, 20);
            // 
            // AudibleAlertsCheckBox
            // 
            this.AudibleAlertsCheckBox.Text = "Audible alerts";
            this.AudibleAlertsCheckBox.Location = new System.Drawing.Point(15, 86);
            this.AudibleAlertsCheckBox.Name = "AudibleAlertsCheckBox";
            this.AudibleAlertsCheckBox.Size = new System.Drawing.Size(200, 20);
            // 
            // EngineLabel
            // 
            this.EngineLabel.AutoSize = true;
            this.EngineLabel.Text = "BERT support";
            this.EngineLabel.Location = new System.Drawing.Point(12, 115);
            this.EngineLabel.Name = "EngineLabel";
            // 
            // EngineComboBox
            // 
            this.EngineComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.EngineComboBox.Items.AddRange(new object[] {"Hardware", "Software"});
            this.EngineComboBox.Location = new System.Drawing.Point(110, 111);
            this.EngineComboBox.Name = "EngineComboBox";
            this.EngineComboBox.Size = new System.Drawing.Size(165, 21);
            // 
            // RateDisplayLabel
            // 
            this.RateDisplayLabel.AutoSize = true;
            this.RateDisplayLabel.Text = "Rate display";
            this.RateDisplayLabel.Location = new System.Drawing.Point(12, 142);
            this.RateDisplayLabel.Name = "RateDisplayLabel";
            // 
            // RateDisplayComboBox
            // 
            this.RateDisplayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.RateDisplayComboBox.Items.AddRange(new object[] {"Ratio", "Percentage"});
            this.RateDisplayComboBox.Location = new System.Drawing.Point(110, 138);
            this.RateDisplayComboBox.Name = "RateDisplayComboBox";
            this.RateDisplayComboBox.Size = new System.Drawing.Size(165, 21);
            // 
            // LoggingGroupBox
            // 
            this.LoggingGroupBox.Text = "Logging";
            this.LoggingGroupBox.Location = new System.Drawing.Point(10, 495);
            this.LoggingGroupBox.Name = "LoggingGroupBox";
            this.LoggingGroupBox.Size = new System.Drawing.Size(290, 75);
            this.LoggingGroupBox.Controls.Add(this.LoggingCheckBox);
            this.LoggingGroupBox.Controls.Add(this.MaxLogFileSizeLabel);
            this.LoggingGroupBox.Controls.Add(this.MaxLogFileSizeUpDown);
            // 
            // LoggingCheckBox
            // 
            this.LoggingCheckBox.Text = "Enable logging";
            this.LoggingCheckBox.Location = new System.Drawing.Point(15, 18);
            this.LoggingCheckBox.Name = "LoggingCheckBox";
            this.LoggingCheckBox.Size = new System.Drawing.Size(200, 20);
            // 
            // MaxLogFileSizeLabel
            // 
            this.MaxLogFileSizeLabel.AutoSize = true;
            this.MaxLogFileSizeLabel.Text = "Max log file size";
            this.MaxLogFileSizeLabel.Location = new System.Drawing.Point(12, 48);
            this.MaxLogFileSizeLabel.Name = "MaxLogFileSizeLabel";
            // 
            // MaxLogFileSizeUpDown
            // 
            this.MaxLogFileSizeUpDown.Maximum = 18446744073709551615m;
            this.MaxLogFileSizeUpDown.Minimum = 0m;
            this.MaxLogFileSizeUpDown.Location = new System.Drawing.Point(110, 44);
            this.MaxLogFileSizeUpDown.Name = "MaxLogFileSizeUpDown";
            this.MaxLogFileSizeUpDown.Size = new System.Drawing.Size(165, 20);
            // 
            // UserPatternGroupBox
            // 
            this.UserPatternGroupBox.Text = "User Patterns";
            this.UserPatternGroupBox.Location = new System.Drawing.Point(310, 10);
            this.UserPatternGroupBox.Name = "UserPatternGroupBox";
            this.UserPatternGroupBox.Size = new System.Drawing.Size(290, 230);
            this.UserPatternGroupBox.Controls.Add(this.UserPatternGrid);
            this.UserPatternGroupBox.Controls.Add(this.UserPatternDefaultsBtn);
            // 
            // UserPatternGrid
            // 
            this.UserPatternGrid.AllowUserToAddRows = false;
            this.UserPatternGrid.AllowUserToDeleteRows = false;
            this.UserPatternGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill;
            this.UserPatternGrid.BackgroundColor = System.Drawing.SystemColors.Control;
            this.UserPatternGrid.RowHeadersVisible = false;
            this.UserPatternGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.UserPatternGrid.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.UserNameColumn,
            this.FileNameColumn,
            this.TypeColumn});
            this.UserPatternGrid.Location = new System.Drawing.Point(10, 18);
            this.UserPatternGrid.Name = "UserPatternGrid";
            this.UserPatternGrid.Size = new System.Drawing.Size(270, 175);
            // 
            // UserPatternDefaultsBtn
            // 
            this.UserPatternDefaultsBtn.Text = "Defaults";
            this.UserPatternDefaultsBtn.Click += new System.EventHandler(this.UserPatternDefaultsBtn_Click);
            this.UserPatternDefaultsBtn.Location = new System.Drawing.Point(205, 198);
            this.UserPatternDefaultsBtn.Name = "UserPatternDefaultsBtn";
            this.UserPatternDefaultsBtn.Size = new System.Drawing.Size(75, 23);
            // 
            // MultiDropGroupBox
            // 
            this.MultiDropGroupBox.Text = "Multi-Drop";
            this.MultiDropGroupBox.Location = new System.Drawing.Point(310, 245);
            this.MultiDropGroupBox.Name = "MultiDropGroupBox";
            this.MultiDropGroupBox.Size = new System.Drawing.Size(290, 195);
            this.MultiDropGroupBox.Controls.Add(this.MultiDropCheckBox);
            this.MultiDropGroupBox.Controls.Add(this.NodeTypeLabel);
            this.MultiDropGroupBox.Controls.Add(this.NodeTypeComboBox);
            this.MultiDropGroupBox.Controls.Add(this.MessageTypeLabel);
            this.MultiDropGroupBox.Controls.Add(this.MessageTypeComboBox);
            this.MultiDropGroupBox.Controls.Add(this.MessageSizeLabel);
            this.MultiDropGroupBox.Controls.Add(this.MessageSizeUpDown);
            this.MultiDropGroupBox.Controls.Add(this.SlaveIdLabel);
            this.MultiDropGroupBox.Controls.Add(this.SlaveIdUpDown);
            this.MultiDropGroupBox.Controls.Add(this.PollQuietCheckBox);
            this.MultiDropGroupBox.Controls.Add(this.SlavesLabel);
            this.MultiDropGroupBox.Controls.Add(this.SlaveListBox);
            this.MultiDropGroupBox.Controls.Add(this.NewSlaveUpDown);
            this.MultiDropGroupBox.Controls.Add(this.AddSlaveBtn);
            this.MultiDropGroupBox.Controls.Add(this.RemoveSlaveBtn);
            // 
            // MultiDropCheckBox
            // 
            this.MultiDropCheckBox.Text = "Enable multi-drop";
            this.MultiDropCheckBox.Location = new System.Drawing.Point(15, 18);
            this.MultiDropCheckBox.Name = "MultiDropCheckBox";
            this.MultiDropCheckBox.Size = new System.Drawing.Size(160, 20);
            // 
            // NodeTypeLabel
            // 
            this.NodeTypeLabel.AutoSize = true;
            this.NodeTypeLabel.Text = "Node type";
            this.NodeTypeLabel.Location = new System.Drawing.Point(12, 45);
            this.NodeTypeLabel.Name = "NodeTypeLabel";
            // 
            // NodeTypeComboBox
            // 
            this.NodeTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.NodeTypeComboBox.Items.AddRange(new object[] {"Master", "Slave"});
            this.NodeTypeComboBox.Location = new System.Drawing.Point(95, 41);
            this.NodeTypeComboBox.Name = "NodeTypeComboBox";
            this.NodeTypeComboBox.Size = new System.Drawing.Size(80, 21);
            // 
            // MessageTypeLabel
            // 
            this.MessageTypeLabel.AutoSize = true;
            this.MessageTypeLabel.Text = "Message type";
            this.MessageTypeLabel.Location = new System.Drawing.Point(12, 72);
            this.MessageTypeLabel.Name = "MessageTypeLabel";
            // 
            // MessageTypeComboBox
            // 
            this.MessageTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.MessageTypeComboBox.Items.AddRange(new object[] {"Echo"});
            this.MessageTypeComboBox.Location = new System.Drawing.Point(95, 68);
            this.MessageTypeComboBox.Name = "MessageTypeComboBox";
            this.MessageTypeComboBox.Size = new System.Drawing.Size(80, 21);
            // 
            // MessageSizeLabel
            // 
            this.MessageSizeLabel.AutoSize = true;
            this.MessageSizeLabel.Text = "Message size";
            this.MessageSizeLabel.Location = new System.Drawing.Point(12, 99);
            this.MessageSizeLabel.Name = "MessageSizeLabel";
            // 
            // MessageSizeUpDown
            // 
            this.MessageSizeUpDown.Maximum = 249m;
            this.MessageSizeUpDown.Minimum = 1m;
            this.MessageSizeUpDown.Location = new System.Drawing.Point(95, 95);
            this.MessageSizeUpDown.Name = "MessageSizeUpDown";
            this.MessageSizeUpDown.Size = new System.Drawing.Size(80, 20);
            // 
            // SlaveIdLabel
            // 
            this.SlaveIdLabel.AutoSize = true;
            this.SlaveIdLabel.Text = "Slave id";
            this.SlaveIdLabel.Location = new System.Drawing.Point(12, 126);
            this.SlaveIdLabel.Name = "SlaveIdLabel";
            // 
            // SlaveIdUpDown
            // 
            this.SlaveIdUpDown.Maximum = 247m;
            this.SlaveIdUpDown.Minimum = 1m;
            this.SlaveIdUpDown.Location = new System.Drawing.Point(95, 122);
            this.SlaveIdUpDown.Name = "SlaveIdUpDown";
            this.SlaveIdUpDown.Size = new System.Drawing.Size(80, 20);
            // 
            // PollQuietCheckBox
            // 
            this.PollQuietCheckBox.Text = "Poll quiet slaves";
            this.PollQuietCheckBox.Location = new System.Drawing.Point(15, 150);
            this.PollQuietCheckBox.Name = "PollQuietCheckBox";
            this.PollQuietCheckBox.Size = new System.Drawing.Size(160, 20);
            // 
            // SlavesLabel
            // 
            this.SlavesLabel.AutoSize = true;
            this.SlavesLabel.Text = "Slaves";
            this.SlavesLabel.Location = new System.Drawing.Point(190, 18);
            this.SlavesLabel.Name = "SlavesLabel";
            // 
            // SlaveListBox
            // 
            this.SlaveListBox.Location = new System.Drawing.Point(190, 35);
            this.SlaveListBox.Name = "SlaveListBox";
            this.SlaveListBox.Size = new System.Drawing.Size(90, 95);
            // 
            // NewSlaveUpDown
            // 
            this.NewSlaveUpDown.Maximum = 247m;
            this.NewSlaveUpDown.Minimum = 1m;
            this.NewSlaveUpDown.Location = new System.Drawing.Point(190, 135);
            this.NewSlaveUpDown.Name = "NewSlaveUpDown";
            this.NewSlaveUpDown.Size = new System.Drawing.Size(90, 20);
            // 
            // AddSlaveBtn
            // 
            this.AddSlaveBtn.Text = "Add";
            this.AddSlaveBtn.Click += new System.EventHandler(this.AddSlaveBtn_Click);
            this.AddSlaveBtn.Location = new System.Drawing.Point(190, 160);
            this.AddSlaveBtn.Name = "AddSlaveBtn";
            this.AddSlaveBtn.Size = new System.Drawing.Size(42, 23);
            // 
            // RemoveSlaveBtn
            // 
            this.RemoveSlaveBtn.Text = "Remove";
            this.RemoveSlaveBtn.Click += new System.EventHandler(this.RemoveSlaveBtn_Click);
            this.RemoveSlaveBtn.Location = new System.Drawing.Point(234, 160);
            this.RemoveSlaveBtn.Name = "RemoveSlaveBtn";
            this.RemoveSlaveBtn.Size = new System.Drawing.Size(52, 23);
            // 
            // RTDGroupBox
            // 
            this.RTDGroupBox.Text = "Round Trip Delay";
            this.RTDGroupBox.Location = new System.Drawing.Point(310, 445);
            this.RTDGroupBox.Name = "RTDGroupBox";
            this.RTDGroupBox.Size = new System.Drawing.Size(290, 110);
            this.RTDGroupBox.Controls.Add(this.PayloadLengthLabel);
            this.RTDGroupBox.Controls.Add(this.PayloadLengthUpDown);
            this.RTDGroupBox.Controls.Add(this.TransmitDelayLabel);
            this.RTDGroupBox.Controls.Add(this.TransmitDelayUpDown);
            this.RTDGroupBox.Controls.Add(this.ReceiveTimeoutLabel);
            this.RTDGroupBox.Controls.Add(this.ReceiveTimeoutUpDown);
            // 
            // PayloadLengthLabel
            // 
            this.PayloadLengthLabel.AutoSize = true;
            this.PayloadLengthLabel.Text = "Payload length";
            this.PayloadLengthLabel.Location = new System.Drawing.Point(12, 24);
            this.PayloadLengthLabel.Name = "PayloadLengthLabel";
            // 
            // PayloadLengthUpDown
            // 
            this.PayloadLengthUpDown.Maximum = 4294967295m;
            this.PayloadLengthUpDown.Minimum = 0m;
            this.PayloadLengthUpDown.Location = new System.Drawing.Point(130, 20);
            this.PayloadLengthUpDown.Name = "PayloadLengthUpDown";
            this.PayloadLengthUpDown.Size = new System.Drawing.Size(145, 20);
            // 
            // TransmitDelayLabel
            // 
            this.TransmitDelayLabel.AutoSize = true;
            this.TransmitDelayLabel.Text = "Transmit delay (ms)";
            this.TransmitDelayLabel.Location = new System.Drawing.Point(12, 51);
            this.TransmitDelayLabel.Name = "TransmitDelayLabel";
            // 
            // TransmitDelayUpDown
            // 
            this.TransmitDelayUpDown.Maximum = 4294967295m;
            this.TransmitDelayUpDown.Minimum = 0m;
            this.TransmitDelayUpDown.Location = new System.Drawing.Point(130, 47);
            this.TransmitDelayUpDown.Name = "TransmitDelayUpDown";
            this.TransmitDelayUpDown.Size = new System.Drawing.Size(145, 20);
            // 
            // ReceiveTimeoutLabel
            // 
            this.ReceiveTimeoutLabel.AutoSize = true;
            this.ReceiveTimeoutLabel.Text = "Receive timeout (ms)";
            this.ReceiveTimeoutLabel.Location = new System.Drawing.Point(12, 78);
            this.ReceiveTimeoutLabel.Name = "ReceiveTimeoutLabel";
            // 
            // ReceiveTimeoutUpDown
            // 
            this.ReceiveTimeoutUpDown.Maximum = 4294967295m;
            this.ReceiveTimeoutUpDown.Minimum = 0m;
            this.ReceiveTimeoutUpDown.Location = new System.Drawing.Point(130, 74);
            this.ReceiveTimeoutUpDown.Name = "ReceiveTimeoutUpDown";
            this.ReceiveTimeoutUpDown.Size = new System.Drawing.Size(145, 20);
            // 
            // OKBtn
            // 
            this.OKBtn.Text = "OK";
            this.OKBtn.DialogResult = System.Windows.Forms.DialogResult.OK;
            this.OKBtn.Click += new System.EventHandler(this.OKBtn_Click);
            this.OKBtn.Location = new System.Drawing.Point(440, 567);
            this.OKBtn.Name = "OKBtn";
            this.OKBtn.Size = new System.Drawing.Size(75, 23);
            // 
            // CancelBtn
            // 
            this.CancelBtn.Text = "Cancel";
            this.CancelBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel;
            this.CancelBtn.Location = new System.Drawing.Point(525, 567);
            this.CancelBtn.Name = "CancelBtn";
            this.CancelBtn.Size = new System.Drawing.Size(75, 23);
            // 
            // UserNameColumn
            // 
            this.UserNameColumn.HeaderText = "Name";
            this.UserNameColumn.Name = "UserNameColumn";
            this.UserNameColumn.FillWeight = 70F;
            // 
            // FileNameColumn
            // 
            this.FileNameColumn.HeaderText = "File";
            this.FileNameColumn.Name = "FileNameColumn";
            this.FileNameColumn.FillWeight = 145F;
            // 
            // TypeColumn
            // 
            this.TypeColumn.HeaderText = "Type";
            this.TypeColumn.Name = "TypeColumn";
            this.TypeColumn.FillWeight = 50F;
            // 
            // MoreCfgDlg
            // 
            this.AcceptButton = this.OKBtn;
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.CancelButton = this.CancelBtn;
            this.ClientSize = new System.Drawing.Size(610, 600);
            this.Controls.Add(this.LineGroupBox);
            this.Controls.Add(this.AsyncGroupBox);
            this.Controls.Add(this.BERTGroupBox);
            this.Controls.Add(this.LoggingGroupBox);
            this.Controls.Add(this.UserPatternGroupBox);
            this.Controls.Add(this.MultiDropGroupBox);
            this.Controls.Add(this.RTDGroupBox);
            this.Controls.Add(this.OKBtn);
            this.Controls.Add(this.CancelBtn);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "MoreCfgDlg";
            this.ShowInTaskbar = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.Manual;
            this.Text = "Additional Configuration";
            this.LineGroupBox.ResumeLayout(false);
            this.LineGroupBox.PerformLayout();
            this.AsyncGroupBox.ResumeLayout(false);
            this.AsyncGroupBox.PerformLayout();
            this.BERTGroupBox.ResumeLayout(false);
            this.BERTGroupBox.PerformLayout();
            this.LoggingGroupBox.ResumeLayout(false);
            this.LoggingGroupBox.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.MaxLogFileSizeUpDown)).EndInit();
            this.UserPatternGroupBox.ResumeLayout(false);
            this.UserPatternGroupBox.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.UserPatternGrid)).EndInit();
            this.MultiDropGroupBox.ResumeLayout(false);
            this.MultiDropGroupBox.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.MessageSizeUpDown)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.SlaveIdUpDown)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.NewSlaveUpDown)).EndInit();
            this.RTDGroupBox.ResumeLayout(false);
            this.RTDGroupBox.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.PayloadLengthUpDown)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.TransmitDelayUpDown)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ReceiveTimeoutUpDown)).EndInit();
            this.ResumeLayout(false);
        }

        #endregion

        private System.Windows.Forms.GroupBox LineGroupBox;
        private System.Windows.Forms.Label PortLabel;
        private System.Windows.Forms.ComboBox PortComboBox;
        private System.Windows.Forms.Label EncodingLabel;
        private System.Windows.Forms.ComboBox EncodingComboBox;
        private System.Windows.Forms.CheckBox AdvancedClockingCheckBox;
        private System.Windows.Forms.CheckBox InvertRxClockCheckBox;
        private System.Windows.Forms.CheckBox NRZIClockingCheckBox;
        private System.Windows.Forms.CheckBox TerminationCheckBox;
        private System.Windows.Forms.GroupBox AsyncGroupBox;
        private System.Windows.Forms.Label DataBitsLabel;
        private System.Windows.Forms.ComboBox DataBitsComboBox;
        private System.Windows.Forms.Label ParityLabel;
        private System.Windows.Forms.ComboBox ParityComboBox;
        private System.Windows.Forms.Label StopBitsLabel;
        private System.Windows.Forms.ComboBox StopBitsComboBox;
        private System.Windows.Forms.Label FlowControlLabel;
        private System.Windows.Forms.ComboBox FlowControlComboBox;
        private System.Windows.Forms.GroupBox BERTGroupBox;
        private System.Windows.Forms.CheckBox BurstModeCheckBox;
        private System.Windows.Forms.CheckBox RxOnlyCheckBox;
        private System.Windows.Forms.CheckBox AutoInvertCheckBox;
        private System.Windows.Forms.CheckBox AudibleAlertsCheckBox;
        private System.Windows.Forms.Label EngineLabel;
        private System.Windows.Forms.ComboBox EngineComboBox;
        private System.Windows.Forms.Label RateDisplayLabel;
        private System.Windows.Forms.ComboBox RateDisplayComboBox;
        private System.Windows.Forms.GroupBox LoggingGroupBox;
        private System.Windows.Forms.CheckBox LoggingCheckBox;
        private System.Windows.Forms.Label MaxLogFileSizeLabel;
        private System.Windows.Forms.NumericUpDown MaxLogFileSizeUpDown;
        private System.Windows.Forms.GroupBox UserPatternGroupBox;
        private System.Windows.Forms.DataGridView UserPatternGrid;
        private System.Windows.Forms.Button UserPatternDefaultsBtn;
        private System.Windows.Forms.GroupBox MultiDropGroupBox;
        private System.Windows.Forms.CheckBox MultiDropCheckBox;
        private System.Windows.Forms.Label NodeTypeLabel;
        private System.Windows.Forms.ComboBox NodeTypeComboBox;
        private System.Windows.Forms.Label MessageTypeLabel;
        private System.Windows.Forms.ComboBox MessageTypeComboBox;
        private System.Windows.Forms.Label MessageSizeLabel;
        private System.Windows.Forms.NumericUpDown MessageSizeUpDown;
        private System.Windows.Forms.Label SlaveIdLabel;
        private System.Windows.Forms.NumericUpDown SlaveIdUpDown;
        private System.Windows.Forms.CheckBox PollQuietCheckBox;
        private System.Windows.Forms.Label SlavesLabel;
        private System.Windows.Forms.ListBox SlaveListBox;
        private System.Windows.Forms.NumericUpDown NewSlaveUpDown;
        private System.Windows.Forms.Button AddSlaveBtn;
        private System.Windows.Forms.Button RemoveSlaveBtn;
        private System.Windows.Forms.GroupBox RTDGroupBox;
        private System.Windows.Forms.Label PayloadLengthLabel;
        private System.Windows.Forms.NumericUpDown PayloadLengthUpDown;
        private System.Windows.Forms.Label TransmitDelayLabel;
        private System.Windows.Forms.NumericUpDown TransmitDelayUpDown;
        private System.Windows.Forms.Label ReceiveTimeoutLabel;
        private System.Windows.Forms.NumericUpDown ReceiveTimeoutUpDown;
        private System.Windows.Forms.Button OKBtn;
        private System.Windows.Forms.Button CancelBtn;
        private System.Windows.Forms.DataGridViewTextBoxColumn UserNameColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn FileNameColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn TypeColumn;
    }
}
