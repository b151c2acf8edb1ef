namespace dalsavo
{
    partial class RoundTripDelayDlg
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
            this.components = new System.ComponentModel.Container();
            System.Windows.Forms.DataVisualization.Charting.ChartArea chartArea4 = new System.Windows.Forms.DataVisualization.Charting.ChartArea();
            System.Windows.Forms.DataVisualization.Charting.Legend legend5 = new System.Windows.Forms.DataVisualization.Charting.Legend();
            System.Windows.Forms.DataVisualization.Charting.Series series4 = new System.Windows.Forms.DataVisualization.Charting.Series();
            this.RTDListView = new System.Windows.Forms.ListView();
            this.columnHeader1 = ((System.Windows.Forms.ColumnHeader)(new System.Windows.Forms.ColumnHeader()));
            this.columnHeader2 = ((System.Windows.Forms.ColumnHeader)(new System.Windows.Forms.ColumnHeader()));
            this.RoundTripDelayChart = new System.Windows.Forms.DataVisualization.Charting.Chart();
            this.toolTip1 = new System.Windows.Forms.ToolTip(this.components);
            ((System.ComponentModel.ISupportInitialize)(this.RoundTripDelayChart)).BeginInit();
            this.SuspendLayout();
            // 
            // RTDListView
            // 
            this.RTDListView.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] {
            this.columnHeader1,
            this.columnHeader2});
            this.RTDListView.Dock = System.Windows.Forms.DockStyle.Left;
            this.RTDListView.Location = new System.Drawing.Point(10, 10);
            this.RTDListView.Name = "RTDListView";
            this.RTDListView.Size = new System.Drawing.Size(175, 191);
            this.RTDListView.TabIndex = 0;
            this.RTDListView.UseCompatibleStateImageBehavior = false;
            this.RTDListView.View = System.Windows.Forms.View.Details;
            // 
            // columnHeader1
            // 
            this.columnHeader1.Text = "Item";
            this.columnHeader1.Width = 71;
            // 
            // columnHeader2
            // 
            this.columnHeader2.Text = "Value ";
            this.columnHeader2.Width = 100;
            // 
            // RoundTripDelayChart
            // 
            this.RoundTripDelayChart.BorderlineColor = System.Drawing.Color.Gray;
            this.RoundTripDelayChart.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid;
            chartArea4.AxisX.IsLabelAutoFit = false;
            chartArea4.AxisX.LabelAutoFitStyle = ((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont | System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.LabelsAngleStep45) 
            | System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap)));
            chartArea4.AxisX.MajorGrid.LineColor = System.Drawing.Color.LightGray;
            chartArea4.AxisX.Title = "RTD (ms)";
            chartArea4.AxisX2.MajorGrid.LineColor = System.Drawing.Color.LightGray;
            chartArea4.AxisY.LabelAutoFitStyle = ((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)((((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont | System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.StaggeredLabels) 
            | System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.LabelsAngleStep30) 
            | System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap)));
            chartArea4.AxisY.MajorGrid.LineColor = System.Drawing.Color.LightGray;
            chartArea4.AxisY.Title = "Packets";
            chartArea4.BackColor = System.Drawing.Color.Transparent;
            chartArea4.Name = "ChartArea1";
            this.RoundTripDelayChart.ChartAreas.Add(chartArea4);
            this.RoundTripDelayChart.Dock = System.Windows.Forms.DockStyle.Fill;
            legend5.Enabled = false;
            legend5.Name = "Legend1";
            this.RoundTripDelayChart.Legends.Add(legend5);
            this.RoundTripDelayChart.Location = new System.Drawing.Point(185, 10);
            this.RoundTripDelayChart.MinimumSize = new System.Drawing.Size(327, 191);
            this.RoundTripDelayChart.Name = "RoundTripDelayChart";
            this.RoundTripDelayChart.Padding = new System.Windows.Forms.Padding(20, 0, 0, 0);
            series4.ChartArea = "ChartArea1";
            series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline;
            series4.IsVisibleInLegend = false;
            series4.Legend = "Legend1";
            series4.Name = "Series1";
            this.RoundTripDelayChart.Series.Add(series4);
            this.RoundTripDelayChart.Size = new System.Drawing.Size(339, 191);
            this.RoundTripDelayChart.TabIndex = 1;
            this.RoundTripDelayChart.Text = "chart1";
            this.toolTip1.SetToolTip(this.RoundTripDelayChart, "Click on the chart to cycle through the available display modes (spline, line and" +
                    " column)");
            this.RoundTripDelayChart.Click += new System.EventHandler(this.RoundTripDelayChart_Click);
            // 
            // RoundTripDelayDlg
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.SystemColors.Control;
            this.ClientSize = new System.Drawing.Size(534, 211);
            this.Controls.Add(this.RoundTripDelayChart);
            this.Controls.Add(this.RTDListView);
            this.MinimumSize = new System.Drawing.Size(550, 249);
            this.Name = "RoundTripDelayDlg";
            this.Padding = new System.Windows.Forms.Padding(10);
            this.Text = "FarSync BERT - Round Trip Delay Results";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.RoundTripDelayDlg_FormClosing);
            ((System.ComponentModel.ISupportInitialize)(this.RoundTripDelayChart)).EndInit();
            this.ResumeLayout(false);
        }

        #endregion

        private System.Windows.Forms.ListView RTDListView;
        private System.Windows.Forms.ColumnHeader columnHeader1;
        private System.Windows.Forms.ColumnHeader columnHeader2;
        private System.Windows.Forms.DataVisualization.Charting.Chart RoundTripDelayChart;
        private System.Windows.Forms.ToolTip toolTip1;
    }
}
