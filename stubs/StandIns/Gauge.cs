// Stand-in for the third-party gauge control library: the Gauge control. It holds the elements,
// paints them plainly (gradients, glass, shadows and shapes are stored, not drawn) and turns mouse
// drags on pointers and knobs into value changes.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Imaging;
using System.Windows.Forms;

namespace Steware.Wincontrol.Gauges
{
    /// <summary>
    /// Element rectangles are stored in hundredths of the client size, and ToPixels turns them into
    /// pixels at paint and hit-test time, so everything scales with the control. Painting goes in a
    /// fixed order: back colour, images, annular, linear, state and number gauges, then labels, so
    /// later kinds cover earlier ones. Changed() repaints only while AutoRedraw is on and no
    /// BeginInit/EndInit pair is open, and EndInit always repaints. A left press first updates
    /// SelectedObject, then grabs a knob or a mouse-controlled pointer, captures the mouse and
    /// applies one Drag with pressed set. Further moves keep dragging until release, and each value
    /// change goes through Raise: PreValueChange, then the new value, then ValueChanged and a
    /// repaint.
    /// </summary>
    public class Gauge : Control, ISupportInitialize
    {
        private bool initializing;
        private object dragged;
        private bool pressed;

        public Gauge()
        {
            SetStyle(ControlStyles.UserPaint | ControlStyles.AllPaintingInWmPaint |
                     ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw |
                     ControlStyles.SupportsTransparentBackColor, true);
            AnnularGauges = new GaugeCollection<AnnularGauge>(this);
            LinearGauges = new GaugeCollection<LinearGauge>(this);
            StateGauges = new GaugeCollection<StateGauge>(this);
            NumberGauges = new GaugeCollection<NumberGauge>(this);
            Labels = new GaugeCollection<GaugeLabel>(this);
            Images = new GaugeCollection<GaugeImage>(this);
            ImageList = new GaugeCollection<NamedImage>(this);
            BackFrame = Parts.Own(this, new BackFrame());
        }

        public GaugeCollection<AnnularGauge> AnnularGauges { get; }
        public GaugeCollection<LinearGauge> LinearGauges { get; }
        public GaugeCollection<StateGauge> StateGauges { get; }
        public GaugeCollection<NumberGauge> NumberGauges { get; }
        public GaugeCollection<GaugeLabel> Labels { get; }
        public GaugeCollection<GaugeImage> Images { get; }
        public GaugeCollection<NamedImage> ImageList { get; }
        public BackFrame BackFrame { get; }

        /// <summary>True: every change repaints. False: only Redraw() does.</summary>
        public bool AutoRedraw { get; set; } = true;

        /// <summary>The StateGauge under the mouse at the last press or release, or null.</summary>
        public object SelectedObject { get; private set; }

        public event PreValueChangeEventHandler PreValueChange;
        public event ValueChangedEventHandler ValueChanged;

        public void Redraw() => Invalidate();

        internal void Changed()
        {
            if (AutoRedraw && !initializing) Invalidate();
        }

        void ISupportInitialize.BeginInit() => initializing = true;

        void ISupportInitialize.EndInit()
        {
            initializing = false;
            Invalidate();
        }

        // ------------------------------------------------------------ geometry

        /// <summary>A rectangle given in hundredths of the client size, in pixels.</summary>
        internal RectangleF ToPixels(GaugeLocation location, GaugeSize size)
        {
            float w = ClientSize.Width / 100f, h = ClientSize.Height / 100f;
            return new RectangleF(location.X * w, location.Y * h, size.Width * w, size.Height * h);
        }

        private RectangleF Area(AnnularGauge a) => ToPixels(new GaugeLocation(0, 0), a.Size);

        private PointF Center(AnnularGauge a, AnnularScale s)
        {
            RectangleF r = Area(a);
            return new PointF(r.X + s.Location.X * r.Width / 100, r.Y + s.Location.Y * r.Height / 100);
        }

        /// <summary>Pixels per hundredth of an annular gauge's smaller side.</summary>
        private float Unit(AnnularGauge a)
        {
            RectangleF r = Area(a);
            return Math.Min(r.Width, r.Height) / 100;
        }

