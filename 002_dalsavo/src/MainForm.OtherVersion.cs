/*
 * Holds the main window's state and builds it at startup. The constructor creates the controls,
 * hooks the events of a named-pipe message server, and loads every persisted option from
 * application settings. It then fills fixed default tables and settings-backed working tables,
 * eight entries each, for rates, patterns, user patterns and test lengths, and rebuilds the
 * multi-drop slave list. Next it calls SetTestLengthDial and UpdateDisplay, which push the loaded
 * fields into the buttons, gauge labels and knobs. Last, it restores the window placement and
 * registers the working directory in an environment variable through an external helper.
 */
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using Steware.Wincontrol.Gauges;
using System.Drawing;
using System.Threading;
using System.Diagnostics;
using System.IO.Ports;
using System.Collections.Generic;
using System.Text;
using System.IO;
using System.Collections.Specialized;
using Microsoft.Win32;

namespace dalsavo
{
    public partial class MainForm : System.Windows.Forms.Form
    {
        /// <summary>
        /// Used with SendMessage below: releasing mouse capture and then sending WM_NCLBUTTONDOWN
        /// with HTCAPTION makes Windows treat the press as one on the title bar, so the form can be
        /// dragged by its client area.
        /// </summary>
        [DllImport("User32.dll")]
        public static extern bool ReleaseCapture();
        /// <summary>
        /// Win32 SendMessage in its integer form; wParam and lParam are passed as int, so only
        /// small values such as the hit-test code fit this signature.
        /// </summary>
        [DllImport("User32.dll")]
        public static extern int SendMessage(IntPtr hWnd, int Msg, int wParam, int lParam);
        /// <summary>
        /// Reads a key's state at call time, not from the message queue; the high bit of the
        /// returned value is set while the key is held down.
        /// </summary>
        [DllImport("User32.dll")]
        private static extern ushort GetAsyncKeyState(Keys vKey);

        /// <summary>
        /// Statistics window reference, null until one is created; the constructor sets it to null
        /// again before any use.
        /// </summary>
        private StatsForm m_StatsForm = null;
        /// <summary>
        /// Saved screen position for the statistics dialog; m_StatsDlgLocationSet records whether
        /// this value has been filled in, since (0,0) is also a valid position.
        /// </summary>
        private System.Drawing.Point m_StatsDlgLocation = new System.Drawing.Point(0, 0);
        private StatsResults m_Stats = null;
        private System.Drawing.Point m_PrevLocation = new System.Drawing.Point();
        /// <summary>
        /// Non-client left-button-down message number, sent with HTCAPTION to start a window drag.
        /// </summary>
        public const int WM_NCLBUTTONDOWN = 0xA1;
        public const int HTCAPTION = 0x2;
        /// <summary>
        /// Top-level function of the window; UpdateDisplay checks it for GlobalMode.RTD to force
        /// the time-based length dial.
        /// </summary>
        private GlobalMode m_GlobalMode;
        private StatsDlg m_StatsDlg;
        private StatsCfgDlg m_StatsCfgDlg;
        private System.Drawing.Point m_StatsCfgDlgLocation = new System.Drawing.Point(0, 0);
        /// <summary>
        /// Display mode for multi-drop results, restored from the MultiDropDisplayMode setting by
        /// an integer cast.
        /// </summary>
        private DisplayMode m_MultiDropDisplayMode;
        private bool m_StatsDlgLocationSet;
        private bool m_StatsCfgDlgLocationSet;

        
        //   NOTE: DO NOT USE THE VISUAL DESIGNER TO MODIFY COMPONENTS & PROPERTIES IN MainForm.

        private bool m_bCleanedUp = true;
        /// <summary>
        /// Upper bound for a multi-drop message and the initial value of m_MultiDropMessageSize,
        /// before the constructor replaces it with the stored setting.
        /// </summary>
        public const int MULTIDROP_MAX_MSG_SIZE = 249;

        /// <summary>
        /// Selects which field of the time display is being edited; the four SYNC_ members repeat
        /// the hours-to-fractions order for a second time value.
        /// </summary>
        private enum TimeEditMode
        {
            HOURS,
            MINUTES,
            SECONDS,
            FRACTIONS,
            SYNC_HOURS,
            SYNC_MINUTES,
            SYNC_SECONDS,
            SYNC_FRACTIONS
        };

        /// <summary>
        /// Current edit target, starting on HOURS; it only matters while m_TimeDisplayEdit is true.
        /// </summary>
        private TimeEditMode m_TimeEditMode = TimeEditMode.HOURS;
        private bool m_TimeDisplayEdit = false;
        /// <summary>
        /// Position of the digit being edited inside the selected time field.
        /// </summary>
        private int m_TimeEditDigit;

        private bool m_bAchievedSync = false;

        /// <summary>
        /// Positions of the signal LEDs in gauge_Indicators.Labels; UpdateDisplay indexes the label
        /// collection with DTR, RTS and TIV, so these must match the gauge's label order.
        /// </summary>
        private const int DTR_LABEL_IDX = 0;
        private const int RTS_LABEL_IDX = 1;
        private const int CTS_LABEL_IDX = 2;
        private const int DCD_LABEL_IDX = 3;
        private const int LOS_LABEL_IDX = 4;
        private const int TIV_LABEL_IDX = 5;
        private const int RIV_LABEL_IDX = 6;

