Imports System.Collections.Generic
Imports System.Drawing
Imports System.Reflection
Imports Steware.Wincontrol.Gauges

''' <summary>
''' Drives the demo the way a user does: it opens a page of either copy as the program builds it,
''' and raises input and timer events through the controls' own protected raisers, so the wiring
''' (Handles clauses) and the gauge's hit testing run as they do in the program.
''' </summary>
Public Module UI

    Private Const Any As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>The seven page buttons, named as in both copies.</summary>
    Public ReadOnly Pages As String() = {"General", "LinearGauge", "AnnularGauge", "NumberGauge", "StateGauge", "Label", "Image"}

    ''' <summary>A Friend WithEvents field compiles to a property of that name.</summary>
    Public Function Ctl(ByVal owner As Object, ByVal name As String) As Object
        Return owner.GetType().GetProperty(name, Any).GetValue(owner, Nothing)
    End Function

    ''' <summary>Calls a protected raiser such as OnMouseDown, OnTick or OnScroll.</summary>
    Public Sub Raise(ByVal target As Object, ByVal raiser As String, ByVal e As Object)
        target.GetType().GetMethod(raiser, Any, Nothing, New Type() {e.GetType()}, Nothing).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>Raises a timer's Tick as its interval passing would.</summary>
    Public Sub Tick(ByVal owner As Object, ByVal timer As String, Optional ByVal times As Integer = 1)
        For i As Integer = 1 To times
            Raise(Ctl(owner, timer), "OnTick", EventArgs.Empty)
        Next
    End Sub

    ''' <summary>Presses the left button at (x0, y0), moves to (x1, y1) and releases there.</summary>
    Public Sub Drag(ByVal gauge As Control, ByVal x0 As Single, ByVal y0 As Single, ByVal x1 As Single, ByVal y1 As Single)
        Raise(gauge, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, CInt(x0), CInt(y0), 0))
        Raise(gauge, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, CInt(x1), CInt(y1), 0))
        Raise(gauge, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, CInt(x1), CInt(y1), 0))
    End Sub

    ''' <summary>Moves a scroll bar as a user does: new value, then its Scroll event.</summary>
    Public Sub Scroll(ByVal owner As Object, ByVal bar As String, ByVal value As Integer)
        Dim b As ScrollBar = Ctl(owner, bar)
        b.Value = value
        Raise(b, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, value))
    End Sub

    ''' <summary>Types text into a box and commits it with Enter.</summary>
    Public Sub Enter(ByVal owner As Object, ByVal box As String, ByVal text As String)
        Dim b As TextBox = Ctl(owner, box)
        b.Text = text
        Raise(b, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    ' Gauge geometry as the gauge lays it out: hundredths of the control, angles clockwise from
    ' straight down, linear values 0..100 from StartPosition to EndPosition.

    ''' <summary>Reads the two numbers of a GaugeLocation or GaugeSize.</summary>
    Private Function Pair(ByVal o As Object) As PointF
        Dim f = o.GetType().GetFields(Any)
        Return New PointF(CSng(f(0).GetValue(o)), CSng(f(1).GetValue(o)))
    End Function

    ''' <summary>Pixel point at a value on a linear gauge's first scale.</summary>
    Public Function LinearAt(ByVal g As Gauge, ByVal lg As LinearGauge, ByVal value As Double) As PointF
        Dim loc = Pair(lg.Location), size = Pair(lg.Size)
        Dim w = g.ClientSize.Width / 100.0F, h = g.ClientSize.Height / 100.0F
        Dim r As New RectangleF(loc.X * w, loc.Y * h, size.X * w, size.Y * h)
        Dim s As LinearScale = lg.Scales(0)
        Dim a = s.StartPosition / 100, b = s.EndPosition / 100, across = s.Position / 100
        If s.Direction <> 0 Then
            Dim t = a : a = b : b = t
        End If
        Dim along = a + (b - a) * CSng(value / 100)
        If s.Orientation <> 0 Then Return New PointF(r.X + across * r.Width, r.Bottom - along * r.Height)
        Return New PointF(r.X + along * r.Width, r.Y + across * r.Height)
    End Function

    ''' <summary>Pixel point at a value (of maximum) on an annular scale, reach of its radius out.</summary>
    Public Function AnnularAt(ByVal g As Gauge, ByVal a As AnnularGauge, ByVal s As AnnularScale, ByVal value As Double, ByVal maximum As Double, Optional ByVal reach As Single = 0.6F) As PointF
        Dim size = Pair(a.Size), loc = Pair(s.Location)
        Dim w = g.ClientSize.Width * size.X / 100, h = g.ClientSize.Height * size.Y / 100
        Dim r = s.Radius * Math.Min(w, h) / 100 * reach
        Dim angle = (90 + s.StartAngle + s.SweepAngle * value / maximum) * Math.PI / 180
        Return New PointF(CSng(loc.X * w / 100 + r * Math.Cos(angle)), CSng(loc.Y * h / 100 + r * Math.Sin(angle)))
    End Function

    ''' <summary>Turns knob k of annular gauge 0 from one value to another.</summary>
    Public Sub TurnKnob(ByVal g As Gauge, ByVal k As Integer, ByVal from As Double, ByVal [to] As Double)
        Dim a = g.AnnularGauges(0), knob = a.Knobs(k), s = a.Scales(knob.ScaleID)
        Dim p0 = AnnularAt(g, a, s, from, knob.Maximum), p1 = AnnularAt(g, a, s, [to], knob.Maximum)
        Drag(g, p0.X, p0.Y, p1.X, p1.Y)
    End Sub

    ''' <summary>Drags pointer 0 of linear gauge lg from where it is to a value.</summary>
    Public Sub DragLinear(ByVal g As Gauge, ByVal lg As Integer, ByVal [to] As Double)
        Dim l = g.LinearGauges(lg)
        Dim p0 = LinearAt(g, l, l.Pointers(0).Value), p1 = LinearAt(g, l, [to])
        Drag(g, p0.X, p0.Y, p1.X, p1.Y)
    End Sub

    ''' <summary>Pixel centre of a state gauge.</summary>
    Public Function StateAt(ByVal g As Gauge, ByVal sg As StateGauge) As Point
        Dim loc = Pair(sg.Location), size = Pair(sg.Size)
        Return New Point(CInt((loc.X + size.X / 2) * g.ClientSize.Width / 100), CInt((loc.Y + size.Y / 2) * g.ClientSize.Height / 100))
    End Function

    ''' <summary>
    ''' Opens a page: "old" is the Gauges form with that page's button pressed, "new" the page
    ''' GaugeDemo puts in its panel. Returns what holds the page's controls; the form to dispose
    ''' comes back in form.
    ''' </summary>
    Public Function OpenPage(ByVal copy As String, ByVal page As String, ByRef form As Form) As Object
        form = If(copy = "old", CType(New Gauges, Form), New GaugeDemo)
        form.Show()
        CType(Ctl(form, "rab" & page), RadioButton).PerformClick()
        If copy = "old" Then Return form
        Return CType(Ctl(form, "palDemo"), Panel).Controls(0)
    End Function

End Module

''' <summary>Each test opens one form and disposes it afterwards.</summary>
Public MustInherit Class PageTest
    Implements IDisposable

    Protected Opened As Form

    Protected Function Open(ByVal copy As String, ByVal page As String) As Object
        Return OpenPage(copy, page, Opened)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Opened IsNot Nothing Then Opened.Dispose()
    End Sub

End Class
