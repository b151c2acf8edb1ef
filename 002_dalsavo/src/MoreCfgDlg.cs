using System;
using System.Collections.Generic;
using System.Windows.Forms;

namespace dalsavo
{
    /// <summary>
    /// Additional configuration: port, line and clocking options, async framing, BERT options,
    /// logging, user patterns, multi-drop and round trip delay settings. The caller sets every
    /// property before ShowDialog and reads them back after OK. Tables and the slave list are
    /// never changed in place: OK builds new lists, so Cancel leaves the caller's ones untouched.
    /// </summary>
    public partial class MoreCfgDlg : Form
    {
        private List<int> cardEntries = new List<int>();
        private List<UserPatternTableEntry> userPatternTable;
        private List<UserPatternTableEntry> defaultUserPatternTable;
        private List<ParamTableEntry> patternTable;
        private List<ParamTableEntry> defaultPatternTable;
        private List<Modbus> slaveList;
        private GlobalMode globalMode;

        /// <summary>
        /// Only the options of the given mode are enabled: RTD has no async, BERT, user pattern
        /// or multi-drop options, and BER has no round trip delay options.
        /// </summary>
        public MoreCfgDlg(GlobalMode mode)
        {
            InitializeComponent();
            globalMode = mode;

            // Item 0 is ANY (card index -1); the others are the device entries present.
            DevInfo devs = new DevInfo();
            PortComboBox.Items.Add("ANY");
            for (int i = 0; i < devs.Count; i++)
            {
                cardEntries.Add(devs[i]);
                PortComboBox.Items.Add(DevInfo.DeviceEntryToStr(devs[i]));
            }

            bool rtd = (mode == GlobalMode.RTD);
            AsyncGroupBox.Enabled = !rtd;
            BERTGroupBox.Enabled = !rtd;
            UserPatternGroupBox.Enabled = !rtd;
            MultiDropGroupBox.Enabled = !rtd;
            RTDGroupBox.Enabled = rtd;
        }

        /// <summary>
        /// Device entry of the chosen port, -1 for ANY. A port no longer present is kept in the
        /// list so that it is not lost.
        /// </summary>
        public int CardIdx
        {
            get { return (PortComboBox.SelectedIndex <= 0) ? -1 : cardEntries[PortComboBox.SelectedIndex - 1]; }
            set
            {
                if ((value != -1) && !cardEntries.Contains(value))
                {
                    cardEntries.Add(value);
                    PortComboBox.Items.Add(DevInfo.DeviceEntryToStr(value));
                }
                PortComboBox.SelectedIndex = cardEntries.IndexOf(value) + 1;
            }
        }

        public string Encoding
        {
            get { return EncodingComboBox.Text; }
            set { EncodingComboBox.SelectedItem = value; }
        }

        public bool AdvancedClocking
        {
            get { return AdvancedClockingCheckBox.Checked; }
            set { AdvancedClockingCheckBox.Checked = value; }
        }

        public bool InvertRxClock
        {
            get { return InvertRxClockCheckBox.Checked; }
            set { InvertRxClockCheckBox.Checked = value; }
        }

        public bool EnableNRZIClocking
        {
            get { return NRZIClockingCheckBox.Checked; }
            set { NRZIClockingCheckBox.Checked = value; }
        }

        public bool Termination
        {
            get { return TerminationCheckBox.Checked; }
            set { TerminationCheckBox.Checked = value; }
        }

        /// <summary>
        /// The async framing can only be edited while the main form is in async mode.
        /// </summary>
        public bool AsyncEnabled
        {
            set { AsyncGroupBox.Enabled = value && (globalMode != GlobalMode.RTD); }
        }

        public int AsyncDataBits
        {
            get { return Convert.ToInt32(DataBitsComboBox.Text); }
            set { DataBitsComboBox.SelectedItem = value.ToString(); }
        }

        public string AsyncParity
        {
            get { return ParityComboBox.Text; }
            set { ParityComboBox.SelectedItem = value; }
        }

        public string AsyncStopBits
        {
            get { return StopBitsComboBox.Text; }
            set { StopBitsComboBox.SelectedItem = value; }
        }

        public string AsyncFlowControl
        {
            get { return FlowControlComboBox.Text; }
            set { FlowControlComboBox.SelectedItem = value; }
        }

