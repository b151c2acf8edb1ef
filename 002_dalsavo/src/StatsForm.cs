using System;
using System.Windows.Forms;

namespace dalsavo
{
    /// <summary>
    /// The single-link results panel docked under the main window. MainForm opens and closes it
    /// with the expand button and keeps it in place, so it has no border of its own.
    /// </summary>
    public partial class StatsForm : Form
    {
        // Row indexes into values and rates, in the order InitializeComponent lays them out.
        private const int DURATION = 0;
        private const int RX_COUNT = 1;
        private const int RX_RATE = 2;
        private const int BLOCK_COUNT = 3;
        private const int BIT_ERRORS = 4;
        private const int BLOCK_ERRORS = 5;
        private const int PARITY_ERRORS = 6;
        private const int ES = 7;
        private const int SES = 8;
        private const int AS = 9;
        private const int LOS_DURATION = 10;
        private const int LOS_COUNT = 11;
        private const int FRAMING_ERRORS = 12;

        private MainForm mainForm;
        private ProportionalRateDisplayMode prDisplayMode;
        /// <summary>
        /// The last results shown, redrawn when the rate format changes (MainForm sets
        /// PRDisplayMode after the configuration dialog without calling UpdateStats).
        /// </summary>
        private StatsResults results;

        public StatsForm()
        {
            InitializeComponent();
        }

        public MainForm MainForm
        {
            get { return mainForm; }
            set { mainForm = value; }
        }

        public ProportionalRateDisplayMode PRDisplayMode
        {
            get { return prDisplayMode; }
            set
            {
                prDisplayMode = value;
                if (results != null)
                {
                    UpdateStats(results);
                }
            }
        }

        /// <summary>
        /// Shows the own station's results. Duration, AS and LOSDuration arrive here in
        /// microseconds and are shown in whole seconds.
        /// </summary>
        public void UpdateStats(StatsResults Results)
        {
            results = Results;

            SuspendLayout();

            values[DURATION].Text = (results.Duration / 1000000).ToString();
            values[RX_COUNT].Text = results.RxCount.ToString();
            values[RX_RATE].Text = results.RxRate.ToString();
            values[BLOCK_COUNT].Text = results.BlockCount.ToString();
            values[BIT_ERRORS].Text = results.BitErrorCount.ToString();
            values[BLOCK_ERRORS].Text = results.BlockErrorCount.ToString();
            values[PARITY_ERRORS].Text = results.CRCErrorCount.ToString();
            values[ES].Text = results.ES.ToString();
            values[SES].Text = results.SES.ToString();
            values[AS].Text = (results.AS / 1000000).ToString();
            values[LOS_DURATION].Text = (results.LOSDuration / 1000000).ToString();
            values[LOS_COUNT].Text = results.LOSTCount.ToString();
            values[FRAMING_ERRORS].Text = results.FramingErrorCount.ToString();

            // Errors against what was received; the seconds counts against the test's seconds
            // (AS and LOSDuration share Duration's unit, so they are divided as they are).
            double seconds = results.Duration / 1000000.0;
            rates[BIT_ERRORS].Text = RateToString(results.BitErrorCount, results.RxCount, prDisplayMode);
            rates[BLOCK_ERRORS].Text = RateToString(results.BlockErrorCount, results.BlockCount, prDisplayMode);
            rates[ES].Text = RateToString(results.ES, seconds, prDisplayMode);
            rates[SES].Text = RateToString(results.SES, seconds, prDisplayMode);
            rates[AS].Text = RateToString(results.AS, results.Duration, prDisplayMode);
            rates[LOS_DURATION].Text = RateToString(results.LOSDuration, results.Duration, prDisplayMode);

            ResumeLayout();
        }

        /// <summary>
        /// count / total as a ratio ("1.000E-06") or a percentage ("0.0001%"); 0 while the total
        /// is still 0. Also used by StatsDlg.
        /// </summary>
        public static string RateToString(double count, double total, ProportionalRateDisplayMode mode)
        {
            double ratio = (total > 0) ? count / total : 0;

            if (mode == ProportionalRateDisplayMode.Percentage)
            {
                return (ratio * 100).ToString("0.######") + "%";
            }
            return ratio.ToString("0.000E+00");
        }
    }
}