        /// <summary>GDI+ angle (clockwise from 3 o'clock) of a value on an annular scale.</summary>
        private static float AngleOf(AnnularScale s, double value, double maximum) =>
            (float)(90 + s.StartAngle + s.SweepAngle * (maximum == 0 ? 0 : value / maximum));

        private static PointF Polar(PointF c, float r, float degrees)
        {
            double a = degrees * Math.PI / 180;
            return new PointF(c.X + (float)(r * Math.Cos(a)), c.Y + (float)(r * Math.Sin(a)));
        }

        /// <summary>Start and end of a linear scale in pixels (value 0 at start, 100 at end).</summary>
        private void Ends(LinearGauge lg, LinearScale s, out PointF start, out PointF end)
        {
            RectangleF r = ToPixels(lg.Location, lg.Size);
            float a = s.StartPosition / 100, b = s.EndPosition / 100, p = s.Position / 100;
            if (s.Direction != 0) { float t = a; a = b; b = t; }
            if (s.Orientation != 0)
            {
                start = new PointF(r.X + p * r.Width, r.Bottom - a * r.Height);
                end = new PointF(r.X + p * r.Width, r.Bottom - b * r.Height);
            }
            else
            {
                start = new PointF(r.X + a * r.Width, r.Y + p * r.Height);
                end = new PointF(r.X + b * r.Width, r.Y + p * r.Height);
            }
        }

        private static PointF Along(PointF start, PointF end, double value)
        {
            float f = (float)(value / 100);
            return new PointF(start.X + (end.X - start.X) * f, start.Y + (end.Y - start.Y) * f);
        }

        /// <summary>Indicator i's share of its state gauge's area.</summary>
        private RectangleF IndicatorArea(StateGauge sg, int i)
        {
            RectangleF r = ToPixels(sg.Location, sg.Size);
            int n = sg.Indicators.Count;
            if (sg.Orientation != 0)
                return new RectangleF(r.X, r.Bottom - (i + 1) * r.Height / n, r.Width, r.Height / n);
            return new RectangleF(r.X + i * r.Width / n, r.Y, r.Width / n, r.Height);
        }

        // ------------------------------------------------------------ painting

        protected override void OnPaint(PaintEventArgs e)
        {
            Graphics g = e.Graphics;
            g.SmoothingMode = SmoothingMode.AntiAlias;
            if (!BackFrame.BackColor.IsEmpty)
                using (var b = new SolidBrush(BackFrame.BackColor)) g.FillRectangle(b, ClientRectangle);

            foreach (GaugeImage image in Images) PaintImage(g, image);
            foreach (AnnularGauge a in AnnularGauges) PaintAnnular(g, a);
            foreach (LinearGauge lg in LinearGauges) PaintLinear(g, lg);
            foreach (StateGauge sg in StateGauges) PaintState(g, sg);
            foreach (NumberGauge n in NumberGauges) PaintNumber(g, n);
            foreach (GaugeLabel l in Labels)
                PaintText(g, l.Text, l.Font ?? Font, l.TextColor, ToPixels(l.Location, l.Size), l.Angle);
            base.OnPaint(e);
        }