        public bool BurstMode
        {
            get { return BurstModeCheckBox.Checked; }
            set { BurstModeCheckBox.Checked = value; }
        }

        public bool AudibleAlerts
        {
            get { return AudibleAlertsCheckBox.Checked; }
            set { AudibleAlertsCheckBox.Checked = value; }
        }

        public bool AutoInvert
        {
            get { return AutoInvertCheckBox.Checked; }
            set { AutoInvertCheckBox.Checked = value; }
        }

        public bool EnableLogging
        {
            get { return LoggingCheckBox.Checked; }
            set { LoggingCheckBox.Checked = value; }
        }

        public bool RxOnlyMode
        {
            get { return RxOnlyCheckBox.Checked; }
            set { RxOnlyCheckBox.Checked = value; }
        }

        /// <summary>
        /// ProportionalRateDisplayMode as the combo index: 0 Ratio, 1 Percentage.
        /// </summary>
        public int PRDisplayMode
        {
            get { return RateDisplayComboBox.SelectedIndex; }
            set { RateDisplayComboBox.SelectedIndex = value; }
        }

        public ulong MaxLogFileSize
        {
            get { return (ulong)MaxLogFileSizeUpDown.Value; }
            set { MaxLogFileSizeUpDown.Value = value; }
        }

        /// <summary>
        /// BERTEngineMode as the combo index: 0 Hardware, 1 Software.
        /// </summary>
        public int BERTEngineMode
        {
            get { return EngineComboBox.SelectedIndex; }
            set { EngineComboBox.SelectedIndex = value; }
        }

        public List<UserPatternTableEntry> UserPatternTable
        {
            get { return userPatternTable; }
            set
            {
                userPatternTable = value;
                FillUserPatternGrid(value);
            }
        }

        public List<UserPatternTableEntry> DefaultUserPatternTable
        {
            set { defaultUserPatternTable = value; }
        }

        public List<ParamTableEntry> PatternTable
        {
            get { return patternTable; }
            set { patternTable = value; }
        }

        public List<ParamTableEntry> DefaultPatternTable
        {
            set { defaultPatternTable = value; }
        }

        public List<Modbus> SlaveList
        {
            get { return slaveList; }
            set
            {
                slaveList = value;
                SlaveListBox.Items.Clear();
                foreach (Modbus m in value)
                {
                    SlaveListBox.Items.Add(m.SlaveId);
                }
            }
        }

        public bool MultiDropMode
        {
            get { return MultiDropCheckBox.Checked; }
            set { MultiDropCheckBox.Checked = value; }
        }

        /// <summary>
        /// MultiDropDesignation as the combo index: 0 Master, 1 Slave.
        /// </summary>
        public int MultiDropNodeType
        {
            get { return NodeTypeComboBox.SelectedIndex; }
            set { NodeTypeComboBox.SelectedIndex = value; }
        }

        /// <summary>
        /// MultiDropMessageType as the combo index: 0 Echo.
        /// </summary>
        public int MultiDropType
        {
            get { return MessageTypeComboBox.SelectedIndex; }
            set { MessageTypeComboBox.SelectedIndex = value; }
        }

        public uint MultiDropSize
        {
            get { return (uint)MessageSizeUpDown.Value; }
            set { MessageSizeUpDown.Value = value; }
        }

        public bool MultiDropPollQuietSlaves
        {
            get { return PollQuietCheckBox.Checked; }
            set { PollQuietCheckBox.Checked = value; }
        }

        public uint MultiDropSlaveId
        {
            get { return (uint)SlaveIdUpDown.Value; }
            set { SlaveIdUpDown.Value = value; }
        }

        public uint RoundTripDelayPayloadLength
        {
            get { return (uint)PayloadLengthUpDown.Value; }
            set { PayloadLengthUpDown.Value = value; }
        }

        public uint RoundTripDelayTransmitDelay
        {
            get { return (uint)TransmitDelayUpDown.Value; }
            set { TransmitDelayUpDown.Value = value; }
        }

        public uint RoundTripDelayReceiveTimeout
        {
            get { return (uint)ReceiveTimeoutUpDown.Value; }
            set { ReceiveTimeoutUpDown.Value = value; }
        }

