/*
 * Main window of a line-test front end that shows error and running counters on gauges and holds
 * settings for signals, rates, patterns and test lengths. The constructor restores saved settings
 * for control signals, card, interface, clocking, async framing, rates, patterns, test lengths,
 * multidrop slaves and round-trip-delay options. It builds eight-slot default and working tables,
 * and it creates a message server on a named pipe whose events come back to the form.
 * SetTestLengthDial and UpdateDisplay then push these fields onto the gauges and buttons, so every
 * field they read must be loaded first. Last, the constructor restores window placement and may
 * launch SetEnv.exe to store the working directory in an environment variable.
 */
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Runtime.InteropServices;
using System.Text;
using System.Threading;
using System.Windows.Forms;
using System.Windows.Forms.DataVisualization.Charting;
using Steware.Wincontrol.Gauges;

namespace dalsavo
{
    public partial class MainForm : Form
    {
        /// <summary>
        /// Win32 message and hit-test values. Sent together through ReleaseCapture and SendMessage,
        /// they make Windows treat a mouse press as a press on the title bar, so the window can be
        /// dragged.
        /// </summary>
        public const Int32 WM_NCLBUTTONDOWN = 0xA1;
        public const Int32 HTCAPTION = 0x2;

        /// <summary>
        /// Win32 call that releases the mouse capture held by the current thread. This must happen
        /// before the caption message is sent, or the window keeps the capture and no drag starts.
        /// </summary>
        [DllImport("User32.dll")]
        public static extern bool ReleaseCapture();

        /// <summary>
        /// Win32 SendMessage with integer wParam and lParam, which is enough to post the caption
        /// hit-test message to this form's handle.
        /// </summary>
        [DllImport("User32.dll")]
        public static extern Int32 SendMessage(IntPtr hWnd, Int32 Msg, Int32 wParam, Int32 lParam);

        #region Variables
        private StatsForm m_StatsForm;

        /// <summary>
        /// Statistics object created near the end of the constructor, after UpdateDisplay has run.
        /// Code that runs during that first UpdateDisplay call can therefore still see it as null.
        /// </summary>
        private StatsResults m_Stats;

        private Point m_PrevLocation;

        /// <summary>
        /// Top-level function of the form, loaded from settings. In RTD mode, UpdateDisplay always
        /// shows the time dial instead of the test-length dial.
        /// </summary>
        private GlobalMode m_GlobalMode;

        private StatsDlg m_StatsDlg;

        /// <summary>
        /// Starts at (0,0). It is paired with m_StatsDlgLocationSet, which starts false.
        /// </summary>
        private Point m_StatsDlgLocation = new Point(0, 0);

        private StatsCfgDlg m_StatsCfgDlg;

        private Point m_StatsCfgDlgLocation = new Point(0, 0);

        /// <summary>
        /// Display mode for multidrop results, restored from settings in the constructor.
        /// </summary>
        private DisplayMode m_MultiDropDisplayMode;

        private bool m_StatsDlgLocationSet;

        private bool m_StatsCfgDlgLocationSet;

        private TimeEditMode m_TimeEditMode;

        private bool m_TimeDisplayEdit;

        private int m_TimeEditDigit;

        /// <summary>
        /// Starts false. Nothing in the constructor sets it.
        /// </summary>
        private bool m_bAchievedSync;

        private bool m_RoundTripDelayDlgLocationSet;

        private Point m_RoundTripDelayDlgLocation = new Point(0, 0);

        /// <summary>
        /// Round-trip-delay options. The initializers here (payload 1, receive timeout 1000, column
        /// chart) apply only until the constructor overwrites them with the saved values.
        /// </summary>
        private uint m_RoundTripDelayTransmitDelay;

        private uint m_RoundTripDelayPayloadLength = 1;

        private uint m_RoundTripDelayReceiveTimeout = 1000;

        private SeriesChartType m_RoundTripDelayChartType = SeriesChartType.Column;

        private bool m_bStarted;

        private bool m_bRestart;

        /// <summary>
        /// Output signal states for DTR and RTS, restored from settings. UpdateDisplay draws each
        /// one on its button and on its indicator label.
        /// </summary>
        private bool m_bDTR;

        private bool m_bRTS;

        private bool m_bCTS;

        private bool m_bDCD;

        /// <summary>
        /// TIV state, restored from settings. It is shown only on an indicator label, with no
        /// button.
        /// </summary>
        private bool m_bTIV;

        private bool m_bRIV;

        private bool m_bMIV;

        private bool m_bLOS;

        /// <summary>
        /// Async flag restored from settings in the constructor.
        /// </summary>
        private bool m_bAsync;
        #endregion

        #region Globals
        /// <summary>
        /// Starts true before any start or stop has run.
        /// </summary>
        private bool m_bCleanedUp = true;

        /// <summary>
        /// Starts at -1 and is then replaced by the saved card index in the constructor.
        /// </summary>
        private int m_iCardIdx = -1;

        /// <summary>
        /// Starts at -1. The constructor does not change it.
        /// </summary>
        private int m_iCardIdxInUse = -1;

        private InterfaceType m_InterfaceType;

        private ClockingType m_ClockingType;

        /// <summary>
        /// Saved indexes for rate, pattern and test length. UpdateDisplay multiplies each one by 10
        /// to set its dial knob.
        /// </summary>
        private int m_RateIdx;

        private int m_PatternIdx;

        private int m_TestLengthIdx;

        private int m_TestTime;

        private int m_SyncTime;

