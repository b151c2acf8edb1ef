// Stand-in for the third-party gauge control library: the enumerations its callers name.
// Numbering matters only where a combo box index is cast to the enum or back; there the combo's item
// order is the value, and names the two demo copies use for the same setting share one value.
// Value 0 of MouseControlStyle (no mouse control), OrientationStyle (horizontal) and DirectionStyle
// (forward) is never written by name.
namespace Steware.Wincontrol.Gauges
{
    public enum AlignmentStyle { Center, Far, Opposite, Outside }
    public enum AnnularPointerShape { Arrow1, Arrow2, DartArrow, Line, MiniShuttle, RoundArrow, Style1, Style2, Type03, Type04 }
    public enum AnnularPointerStyle { Mark, Pointer }
    public enum BackFrameStyle { None, Default, Bevel1, Bevel2, Bevel3, Circle, Circular, Circular1, CornerQuarter, CornerRevArc1, Flat, FlatSimple, GaugeMiniFrame, NULL, PlaneBorder, Rectangle, Simple, SimplePrintFrame, SteelFrame, Style1, Style3, Style4, Thin3DInset, ThinFrame, Vertical }
    public enum DirectionStyle { Backward = 1, CounterClockwise = 1 }
    public enum EndLabelStyle { AllEnd, Both, HideLast, No, Overlap }
    public enum GaugeBorderStyle { None, EtchedLight, Inset, Lowered, Raised, RaisedInner, Shadow, Solid, Style, Thick, ThreeD }
    public enum GaugeFontStyle { Bold, Italic, Regular }
    public enum GlassEffectStyle { Bottom, Complex, Ellipse, Elliptic, Glass, LightTop, Low, Plastic, standard, Style01, Style4, Top, TopHalf }
    public enum GradientStyle { None, ABFromLeft, AFromCenter1, AFromLeft, BackwardDiagonal, BFromLeft, Center, Cylinder, Diagonal, Diagonal2, Diamond, E3dDialog, ForwardDiagonal, FourColorGradientHorizontal, FromLeft, FromMiddle, FromRight, Glass, Horizontal, HorizontalCenter, LeftHorizontal, LeftToRight, Linear, LinearGradientVertical, OutlineGlass, Radial, RadialFromRight, RectangleCenterCenter, ReverseDiagonal, RightHorizontal, RoundCenter, Shape, Sigma, Style1, Style2, Vertical, VerticalCenter }
    public enum IndicatorSetMode { All, Collection, Even, Group, Percent, RoundOnly }
    public enum IndicatorStyle { Circle = 0, Complex = 0, Rectangle = 0, Ellipse = 1 }
    public enum KnobShape { BottomLine = 0, Ellipse = 0, Circle = 3, GaugeClass = 3, Rectangle = 3 }
    public enum LabelBackStyle { No, Style3, Transparent }
    public enum LedDigitalStyle { Segment7_B = 1, Style2 = 1, Segment14_A = 2, Style3 = 2, Segment14_B = 3, Style4 = 3, Italic = 4, Square = 4 }
    public enum LinearPointerShape { Arrow, Pearl, Round, Style2, Style3, Style4, Triangle }
    public enum LinearPointerStyle { Band, BandAndMark, FullMark, StartMark, Style1, Style3 }
    public enum MarkStyle { AntiTriangle, Arrow, Broken, Circle, Diamond, Diamond2, Ellipse, Line, Rectangle, Rectangle2, Round, RoundLine, Square, Star, Triangle, Triangle1, Triangle2, Triangle4, TriangleLine }
    public enum MouseControlStyle { FullMark = 1, Relative = 1, Auto = 2, Click = 2, Normal = 3, Pointer = 3, Rotation = 3 }
    public enum NumberGaugeDataType { Integer, String, StringAndNumber }
    public enum NumberGaugeStyle { LED_Digital, LedDigital, Ledigital, Style1, Wheel, WheelDigital, Window }
    public enum OrientationStyle { North = 1, OppositeVertical = 1, RightVertical = 1, Vertical = 1 }
    public enum ResizeMode { Scale }
    public enum RotateLabel { None, Circular, Rotate, Rotate270, RotateUpsideDown }
    public enum ShowCapStyle { Cap, Circle, PointerCap, Style2 }
    public enum TextAlignment { Center, Far }
    public enum WheelShape { Round, Tiny }
}