        private void PaintAnnular(Graphics g, AnnularGauge a)
        {
            float unit = Unit(a);
            foreach (AnnularScale s in a.Scales)
            {
                PointF c = Center(a, s);
                float r = s.Radius * unit;
                if (r <= 0) continue;
                using (var pen = new Pen(ForeColor, 2))
                    g.DrawArc(pen, c.X - r, c.Y - r, 2 * r, 2 * r, 90 + s.StartAngle, s.SweepAngle);
                foreach (CustomTickMark t in s.CustomTicks)
                {
                    if (!t.Visible) continue;
                    float angle = AngleOf(s, t.Value, s.Maximum);
                    using (var pen = new Pen(t.Color, t.Width))
                        g.DrawLine(pen, Polar(c, r, angle), Polar(c, r - t.Length * unit, angle));
                }
                foreach (CustomTickLabel l in s.CustomLabels)
                {
                    if (!l.Visible) continue;
                    PointF p = Polar(c, r - l.Position * unit, AngleOf(s, l.Value, s.Maximum));
                    PaintText(g, l.Text, l.Font ?? Font, l.Color, new RectangleF(p.X - 50, p.Y - 20, 100, 40), 0);
                }
            }
            foreach (AnnularPointer p in a.Pointers)
            {
                AnnularScale s = p.Scale;
                if (s == null) continue;
                PointF c = Center(a, s);
                using (var pen = new Pen(p.Color, 3))
                    g.DrawLine(pen, c, Polar(c, s.Radius * unit, AngleOf(s, p.Value, s.Maximum)));
            }
            foreach (Knob k in a.Knobs)
            {
                AnnularScale s = k.Scale;
                if (s == null) continue;
                PointF c = Center(a, s);
                float r = s.Radius * unit * k.Radius / 100;
                double turn = k.Maximum;
                double v = turn > 0 ? k.Value % turn : 0;
                if (v < 0) v += turn;
                using (var b = new SolidBrush(k.Color)) g.FillEllipse(b, c.X - r, c.Y - r, 2 * r, 2 * r);
                using (var pen = new Pen(k.MarkStyle.BorderColor, 3))
                {
                    g.DrawEllipse(pen, c.X - r, c.Y - r, 2 * r, 2 * r);
                    g.DrawLine(pen, Polar(c, r * 0.3f, AngleOf(s, v, turn)), Polar(c, r, AngleOf(s, v, turn)));
                }
            }
        }

        private void PaintLinear(Graphics g, LinearGauge lg)
        {
            foreach (LinearScale s in lg.Scales)
            {
                Ends(lg, s, out PointF start, out PointF end);
                using (var pen = new Pen(ForeColor, 2)) g.DrawLine(pen, start, end);
                bool vertical = s.Orientation != 0;
                foreach (CustomTickMark t in s.CustomTicks)
                {
                    if (!t.Visible) continue;
                    PointF p = Along(start, end, t.Value);
                    using (var pen = new Pen(t.Color, t.Width))
                        g.DrawLine(pen, p, vertical ? new PointF(p.X + t.Length, p.Y) : new PointF(p.X, p.Y + t.Length));
                }
                foreach (CustomTickLabel l in s.CustomLabels)
                {
                    if (!l.Visible) continue;
                    PointF p = Along(start, end, l.Value);
                    p = vertical ? new PointF(p.X + l.Position, p.Y) : new PointF(p.X, p.Y + l.Position);
                    PaintText(g, l.Text, l.Font ?? Font, l.Color, new RectangleF(p.X - 50, p.Y - 20, 100, 40), 0);
                }
            }
            if (lg.Scales.Count == 0) return;
            Ends(lg, lg.Scales[0], out PointF s0, out PointF e0);
            bool vert = lg.Scales[0].Orientation != 0;
            foreach (LinearPointer p in lg.Pointers)
            {
                PointF at = Along(s0, e0, p.Value);
                float across = p.Width / 2, along = 3;
                RectangleF mark = vert ? new RectangleF(at.X - across, at.Y - along, 2 * across, 2 * along)
                                       : new RectangleF(at.X - along, at.Y - across, 2 * along, 2 * across);
                using (var b = new SolidBrush(p.Color)) g.FillRectangle(b, mark);
            }
        }

        private void PaintState(Graphics g, StateGauge sg)
        {
            if (sg.BackColor.A > 0)
                using (var b = new SolidBrush(sg.BackColor)) g.FillRectangle(b, ToPixels(sg.Location, sg.Size));
            Color lit = Color.Empty;
            foreach (State st in sg.States)
                if (sg.Value >= st.StartValue && sg.Value <= st.EndValue) { lit = st.Color; break; }
            for (int i = 0; i < sg.Indicators.Count; i++)
            {
                Indicator ind = sg.Indicators[i];
                Color c = sg.Value > ind.Minimum && !lit.IsEmpty ? lit : ind.Color;
                RectangleF r = IndicatorArea(sg, i);
                r.Inflate(-1, -1);
                using (var b = new SolidBrush(c)) g.FillRectangle(b, r);
            }
        }