        /// <summary>
        /// The initializer Bit is replaced by the saved test type in the constructor.
        /// </summary>
        private TestType m_TestType = TestType.Bit;

        private bool m_bAdvancedClocking;

        private bool m_bInvertRxClock;

        private bool m_bEnableNRZIClocking;

        private bool m_bTermination;

        /// <summary>
        /// Line encoding name. The "NRZ" initializer is overwritten from settings in the
        /// constructor.
        /// </summary>
        private string m_Encoding = "NRZ";

        /// <summary>
        /// Async framing. The initial values (8 data bits, no parity, 1 stop bit, no flow control)
        /// are all replaced by the saved values in the constructor.
        /// </summary>
        private int m_AsyncDataBits = 8;

        private string m_AsyncParity = "None";

        private string m_AsyncStopBits = "1";

        private string m_AsyncFlowControl = "None";

        private bool m_bBurstMode;

        private bool m_bAudibleAlerts;

        private bool m_bAutoInvert;

        private bool m_bEnableLogging;

        private bool m_bRxOnlyMode;

        private bool m_bUsingUserPattern;

        /// <summary>
        /// Starts at 0 and is not set in the constructor.
        /// </summary>
        private int m_UserPatternIndex;

        /// <summary>
        /// Restored from settings by casting the stored integer to the enum, with no range check.
        /// </summary>
        private ProportionalRateDisplayMode m_ProportionalRateDisplayMode;

        private BERTEngineMode m_BERTEngineMode;

        /// <summary>
        /// Dial positions of the "label_rate2" and "label_rate6" custom labels on the rate scale.
        /// They are read in the constructor before UpdateDisplay runs.
        /// </summary>
        private float m_RateLeftLabelPosition;

        private float m_RateRightLabelPosition;

        private bool m_bLOSAlertOutstanding;

        private bool m_bErrorAlertOutstanding;

        private bool m_bStarting;

        private bool m_bAbortStart;

        /// <summary>
        /// Multidrop slaves rebuilt from m_MultiDropSC in the constructor. It stays empty when no
        /// slave list was saved.
        /// </summary>
        private List<Modbus> m_SlaveList;

        private bool m_MultiDropMode;

        private MultiDropDesignation m_MultiDropDesignation = MultiDropDesignation.Slave;

        private MultiDropMessageType m_MultiDropMessageType;

        /// <summary>
        /// Replaced by the saved value when the form is built.
        /// </summary>
        private uint m_MultiDropMessageSize = MULTIDROP_MAX_MSG_SIZE;

        private bool m_PollQuietSlaves;

        /// <summary>
        /// The initializer 1 is replaced by the saved slave id in the constructor.
        /// </summary>
        private uint m_MultiDropSlaveId = 1;

        /// <summary>
        /// Upper message-size value, 249. It also serves as the initial value of
        /// m_MultiDropMessageSize.
        /// </summary>
        public const int MULTIDROP_MAX_MSG_SIZE = 249;

        /// <summary>
        /// Indexes into gauge_Indicators.Labels, one per signal indicator. UpdateDisplay uses DTR,
        /// RTS and TIV.
        /// </summary>
        private const int DTR_LABEL_IDX = 0;

        private const int RTS_LABEL_IDX = 1;

        private const int CTS_LABEL_IDX = 2;

        private const int DCD_LABEL_IDX = 3;

        private const int LOS_LABEL_IDX = 4;

        private const int TIV_LABEL_IDX = 5;

        private const int RIV_LABEL_IDX = 6;

        /// <summary>
        /// Label indexes for the function, mode, test type, interface, clocking and port readouts.
        /// </summary>
        private const int FUNCTION_LABEL_IDX = 0;

        private const int MODE_LABEL_IDX = 1;

        private const int TESTTYPE_LABEL_IDX = 2;

        private const int INTERFACE_LABEL_IDX = 3;

        private const int CLOCKING_LABEL_IDX = 4;

        private const int PORT_LABEL_IDX = 5;

        /// <summary>
        /// Value 10. UpdateDisplay uses it as the knob step for the rate, pattern and test-length
        /// dials, so index 3 gives knob value 30.
        /// </summary>
        private const int RTD_TREND_WINDOW_SIZE = 10;

        /// <summary>
        /// Saved slave list stored flat, three strings per slave: id, poll flag, display-stats
        /// flag.
        /// </summary>
        private StringCollection m_MultiDropSC;

        private bool m_bRSTBtnEnabled = true;

        private LengthType m_LengthType;

        /// <summary>
        /// Round-trip-delay results object. It is created empty in the constructor.
        /// </summary>
        private RoundTripDelay m_RoundTripDelayResults;

        private RoundTripDelayDlg m_RoundTripDelayDlg;

        /// <summary>
        /// Working rate table with eight slots, each filled from saved settings. m_DefaultRateTable
        /// holds the fixed factory values for the same eight slots.
        /// </summary>
        private List<RateTableEntry> m_RateTable;

        private List<RateTableEntry> m_DefaultRateTable;

        /// <summary>
        /// Working pattern names with eight slots, read from settings. m_DefaultPatternTable holds
        /// the factory names.
        /// </summary>
        private List<ParamTableEntry> m_PatternTable;

        private List<ParamTableEntry> m_DefaultPatternTable;

        /// <summary>
        /// Eight user-pattern slots, each with a name, a file name and a type. The default copy
        /// uses USR1 to USR8, a "&lt;filename&gt;" placeholder and type BIN.
        /// </summary>
        private List<UserPatternTableEntry> m_UserPatternTable;