        /// <summary>
        /// The slave list option of the master's command line, with its leading space: the
        /// slave ids in list order, e.g. " +s1,2,3". An empty list gives no option at all.
        /// </summary>
        public static string getSlaveString(List<Modbus> slaves)
        {
            if (slaves.Count == 0)
                return "";
            string s = " +s" + slaves[0].SlaveId;
            for (int i = 1; i < slaves.Count; i++)
            {
                s += "," + slaves[i].SlaveId;
            }
            return s;
        }

        private void FillUserPatternGrid(List<UserPatternTableEntry> table)
        {
            UserPatternGrid.Rows.Clear();
            foreach (UserPatternTableEntry upte in table)
            {
                UserPatternGrid.Rows.Add(upte.UserName, upte.FileName, upte.Type);
            }
        }

        private void UserPatternDefaultsBtn_Click(object sender, EventArgs e)
        {
            FillUserPatternGrid(defaultUserPatternTable);
        }

        /// <summary>
        /// Adds the id in the up-down box, keeping the list in id order; an id already listed is
        /// not added twice.
        /// </summary>
        private void AddSlaveBtn_Click(object sender, EventArgs e)
        {
            TakeTypedNumbers(NewSlaveUpDown);
            int id = (int)NewSlaveUpDown.Value;
            int i = 0;
            while ((i < SlaveListBox.Items.Count) && ((int)SlaveListBox.Items[i] < id))
                i++;
            if ((i == SlaveListBox.Items.Count) || ((int)SlaveListBox.Items[i] != id))
                SlaveListBox.Items.Insert(i, id);
        }

        /// <summary>Mono replacement: its NumericUpDown can leave a typed number out of Value.</summary>
        private static void TakeTypedNumbers(params NumericUpDown[] boxes)
        {
            foreach (NumericUpDown box in boxes)
            {
                decimal typed;
                if (Decimal.TryParse(box.Text, out typed))
                {
                    box.Value = Math.Max(box.Minimum, Math.Min(box.Maximum, typed));
                }
            }
        }

        private void RemoveSlaveBtn_Click(object sender, EventArgs e)
        {
            if (SlaveListBox.SelectedIndex != -1)
                SlaveListBox.Items.RemoveAt(SlaveListBox.SelectedIndex);
        }

        /// <summary>
        /// Builds the new user pattern table, pattern table and slave list. A pattern dial entry
        /// that names neither a default pattern nor one of the new user patterns (a user pattern
        /// renamed or reset to its default) goes back to the default pattern of its position.
        /// Slaves kept in the list keep their Modbus object (poll and stats options); new ones
        /// are polled with their stats shown.
        /// </summary>
        private void OKBtn_Click(object sender, EventArgs e)
        {
            TakeTypedNumbers(MaxLogFileSizeUpDown, MessageSizeUpDown, SlaveIdUpDown, PayloadLengthUpDown, TransmitDelayUpDown, ReceiveTimeoutUpDown);
            UserPatternGrid.EndEdit();
            List<UserPatternTableEntry> newUserPatterns = new List<UserPatternTableEntry>();
            List<string> validNames = new List<string>();
            foreach (DataGridViewRow row in UserPatternGrid.Rows)
            {
                UserPatternTableEntry upte = new UserPatternTableEntry();
                upte.UserName = Convert.ToString(row.Cells[0].Value);
                upte.FileName = Convert.ToString(row.Cells[1].Value);
                upte.Type = Convert.ToString(row.Cells[2].Value);
                newUserPatterns.Add(upte);
                validNames.Add(upte.UserName);
            }
            foreach (ParamTableEntry pte in defaultPatternTable)
            {
                validNames.Add(pte.Name);
            }

            List<ParamTableEntry> newPatterns = new List<ParamTableEntry>();
            for (int i = 0; i < patternTable.Count; i++)
            {
                ParamTableEntry pte = new ParamTableEntry();
                pte.Name = validNames.Contains(patternTable[i].Name) ? patternTable[i].Name : defaultPatternTable[i].Name;
                newPatterns.Add(pte);
            }

            List<Modbus> newSlaves = new List<Modbus>();
            foreach (int id in SlaveListBox.Items)
            {
                Modbus m = slaveList.Find(delegate(Modbus old) { return old.SlaveId == id; });
                if (m == null)
                {
                    m = new Modbus();
                    m.SlaveId = id;
                    m.Poll = true;
                    m.DisplayStats = true;
                }
                newSlaves.Add(m);
            }

            userPatternTable = newUserPatterns;
            patternTable = newPatterns;
            slaveList = newSlaves;
        }
    }
}
