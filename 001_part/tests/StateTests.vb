Imports System.Linq
Imports Steware.Wincontrol.Gauges

''' <summary>The State page of both copies.</summary>
Public Class StateTests
    Inherits PageTest

    ''' <summary>
    ''' Every bar of both multi-indicator gauges takes its own random step (under 5); the
    ''' non-linear indicator climbs 2 a tick and goes back to 0 after 100.
    ''' </summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub BarsWander_RampWrapsAfter100(ByVal copy As String)
        Dim page = Open(copy, "StateGauge")
        Dim bars = CType(Ctl(page, "StateGauge1"), Gauge).StateGauges.Concat(CType(Ctl(page, "StateGauge2"), Gauge).StateGauges).ToArray()
        Dim before = bars.Select(Function(b) b.Value).ToArray()
        Tick(page, "timStaGauge1")
        For i As Integer = 0 To bars.Length - 1
            Assert.NotEqual(before(i), bars(i).Value)
            Assert.InRange(bars(i).Value - before(i), -5.0, 5.0)
        Next

        Dim ramp = CType(Ctl(page, "StateGauge4"), Gauge).StateGauges(0)
        Dim wrapped As Boolean = False
        For i As Integer = 1 To 51
            Dim was = ramp.Value
            Tick(page, "timStaGauge2")
            Assert.Equal(If(was + 2 > 100, 0.0, was + 2), ramp.Value)
            wrapped = wrapped Or ramp.Value = 0
        Next
        Assert.True(wrapped)
    End Sub

    ''' <summary>
    ''' The style combo sets indicator 0 of every lamp; a lamp lights while pressed and goes out
    ''' on release, and a press beside the lamps changes nothing.
    ''' </summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub IndicatorStyle_PushButtonLamps(ByVal copy As String)
        Dim page = Open(copy, "StateGauge")
        Dim g As Gauge = Ctl(page, "StateGauge3")
        CType(Ctl(page, "cobStateGauge1"), ComboBox).SelectedIndex = 2
        Assert.True(g.StateGauges.All(Function(s) CInt(s.Indicators(0).Style) = 2))

        For Each lamp As StateGauge In g.StateGauges
            Dim at = StateAt(g, lamp)
            Raise(g, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0))
            Assert.Equal(100.0, lamp.Value)
            Raise(g, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0))
            Assert.Equal(0.0, lamp.Value)
        Next
        Raise(g, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        Assert.True(g.StateGauges.All(Function(s) s.Value = 0))
    End Sub

End Class