        private List<UserPatternTableEntry> m_DefaultUserPatternTable;

        /// <summary>
        /// Eight test-length names read from settings. The default copy starts with "CONT" and
        /// continues with counts such as 512 and "10^5".
        /// </summary>
        private List<ParamTableEntry> m_TestLengthTable;

        private List<ParamTableEntry> m_DefaultTestLengthTable;

        /// <summary>
        /// Message server created in the constructor. It is given the pipe name and app name there,
        /// and its MessageReceived, Started and Disconnected events are routed to this form.
        /// </summary>
        private BertMessageServer m_bms;

        private BertMessageServer.TLV m_tlv;

        private bool m_bClosing;

        private ToolStripMenuItem m_CurrentPortMenuItem;

        /// <summary>
        /// Initial maximum log size of 1000000. It is replaced by the saved value in the
        /// constructor.
        /// </summary>
        private ulong m_MaxLogFileSize = 1000000;

        /// <summary>
        /// Local named-pipe path in the Windows \\.\pipe\&lt;name&gt; form. The constructor assigns
        /// it to the message server.
        /// </summary>
        private const string DEFAULT_PIPENAME = "\\\\.\\pipe\\FarSyncBERTPipe";
        #endregion

        #region Controls
        /// <summary>
        /// Designer container that holds components such as the timers and the tooltip.
        /// </summary>
        private IContainer components;

        internal CButtonLib.CButton PowerBtn;

        private Label label_Pattern;

        private Label label_Rate;

        internal CButtonLib.CButton RTSBtn;

        internal CButtonLib.CButton DTRBtn;

        /// <summary>
        /// Error count gauge. Its first number gauge is set to "0" in the constructor.
        /// </summary>
        internal Gauge gauge_ErrorCounter;

        private Label label_Logo;

        private ToolTip toolTip_MainForm;

        private Gauge gauge_ErrorCountOverflow;

        private System.Windows.Forms.Timer timer_ErrorCount;

        private Gauge gauge1;

        /// <summary>
        /// Signal indicator gauge. Its labels are addressed by the *_LABEL_IDX constants.
        /// </summary>
        internal Gauge gauge_Indicators;

        internal CButtonLib.CButton RSTBtn;

        /// <summary>
        /// Rate dial. Knob 0 of annular gauge 0 shows m_RateIdx * 10, and its scale holds the
        /// custom labels whose positions are saved in the constructor.
        /// </summary>
        internal Gauge gauge_Rate;

        internal Gauge gauge_Pattern;

        private Label label_Length;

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

        private ContextMenuStrip contextMenuStrip1;

        private ToolStripMenuItem aboutToolStripMenuItem;

        private ToolStripMenuItem portToolStripMenuItem;

        private ToolStripMenuItem helpToolStripMenuItem;

        internal CButtonLib.CButton MoreBtn;

        internal CButtonLib.CButton ResetBtn2;

        internal CButtonLib.CButton PortBtn;

        private ToolStripMenuItem resetToDefaultsToolStripMenuItem;

        internal Gauge gauge_TimeDisplay;

        private Label label_TimePlus;

        private Label label_TimeMinus;

        private Label label_LeftArrow;

        private Label label_RightArrow;

        private ToolStripMenuItem FunctionMenuItem;

        private ToolStripComboBox toolStripComboBox1;

        private ToolStripMenuItem FunctionBERTMenuItem;

        private ToolStripMenuItem FunctionRTDMenuItem;

        internal CButtonLib.CButton FunctionBtn;
        #endregion

        #region Methods
        /// <summary>
        /// Win32 call that reports a key's state when it is called. The high bit of the result is
        /// set while the key is down.
        /// </summary>
        [DllImport("User32.dll")]
        private static extern ushort GetAsyncKeyState(Keys vKey);

        /// <summary>
        /// Handler attached to the message server's Started event in the constructor.
        /// </summary>
        private void dalsavo_Started(BertMessageServer.Client client)
        {
        }

