// Stand-in for the third-party gauge control library: the elements a Gauge holds (sub-gauges,
// scales, pointers, knobs, labels, images) and their sub-objects. Properties the Gauge draws or
// uses for input repaint the owning Gauge on set; the rest are only stored.
using System;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Windows.Forms;

namespace Steware.Wincontrol.Gauges
{
    /// <summary>Position in hundredths of the owner's size.</summary>
    public struct GaugeLocation
    {
        internal readonly float X, Y;
        public GaugeLocation(float x, float y) { X = x; Y = y; }
    }

    /// <summary>Size in hundredths of the owner's size.</summary>
    public struct GaugeSize
    {
        internal readonly float Width, Height;
        public GaugeSize(float width, float height) { Width = width; Height = height; }
    }

    /// <summary>Anything that belongs to a Gauge, directly or through another part.</summary>
    internal interface IGaugePart { object Parent { get; set; } }

    internal static class Parts
    {
        internal static Gauge GaugeOf(object o)
        {
            while (o is IGaugePart p) o = p.Parent;
            return o as Gauge;
        }

        /// <summary>Stores a drawn property and repaints the owning Gauge.</summary>
        internal static void Set<T>(object part, ref T field, T value)
        {
            field = value;
            GaugeOf(part)?.Changed();
        }

        internal static T Own<T>(object parent, T part) where T : class
        {
            ((IGaugePart)part).Parent = parent;
            return part;
        }
    }

    /// <summary>Typed element list; what is added belongs to the list's owner.</summary>
    public class GaugeCollection<T> : Collection<T> where T : class
    {
        private readonly object owner;
        internal GaugeCollection(object owner) { this.owner = owner; }

        protected override void InsertItem(int index, T item)
        {
            Parts.Own(owner, item);
            base.InsertItem(index, item);
            Parts.GaugeOf(owner)?.Changed();
        }
    }

    /// <summary>The custom labels of a scale, also found by the label's Name.</summary>
    public class CustomLabelCollection : GaugeCollection<CustomTickLabel>
    {
        internal CustomLabelCollection(object owner) : base(owner) { }

        public CustomTickLabel this[string name]
        {
            get
            {
                foreach (CustomTickLabel label in this)
                    if (label.Name == name) return label;
                throw new ArgumentException("No custom label named " + name);
            }
        }
    }

    public delegate void PreValueChangeEventHandler(object sender, PreValueChangeEventArgs e);
    public delegate void ValueChangedEventHandler(object sender, ValueChangedEventArgs e);

    public class PreValueChangeEventArgs : EventArgs
    {
        internal PreValueChangeEventArgs(double newValue) { NewValue = newValue; }
        public double NewValue { get; }
    }

    public class ValueChangedEventArgs : EventArgs
    {
        internal ValueChangedEventArgs(double value) { Value = value; }
        public double Value { get; }
    }

    // ---------------------------------------------------------------- sub-objects