        /// <summary>
        /// Positions of the setting labels, a separate zero-based set from the signal indices
        /// above.
        /// </summary>
        private const int FUNCTION_LABEL_IDX = 0;
        private const int MODE_LABEL_IDX = 1;
        private const int TESTTYPE_LABEL_IDX = 2;
        private const int INTERFACE_LABEL_IDX = 3;
        private const int CLOCKING_LABEL_IDX = 4;
        private const int PORT_LABEL_IDX = 5;

        // Round Trip Delay Members
        private System.Drawing.Point m_RoundTripDelayDlgLocation = new System.Drawing.Point(0, 0);
        /// <summary>
        /// Tells whether m_RoundTripDelayDlgLocation holds a saved position, since (0,0) cannot
        /// mark "unset".
        /// </summary>
        private bool m_RoundTripDelayDlgLocationSet = false;
        /// <summary>
        /// Round trip delay defaults; the constructor overwrites all four with stored settings, so
        /// these only apply before that point.
        /// </summary>
        private uint m_RoundTripDelayPayloadLength = 1;
        private uint m_RoundTripDelayTransmitDelay = 0;
        private uint m_RoundTripDelayReceiveTimeout = 1000;
        private System.Windows.Forms.DataVisualization.Charting.SeriesChartType m_RoundTripDelayChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column;
        /// <summary>
        /// Also used by UpdateDisplay as the knob step for the rate, pattern and test length dials:
        /// an index of 3 becomes a knob value of 30.
        /// </summary>
        private const int RTD_TREND_WINDOW_SIZE = 10;  // Make sure this equals the number of Labels and TickValues

        // Local Running VAriables
        private bool m_bStarted = false;
        /// <summary>
        /// Flags for the running test; m_bStarting and m_bAbortStart further down let a start in
        /// progress be cancelled.
        /// </summary>
        private bool m_bRestart = false;
        /// <summary>
        /// Selected card, -1 meaning none; m_iCardIdxInUse keeps the card a running session is
        /// bound to, so the two can differ while the selection changes.
        /// </summary>
        private int m_iCardIdx = -1;
        private int m_iCardIdxInUse = -1;
        private bool m_bDTR = false;
        private bool m_bRTS = false;
        private bool m_bCTS = false;
        private bool m_bDCD = false;
        private bool m_bTIV = false;
        private bool m_bRIV = false;
        private bool m_bMIV = false;
        private bool m_bLOS = false;
        private bool m_bRSTBtnEnabled = true;
        /// <summary>
        /// Chooses between the SyncValue and AsyncValue column of the rate tables.
        /// </summary>
        private bool m_bAsync = false;
        /// <summary>
        /// Explicit values keep each member equal to the integer saved in settings, since the
        /// constructor casts the stored number straight back to the enum.
        /// </summary>
        public enum TestType
        {
            Bit = 0,
            Octet = 1
        };

        /// <summary>
        /// Numbered for the same reason: the InterfaceType setting is cast to this enum, so
        /// reordering or renumbering would change what a saved value means.
        /// </summary>
        public enum InterfaceType
        {
            X21 = 0,
            V35 = 1,
            RS530 = 2,
            G703 = 3
        };

        /// <summary>
        /// Numbered so the stored ClockingType integer maps back to the same member.
        /// </summary>
        public enum ClockingType
        {
            Internal = 0,
            External = 1,
            Recovered = 2
        };
        private InterfaceType m_InterfaceType;
        private ClockingType m_ClockingType;
        private TestType m_TestType = TestType.Bit;
        /// <summary>
        /// Indexes into the eight-entry rate, pattern and test length tables; values outside 0 to 7
        /// would index past the tables.
        /// </summary>
        private int m_RateIdx = 0;
        private int m_PatternIdx = 0;
        private int m_TestLengthIdx = 0;
        private int m_TestTime;
        private int m_SyncTime;
        private bool m_bAdvancedClocking = false;
        private bool m_bInvertRxClock = false;
        private bool m_bEnableNRZIClocking = false;
        private bool m_bTermination = false;
        private bool m_bBurstMode = false;
        private bool m_bAudibleAlerts = false;
        private bool m_bAutoInvert;
        private bool m_bEnableLogging = false;
        /// <summary>
        /// Line coding name, replaced by the Encoding setting during construction.
        /// </summary>
        private string m_Encoding = "NRZ";
        private bool m_bRxOnlyMode = false;
        private bool m_bUsingUserPattern = false;
        private int m_UserPatternIndex = 0;
        private ProportionalRateDisplayMode m_ProportionalRateDisplayMode;
        private int m_AsyncDataBits = 8;
        private bool m_bLOSAlertOutstanding = false;
        private bool m_bErrorAlertOutstanding = false;
        private string m_AsyncParity = "None";
        private string m_AsyncStopBits = "1";
        private string m_AsyncFlowControl = "None";
        /// <summary>
        /// Logging size limit, replaced by the MaxLogFileSize setting.
        /// </summary>
        private ulong m_MaxLogFileSize = 1000000;
        /// <summary>
        /// Positions of the rate scale labels label_rate2 and label_rate6, captured once in the
        /// constructor from the layout built by InitializeComponent.
        /// </summary>
        private float m_RateLeftLabelPosition = 0;
        private float m_RateRightLabelPosition = 0;
        private BERTEngineMode m_BERTEngineMode;
        private bool m_bStarting = false;
        private bool m_bAbortStart = false;
        /// <summary>
        /// Multi-drop slaves rebuilt from m_MultiDropSC, which stores each slave as three strings
        /// in a row.
        /// </summary>
        private List<Modbus> m_SlaveList = null;
        private bool m_MultiDropMode = false;
        private MultiDropDesignation m_MultiDropDesignation = MultiDropDesignation.Slave;
        private MultiDropMessageType m_MultiDropMessageType;
        private uint m_MultiDropMessageSize = MULTIDROP_MAX_MSG_SIZE;
        private bool m_PollQuietSlaves;
        private uint m_MultiDropSlaveId = 1;
        /// <summary>
        /// Raw string collection from settings; null when nothing has been saved, in which case the
        /// slave list stays empty.
        /// </summary>
        private StringCollection m_MultiDropSC;