        private void PaintNumber(Graphics g, NumberGauge n)
        {
            RectangleF r = ToPixels(n.Location, n.Size);
            if (!n.BackFrame.BackColor.IsEmpty)
                using (var b = new SolidBrush(n.BackFrame.BackColor)) g.FillRectangle(b, r);
            bool wheel = n.Style == NumberGaugeStyle.Wheel || n.Style == NumberGaugeStyle.WheelDigital;
            Color color = wheel ? n.WheelDigital.DigitalColor : n.LedDigital.OnColor;
            // One line of digits as large as the area allows.
            float em = Math.Min(r.Height * 0.6f, r.Width / (Math.Max(1, n.Text.Length) * 0.65f));
            if (em < 2) return;
            using (var font = new Font(FontFamily.GenericMonospace, em, FontStyle.Bold, GraphicsUnit.Pixel))
                PaintText(g, n.Text, font, color, r, 0);
        }

        private static void PaintText(Graphics g, string text, Font font, Color color, RectangleF r, float angle)
        {
            if (string.IsNullOrEmpty(text)) return;
            GraphicsState saved = g.Save();
            g.TranslateTransform(r.X + r.Width / 2, r.Y + r.Height / 2);
            g.RotateTransform(-angle);
            using (var b = new SolidBrush(color))
            using (var f = new StringFormat(StringFormatFlags.NoWrap) { Alignment = StringAlignment.Center, LineAlignment = StringAlignment.Center })
                g.DrawString(text, font, b, new RectangleF(-r.Width / 2, -r.Height / 2, r.Width, r.Height), f);
            g.Restore(saved);
        }

        private void PaintImage(Graphics g, GaugeImage gi)
        {
            Image picture = null;
            foreach (NamedImage ni in ImageList)
                if (ni.Name == gi.Image) picture = ni.Image;
            if (picture == null) return;
            RectangleF r = ToPixels(gi.Location, new GaugeSize(0, 0));
            GraphicsState saved = g.Save();
            g.TranslateTransform(r.X + picture.Width / 2f, r.Y + picture.Height / 2f);
            g.RotateTransform(-gi.Angle);
            using (var attributes = new ImageAttributes())
            {
                if (!gi.TransparentColor.IsEmpty) attributes.SetColorKey(gi.TransparentColor, gi.TransparentColor);
                g.DrawImage(picture, new Rectangle(-picture.Width / 2, -picture.Height / 2, picture.Width, picture.Height),
                    0, 0, picture.Width, picture.Height, GraphicsUnit.Pixel, attributes);
            }
            g.Restore(saved);
        }

        // ------------------------------------------------------------ mouse

        protected override void OnMouseDown(MouseEventArgs e)
        {
            Select(e.Location);
            if (e.Button == MouseButtons.Left)
            {
                dragged = Grab(e.Location);
                if (dragged != null) { Capture = true; pressed = true; Drag(e.Location); pressed = false; }
            }
            base.OnMouseDown(e);
        }

        protected override void OnMouseMove(MouseEventArgs e)
        {
            if (dragged != null) Drag(e.Location);
            base.OnMouseMove(e);
        }

        protected override void OnMouseUp(MouseEventArgs e)
        {
            dragged = null;
            Select(e.Location);
            base.OnMouseUp(e);
        }

        /// <summary>Sets SelectedObject (the gauge's and the state gauge's) to what is under p.</summary>
        private void Select(Point p)
        {
            SelectedObject = null;
            foreach (StateGauge sg in StateGauges)
            {
                sg.SelectedObject = null;
                for (int i = 0; i < sg.Indicators.Count; i++)
                    if (IndicatorArea(sg, i).Contains(p)) sg.SelectedObject = sg.Indicators[i];
                if (SelectedObject == null && ToPixels(sg.Location, sg.Size).Contains(p)) SelectedObject = sg;
            }
        }

