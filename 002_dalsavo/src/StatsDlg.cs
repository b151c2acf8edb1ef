using System;
using System.Collections.Generic;
using System.Windows.Forms;

namespace dalsavo
{
    /// <summary>
    /// The multi-drop master's results, one row per polled slave marked to show its statistics.
    /// The display mode picks the columns, so MainForm rebuilds the window when it changes.
    /// </summary>
    public partial class StatsDlg : Form
    {
        private DisplayMode displayMode;
        private ProportionalRateDisplayMode prDisplayMode;

        public StatsDlg(List<Modbus> slaves, DisplayMode mode)
        {
            InitializeComponent();
            displayMode = mode;

            AddColumn("Slave", 45);
            AddColumn("State", 65);
            AddColumn("Tx Inv", 45);
            AddColumn("Rx Inv", 45);
            AddColumn("Duration (s)", 75);
            AddColumn("Rx Rate", 70);
            if (displayMode != DisplayMode.DisplayRateOnly)
            {
                AddColumn("Rx Count", 70);
                AddColumn("Blocks", 60);
                AddColumn("Bit Errors", 65);
                AddColumn("Block Errors", 75);
                AddColumn("ES", 50);
                AddColumn("SES", 50);
                AddColumn("AS (s)", 50);
                AddColumn("LOS Count", 72);
                AddColumn("LOS (s)", 50);
            }
            if (displayMode != DisplayMode.DisplayCountOnly)
            {
                AddColumn("BER", 70);
                AddColumn("Block ER", 70);
                AddColumn("ES Rate", 70);
                AddColumn("SES Rate", 70);
                AddColumn("AS Rate", 70);
                AddColumn("LOS Rate", 70);
            }

            // Wide enough for every column, up to 1000 pixels; the list scrolls beyond that.
            int width = 24;
            foreach (ColumnHeader column in SlaveListView.Columns)
            {
                width += column.Width;
            }
            ClientSize = new System.Drawing.Size(Math.Min(width, 1000), ClientSize.Height);

            UpdateStats(slaves, false);
        }

        public ProportionalRateDisplayMode PRDisplayMode
        {
            get { return prDisplayMode; }
            set { prDisplayMode = value; }
        }

        private void AddColumn(string text, int width)
        {
            ColumnHeader column = SlaveListView.Columns.Add(text, width);
            if (SlaveListView.Columns.Count > 1)
            {
                column.TextAlign = HorizontalAlignment.Right;
            }
        }

        /// <summary>
        /// One row per slave with Poll and DisplayStats set. A slave's Duration is in
        /// microseconds, its AS and LOSDuration already in seconds (MainForm divides those two
        /// as they arrive). Active and InSync mean something only while a test runs.
        /// </summary>
        public void UpdateStats(List<Modbus> slaves, bool started)
        {
            List<Modbus> shown = slaves.FindAll(m => m.Poll && m.DisplayStats);

            SlaveListView.BeginUpdate();

            // Rows are rewritten in place, so the list keeps its scroll position between updates.
            if (SlaveListView.Items.Count != shown.Count)
            {
                SlaveListView.Items.Clear();
                foreach (Modbus m in shown)
                {
                    ListViewItem item = new ListViewItem();
                    for (int i = 1; i < SlaveListView.Columns.Count; i++)
                    {
                        item.SubItems.Add("");
                    }
                    SlaveListView.Items.Add(item);
                }
            }

            for (int row = 0; row < shown.Count; row++)
            {
                Modbus m = shown[row];
                StatsResults s = m.Stats;
                double seconds = s.Duration / 1000000.0;
                List<string> texts = new List<string>();

                texts.Add(m.SlaveId.ToString());
                texts.Add(!started ? "-" : (!m.Active ? "Inactive" : (m.InSync ? "In Sync" : "No Sync")));
                texts.Add(m.TxInverted ? "Yes" : "No");
                texts.Add(m.RxInverted ? "Yes" : "No");
                texts.Add((s.Duration / 1000000).ToString());
                texts.Add(s.RxRate.ToString());
                if (displayMode != DisplayMode.DisplayRateOnly)
                {
                    texts.Add(s.RxCount.ToString());
                    texts.Add(s.BlockCount.ToString());
                    texts.Add(s.BitErrorCount.ToString());
                    texts.Add(s.BlockErrorCount.ToString());
                    texts.Add(s.ES.ToString());
                    texts.Add(s.SES.ToString());
                    texts.Add(s.AS.ToString());
                    texts.Add(s.LOSTCount.ToString());
                    texts.Add(s.LOSDuration.ToString());
                }
                if (displayMode != DisplayMode.DisplayCountOnly)
                {
                    texts.Add(StatsForm.RateToString(s.BitErrorCount, s.RxCount, prDisplayMode));
                    texts.Add(StatsForm.RateToString(s.BlockErrorCount, s.BlockCount, prDisplayMode));
                    texts.Add(StatsForm.RateToString(s.ES, seconds, prDisplayMode));
                    texts.Add(StatsForm.RateToString(s.SES, seconds, prDisplayMode));
                    texts.Add(StatsForm.RateToString(s.AS, seconds, prDisplayMode));
                    texts.Add(StatsForm.RateToString(s.LOSDuration, seconds, prDisplayMode));
                }

                for (int i = 0; i < texts.Count; i++)
                {
                    SlaveListView.Items[row].SubItems[i].Text = texts[i];
                }
            }

            SlaveListView.EndUpdate();
        }

        private void ConfigureBtn_Click(object sender, EventArgs e)
        {
            // On OK, MainForm closes this window and opens a new one with the new display mode.
            ((MainForm)Owner).DoStatsCfgDlg();
        }

        /// <summary>
        /// Needs the dialog shown with a MainForm as Owner, or the cast throws.
        /// </summary>
        private void StatsDlg_FormClosing(object sender, FormClosingEventArgs e)
        {
            ((MainForm)Owner).NotifyStatsDlgClosing();
        }
    }
}