        // Test Length
        private enum LengthType
        {
            /// <summary>
            /// Numbered because the TestLengthType setting is cast to this enum; Time and SyncTime
            /// use the time dial, the other two use the indexed length table.
            /// </summary>
            Cont = 0,
            Bits = 1,
            Time = 2,
            SyncTime = 3
        };
        private LengthType m_LengthType = LengthType.Cont;

        private RoundTripDelay m_RoundTripDelayResults;
        private RoundTripDelayDlg m_RoundTripDelayDlg;
        // Internal tables
        private List<RateTableEntry> m_RateTable;
        /// <summary>
        /// Each setting kind keeps a fixed default table and a working table loaded from settings,
        /// with matching indices.
        /// </summary>
        private List<RateTableEntry> m_DefaultRateTable;
        private List<ParamTableEntry> m_PatternTable;
        private List<ParamTableEntry> m_DefaultPatternTable;
        private List<UserPatternTableEntry> m_UserPatternTable;
        private List<UserPatternTableEntry> m_DefaultUserPatternTable;
        private List<ParamTableEntry> m_TestLengthTable;
        private List<ParamTableEntry> m_DefaultTestLengthTable;

        /// <summary>
        /// Pipe server created in the constructor, with its events hooked right after creation and
        /// before anything else in the constructor.
        /// </summary>
        BertMessageServer m_bms;            // pipe manager
        BertMessageServer.TLV m_tlv;

        private bool m_bClosing = false;
        private ToolStripMenuItem m_CurrentPortMenuItem;

        /// <summary>
        /// Windows named pipe path form, in which the dot names the local machine.
        /// </summary>
        const string DEFAULT_PIPENAME = "\\\\.\\pipe\\FarSyncBERTPipe";

        // Controls
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// Controls are created by InitializeComponent, which must run before the constructor reads
        /// any gauge or button.
        /// </summary>
        internal CButtonLib.CButton PowerBtn;
        private System.Windows.Forms.Label label_Pattern;
        private System.Windows.Forms.Label label_Rate;
        internal CButtonLib.CButton RTSBtn;
        internal CButtonLib.CButton DTRBtn;
        internal Gauge gauge_ErrorCounter;
        private System.Windows.Forms.Label label_Logo;
        private System.Windows.Forms.ToolTip toolTip_MainForm;
        private Gauge gauge_ErrorCountOverflow;
        private System.Windows.Forms.Timer timer_ErrorCount;
        private Gauge gauge1;
        internal Gauge gauge_Indicators;
        internal CButtonLib.CButton RSTBtn;
        internal Gauge gauge_Rate;
        internal Gauge gauge_Pattern;
        private System.Windows.Forms.Label label_Length;
        internal Gauge gauge_TestLength;
        internal Gauge gauge_RunningCounter;
        private Gauge gauge_RunningCountOverflow;
        private System.Windows.Forms.Timer timer_RunningCount;
        internal Gauge gauge_Modes;
        internal CButtonLib.CButton ModeBtn;
        internal CButtonLib.CButton TestBtn;
        internal CButtonLib.CButton ErrBtn;
        internal CButtonLib.CButton ClockBtn;
        internal CButtonLib.CButton InterfaceBtn;
        internal CButtonLib.CButton ResetBtn;
        internal CButtonLib.CButton ExpandBtn;
        private System.Windows.Forms.ContextMenuStrip contextMenuStrip1;
        private System.Windows.Forms.ToolStripMenuItem aboutToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem portToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem helpToolStripMenuItem;
        internal CButtonLib.CButton MoreBtn;
        internal CButtonLib.CButton ResetBtn2;
        internal CButtonLib.CButton PortBtn;
        private System.Windows.Forms.ToolStripMenuItem resetToDefaultsToolStripMenuItem;
        internal Gauge gauge_TimeDisplay;
        private System.Windows.Forms.Label label_TimePlus;
        private System.Windows.Forms.Label label_TimeMinus;
        private System.Windows.Forms.Label label_LeftArrow;
        private System.Windows.Forms.Label label_RightArrow;
        private System.Windows.Forms.ToolStripMenuItem FunctionMenuItem;
        private System.Windows.Forms.ToolStripComboBox toolStripComboBox1;
        private System.Windows.Forms.ToolStripMenuItem FunctionBERTMenuItem;
        private System.Windows.Forms.ToolStripMenuItem FunctionRTDMenuItem;
        internal CButtonLib.CButton FunctionBtn;