        /// <summary>The knob or mouse-controlled pointer under p, or null.</summary>
        private object Grab(Point p)
        {
            foreach (AnnularGauge a in AnnularGauges)
            {
                float unit = Unit(a);
                if (a.Enabled)
                    foreach (Knob k in a.Knobs)
                        if (k.Scale != null && Distance(p, Center(a, k.Scale)) <= k.Scale.Radius * unit) return k;
                // The pointer nearest the mouse angle, when the mouse may move it.
                AnnularPointer hand = null;
                double gap = double.MaxValue;
                foreach (AnnularPointer ap in a.Pointers)
                    if (ap.Scale != null && Distance(p, Center(a, ap.Scale)) <= ap.Scale.Radius * unit
                        && Math.Abs(SweepFraction(a, ap.Scale, p) - ap.Value / ap.Scale.Maximum) < gap)
                    {
                        gap = Math.Abs(SweepFraction(a, ap.Scale, p) - ap.Value / ap.Scale.Maximum);
                        hand = ap;
                    }
                if (hand != null && hand.MouseControl != 0) return hand;
            }
            LinearPointer nearest = null;
            double best = double.MaxValue;
            foreach (LinearGauge lg in LinearGauges)
            {
                if (lg.Scales.Count == 0 || !ToPixels(lg.Location, lg.Size).Contains(p)) continue;
                Ends(lg, lg.Scales[0], out PointF start, out PointF end);
                foreach (LinearPointer lp in lg.Pointers)
                {
                    double d = Distance(p, Along(start, end, lp.Value));
                    if (lp.MouseControl != 0 && d < best) { best = d; nearest = lp; }
                }
            }
            return nearest;
        }

        private static double Distance(PointF a, PointF b) => Math.Sqrt((a.X - b.X) * (a.X - b.X) + (a.Y - b.Y) * (a.Y - b.Y));

        /// <summary>Fraction (0..1) of an annular scale's sweep at the mouse angle.</summary>
        private float SweepFraction(AnnularGauge a, AnnularScale s, Point p)
        {
            PointF c = Center(a, s);
            double deg = Math.Atan2(p.Y - c.Y, p.X - c.X) * 180 / Math.PI - 90 - s.StartAngle;
            deg = ((deg % 360) + 360) % 360;
            if (s.SweepAngle == 0) return 0;
            if (deg > s.SweepAngle) deg = deg - s.SweepAngle > (360 - s.SweepAngle) / 2 ? 0 : s.SweepAngle;
            return (float)(deg / s.SweepAngle);
        }

        /// <summary>Moves the dragged element to the value under p, raising the change events.</summary>
        private void Drag(Point p)
        {
            double value;
            if (dragged is Knob k)
            {
                AnnularGauge a = (AnnularGauge)((IGaugePart)k).Parent;
                if (!a.Enabled) return;
                double turn = k.Maximum;
                if (turn <= 0) return;
                double v = Math.Floor(k.Value / turn) * turn + SweepFraction(a, k.Scale, p) * turn;
                // A press goes to the position in the current turn; a drag takes the nearest of the
                // same position in this, the previous and the next turn, so it continues round.
                value = v;
                if (!pressed)
                    foreach (double candidate in new[] { v - turn, v + turn })
                        if (Math.Abs(candidate - k.Value) < Math.Abs(value - k.Value)) value = candidate;
                if (k.SnapValue > 0) value = Math.Round(value / k.SnapValue) * k.SnapValue;
                if (value == k.Value) return;
                Raise(k, value, () => k.Value = value);
            }
            else if (dragged is AnnularPointer ap)
            {
                AnnularGauge a = (AnnularGauge)((IGaugePart)ap).Parent;
                value = SweepFraction(a, ap.Scale, p) * ap.Scale.Maximum;
                if (value == ap.Value) return;
                Raise(ap, value, () => ap.Value = value);
            }
            else if (dragged is LinearPointer lp)
            {
                LinearGauge lg = (LinearGauge)((IGaugePart)lp).Parent;
                Ends(lg, lg.Scales[0], out PointF start, out PointF end);
                float dx = end.X - start.X, dy = end.Y - start.Y, len2 = dx * dx + dy * dy;
                value = len2 == 0 ? 0 : ((p.X - start.X) * dx + (p.Y - start.Y) * dy) / len2 * 100;
                value = Math.Max(0, Math.Min(100, value));
                if (lp.SnapValue > 0) value = Math.Round(value / lp.SnapValue) * lp.SnapValue;
                if (value == lp.Value) return;
                Raise(lp, value, () => lp.Value = value);
            }
        }

        /// <summary>A user move: the events around the change, and a repaint even without AutoRedraw
        /// so the moved element follows the mouse.</summary>
        private void Raise(object sender, double value, Action set)
        {
            PreValueChange?.Invoke(sender, new PreValueChangeEventArgs(value));
            set();
            ValueChanged?.Invoke(sender, new ValueChangedEventArgs(value));
            Invalidate();
        }
    }
}