    public class BackFrame : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        private Color backColor = Color.Empty;
        public Color BackColor { get => backColor; set => Parts.Set(this, ref backColor, value); }
        public Color BackGradientEndColor { get; set; }
        public GradientStyle BackGradientStyle { get; set; }
        public GaugeBorderStyle BorderStyle { get; set; }
        public int BorderWidth { get; set; }
        public GradientStyle FrameGradientStyle { get; set; }
        public float FrameInWidth { get; set; }
        public Color FrameLight { get; set; }
        public float FrameOutWidth { get; set; }
        public Color FrameShadow { get; set; }
        public GlassEffectStyle GlassEffect { get; set; }
        public Color ImageTransparentColor { get; set; }
        public BackFrameStyle Style { get; set; }
    }

    public class Mark : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        public AlignmentStyle Alignment { get; set; }
        private Color borderColor = Color.Black;
        public Color BorderColor { get => borderColor; set => Parts.Set(this, ref borderColor, value); }
        public GaugeBorderStyle BorderStyle { get; set; }
        public Color Color { get; set; }
        public Color GradientEndColor { get; set; }
        public GradientStyle GradientStyle { get; set; }
        public float Length { get; set; }
        public float Position { get; set; }
        public int ShadowOffset { get; set; }
        public MarkStyle Style { get; set; }
        public float Width { get; set; }
    }

    public class PointerCap : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        public GaugeBorderStyle BorderStyle { get; set; }
        public Color Color { get; set; }
        public Color GradientEndColor { get; set; }
        public GradientStyle GradientStyle { get; set; }
        public float Radius { get; set; }
        public bool ReflectionEffect { get; set; }
        public int ShadowOffset { get; set; }
        public bool Visible { get; set; }
    }

    public class TickMark : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        public AlignmentStyle Alignment { get; set; }
        public GaugeBorderStyle BorderStyle { get; set; }
        public Color Color { get; set; }
        public Color GradientEndColor { get; set; }
        public GradientStyle GradientStyle { get; set; }
        public double Interval { get; set; }
        public float Length { get; set; }
        public float Position { get; set; }
        public int ShadowOffset { get; set; }
        public MarkStyle Style { get; set; }
        public bool Visible { get; set; } = true;
        public float Width { get; set; }
    }

    public class ScalePin : IGaugePart
    {
        public ScalePin() { LabelStyle = Parts.Own(this, new PinLabel()); }
        object IGaugePart.Parent { get; set; }
        public GaugeBorderStyle BorderStyle { get; set; }
        public Color Color { get; set; }
        public bool Enabled { get; set; }
        public Color GradientEndColor { get; set; }
        public GradientStyle GradientStyle { get; set; }
        public PinLabel LabelStyle { get; }
        public float Length { get; set; }
        public float Position { get; set; }
        public int ShadowOffset { get; set; }
        public MarkStyle Style { get; set; }
        public double Value { get; set; }
        public bool Visible { get; set; } = true;
        public float Width { get; set; }
    }

    public class PinLabel : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        public Font Font { get; set; }
        public GaugeLocation Position { get; set; }
        public int ShadowOffset { get; set; }
        public string Text { get; set; }
        public bool Visible { get; set; }
    }

    public class TickLabel : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        public AlignmentStyle Alignment { get; set; }
        public Color Color { get; set; }
        public EndLabelStyle EndLabel { get; set; }
        public Font Font { get; set; }
        public GaugeFontStyle FontStyle { get; set; }
        public string FormatString { get; set; }
        public double Interval { get; set; }
        public float Position { get; set; }
        public RotateLabel RotateLabel { get; set; }
        public int ShadowOffset { get; set; }
        public bool Visible { get; set; } = true;
    }

    public class LedDigital : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        private float angle;
        public float Angle { get => angle; set => Parts.Set(this, ref angle, value); }
        public Color OffColor { get; set; }
        private Color onColor = Color.Red;
        public Color OnColor { get => onColor; set => Parts.Set(this, ref onColor, value); }
        public float SegmentWidth { get; set; }
        public float Size { get; set; }
        private LedDigitalStyle style;
        public LedDigitalStyle Style { get => style; set => Parts.Set(this, ref style, value); }
    }

    public class WheelDigital : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        public Color BorderColor { get; set; }
        public Color Color { get; set; }
        private Color digitalColor = Color.Black;
        public Color DigitalColor { get => digitalColor; set => Parts.Set(this, ref digitalColor, value); }
        public Font DigitalFont { get; set; }
        public GaugeFontStyle FontStyle { get; set; }
        public Color GradientEndColor { get; set; }
        public GradientStyle GradientStyle { get; set; }
        public float Height { get; set; }
        public WheelShape Shape { get; set; }
        public float Width { get; set; }
    }

    // ---------------------------------------------------------------- annular gauges

    public class AnnularGauge : IGaugePart
    {
        public AnnularGauge()
        {
            Annulars = new GaugeCollection<Annular>(this);
            Knobs = new GaugeCollection<Knob>(this);
            Pointers = new GaugeCollection<AnnularPointer>(this);
            Scales = new GaugeCollection<AnnularScale>(this);
            BackFrame = Parts.Own(this, new BackFrame());
        }
        object IGaugePart.Parent { get; set; }
        public GaugeCollection<Annular> Annulars { get; }
        public BackFrame BackFrame { get; }
        private bool enabled = true;
        /// <summary>False leaves the knobs dead to the mouse.</summary>
        public bool Enabled { get => enabled; set => Parts.Set(this, ref enabled, value); }
        public GaugeCollection<Knob> Knobs { get; }
        public string Name { get; set; }
        public GaugeCollection<AnnularPointer> Pointers { get; }
        public GaugeCollection<AnnularScale> Scales { get; }
        private GaugeSize size = new GaugeSize(100, 100);
        public GaugeSize Size { get => size; set => Parts.Set(this, ref size, value); }

        /// <summary>The scale a pointer or knob with this ScaleID uses, or null.</summary>
        internal AnnularScale ScaleAt(int scaleID) =>
            scaleID >= 0 && scaleID < Scales.Count ? Scales[scaleID] : null;
    }

    public class Annular : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        public Color BorderColor { get; set; }
        public GaugeBorderStyle BorderStyle { get; set; }
        public Color Color { get; set; }
        public double EndValue { get; set; }
        public float EndWidth { get; set; }
        public Color GradientEndColor { get; set; }
        public GradientStyle GradientStyle { get; set; }
        public string Name { get; set; }
        public float Position { get; set; }
        public int ShadowOffset { get; set; }
        public double StartValue { get; set; }
        public float StartWidth { get; set; }
    }

    /// <summary>What annular and linear scales share: ticks, pins and custom labels and ticks.</summary>
    public abstract class ScaleBase : IGaugePart
    {
        internal ScaleBase()
        {
            CustomLabels = new CustomLabelCollection(this);
            CustomTicks = new GaugeCollection<CustomTickMark>(this);
            MajorTick = Parts.Own(this, new TickMark());
            MinorTick = Parts.Own(this, new TickMark());
            MaxPin = Parts.Own(this, new ScalePin());
            MinPin = Parts.Own(this, new ScalePin());
            TickLabel = Parts.Own(this, new TickLabel());
        }
        object IGaugePart.Parent { get; set; }
        public CustomLabelCollection CustomLabels { get; }
        public GaugeCollection<CustomTickMark> CustomTicks { get; }
        public TickMark MajorTick { get; }
        public ScalePin MaxPin { get; }
        public ScalePin MinPin { get; }
        public TickMark MinorTick { get; }
        public string Name { get; set; }
        public TickLabel TickLabel { get; }
    }

    /// <summary>
    /// An arc round Location: angles are in degrees clockwise from straight down, values run from 0
    /// at StartAngle to Maximum at StartAngle + SweepAngle, and Radius is in hundredths of the
    /// smaller side of the annular gauge.
    /// </summary>
    public class AnnularScale : ScaleBase
    {
        private GaugeLocation location = new GaugeLocation(50, 50);
        public GaugeLocation Location { get => location; set => Parts.Set(this, ref location, value); }
        private double maximum = 100;
        public double Maximum { get => maximum; set => Parts.Set(this, ref maximum, value); }
        private float radius = 40;
        public float Radius { get => radius; set => Parts.Set(this, ref radius, value); }
        private float startAngle = 45;
        public float StartAngle { get => startAngle; set => Parts.Set(this, ref startAngle, value); }
        private float sweepAngle = 270;
        public float SweepAngle { get => sweepAngle; set => Parts.Set(this, ref sweepAngle, value); }
    }

    public class AnnularPointer : IGaugePart
    {
        public AnnularPointer()
        {
            CapStyle = Parts.Own(this, new PointerCap());
            MarkStyle = Parts.Own(this, new Mark());
        }
        object IGaugePart.Parent { get; set; }
        public Color BorderColor { get; set; }
        public GaugeBorderStyle BorderStyle { get; set; }
        public PointerCap CapStyle { get; }
        private Color color = Color.Red;
        public Color Color { get => color; set => Parts.Set(this, ref color, value); }
        public Cursor Cursor { get; set; }
        public Color GradientEndColor { get; set; }
        public GradientStyle GradientStyle { get; set; }
        public float Length { get; set; }
        public Mark MarkStyle { get; }
        public MouseControlStyle MouseControl { get; set; }
        public string Name { get; set; }
        public float Position { get; set; }
        private int scaleID;
        public int ScaleID { get => scaleID; set => Parts.Set(this, ref scaleID, value); }
        public AnnularPointerShape Shape { get; set; }
        public ShowCapStyle ShowCap { get; set; }
        public AnnularPointerStyle Style { get; set; }
        private double value;
        /// <summary>Kept within 0 to the scale's Maximum once the pointer sits on a gauge.</summary>
        public double Value { get => Limit(value); set => Parts.Set(this, ref this.value, Limit(value)); }
        public float Width { get; set; }

        internal AnnularScale Scale => ((this as IGaugePart).Parent as AnnularGauge)?.ScaleAt(scaleID);
        private double Limit(double v)
        {
            AnnularScale scale = Scale;
            return scale == null ? v : Math.Max(0, Math.Min(scale.Maximum, v));
        }
    }

    /// <summary>
    /// A dial turned by the mouse. Its value is not limited: one turn is Maximum (the scale's
    /// Maximum unless the knob's own is set), and the angle shown is the value modulo one turn.
    /// </summary>
    public class Knob : IGaugePart
    {
        public Knob()
        {
            CapStyle = Parts.Own(this, new PointerCap());
            MarkStyle = Parts.Own(this, new Mark());
        }
        object IGaugePart.Parent { get; set; }
        public GaugeBorderStyle BorderStyle { get; set; }
        public PointerCap CapStyle { get; }
        private Color color = Color.Silver;
        public Color Color { get => color; set => Parts.Set(this, ref color, value); }
        public Cursor Cursor { get; set; }
        public Color GradientEndColor { get; set; }
        public GradientStyle GradientStyle { get; set; }
        public Mark MarkStyle { get; }
        private double? maximum;
        public double Maximum { get => maximum ?? Scale?.Maximum ?? 100; set => Parts.Set(this, ref maximum, value); }
        public string Name { get; set; }
        private float radius = 80;
        /// <summary>In hundredths of the scale's radius.</summary>
        public float Radius { get => radius; set => Parts.Set(this, ref radius, value); }
        public bool RotateGradient { get; set; }
        private int scaleID;
        public int ScaleID { get => scaleID; set => Parts.Set(this, ref scaleID, value); }
        public int ShadowOffset { get; set; }
        public KnobShape Shape { get; set; }
        public double SnapValue { get; set; }
        private double value;
        public double Value { get => value; set => Parts.Set(this, ref this.value, value); }

        internal AnnularScale Scale => ((this as IGaugePart).Parent as AnnularGauge)?.ScaleAt(scaleID);
    }

    /// <summary>A text placed at Value on its scale, Position further in from the scale line.</summary>
    public class CustomTickLabel : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        public AlignmentStyle Alignment { get; set; }
        private Color color = Color.Black;
        public Color Color { get => color; set => Parts.Set(this, ref color, value); }
        private Font font;
        public Font Font { get => font; set => Parts.Set(this, ref font, value); }
        public string Name { get; set; }
        private float position;
        public float Position { get => position; set => Parts.Set(this, ref position, value); }
        public RotateLabel RotateLabel { get; set; }
        public int ShadowOffset { get; set; }
        private string text = "";
        public string Text { get => text; set => Parts.Set(this, ref text, value); }
        private double value;
        public double Value { get => value; set => Parts.Set(this, ref this.value, value); }
        private bool visible = true;
        public bool Visible { get => visible; set => Parts.Set(this, ref visible, value); }
    }

    /// <summary>A tick at Value on its scale, Length inward from the scale line.</summary>
    public class CustomTickMark : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        public GaugeBorderStyle BorderStyle { get; set; }
        private Color color = Color.Black;
        public Color Color { get => color; set => Parts.Set(this, ref color, value); }
        public Color GradientEndColor { get; set; }
        public GradientStyle GradientStyle { get; set; }
        private float length = 5;
        public float Length { get => length; set => Parts.Set(this, ref length, value); }
        public string Name { get; set; }
        public int ShadowOffset { get; set; }
        public MarkStyle Style { get; set; }
        private double value;
        public double Value { get => value; set => Parts.Set(this, ref this.value, value); }
        private bool visible = true;
        public bool Visible { get => visible; set => Parts.Set(this, ref visible, value); }
        private float width = 2;
        public float Width { get => width; set => Parts.Set(this, ref width, value); }
    }

    // ---------------------------------------------------------------- linear gauges

    public class LinearGauge : IGaugePart
    {
        public LinearGauge()
        {
            Bands = new GaugeCollection<Band>(this);
            Pointers = new GaugeCollection<LinearPointer>(this);
            Scales = new GaugeCollection<LinearScale>(this);
            BackFrame = Parts.Own(this, new BackFrame());
        }
        object IGaugePart.Parent { get; set; }
        public BackFrame BackFrame { get; }
        public GaugeCollection<Band> Bands { get; }
        private GaugeLocation location = new GaugeLocation(0, 0);
        public GaugeLocation Location { get => location; set => Parts.Set(this, ref location, value); }
        public string Name { get; set; }
        public GaugeCollection<LinearPointer> Pointers { get; }
        public GaugeCollection<LinearScale> Scales { get; }
        private GaugeSize size = new GaugeSize(100, 100);
        public GaugeSize Size { get => size; set => Parts.Set(this, ref size, value); }
        public int ZOrder { get; set; }
    }

    public class Band : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        public AlignmentStyle Alignment { get; set; }
        public Color Color { get; set; }
        public double EndValue { get; set; }
        public float EndWidth { get; set; }
        public Color GradientEndColor { get; set; }
        public GradientStyle GradientStyle { get; set; }
        public Color ImageTransparentColor { get; set; }
        public string Name { get; set; }
        public float Position { get; set; }
        public int ShadowOffset { get; set; }
        public double StartValue { get; set; }
        public float StartWidth { get; set; }
    }

    /// <summary>
    /// A straight scale in its linear gauge's area, running 0 to 100 from StartPosition to
    /// EndPosition (hundredths along the area: left to right, or bottom to top when vertical;
    /// reversed when Backward) at Position hundredths across it.
    /// </summary>
    public class LinearScale : ScaleBase
    {
        private DirectionStyle direction;
        public DirectionStyle Direction { get => direction; set => Parts.Set(this, ref direction, value); }
        private float endPosition = 90;
        public float EndPosition { get => endPosition; set => Parts.Set(this, ref endPosition, value); }
        private OrientationStyle orientation;
        public OrientationStyle Orientation { get => orientation; set => Parts.Set(this, ref orientation, value); }
        private float position = 50;
        public float Position { get => position; set => Parts.Set(this, ref position, value); }
        private float startPosition = 10;
        public float StartPosition { get => startPosition; set => Parts.Set(this, ref startPosition, value); }
    }

    /// <summary>A mark on its linear gauge's first scale; the value stays within 0 to 100.</summary>
    public class LinearPointer : IGaugePart
    {
        public LinearPointer()
        {
            MarkStyle = Parts.Own(this, new Mark());
            OnBands = new GaugeCollection<PointerBand>(this);
        }
        object IGaugePart.Parent { get; set; }
        public Color BorderColor { get; set; }
        public GaugeBorderStyle BorderStyle { get; set; }
        public int BorderWidth { get; set; }
        private Color color = Color.Red;
        public Color Color { get => color; set => Parts.Set(this, ref color, value); }
        public Cursor Cursor { get; set; }
        public double EndValue { get; set; }
        public Color GradientEndColor { get; set; }
        public GradientStyle GradientStyle { get; set; }
        public Mark MarkStyle { get; }
        public MouseControlStyle MouseControl { get; set; }
        public string Name { get; set; }
        public GaugeCollection<PointerBand> OnBands { get; }
        public float Position { get; set; }
        public LinearPointerShape Shape { get; set; }
        public bool ShowOnScale { get; set; }
        public double SnapValue { get; set; }
        public double StartValue { get; set; }
        public LinearPointerStyle Style { get; set; }
        private double value;
        public double Value { get => value; set => Parts.Set(this, ref this.value, Math.Max(0, Math.Min(100, value))); }
        private float width = 12;
        public float Width { get => width; set => Parts.Set(this, ref width, value); }
    }

    public class PointerBand : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        public Color Color { get; set; }
        public Color GradientEndColor { get; set; }
        public GradientStyle GradientStyle { get; set; }
        public string Name { get; set; }
        public double StartValue { get; set; }
    }

    // ---------------------------------------------------------------- state gauges

    /// <summary>
    /// Lamps: its indicators share its area evenly (left to right, or bottom to top when
    /// vertical). An indicator whose Minimum is below Value shows the colour of the State whose
    /// range holds Value; the others show their own Color.
    /// </summary>
    public class StateGauge : IGaugePart
    {
        public StateGauge()
        {
            Indicators = new GaugeCollection<Indicator>(this);
            States = new GaugeCollection<State>(this);
        }
        object IGaugePart.Parent { get; set; }
        public AlignmentStyle Alignment { get; set; }
        private Color backColor = Color.Transparent;
        public Color BackColor { get => backColor; set => Parts.Set(this, ref backColor, value); }
        public Cursor Cursor { get; set; }
        public Point IndicatorOffset { get; set; }
        public IndicatorSetMode IndicatorSetMode { get; set; }
        public GaugeCollection<Indicator> Indicators { get; }
        private GaugeLocation location = new GaugeLocation(0, 0);
        public GaugeLocation Location { get => location; set => Parts.Set(this, ref location, value); }
        public string Name { get; set; }
        private OrientationStyle orientation;
        public OrientationStyle Orientation { get => orientation; set => Parts.Set(this, ref orientation, value); }
        /// <summary>The indicator under the mouse at the last press or release, or null.</summary>
        public object SelectedObject { get; internal set; }
        private GaugeSize size = new GaugeSize(100, 100);
        public GaugeSize Size { get => size; set => Parts.Set(this, ref size, value); }
        public GaugeCollection<State> States { get; }
        private double value;
        public double Value { get => value; set => Parts.Set(this, ref this.value, value); }
    }

    public class Indicator : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        public Color BorderColor { get; set; }
        public GaugeBorderStyle BorderStyle { get; set; }
        public int BorderWidth { get; set; }
        private Color color = Color.DimGray;
        public Color Color { get => color; set => Parts.Set(this, ref color, value); }
        public Font Font { get; set; }
        public Color GradientEndColor { get; set; }
        public GradientStyle GradientStyle { get; set; }
        public float Length { get; set; }
        public double Maximum { get; set; }
        private double minimum;
        public double Minimum { get => minimum; set => Parts.Set(this, ref minimum, value); }
        public string Name { get; set; }
        public int ShadowOffset { get; set; }
        public IndicatorStyle Style { get; set; }
        public float Width { get; set; }
    }

    public class State : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        private Color color = Color.Red;
        public Color Color { get => color; set => Parts.Set(this, ref color, value); }
        private double endValue = 100;
        public double EndValue { get => endValue; set => Parts.Set(this, ref endValue, value); }
        public Color GradientEndColor { get; set; }
        public GradientStyle GradientStyle { get; set; }
        public string Name { get; set; }
        private double startValue;
        public double StartValue { get => startValue; set => Parts.Set(this, ref startValue, value); }
    }

    // ---------------------------------------------------------------- number gauges, labels, images

    /// <summary>A number display: Text and Value always agree (Text is the shown value).</summary>
    public class NumberGauge : IGaugePart
    {
        public NumberGauge()
        {
            BackFrame = Parts.Own(this, new BackFrame());
            LedDigital = Parts.Own(this, new LedDigital());
            WheelDigital = Parts.Own(this, new WheelDigital());
        }
        object IGaugePart.Parent { get; set; }
        public BackFrame BackFrame { get; }
        public NumberGaugeDataType DataType { get; set; }
        public Color DecimalBackColor { get; set; }
        public Color DecimalColor { get; set; }
        private int decimalDigits;
        public int DecimalDigits { get => decimalDigits; set { decimalDigits = value; Value = this.value; } }
        private int digitNumber;
        public int DigitNumber { get => digitNumber; set { digitNumber = value; Value = this.value; } }
        public GaugeLocation DigitalOffset { get; set; }
        private bool leadingZeros;
        public bool LeadingZeros { get => leadingZeros; set { leadingZeros = value; Value = this.value; } }
        public LedDigital LedDigital { get; }
        private GaugeLocation location = new GaugeLocation(0, 0);
        public GaugeLocation Location { get => location; set => Parts.Set(this, ref location, value); }
        public string Name { get; set; }
        public bool ShowSign { get; set; }
        private GaugeSize size = new GaugeSize(100, 100);
        public GaugeSize Size { get => size; set => Parts.Set(this, ref size, value); }
        private NumberGaugeStyle style;
        public NumberGaugeStyle Style { get => style; set => Parts.Set(this, ref style, value); }
        private string text = "0";
        /// <summary>Setting a number also sets Value; any other text gives Value 0.</summary>
        public string Text
        {
            get => text;
            set
            {
                double.TryParse(value, System.Globalization.NumberStyles.Float,
                    System.Globalization.CultureInfo.InvariantCulture, out this.value);
                Parts.Set(this, ref text, value ?? "");
            }
        }
        private double value;
        public double Value
        {
            get => value;
            set { this.value = value; Parts.Set(this, ref text, Format(value)); }
        }
        public WheelDigital WheelDigital { get; }

        /// <summary>DecimalDigits places (else at most 6); the whole part padded to DigitNumber
        /// digits when LeadingZeros is set.</summary>
        private string Format(double v)
        {
            string s = Math.Abs(decimalDigits > 0 ? Math.Round(v, decimalDigits) : Math.Round(v, 6))
                .ToString(decimalDigits > 0 ? "F" + decimalDigits : "0.######", System.Globalization.CultureInfo.InvariantCulture);
            if (leadingZeros)
            {
                int whole = s.IndexOf('.') < 0 ? s.Length : s.IndexOf('.');
                if (whole < digitNumber - decimalDigits) s = new string('0', digitNumber - decimalDigits - whole) + s;
            }
            return (v < 0 && s.Trim('0', '.').Length > 0 ? "-" : "") + s;
        }
    }

    /// <summary>A text in a rectangle of the Gauge, turned by Angle degrees (counter-clockwise).</summary>
    public class GaugeLabel : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        private float angle;
        public float Angle { get => angle; set => Parts.Set(this, ref angle, value); }
        public Color BackColor { get; set; }
        public LabelBackStyle BackStyle { get; set; }
        public Color BorderColor { get; set; }
        /// <summary>The label's rectangle in the owning Gauge's client pixels.</summary>
        public Rectangle ClientRectangle
        {
            get
            {
                Gauge gauge = Parts.GaugeOf(this);
                return gauge == null ? Rectangle.Empty : Rectangle.Round(gauge.ToPixels(location, size));
            }
        }
        private Font font;
        public Font Font { get => font; set => Parts.Set(this, ref font, value); }
        private GaugeLocation location = new GaugeLocation(0, 0);
        public GaugeLocation Location { get => location; set => Parts.Set(this, ref location, value); }
        public string Name { get; set; }
        private GaugeSize size = new GaugeSize(100, 100);
        public GaugeSize Size { get => size; set => Parts.Set(this, ref size, value); }
        private string text = "";
        public string Text { get => text; set => Parts.Set(this, ref text, value); }
        public TextAlignment TextAlignment { get; set; }
        private Color textColor = Color.Black;
        public Color TextColor { get => textColor; set => Parts.Set(this, ref textColor, value); }
        public int TextShadowOffset { get; set; }
    }

    /// <summary>The ImageList picture named Image, at Location, turned by Angle degrees.</summary>
    public class GaugeImage : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        private float angle;
        public float Angle { get => angle; set => Parts.Set(this, ref angle, value); }
        private string image;
        public string Image { get => image; set => Parts.Set(this, ref image, value); }
        private GaugeLocation location = new GaugeLocation(0, 0);
        public GaugeLocation Location { get => location; set => Parts.Set(this, ref location, value); }
        public string Name { get; set; }
        public ResizeMode ResizeMode { get; set; }
        private Color transparentColor = Color.Empty;
        public Color TransparentColor { get => transparentColor; set => Parts.Set(this, ref transparentColor, value); }
    }

    public class NamedImage : IGaugePart
    {
        object IGaugePart.Parent { get; set; }
        private Image image;
        public Image Image { get => image; set => Parts.Set(this, ref image, value); }
        public string Name { get; set; }
    }
}
