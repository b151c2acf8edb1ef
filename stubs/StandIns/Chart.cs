// Stand-in for the framework's chart control (System.Windows.Forms.DataVisualization.Charting):
// Mono ships that assembly with its collections and BeginInit unimplemented (they throw
// NotImplementedException), so the round trip delay window could not open. Only the members
// RoundTripDelayDlg, MainForm and the settings use are here; the chart draws its one area's
// series as a line, a spline or columns over the points' X range, Y from 0.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace System.Windows.Forms.DataVisualization.Charting
{
    /// <summary>The chart types the callers name; settings keep them by name.</summary>
    public enum SeriesChartType { Line, Spline, Column }

    /// <summary>
    /// The library's ChartDashStyle also has Dash, DashDot, DashDotDot and Dot, but this stub
    /// declares only these two.
    /// </summary>
    public enum ChartDashStyle { NotSet, Solid }

    [Flags]
    public enum LabelAutoFitStyles
    {
        None = 0,
        DecreaseFont = 2,
        StaggeredLabels = 4,
        LabelsAngleStep30 = 8,
        LabelsAngleStep45 = 16,
        WordWrap = 32
    }

    public class Grid
    {
        public Color LineColor { get; set; }
    }

    public class Axis
    {
        public Axis()
        {
            MajorGrid = new Grid();
            MajorGrid.LineColor = Color.Black;
            IsLabelAutoFit = true;
        }

        public bool IsLabelAutoFit { get; set; }
        public LabelAutoFitStyles LabelAutoFitStyle { get; set; }
        public Grid MajorGrid { get; private set; }
        public string Title { get; set; }
    }

    public class ChartArea
    {
        public ChartArea()
        {
            AxisX = new Axis();
            AxisX2 = new Axis();
            AxisY = new Axis();
        }

        public string Name { get; set; }
        public Color BackColor { get; set; }
        public Axis AxisX { get; private set; }
        public Axis AxisX2 { get; private set; }
        public Axis AxisY { get; private set; }
    }

    public class Legend
    {
        public string Name { get; set; }
        public bool Enabled { get; set; }
    }

    public class DataPoint
    {
        public double XValue { get; set; }
        public double[] YValues { get; set; }
    }

    /// <summary>The points of a series; every change redraws the chart that holds it.</summary>
    public class DataPointCollection : Collection<DataPoint>
    {
        internal Series Series;

        /// <summary>
        /// This stub's AddXY returns nothing, whereas the library's AddXY returns the index of the
        /// added point.
        /// </summary>
        public void AddXY(object xValue, object yValue)
        {
            DataPoint point = new DataPoint();
            point.XValue = Convert.ToDouble(xValue);
            point.YValues = new double[] { Convert.ToDouble(yValue) };
            Add(point);
        }

        protected override void InsertItem(int index, DataPoint item)
        {
            base.InsertItem(index, item);
            Series.Redraw();
        }

        protected override void ClearItems()
        {
            base.ClearItems();
            Series.Redraw();
        }
    }

    public class Series
    {
        private SeriesChartType chartType = SeriesChartType.Column;
        internal Chart Chart;

        public Series()
        {
            Points = new DataPointCollection();
            Points.Series = this;
        }

        public string Name { get; set; }
        public string ChartArea { get; set; }
        public string Legend { get; set; }
        public bool IsVisibleInLegend { get; set; }
        public DataPointCollection Points { get; private set; }

        public SeriesChartType ChartType
        {
            get { return chartType; }
            set { chartType = value; Redraw(); }
        }

        internal void Redraw()
        {
            if (Chart != null)
            {
                Chart.Invalidate();
            }
        }
    }

    /// <summary>A collection whose items are also found by their Name.</summary>
    public class NamedCollection<T> : Collection<T>
    {
        private readonly Func<T, string> name;

        internal NamedCollection(Func<T, string> name)
        {
            this.name = name;
        }

        public T this[string key]
        {
            get { return this.First(item => name(item) == key); }
        }
    }

    public class SeriesCollection : NamedCollection<Series>
    {
        private readonly Chart chart;

        internal SeriesCollection(Chart chart) : base(s => s.Name)
        {
            this.chart = chart;
        }

        protected override void InsertItem(int index, Series item)
        {
            item.Chart = chart;
            base.InsertItem(index, item);
            chart.Invalidate();
        }
    }

    public class Chart : Control, ISupportInitialize
    {
        public Chart()
        {
            ChartAreas = new NamedCollection<ChartArea>(a => a.Name);
            Legends = new NamedCollection<Legend>(l => l.Name);
            Series = new SeriesCollection(this);
            BackColor = Color.White;
            SetStyle(ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw | ControlStyles.UserPaint, true);
        }

        public NamedCollection<ChartArea> ChartAreas { get; private set; }
        public NamedCollection<Legend> Legends { get; private set; }
        public SeriesCollection Series { get; private set; }
        public Color BorderlineColor { get; set; }
        public ChartDashStyle BorderlineDashStyle { get; set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
            Invalidate();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Graphics g = e.Graphics;
            if (BorderlineDashStyle == ChartDashStyle.Solid)
            {
                using (Pen border = new Pen(BorderlineColor))
                {
                    g.DrawRectangle(border, 0, 0, Width - 1, Height - 1);
                }
            }
            if (ChartAreas.Count == 0)
            {
                return;
            }
            // This stub draws only the first chart area and ignores each series' ChartArea and
            // Legend names and the Legends collection, so no legend appears. The library chart
            // places series in their named areas and draws enabled legends.
            ChartArea area = ChartAreas[0];
            int fontHeight = Font.Height;
            // Room for the Y labels and title on the left, the X labels and title below.
            Rectangle plot = new Rectangle(Padding.Left + 2 * fontHeight + 40, Padding.Top + fontHeight,
                                           0, 0);
            plot.Width = Math.Max(1, Width - Padding.Right - fontHeight - plot.Left);
            plot.Height = Math.Max(1, Height - Padding.Bottom - 3 * fontHeight - plot.Top);

            List<DataPoint> points = Series.SelectMany(s => s.Points).ToList();
            double xMin = points.Count > 0 ? points.Min(p => p.XValue) : 0;
            double xMax = points.Count > 0 ? points.Max(p => p.XValue) : 1;
            double yMax = points.Count > 0 ? points.Max(p => p.YValues[0]) : 1;
            // Columns are as wide as the closest two X values allow, with half that room at
            // each end.
            List<double> xs = points.Select(p => p.XValue).Distinct().OrderBy(x => x).ToList();
            double step = 1;
            for (int i = 1; i < xs.Count; i++)
            {
                step = (i == 1) ? xs[1] - xs[0] : Math.Min(step, xs[i] - xs[i - 1]);
            }
            if (Series.Any(s => s.ChartType == SeriesChartType.Column))
            {
                xMin -= step / 2;
                xMax += step / 2;
            }
            if (xMax <= xMin)
            {
                xMin -= 1;
                xMax += 1;
            }
            if (yMax <= 0)
            {
                yMax = 1;
            }
            Func<double, float> X = x => plot.Left + (float)((x - xMin) / (xMax - xMin) * plot.Width);
            Func<double, float> Y = y => plot.Bottom - (float)(y / yMax * plot.Height);

            using (SolidBrush back = new SolidBrush(area.BackColor))
            using (Pen xGrid = new Pen(area.AxisX.MajorGrid.LineColor))
            using (Pen yGrid = new Pen(area.AxisY.MajorGrid.LineColor))
            using (SolidBrush text = new SolidBrush(ForeColor))
            {
                g.FillRectangle(back, plot);
                StringFormat centre = new StringFormat();
                centre.Alignment = StringAlignment.Center;
                StringFormat right = new StringFormat();
                right.Alignment = StringAlignment.Far;
                right.LineAlignment = StringAlignment.Center;
                // Five grid steps on each axis, labelled with their values.
                for (int i = 0; i <= 5; i++)
                {
                    // This stub always uses five fixed intervals and never reads IsLabelAutoFit or
                    // LabelAutoFitStyle, unlike the library chart, which chooses axis intervals
                    // and fits labels itself.
                    double x = xMin + (xMax - xMin) * i / 5;
                    double y = yMax * i / 5;
                    g.DrawLine(xGrid, X(x), plot.Top, X(x), plot.Bottom);
                    g.DrawLine(yGrid, plot.Left, Y(y), plot.Right, Y(y));
                    g.DrawString(x.ToString("0.#"), Font, text, X(x), plot.Bottom + 2, centre);
                    g.DrawString(y.ToString("0.#"), Font, text, plot.Left - 2, Y(y), right);
                }
                g.DrawRectangle(Pens.Black, plot);
                if (!String.IsNullOrEmpty(area.AxisX.Title))
                {
                    g.DrawString(area.AxisX.Title, Font, text, plot.Left + plot.Width / 2, plot.Bottom + fontHeight + 4, centre);
                }
                if (!String.IsNullOrEmpty(area.AxisY.Title))
                {
                    g.TranslateTransform(Padding.Left + 2, plot.Top + plot.Height / 2);
                    g.RotateTransform(-90);
                    g.DrawString(area.AxisY.Title, Font, text, 0, 0, centre);
                    g.ResetTransform();
                }
            }

            g.SetClip(plot);
            foreach (Series series in Series)
            {
                PointF[] line = series.Points.OrderBy(p => p.XValue).Select(p => new PointF(X(p.XValue), Y(p.YValues[0]))).ToArray();
                if (series.ChartType == SeriesChartType.Column)
                {
                    float width = Math.Max(1, (float)(step / (xMax - xMin)) * plot.Width * 0.8f);
                    foreach (PointF p in line)
                    {
                        // This stub fills or strokes every series in SteelBlue, whereas the
                        // library chart gives each series its own palette colour.
                        g.FillRectangle(Brushes.SteelBlue, p.X - width / 2, p.Y, width, plot.Bottom - p.Y);
                    }
                }
                else if (line.Length > 1)
                {
                    using (Pen pen = new Pen(Color.SteelBlue, 2))
                    {
                        if (series.ChartType == SeriesChartType.Spline)
                        {
                            g.DrawCurve(pen, line);
                        }
                        else
                        {
                            g.DrawLines(pen, line);
                        }
                    }
                }
            }
            g.ResetClip();
        }
    }
}
