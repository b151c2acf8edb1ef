/*
 * Shows round-trip delay results as a two-column list of nine named figures beside a chart of
 * delay against packet count. The constructor adds the rows in a fixed order, and UpdateStats then
 * rewrites them by row index from the RoundTripDelay object it holds and redraws the chart.
 * Clicking the chart cycles its drawing type, and closing the form tells the owning MainForm.
 */
using System;
using System.Windows.Forms;
using System.Windows.Forms.DataVisualization.Charting;

namespace dalsavo
{
    public partial class RoundTripDelayDlg : Form
    {
        /// <summary>
        /// UpdateStats reads whichever object is currently assigned, so replacing it through
        /// Results changes what the next refresh shows.
        /// </summary>
        private RoundTripDelay results;
        /// <summary>
        /// Until ChartType or a chart click sets it, this holds the enum's default value, which
        /// UpdateStats applies to the series.
        /// </summary>
        private SeriesChartType chartType;

        public RoundTripDelayDlg(RoundTripDelay Results)
        {
            ListViewItem item = null;

            InitializeComponent();
            results = Results;

            // Rows are added as indices 0 to 8 (Lost Packets first, Trend last), which UpdateStats
            // addresses by number, so adding or reordering rows here must be mirrored there.
            item = new ListViewItem("Lost Packets");
            item.SubItems.Add(results.LostPackets.ToString());
            RTDListView.Items.Add(item);

            item = new ListViewItem("Tx Packets");
            item.SubItems.Add(results.TxPackets.ToString());
            RTDListView.Items.Add(item);

            item = new ListViewItem("Rx Packets");
            item.SubItems.Add(results.RxPackets.ToString());
            RTDListView.Items.Add(item);

            item = new ListViewItem("Packets/s");
            item.SubItems.Add(results.PPS.ToString());
            RTDListView.Items.Add(item);

            item = new ListViewItem("RTD");
            item.SubItems.Add(results.RTDTime.ToString());
            RTDListView.Items.Add(item);

            item = new ListViewItem("Min");
            item.SubItems.Add(results.Min.ToString());
            RTDListView.Items.Add(item);

            item = new ListViewItem("Max");
            item.SubItems.Add(results.Max.ToString());
            RTDListView.Items.Add(item);

            item = new ListViewItem("Average");
            item.SubItems.Add(results.Average.ToString());
            RTDListView.Items.Add(item);

            item = new ListViewItem("Trend");
            item.SubItems.Add(results.Trend.ToString());
            RTDListView.Items.Add(item);
        }

        public SeriesChartType ChartType
        {
            get { return chartType; }
            set { chartType = value; }
        }

        public RoundTripDelay Results
        {
            get { return results; }
            set { results = value; }
        }

        /// <summary>
        /// Applies chartType on every call, so a type set through ChartType only shows after the
        /// next refresh.
        /// </summary>
        public void UpdateStats()
        {
            RoundTripDelayChart.Series["Series1"].ChartType = chartType;

            RTDListView.SuspendLayout();

            RTDListView.Items[0].SubItems[1].Text = results.LostPackets.ToString();
            RTDListView.Items[1].SubItems[1].Text = results.TxPackets.ToString();
            RTDListView.Items[2].SubItems[1].Text = results.RxPackets.ToString();

            RTDListView.Items[3].SubItems[1].Text = results.PPS.ToString("0.00");
            RTDListView.Items[4].SubItems[1].Text = results.RTDTime.ToString();

            // UInt32.MaxValue is displayed as "0.00" rather than 4294967295.
            if (results.Min == UInt32.MaxValue)
            {
                RTDListView.Items[5].SubItems[1].Text = "0.00";
            }
            else
            {
                RTDListView.Items[5].SubItems[1].Text = results.Min.ToString();
            }

            RTDListView.Items[6].SubItems[1].Text = results.Max.ToString();
            RTDListView.Items[7].SubItems[1].Text = results.Average.ToString("0.00");
            RTDListView.Items[8].SubItems[1].Text = results.Trend.ToString("0.00");

            // Clearing first leaves only the current RTDTimes entries on the chart; each entry's
            // key becomes X (RTD in ms) and its value Y (packets), in the dictionary's enumeration
            // order.
            RoundTripDelayChart.Series["Series1"].Points.Clear();

            foreach (System.Collections.DictionaryEntry entry  in results.RTDTimes        )
            {
                RoundTripDelayChart.Series["Series1"].Points.AddXY(entry.Key, entry.Value);
            }

            RTDListView.ResumeLayout();
        }       
        
        /// <summary>
        /// Requires Owner to be a MainForm.
        /// </summary>
        private void RoundTripDelayDlg_FormClosing(object sender, FormClosingEventArgs e)
        {
            ((dalsavo.MainForm)(Owner)).NotifyRoundTripDelayDlgClosing();
        }

        private void RoundTripDelayChart_Click(object sender, EventArgs e)
        {
            // Cycles Spline to Line to Column and back to Spline; any other type, such as the
            // initial default, goes to Spline.
            if (chartType == SeriesChartType.Spline)
            {
                chartType = SeriesChartType.Line;
            }
            else if (chartType == SeriesChartType.Line)
            {
                chartType = SeriesChartType.Column;
            }
            else if (chartType == SeriesChartType.Column)
            {
                chartType = SeriesChartType.Spline;
            }
            else
                chartType = SeriesChartType.Spline;

            // Applied at once, without waiting for UpdateStats.
            RoundTripDelayChart.Series["Series1"].ChartType = chartType;
            FsTracer.FsTraceLine(FsTracer.FS_TRACELEVEL_NORMAL, "Chart Type is now " + chartType.ToString());
        }
    }
}