        // Functions
        public void UpdateDisplay()
        {
            // Display the LEDS
            UpdateSignalDisplays(m_bDTR, DTRBtn, gauge_Indicators.Labels[DTR_LABEL_IDX]);
            // TIV has no button, so null is passed and only its gauge label is updated.
            UpdateSignalDisplays(m_bRTS, RTSBtn, gauge_Indicators.Labels[RTS_LABEL_IDX]);
            UpdateSignalDisplays(m_bTIV, null, gauge_Indicators.Labels[TIV_LABEL_IDX]);

            // Upodate Port
            UpdatePortDisplay();

            // Update Clocking Display
            UpdateClockingDisplay();

            // Display current values for each setting
            SetFunction();
            // Each Set call refreshes the display of one setting from its field.
            SetMode();
            SetTestType();
            SetInterfaceType();
            SetClockingType();

            // Labels
            UpdateRateLabels();
            // Labels are updated before the knobs are moved so the dial text matches the new
            // position.
            UpdatePatternLabels();

            // Setting the update numbers is problematic if they are off values.
            // We must reset these as well if the user selects alternate rate/pattern.
            gauge_Rate.AnnularGauges[0].Knobs[0].Value = m_RateIdx * RTD_TREND_WINDOW_SIZE;
            gauge_Pattern.AnnularGauges[0].Knobs[0].Value = m_PatternIdx * RTD_TREND_WINDOW_SIZE;

            // In round trip delay mode the dial is always treated as time-based, whatever
            // m_LengthType holds; otherwise the stored length type decides.
            LengthType l = (m_GlobalMode == GlobalMode.RTD) ? LengthType.Time : m_LengthType;

            // Both time-based types show time labels on the dial instead of table entries.
            if (l == LengthType.Time || l == LengthType.SyncTime)
            {
                SetTimeDialLabels();
            }
            else
            {
                // Cont and Bits select an entry in the test length table, so the knob follows the
                // index, for example index 5 gives 50.
                gauge_TestLength.AnnularGauges[0].Knobs[0].Value = m_TestLengthIdx * RTD_TREND_WINDOW_SIZE;
                // Labels
                UpdateTestLengthLabels();
            }
        }