        /// <summary>
        /// Builds the form and restores its state. The order is: designer controls, message server,
        /// saved fields, default and working tables, slave list, then the dial refresh, and finally
        /// window placement and the environment variable.
        /// </summary>
        public MainForm()
        {
            // Controls must exist before any gauge is touched below.
            this.InitializeComponent();
            // The event handlers are attached here, before the pipe name and app name are set on
            // the server.
            this.GotFocus += MainForm_GotFocus;
            this.m_bms = new BertMessageServer();
            this.m_bms.MessageReceived += dalsavo_MessageReceived;
            this.m_bms.Started += dalsavo_Started;
            this.m_bms.Disconnected += dalsavo_Disconnected;
            this.m_bms.PipeName = DEFAULT_PIPENAME;
            this.m_bms.AppName = "BertClient.exe";
            // Signal states, card, interface, clocking, framing and option flags are copied from
            // settings. Enum-typed settings are cast from their stored integers without a range
            // check.
            this.m_bDTR = global::dalsavo.Properties.Settings.Default.DTRState;
            this.m_bRTS = global::dalsavo.Properties.Settings.Default.RTSState;
            this.m_bTIV = global::dalsavo.Properties.Settings.Default.TIVState;
            this.m_bAsync = global::dalsavo.Properties.Settings.Default.Async;
            this.m_iCardIdx = global::dalsavo.Properties.Settings.Default.CardIdx;
            this.m_TestType = (TestType)global::dalsavo.Properties.Settings.Default.TestType;
            this.m_InterfaceType = (InterfaceType)global::dalsavo.Properties.Settings.Default.InterfaceType;
            this.m_ClockingType = (ClockingType)global::dalsavo.Properties.Settings.Default.ClockingType;
            this.m_RateIdx = global::dalsavo.Properties.Settings.Default.RateIdx;
            this.m_PatternIdx = global::dalsavo.Properties.Settings.Default.PatternIdx;
            this.m_TestLengthIdx = global::dalsavo.Properties.Settings.Default.TestLengthIdx;
            this.m_Encoding = global::dalsavo.Properties.Settings.Default.Encoding;
            this.m_bAdvancedClocking = global::dalsavo.Properties.Settings.Default.AdvancedClocking;
            this.m_bInvertRxClock = global::dalsavo.Properties.Settings.Default.InvertRxClock;
            this.m_bEnableNRZIClocking = global::dalsavo.Properties.Settings.Default.NRZIClocking;
            this.m_bTermination = global::dalsavo.Properties.Settings.Default.Termination;
            this.m_AsyncDataBits = global::dalsavo.Properties.Settings.Default.AsyncDataBits;
            this.m_AsyncParity = global::dalsavo.Properties.Settings.Default.AsyncParity;
            this.m_AsyncStopBits = global::dalsavo.Properties.Settings.Default.AsyncStopBits;
            this.m_AsyncFlowControl = global::dalsavo.Properties.Settings.Default.AsyncFlowControl;
            this.m_bBurstMode = global::dalsavo.Properties.Settings.Default.BurstMode;
            this.m_bAudibleAlerts = global::dalsavo.Properties.Settings.Default.AudibleAlerts;
            this.m_bAutoInvert = global::dalsavo.Properties.Settings.Default.AutoInvert;
            this.m_bEnableLogging = global::dalsavo.Properties.Settings.Default.EnableLogging;
            this.m_bRxOnlyMode = global::dalsavo.Properties.Settings.Default.RxOnlyMode;
            this.m_ProportionalRateDisplayMode = (ProportionalRateDisplayMode)global::dalsavo.Properties.Settings.Default.ProportionalRateDisplayMode;
            this.m_MaxLogFileSize = global::dalsavo.Properties.Settings.Default.MaxLogFileSize;
            this.m_BERTEngineMode = (BERTEngineMode)global::dalsavo.Properties.Settings.Default.BERTEngineMode;
            // MaximumSize is set to the designer's client size, and MinimumSize is set to the same
            // value. Later size assignments, including the saved size below, stay within this
            // single bound.
            base.MinimumSize = (base.MaximumSize = this.ClientSize);
            // Both counter readouts start at "0".
            this.gauge_ErrorCounter.NumberGauges[0].Text = "0";
            this.gauge_RunningCounter.NumberGauges[0].Text = "0";
            this.m_StatsForm = null;
            // Fixed factory rates for eight slots, each a sync and an async value. Slot 0 is 4800
            // sync and 300 async, and slot 7 is 2048000 sync and 115200 async.
            this.m_DefaultRateTable = new List<RateTableEntry>();
            this.m_DefaultRateTable.Add(new RateTableEntry());
            this.m_DefaultRateTable[0].SyncValue = 4800uL;
            this.m_DefaultRateTable[0].AsyncValue = 300uL;
            this.m_DefaultRateTable.Add(new RateTableEntry());
            this.m_DefaultRateTable[1].SyncValue = 9600uL;
            this.m_DefaultRateTable[1].AsyncValue = 600uL;
            this.m_DefaultRateTable.Add(new RateTableEntry());
            this.m_DefaultRateTable[2].SyncValue = 48000uL;
            this.m_DefaultRateTable[2].AsyncValue = 1200uL;
            this.m_DefaultRateTable.Add(new RateTableEntry());
            this.m_DefaultRateTable[3].SyncValue = 64000uL;
            this.m_DefaultRateTable[3].AsyncValue = 2400uL;
            this.m_DefaultRateTable.Add(new RateTableEntry());
            this.m_DefaultRateTable[4].SyncValue = 128000uL;
            this.m_DefaultRateTable[4].AsyncValue = 4800uL;
            this.m_DefaultRateTable.Add(new RateTableEntry());
            this.m_DefaultRateTable[5].SyncValue = 512000uL;
            this.m_DefaultRateTable[5].AsyncValue = 9600uL;
            this.m_DefaultRateTable.Add(new RateTableEntry());
            this.m_DefaultRateTable[6].SyncValue = 1024000uL;
            this.m_DefaultRateTable[6].AsyncValue = 19200uL;
            this.m_DefaultRateTable.Add(new RateTableEntry());
            this.m_DefaultRateTable[7].SyncValue = 2048000uL;
            this.m_DefaultRateTable[7].AsyncValue = 115200uL;
            // The working rate table has the same eight slots but takes every value from settings,
            // so it can differ from the defaults above.
            this.m_RateTable = new List<RateTableEntry>();
            this.m_RateTable.Add(new RateTableEntry());
            this.m_RateTable[0].SyncValue = global::dalsavo.Properties.Settings.Default.SyncRate0;
            this.m_RateTable[0].AsyncValue = global::dalsavo.Properties.Settings.Default.AsyncRate0;
            this.m_RateTable.Add(new RateTableEntry());
            this.m_RateTable[1].SyncValue = global::dalsavo.Properties.Settings.Default.SyncRate1;
            this.m_RateTable[1].AsyncValue = global::dalsavo.Properties.Settings.Default.AsyncRate1;
            this.m_RateTable.Add(new RateTableEntry());
            this.m_RateTable[2].SyncValue = global::dalsavo.Properties.Settings.Default.SyncRate2;
            this.m_RateTable[2].AsyncValue = global::dalsavo.Properties.Settings.Default.AsyncRate2;
            this.m_RateTable.Add(new RateTableEntry());
            this.m_RateTable[3].SyncValue = global::dalsavo.Properties.Settings.Default.SyncRate3;
            this.m_RateTable[3].AsyncValue = global::dalsavo.Properties.Settings.Default.AsyncRate3;
            this.m_RateTable.Add(new RateTableEntry());
            this.m_RateTable[4].SyncValue = global::dalsavo.Properties.Settings.Default.SyncRate4;
            this.m_RateTable[4].AsyncValue = global::dalsavo.Properties.Settings.Default.AsyncRate4;
            this.m_RateTable.Add(new RateTableEntry());
            this.m_RateTable[5].SyncValue = global::dalsavo.Properties.Settings.Default.SyncRate5;
            this.m_RateTable[5].AsyncValue = global::dalsavo.Properties.Settings.Default.AsyncRate5;
            this.m_RateTable.Add(new RateTableEntry());
            this.m_RateTable[6].SyncValue = global::dalsavo.Properties.Settings.Default.SyncRate6;
            this.m_RateTable[6].AsyncValue = global::dalsavo.Properties.Settings.Default.AsyncRate6;
            this.m_RateTable.Add(new RateTableEntry());
            this.m_RateTable[7].SyncValue = global::dalsavo.Properties.Settings.Default.SyncRate7;
            this.m_RateTable[7].AsyncValue = global::dalsavo.Properties.Settings.Default.AsyncRate7;
            // Scale 0 of annular gauge 0 on the rate dial. The positions of its "label_rate2" and
            // "label_rate6" custom labels are kept in fields.
            AnnularScale annularScale = this.gauge_Rate.AnnularGauges[0].Scales[0];
            this.m_RateLeftLabelPosition = annularScale.CustomLabels["label_rate2"].Position;
            this.m_RateRightLabelPosition = annularScale.CustomLabels["label_rate6"].Position;
            // Factory pattern names for the eight pattern slots, from "63" through "SP".
            this.m_DefaultPatternTable = new List<ParamTableEntry>();
            this.m_DefaultPatternTable.Add(new ParamTableEntry());
            this.m_DefaultPatternTable[0].Name = "63";
            this.m_DefaultPatternTable.Add(new ParamTableEntry());
            this.m_DefaultPatternTable[1].Name = "511";
            this.m_DefaultPatternTable.Add(new ParamTableEntry());
            this.m_DefaultPatternTable[2].Name = "2047";
            this.m_DefaultPatternTable.Add(new ParamTableEntry());
            this.m_DefaultPatternTable[3].Name = "QRSS";
            this.m_DefaultPatternTable.Add(new ParamTableEntry());
            this.m_DefaultPatternTable[4].Name = "1:1";
            this.m_DefaultPatternTable.Add(new ParamTableEntry());
            this.m_DefaultPatternTable[5].Name = "1:7";
            this.m_DefaultPatternTable.Add(new ParamTableEntry());
            this.m_DefaultPatternTable[6].Name = "MK";
            this.m_DefaultPatternTable.Add(new ParamTableEntry());
            this.m_DefaultPatternTable[7].Name = "SP";
            // Working pattern names, one per slot, taken from settings.
            this.m_PatternTable = new List<ParamTableEntry>();
            this.m_PatternTable.Add(new ParamTableEntry());
            this.m_PatternTable[0].Name = global::dalsavo.Properties.Settings.Default.Pattern0;
            this.m_PatternTable.Add(new ParamTableEntry());
            this.m_PatternTable[1].Name = global::dalsavo.Properties.Settings.Default.Pattern1;
            this.m_PatternTable.Add(new ParamTableEntry());
            this.m_PatternTable[2].Name = global::dalsavo.Properties.Settings.Default.Pattern2;
            this.m_PatternTable.Add(new ParamTableEntry());
            this.m_PatternTable[3].Name = global::dalsavo.Properties.Settings.Default.Pattern3;
            this.m_PatternTable.Add(new ParamTableEntry());
            this.m_PatternTable[4].Name = global::dalsavo.Properties.Settings.Default.Pattern4;
            this.m_PatternTable.Add(new ParamTableEntry());
            this.m_PatternTable[5].Name = global::dalsavo.Properties.Settings.Default.Pattern5;
            this.m_PatternTable.Add(new ParamTableEntry());
            this.m_PatternTable[6].Name = global::dalsavo.Properties.Settings.Default.Pattern6;
            this.m_PatternTable.Add(new ParamTableEntry());
            this.m_PatternTable[7].Name = global::dalsavo.Properties.Settings.Default.Pattern7;
            // Working user-pattern slots. Each entry copies a saved name, file name and type.
            this.m_UserPatternTable = new List<UserPatternTableEntry>();
            this.m_UserPatternTable.Add(new UserPatternTableEntry());
            this.m_UserPatternTable[0].UserName = global::dalsavo.Properties.Settings.Default.UserPatternName0;
            this.m_UserPatternTable[0].FileName = global::dalsavo.Properties.Settings.Default.UserPatternFile0;
            this.m_UserPatternTable[0].Type = global::dalsavo.Properties.Settings.Default.UserPatternType0;
            this.m_UserPatternTable.Add(new UserPatternTableEntry());
            this.m_UserPatternTable[1].UserName = global::dalsavo.Properties.Settings.Default.UserPatternName1;
            this.m_UserPatternTable[1].FileName = global::dalsavo.Properties.Settings.Default.UserPatternFile1;
            this.m_UserPatternTable[1].Type = global::dalsavo.Properties.Settings.Default.UserPatternType1;
            this.m_UserPatternTable.Add(new UserPatternTableEntry());
            this.m_UserPatternTable[2].UserName = global::dalsavo.Properties.Settings.Default.UserPatternName2;
            this.m_UserPatternTable[2].FileName = global::dalsavo.Properties.Settings.Default.UserPatternFile2;
            this.m_UserPatternTable[2].Type = global::dalsavo.Properties.Settings.Default.UserPatternType2;
            this.m_UserPatternTable.Add(new UserPatternTableEntry());
            this.m_UserPatternTable[3].UserName = global::dalsavo.Properties.Settings.Default.UserPatternName3;
            this.m_UserPatternTable[3].FileName = global::dalsavo.Properties.Settings.Default.UserPatternFile3;
            this.m_UserPatternTable[3].Type = global::dalsavo.Properties.Settings.Default.UserPatternType3;
            this.m_UserPatternTable.Add(new UserPatternTableEntry());
            this.m_UserPatternTable[4].UserName = global::dalsavo.Properties.Settings.Default.UserPatternName4;
            this.m_UserPatternTable[4].FileName = global::dalsavo.Properties.Settings.Default.UserPatternFile4;
            this.m_UserPatternTable[4].Type = global::dalsavo.Properties.Settings.Default.UserPatternType4;
            this.m_UserPatternTable.Add(new UserPatternTableEntry());
            this.m_UserPatternTable[5].UserName = global::dalsavo.Properties.Settings.Default.UserPatternName5;
            this.m_UserPatternTable[5].FileName = global::dalsavo.Properties.Settings.Default.UserPatternFile5;
            this.m_UserPatternTable[5].Type = global::dalsavo.Properties.Settings.Default.UserPatternType5;
            this.m_UserPatternTable.Add(new UserPatternTableEntry());
            this.m_UserPatternTable[6].UserName = global::dalsavo.Properties.Settings.Default.UserPatternName6;
            this.m_UserPatternTable[6].FileName = global::dalsavo.Properties.Settings.Default.UserPatternFile6;
            this.m_UserPatternTable[6].Type = global::dalsavo.Properties.Settings.Default.UserPatternType6;
            this.m_UserPatternTable.Add(new UserPatternTableEntry());
            this.m_UserPatternTable[7].UserName = global::dalsavo.Properties.Settings.Default.UserPatternName7;
            this.m_UserPatternTable[7].FileName = global::dalsavo.Properties.Settings.Default.UserPatternFile7;
            this.m_UserPatternTable[7].Type = global::dalsavo.Properties.Settings.Default.UserPatternType7;
            // Factory user-pattern slots: names USR1 to USR8, each with the "<filename>"
            // placeholder and type BIN.
            this.m_DefaultUserPatternTable = new List<UserPatternTableEntry>();
            this.m_DefaultUserPatternTable.Add(new UserPatternTableEntry());
            this.m_DefaultUserPatternTable[0].UserName = "USR1";
            this.m_DefaultUserPatternTable[0].FileName = "<filename>";
            this.m_DefaultUserPatternTable[0].Type = "BIN";
            this.m_DefaultUserPatternTable.Add(new UserPatternTableEntry());
            this.m_DefaultUserPatternTable[1].UserName = "USR2";
            this.m_DefaultUserPatternTable[1].FileName = "<filename>";
            this.m_DefaultUserPatternTable[1].Type = "BIN";
            this.m_DefaultUserPatternTable.Add(new UserPatternTableEntry());
            this.m_DefaultUserPatternTable[2].UserName = "USR3";
            this.m_DefaultUserPatternTable[2].FileName = "<filename>";
            this.m_DefaultUserPatternTable[2].Type = "BIN";
            this.m_DefaultUserPatternTable.Add(new UserPatternTableEntry());
            this.m_DefaultUserPatternTable[3].UserName = "USR4";
            this.m_DefaultUserPatternTable[3].FileName = "<filename>";
            this.m_DefaultUserPatternTable[3].Type = "BIN";
            this.m_DefaultUserPatternTable.Add(new UserPatternTableEntry());
            this.m_DefaultUserPatternTable[4].UserName = "USR5";
            this.m_DefaultUserPatternTable[4].FileName = "<filename>";
            this.m_DefaultUserPatternTable[4].Type = "BIN";
            this.m_DefaultUserPatternTable.Add(new UserPatternTableEntry());
            this.m_DefaultUserPatternTable[5].UserName = "USR6";
            this.m_DefaultUserPatternTable[5].FileName = "<filename>";
            this.m_DefaultUserPatternTable[5].Type = "BIN";
            this.m_DefaultUserPatternTable.Add(new UserPatternTableEntry());
            this.m_DefaultUserPatternTable[6].UserName = "USR7";
            this.m_DefaultUserPatternTable[6].FileName = "<filename>";
            this.m_DefaultUserPatternTable[6].Type = "BIN";
            this.m_DefaultUserPatternTable.Add(new UserPatternTableEntry());
            this.m_DefaultUserPatternTable[7].UserName = "USR8";
            this.m_DefaultUserPatternTable[7].FileName = "<filename>";
            this.m_DefaultUserPatternTable[7].Type = "BIN";
            // Factory test-length names for eight slots. Slot 0 is "CONT", and the rest are counts
            // such as "512", "10K" and "10^5".
            this.m_DefaultTestLengthTable = new List<ParamTableEntry>();
            this.m_DefaultTestLengthTable.Add(new ParamTableEntry());
            this.m_DefaultTestLengthTable[0].Name = "CONT";
            this.m_DefaultTestLengthTable.Add(new ParamTableEntry());
            this.m_DefaultTestLengthTable[1].Name = "512";
            this.m_DefaultTestLengthTable.Add(new ParamTableEntry());
            this.m_DefaultTestLengthTable[2].Name = "1000";
            this.m_DefaultTestLengthTable.Add(new ParamTableEntry());
            this.m_DefaultTestLengthTable[3].Name = "1024";
            this.m_DefaultTestLengthTable.Add(new ParamTableEntry());
            this.m_DefaultTestLengthTable[4].Name = "2048";
            this.m_DefaultTestLengthTable.Add(new ParamTableEntry());
            this.m_DefaultTestLengthTable[5].Name = "10K";
            this.m_DefaultTestLengthTable.Add(new ParamTableEntry());
            this.m_DefaultTestLengthTable[6].Name = "10^4";
            this.m_DefaultTestLengthTable.Add(new ParamTableEntry());
            this.m_DefaultTestLengthTable[7].Name = "10^5";
            // Working test-length names, one per slot, taken from settings.
            this.m_TestLengthTable = new List<ParamTableEntry>();
            this.m_TestLengthTable.Add(new ParamTableEntry());
            this.m_TestLengthTable[0].Name = global::dalsavo.Properties.Settings.Default.TestLength0;
            this.m_TestLengthTable.Add(new ParamTableEntry());
            this.m_TestLengthTable[1].Name = global::dalsavo.Properties.Settings.Default.TestLength1;
            this.m_TestLengthTable.Add(new ParamTableEntry());
            this.m_TestLengthTable[2].Name = global::dalsavo.Properties.Settings.Default.TestLength2;
            this.m_TestLengthTable.Add(new ParamTableEntry());
            this.m_TestLengthTable[3].Name = global::dalsavo.Properties.Settings.Default.TestLength3;
            this.m_TestLengthTable.Add(new ParamTableEntry());
            this.m_TestLengthTable[4].Name = global::dalsavo.Properties.Settings.Default.TestLength4;
            this.m_TestLengthTable.Add(new ParamTableEntry());
            this.m_TestLengthTable[5].Name = global::dalsavo.Properties.Settings.Default.TestLength5;
            this.m_TestLengthTable.Add(new ParamTableEntry());
            this.m_TestLengthTable[6].Name = global::dalsavo.Properties.Settings.Default.TestLength6;
            this.m_TestLengthTable.Add(new ParamTableEntry());
            this.m_TestLengthTable[7].Name = global::dalsavo.Properties.Settings.Default.TestLength7;
            // The list starts empty, so a null saved collection leaves no slaves.
            this.m_SlaveList = new List<Modbus>();
            this.m_MultiDropSC = global::dalsavo.Properties.Settings.Default.MultiDropSlaveList;
            if (this.m_MultiDropSC != null)
            {
                // Walks the flat string list three items at a time. For example,
                // {"5","True","False"} becomes one slave with SlaveId 5, Poll true and
                // DisplayStats false.
                for (int j = 0; j < this.m_MultiDropSC.Count; j += 3)
                {
                    Modbus item = new Modbus
                    {
                        SlaveId = Convert.ToInt32(this.m_MultiDropSC[j]),
                        Poll = Convert.ToBoolean(this.m_MultiDropSC[j + 1]),
                        DisplayStats = Convert.ToBoolean(this.m_MultiDropSC[j + 2])
                    };
                    this.m_SlaveList.Add(item);
                }
            }
            // Multidrop mode, designation, message type, size, quiet-slave polling, slave id and
            // display mode are restored here. This replaces the initial values of these fields.
            this.m_MultiDropMode = global::dalsavo.Properties.Settings.Default.MultiDropMode;
            this.m_MultiDropDesignation = (MultiDropDesignation)global::dalsavo.Properties.Settings.Default.MultiDropDesignation;
            this.m_MultiDropMessageType = (MultiDropMessageType)global::dalsavo.Properties.Settings.Default.MultiDropType;
            this.m_MultiDropMessageSize = global::dalsavo.Properties.Settings.Default.MultiDropSize;
            this.m_PollQuietSlaves = global::dalsavo.Properties.Settings.Default.MultiDropPollQuietSlaves;
            this.m_MultiDropSlaveId = global::dalsavo.Properties.Settings.Default.MultiDropSlaveId;
            this.m_MultiDropDisplayMode = (DisplayMode)global::dalsavo.Properties.Settings.Default.MultiDropDisplayMode;
            // Length type and the test and sync times are loaded before UpdateDisplay, which reads
            // the length type to choose between the length dial and the time dial.
            this.m_LengthType = (LengthType)global::dalsavo.Properties.Settings.Default.TestLengthType;
            this.m_TestTime = global::dalsavo.Properties.Settings.Default.TestTime;
            this.m_SyncTime = global::dalsavo.Properties.Settings.Default.SyncTime;
            // Round-trip-delay options come from settings, and a new empty results object is
            // created.
            this.m_RoundTripDelayPayloadLength = global::dalsavo.Properties.Settings.Default.RoundTripDelayPayloadLength;
            this.m_RoundTripDelayTransmitDelay = global::dalsavo.Properties.Settings.Default.RoundTripDelayTransmitDelay;
            this.m_RoundTripDelayReceiveTimeout = global::dalsavo.Properties.Settings.Default.RoundTripDelayReceiveTimeout;
            this.m_RoundTripDelayChartType = global::dalsavo.Properties.Settings.Default.RoundTripDelayChartType;
            this.m_RoundTripDelayResults = new RoundTripDelay();
            // The global mode must be set before UpdateDisplay, which forces the time dial when
            // the mode is RTD.
            this.m_GlobalMode = (GlobalMode)(int)global::dalsavo.Properties.Settings.Default.GlobalMode;
            // Runs only after all tables, indexes and modes above are loaded.
            this.SetTestLengthDial();
            // Pushes the loaded state onto the buttons, labels and dials.
            this.UpdateDisplay();
            this.m_Stats = new StatsResults();
            // Manual start position, so the saved location can take effect.
            base.StartPosition = FormStartPosition.Manual;
            // Reading or applying the saved location and size can throw. In that case, the start
            // position falls back to CenterScreen.
            try
            {
                base.Location = global::dalsavo.Properties.Settings.Default.MainFormLocation;
                base.Size = global::dalsavo.Properties.Settings.Default.MainFormSize;
            }
            catch (Exception)
            {
                // A location already applied before the failure is not reset here.
                base.StartPosition = FormStartPosition.CenterScreen;
            }
            // The saved window state is applied outside the try block, so a failure here is not
            // caught.
            base.WindowState = global::dalsavo.Properties.Settings.Default.MainFormWindowState;
            // Current directory wrapped in double quotes. The stored variable must include the
            // same quotes to compare equal.
            string szPath = "\"" + Directory.GetCurrentDirectory() + "\"";
            string szExistingDALSAVOPath = Environment.GetEnvironmentVariable("FSBERTPATH");
            // Ordinal string comparison. An unset variable returns null, which never equals
            // szPath, so SetEnv.exe is launched.
            if (szPath != szExistingDALSAVOPath)
            {
                string fileName = "SetEnv.exe";
                Process process = new Process();
                process.StartInfo.FileName = fileName;
                // Produces -a FSBERTPATH followed by the quoted path wrapped in two more pairs of
                // quotes, for example -a FSBERTPATH """D:\Bert""".
                process.StartInfo.Arguments = "-a FSBERTPATH \"\"" + szPath + "\"\"";
                process.StartInfo.UseShellExecute = true;
                process.StartInfo.WindowStyle = ProcessWindowStyle.Hidden;
                // Shell execute with a hidden window. The constructor does not wait for the
                // process to finish.
                try
                {
                    process.Start();
                    // The constructor returns here whether Start succeeds or throws. The trace
                    // line below therefore runs only when the variable already matched.
                    return;
                }
                catch
                {
                    return;
                }
            }
            // Writes the working-directory path to the trace at the always-on level.
            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_ALWAYS, "szPath=" + szPath);
        }

        /// <summary>
        /// Refreshes every readout from the fields. The signal displays come first, then port,
        /// clocking, function, mode, test type, interface and clocking type, then the rate and
        /// pattern labels and dials, and last either the test-length dial or the time dial.
        /// </summary>
        public void UpdateDisplay()
        {
            // TIV has no button, so null is passed for it.
            this.UpdateSignalDisplays(this.m_bDTR, this.DTRBtn, this.gauge_Indicators.Labels[DTR_LABEL_IDX]);
            this.UpdateSignalDisplays(this.m_bRTS, this.RTSBtn, this.gauge_Indicators.Labels[RTS_LABEL_IDX]);
            this.UpdateSignalDisplays(this.m_bTIV, null, this.gauge_Indicators.Labels[TIV_LABEL_IDX]);
            this.UpdatePortDisplay();
            this.UpdateClockingDisplay();
            this.SetFunction();
            this.SetMode();
            this.SetTestType();
            this.SetInterfaceType();
            this.SetClockingType();
            this.UpdateRateLabels();
            this.UpdatePatternLabels();
            // Knob value is the index times 10. With eight slots, indexes 0 to 7 map to values 0
            // to 70.
            this.gauge_Rate.AnnularGauges[0].Knobs[0].Value = this.m_RateIdx * RTD_TREND_WINDOW_SIZE;
            this.gauge_Pattern.AnnularGauges[0].Knobs[0].Value = this.m_PatternIdx * RTD_TREND_WINDOW_SIZE;
            LengthType lengthType;
            // RTD mode overrides the saved length type and always shows the time dial.
            if (this.m_GlobalMode == GlobalMode.RTD)
            {
                lengthType = LengthType.Time;
            }
            else
            {
                lengthType = this.m_LengthType;
            }
            // Count-based lengths set the length knob and its labels, then return early. Time and
            // SyncTime fall through to the time dial instead.
            if (lengthType != LengthType.Time && lengthType != LengthType.SyncTime)
            {
                this.gauge_TestLength.AnnularGauges[0].Knobs[0].Value = this.m_TestLengthIdx * RTD_TREND_WINDOW_SIZE;
                this.UpdateTestLengthLabels();
                return;
            }
            // Only reached for Time or SyncTime, including every case in RTD mode.
            this.SetTimeDialLabels();
        }
        #endregion
    }
}