        /// <summary>
        /// Startup order matters: controls first, then the pipe server, then settings, tables, the
        /// dial and the display, and window placement last. UpdateDisplay reads the tables and
        /// indices, so it must follow their setup.
        /// </summary>
        public MainForm()
        {
            InitializeComponent();
            // Focus handling is attached before any settings are read.
            this.GotFocus += new EventHandler(MainForm_GotFocus);

            // The server's events are wired here, but the server is not started in this
            // constructor.
            m_bms = new BertMessageServer();
            // hook server event to our messagereceived function
            m_bms.MessageReceived += new BertMessageServer.MessageReceivedHandler(dalsavo_MessageReceived);
            // Started is hooked to an empty handler below, so a client start has no effect in this
            // form.
            m_bms.Started += new BertMessageServer.StartedHandler(dalsavo_Started);
            m_bms.Disconnected += new BertMessageServer.DisconnectedHandler(dalsavo_Disconnected);

            // The pipe name and application name are set before any connection can be made.
            m_bms.PipeName = DEFAULT_PIPENAME;
            m_bms.AppName = "BertClient.exe";

            // Read Settings
            m_bDTR = dalsavo.Properties.Settings.Default.DTRState;
            m_bRTS = dalsavo.Properties.Settings.Default.RTSState;
            m_bTIV = dalsavo.Properties.Settings.Default.TIVState;
            m_bAsync = dalsavo.Properties.Settings.Default.Async;
            m_iCardIdx = dalsavo.Properties.Settings.Default.CardIdx;
            // Stored integers are cast directly to the enums; a value with no matching member
            // stays as a plain number in the field.
            m_TestType = (TestType)dalsavo.Properties.Settings.Default.TestType;
            m_InterfaceType = (InterfaceType)dalsavo.Properties.Settings.Default.InterfaceType;
            m_ClockingType = (ClockingType)dalsavo.Properties.Settings.Default.ClockingType;
            m_RateIdx = dalsavo.Properties.Settings.Default.RateIdx;
            m_PatternIdx = dalsavo.Properties.Settings.Default.PatternIdx;
            m_TestLengthIdx = dalsavo.Properties.Settings.Default.TestLengthIdx;
            m_Encoding = dalsavo.Properties.Settings.Default.Encoding;
            m_bAdvancedClocking = dalsavo.Properties.Settings.Default.AdvancedClocking;
            m_bInvertRxClock = dalsavo.Properties.Settings.Default.InvertRxClock;
            m_bEnableNRZIClocking = dalsavo.Properties.Settings.Default.NRZIClocking;
            m_bTermination = dalsavo.Properties.Settings.Default.Termination;
            m_AsyncDataBits = dalsavo.Properties.Settings.Default.AsyncDataBits;
            m_AsyncParity = dalsavo.Properties.Settings.Default.AsyncParity;
            m_AsyncStopBits = dalsavo.Properties.Settings.Default.AsyncStopBits;
            m_AsyncFlowControl = dalsavo.Properties.Settings.Default.AsyncFlowControl;
            m_bBurstMode = dalsavo.Properties.Settings.Default.BurstMode;
            m_bAudibleAlerts = dalsavo.Properties.Settings.Default.AudibleAlerts;
            m_bAutoInvert = dalsavo.Properties.Settings.Default.AutoInvert;
            m_bEnableLogging = dalsavo.Properties.Settings.Default.EnableLogging;
            m_bRxOnlyMode = dalsavo.Properties.Settings.Default.RxOnlyMode;
            m_ProportionalRateDisplayMode = (ProportionalRateDisplayMode)dalsavo.Properties.Settings.Default.ProportionalRateDisplayMode;
            m_MaxLogFileSize = dalsavo.Properties.Settings.Default.MaxLogFileSize;
            m_BERTEngineMode = (BERTEngineMode)dalsavo.Properties.Settings.Default.BERTEngineMode;

            // Set Display up
            MinimumSize = MaximumSize = ClientSize;
            // Both counters start showing zero until results arrive.
            gauge_ErrorCounter.NumberGauges[0].Text = "0";
            gauge_RunningCounter.NumberGauges[0].Text = "0";
            m_StatsForm = null;

            // Init Rate Table
            m_DefaultRateTable = new List<RateTableEntry>();
            m_DefaultRateTable.Add(new RateTableEntry());
            m_DefaultRateTable[0].SyncValue = 4800;
            m_DefaultRateTable[0].AsyncValue = 300;
            m_DefaultRateTable.Add(new RateTableEntry());
            m_DefaultRateTable[1].SyncValue = 9600;
            m_DefaultRateTable[1].AsyncValue = 600;
            m_DefaultRateTable.Add(new RateTableEntry());
            m_DefaultRateTable[2].SyncValue = 48000;
            m_DefaultRateTable[2].AsyncValue = 1200;
            m_DefaultRateTable.Add(new RateTableEntry());
            m_DefaultRateTable[3].SyncValue = 64000;
            m_DefaultRateTable[3].AsyncValue = 2400;
            m_DefaultRateTable.Add(new RateTableEntry());
            m_DefaultRateTable[4].SyncValue = 128000;
            m_DefaultRateTable[4].AsyncValue = 4800;
            m_DefaultRateTable.Add(new RateTableEntry());
            m_DefaultRateTable[5].SyncValue = 512000;
            m_DefaultRateTable[5].AsyncValue = 9600;
            m_DefaultRateTable.Add(new RateTableEntry());
            m_DefaultRateTable[6].SyncValue = 1024000;
            m_DefaultRateTable[6].AsyncValue = 19200;
            m_DefaultRateTable.Add(new RateTableEntry());
            m_DefaultRateTable[7].SyncValue = 2048000;
            m_DefaultRateTable[7].AsyncValue = 115200;

            // The working rate table has the same eight slots, filled from SyncRate0-7 and
            // AsyncRate0-7, so m_RateIdx selects the same slot in both tables.
            m_RateTable = new List<RateTableEntry>();
            m_RateTable.Add(new RateTableEntry());
            m_RateTable[0].SyncValue = dalsavo.Properties.Settings.Default.SyncRate0;
            m_RateTable[0].AsyncValue = dalsavo.Properties.Settings.Default.AsyncRate0;
            m_RateTable.Add(new RateTableEntry());
            m_RateTable[1].SyncValue = dalsavo.Properties.Settings.Default.SyncRate1;
            m_RateTable[1].AsyncValue = dalsavo.Properties.Settings.Default.AsyncRate1;
            m_RateTable.Add(new RateTableEntry());
            m_RateTable[2].SyncValue = dalsavo.Properties.Settings.Default.SyncRate2;
            m_RateTable[2].AsyncValue = dalsavo.Properties.Settings.Default.AsyncRate2;
            m_RateTable.Add(new RateTableEntry());
            m_RateTable[3].SyncValue = dalsavo.Properties.Settings.Default.SyncRate3;
            m_RateTable[3].AsyncValue = dalsavo.Properties.Settings.Default.AsyncRate3;
            m_RateTable.Add(new RateTableEntry());
            m_RateTable[4].SyncValue = dalsavo.Properties.Settings.Default.SyncRate4;
            m_RateTable[4].AsyncValue = dalsavo.Properties.Settings.Default.AsyncRate4;
            m_RateTable.Add(new RateTableEntry());
            m_RateTable[5].SyncValue = dalsavo.Properties.Settings.Default.SyncRate5;
            m_RateTable[5].AsyncValue = dalsavo.Properties.Settings.Default.AsyncRate5;
            m_RateTable.Add(new RateTableEntry());
            m_RateTable[6].SyncValue = dalsavo.Properties.Settings.Default.SyncRate6;
            m_RateTable[6].AsyncValue = dalsavo.Properties.Settings.Default.AsyncRate6;
            m_RateTable.Add(new RateTableEntry());
            m_RateTable[7].SyncValue = dalsavo.Properties.Settings.Default.SyncRate7;
            m_RateTable[7].AsyncValue = dalsavo.Properties.Settings.Default.AsyncRate7;

            // Label positions are read by custom label key; if the gauge has no label with either
            // key, this lookup fails during construction.
            AnnularScale AS = gauge_Rate.AnnularGauges[0].Scales[0];

            m_RateLeftLabelPosition = AS.CustomLabels["label_rate2"].Position;
            m_RateRightLabelPosition = AS.CustomLabels["label_rate6"].Position;

            // Init Pattern Table
            m_DefaultPatternTable = new List<ParamTableEntry>();
            m_DefaultPatternTable.Add(new ParamTableEntry());
            m_DefaultPatternTable[0].Name = "63";
            m_DefaultPatternTable.Add(new ParamTableEntry());
            m_DefaultPatternTable[1].Name = "511";
            m_DefaultPatternTable.Add(new ParamTableEntry());
            m_DefaultPatternTable[2].Name = "2047";
            m_DefaultPatternTable.Add(new ParamTableEntry());
            m_DefaultPatternTable[3].Name = "QRSS";
            m_DefaultPatternTable.Add(new ParamTableEntry());
            m_DefaultPatternTable[4].Name = "1:1";
            m_DefaultPatternTable.Add(new ParamTableEntry());
            m_DefaultPatternTable[5].Name = "1:7";
            m_DefaultPatternTable.Add(new ParamTableEntry());
            m_DefaultPatternTable[6].Name = "MK";
            m_DefaultPatternTable.Add(new ParamTableEntry());
            m_DefaultPatternTable[7].Name = "SP";

            // Working pattern names come from settings so users can rename a slot; m_PatternIdx
            // chooses among these.
            m_PatternTable = new List<ParamTableEntry>();
            m_PatternTable.Add(new ParamTableEntry());
            m_PatternTable[0].Name = dalsavo.Properties.Settings.Default.Pattern0;
            m_PatternTable.Add(new ParamTableEntry());
            m_PatternTable[1].Name = dalsavo.Properties.Settings.Default.Pattern1;
            m_PatternTable.Add(new ParamTableEntry());
            m_PatternTable[2].Name = dalsavo.Properties.Settings.Default.Pattern2;
            m_PatternTable.Add(new ParamTableEntry());
            m_PatternTable[3].Name = dalsavo.Properties.Settings.Default.Pattern3;
            m_PatternTable.Add(new ParamTableEntry());
            m_PatternTable[4].Name = dalsavo.Properties.Settings.Default.Pattern4;
            m_PatternTable.Add(new ParamTableEntry());
            m_PatternTable[5].Name = dalsavo.Properties.Settings.Default.Pattern5;
            m_PatternTable.Add(new ParamTableEntry());
            m_PatternTable[6].Name = dalsavo.Properties.Settings.Default.Pattern6;
            m_PatternTable.Add(new ParamTableEntry());
            m_PatternTable[7].Name = dalsavo.Properties.Settings.Default.Pattern7;

            // Init User Pattern Table
            m_UserPatternTable = new List<UserPatternTableEntry>();

            m_UserPatternTable.Add(new UserPatternTableEntry());
            m_UserPatternTable[0].UserName = dalsavo.Properties.Settings.Default.UserPatternName0;
            m_UserPatternTable[0].FileName = dalsavo.Properties.Settings.Default.UserPatternFile0;
            m_UserPatternTable[0].Type = dalsavo.Properties.Settings.Default.UserPatternType0;

            m_UserPatternTable.Add(new UserPatternTableEntry());
            m_UserPatternTable[1].UserName = dalsavo.Properties.Settings.Default.UserPatternName1;
            m_UserPatternTable[1].FileName = dalsavo.Properties.Settings.Default.UserPatternFile1;
            m_UserPatternTable[1].Type = dalsavo.Properties.Settings.Default.UserPatternType1;

            m_UserPatternTable.Add(new UserPatternTableEntry());
            m_UserPatternTable[2].UserName = dalsavo.Properties.Settings.Default.UserPatternName2;
            m_UserPatternTable[2].FileName = dalsavo.Properties.Settings.Default.UserPatternFile2;
            m_UserPatternTable[2].Type = dalsavo.Properties.Settings.Default.UserPatternType2;

            m_UserPatternTable.Add(new UserPatternTableEntry());
            m_UserPatternTable[3].UserName = dalsavo.Properties.Settings.Default.UserPatternName3;
            m_UserPatternTable[3].FileName = dalsavo.Properties.Settings.Default.UserPatternFile3;
            m_UserPatternTable[3].Type = dalsavo.Properties.Settings.Default.UserPatternType3;

            m_UserPatternTable.Add(new UserPatternTableEntry());
            m_UserPatternTable[4].UserName = dalsavo.Properties.Settings.Default.UserPatternName4;
            m_UserPatternTable[4].FileName = dalsavo.Properties.Settings.Default.UserPatternFile4;
            m_UserPatternTable[4].Type = dalsavo.Properties.Settings.Default.UserPatternType4;

            m_UserPatternTable.Add(new UserPatternTableEntry());
            m_UserPatternTable[5].UserName = dalsavo.Properties.Settings.Default.UserPatternName5;
            m_UserPatternTable[5].FileName = dalsavo.Properties.Settings.Default.UserPatternFile5;
            m_UserPatternTable[5].Type = dalsavo.Properties.Settings.Default.UserPatternType5;

            m_UserPatternTable.Add(new UserPatternTableEntry());
            m_UserPatternTable[6].UserName = dalsavo.Properties.Settings.Default.UserPatternName6;
            m_UserPatternTable[6].FileName = dalsavo.Properties.Settings.Default.UserPatternFile6;
            m_UserPatternTable[6].Type = dalsavo.Properties.Settings.Default.UserPatternType6;

            m_UserPatternTable.Add(new UserPatternTableEntry());
            m_UserPatternTable[7].UserName = dalsavo.Properties.Settings.Default.UserPatternName7;
            m_UserPatternTable[7].FileName = dalsavo.Properties.Settings.Default.UserPatternFile7;
            m_UserPatternTable[7].Type = dalsavo.Properties.Settings.Default.UserPatternType7;

            // Default User Patterns
            m_DefaultUserPatternTable = new List<UserPatternTableEntry>();
            m_DefaultUserPatternTable.Add(new UserPatternTableEntry());

            m_DefaultUserPatternTable[0].UserName = "USR1";
            m_DefaultUserPatternTable[0].FileName = "<filename>";
            m_DefaultUserPatternTable[0].Type = "BIN";
            m_DefaultUserPatternTable.Add(new UserPatternTableEntry());
            m_DefaultUserPatternTable[1].UserName = "USR2";
            m_DefaultUserPatternTable[1].FileName = "<filename>";
            m_DefaultUserPatternTable[1].Type = "BIN";

            m_DefaultUserPatternTable.Add(new UserPatternTableEntry());
            m_DefaultUserPatternTable[2].UserName = "USR3";
            m_DefaultUserPatternTable[2].FileName = "<filename>";
            m_DefaultUserPatternTable[2].Type = "BIN";

            m_DefaultUserPatternTable.Add(new UserPatternTableEntry());
            m_DefaultUserPatternTable[3].UserName = "USR4";
            m_DefaultUserPatternTable[3].FileName = "<filename>";
            m_DefaultUserPatternTable[3].Type = "BIN";

            m_DefaultUserPatternTable.Add(new UserPatternTableEntry());
            m_DefaultUserPatternTable[4].UserName = "USR5";
            m_DefaultUserPatternTable[4].FileName = "<filename>";
            m_DefaultUserPatternTable[4].Type = "BIN";

            m_DefaultUserPatternTable.Add(new UserPatternTableEntry());
            m_DefaultUserPatternTable[5].UserName = "USR6";
            m_DefaultUserPatternTable[5].FileName = "<filename>";
            m_DefaultUserPatternTable[5].Type = "BIN";

            m_DefaultUserPatternTable.Add(new UserPatternTableEntry());
            m_DefaultUserPatternTable[6].UserName = "USR7";
            m_DefaultUserPatternTable[6].FileName = "<filename>";
            m_DefaultUserPatternTable[6].Type = "BIN";

            m_DefaultUserPatternTable.Add(new UserPatternTableEntry());
            m_DefaultUserPatternTable[7].UserName = "USR8";
            m_DefaultUserPatternTable[7].FileName = "<filename>";
            m_DefaultUserPatternTable[7].Type = "BIN";

            // Init Test Length Table
            m_DefaultTestLengthTable = new List<ParamTableEntry>();
            m_DefaultTestLengthTable.Add(new ParamTableEntry());
            m_DefaultTestLengthTable[0].Name = "CONT";
            m_DefaultTestLengthTable.Add(new ParamTableEntry());
            m_DefaultTestLengthTable[1].Name = "512";
            m_DefaultTestLengthTable.Add(new ParamTableEntry());
            m_DefaultTestLengthTable[2].Name = "1000";
            m_DefaultTestLengthTable.Add(new ParamTableEntry());
            m_DefaultTestLengthTable[3].Name = "1024";
            m_DefaultTestLengthTable.Add(new ParamTableEntry());
            m_DefaultTestLengthTable[4].Name = "2048";
            m_DefaultTestLengthTable.Add(new ParamTableEntry());
            m_DefaultTestLengthTable[5].Name = "10K";
            m_DefaultTestLengthTable.Add(new ParamTableEntry());
            m_DefaultTestLengthTable[6].Name = "10^4";
            m_DefaultTestLengthTable.Add(new ParamTableEntry());
            m_DefaultTestLengthTable[7].Name = "10^5";

            // Working test length names loaded from TestLength0-7, indexed by m_TestLengthIdx.
            m_TestLengthTable = new List<ParamTableEntry>();
            m_TestLengthTable.Add(new ParamTableEntry());
            m_TestLengthTable[0].Name = dalsavo.Properties.Settings.Default.TestLength0;
            m_TestLengthTable.Add(new ParamTableEntry());
            m_TestLengthTable[1].Name = dalsavo.Properties.Settings.Default.TestLength1;
            m_TestLengthTable.Add(new ParamTableEntry());
            m_TestLengthTable[2].Name = dalsavo.Properties.Settings.Default.TestLength2;
            m_TestLengthTable.Add(new ParamTableEntry());
            m_TestLengthTable[3].Name = dalsavo.Properties.Settings.Default.TestLength3;
            m_TestLengthTable.Add(new ParamTableEntry());
            m_TestLengthTable[4].Name = dalsavo.Properties.Settings.Default.TestLength4;
            m_TestLengthTable.Add(new ParamTableEntry());
            m_TestLengthTable[5].Name = dalsavo.Properties.Settings.Default.TestLength5;
            m_TestLengthTable.Add(new ParamTableEntry());
            m_TestLengthTable[6].Name = dalsavo.Properties.Settings.Default.TestLength6;
            m_TestLengthTable.Add(new ParamTableEntry());
            m_TestLengthTable[7].Name = dalsavo.Properties.Settings.Default.TestLength7;

            // Restore multi-drop slave list
            m_SlaveList = new List<Modbus>();
            // The saved collection holds triples of slave id, poll flag and display-stats flag, so
            // its count must be a multiple of three; each pass reads i, i+1 and i+2.
            m_MultiDropSC = dalsavo.Properties.Settings.Default.MultiDropSlaveList;
            if (m_MultiDropSC != null)
            {
                // For six strings "1","True","False","2","False","True", two slaves are made: id 1
                // polled without stats, and id 2 not polled with stats shown.
                for (int i = 0; i < m_MultiDropSC.Count; i += 3)
                {
                    Modbus mb = new Modbus();
                    mb.SlaveId = Convert.ToInt32(m_MultiDropSC[i]);
                    mb.Poll = Convert.ToBoolean(m_MultiDropSC[i + 1]);
                    mb.DisplayStats = Convert.ToBoolean(m_MultiDropSC[i + 2]);
                    m_SlaveList.Add(mb);
                }
            }

            // Multi-drop options restored; designation, type and display mode are stored as
            // integers and cast back.
            m_MultiDropMode = dalsavo.Properties.Settings.Default.MultiDropMode;
            m_MultiDropDesignation = (MultiDropDesignation)dalsavo.Properties.Settings.Default.MultiDropDesignation;
            m_MultiDropMessageType = (MultiDropMessageType)dalsavo.Properties.Settings.Default.MultiDropType;
            m_MultiDropMessageSize = dalsavo.Properties.Settings.Default.MultiDropSize;
            m_PollQuietSlaves = dalsavo.Properties.Settings.Default.MultiDropPollQuietSlaves;
            m_MultiDropSlaveId = dalsavo.Properties.Settings.Default.MultiDropSlaveId;
            m_MultiDropDisplayMode = (DisplayMode)dalsavo.Properties.Settings.Default.MultiDropDisplayMode;

            // Set default test length type
            m_LengthType = (MainForm.LengthType)dalsavo.Properties.Settings.Default.TestLengthType;

            // Restore Test times for setting
            m_TestTime = dalsavo.Properties.Settings.Default.TestTime;
            m_SyncTime = dalsavo.Properties.Settings.Default.SyncTime;

            // Retrieve round trip delay settings, but don't create the dialog until
            // the user actually performs a round trip delay measurement.
            m_RoundTripDelayPayloadLength = dalsavo.Properties.Settings.Default.RoundTripDelayPayloadLength;
            m_RoundTripDelayTransmitDelay = dalsavo.Properties.Settings.Default.RoundTripDelayTransmitDelay;
            m_RoundTripDelayReceiveTimeout = dalsavo.Properties.Settings.Default.RoundTripDelayReceiveTimeout;
            m_RoundTripDelayChartType = dalsavo.Properties.Settings.Default.RoundTripDelayChartType;

            // The results holder is created now, while the round trip delay dialog itself is
            // created only when a measurement is run.
            m_RoundTripDelayResults = new RoundTripDelay();

            // Global Mode
            m_GlobalMode = (GlobalMode)(int)dalsavo.Properties.Settings.Default.GlobalMode;

            // Update Test Length Dial
            SetTestLengthDial();

            // Update Display
            UpdateDisplay();

            // Statistics results exist from construction on, separate from the statistics window,
            // which stays null.
            m_Stats = new StatsResults();

            // Restore and Resize Main Window.
            StartPosition = FormStartPosition.Manual;
            try
            {
                Location = dalsavo.Properties.Settings.Default.MainFormLocation;
                Size = dalsavo.Properties.Settings.Default.MainFormSize;
            }
            catch (Exception)
            {
                StartPosition = FormStartPosition.CenterScreen;
            }
            // The window state is applied after location and size, so a maximised or minimised
            // state is restored on top of the stored placement.
            WindowState = dalsavo.Properties.Settings.Default.MainFormWindowState;

            // Set the FSBERTPATH env variable if not already set
            string szPath = Directory.GetCurrentDirectory();
            string szExistingDALSAVOPath = Environment.GetEnvironmentVariable("FSBERTPATH");
            if (szPath != szExistingDALSAVOPath)
            {
                // SetEnv.exe is started hidden through the shell with "-a FSBERTPATH" and the
                // quoted path; the constructor does not wait for it to finish.
                string szProgram = "SetEnv.exe";
                Process p = new Process();
                p.StartInfo.FileName = szProgram;
                p.StartInfo.Arguments = "-a FSBERTPATH \"" + szPath + "\"";
                p.StartInfo.UseShellExecute = true;
                p.StartInfo.WindowStyle = ProcessWindowStyle.Hidden;
                try
                {
                    // A failed start is ignored, so the form still opens when the helper cannot be
                    // run.
                    p.Start();
                }
                catch
                {
                    // We don't care if this doesn't work (legacy dalsavo.exe)
                }
            }
            else
            {
                // When the variable already matches, the path is only written to the debug trace.
                FsTracer.FsTraceLine(DALSAVOTraceFlags.DALSAVO_DEBUG_GENERAL, "szPath=" + szPath);
            }
        }

        /// <summary>
        /// Empty handler hooked to the server's Started event; a client start does not change the
        /// form.
        /// </summary>
        private void dalsavo_Started(BertMessageServer.Client client)
        {
        }
    }
}
