Imports Steware.Wincontrol.Gauges

''' <summary>The Annular page of both copies.</summary>
Public Class AnnularTests
    Inherits PageTest

    ''' <summary>
    ''' The clock's four hands show one running count (0.2 a tick) within 1000, 100, 10 and 1:
    ''' 56 ticks make 11.2, shown as 11.2, 11.2, 1.2 and 0.2.
    ''' </summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub Clock_FourHands(ByVal copy As String)
        Dim page = Open(copy, "AnnularGauge")
        Tick(page, "timAnnularGauge1", 56)
        Dim hands = CType(Ctl(page, "AnnularGauge1"), Gauge).AnnularGauges(0).Pointers
        Dim expected = {11.2, 1.2, 0.2, 11.2}
        For i As Integer = 0 To 3
            Assert.Equal(expected(i), hands(i).Value, 6)
        Next
    End Sub

    ''' <summary>
    ''' Picking a pointer shows its mouse style; choosing a style sets it, and the pointer then
    ''' follows the mouse (pointer 1 starts with none and stays put until given one).
    ''' </summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub PickPointer_SetMouseControl_ThenDrag(ByVal copy As String)
        Dim page = Open(copy, "AnnularGauge")
        Dim g As Gauge = Ctl(page, "AnnularGauge2")
        Dim pick As ComboBox = Ctl(page, "cobAnnGauge2"), style As ComboBox = Ctl(page, "cobAnnGauge3")
        Dim a = g.AnnularGauges(0), hands = a.Pointers
        pick.SelectedIndex = 2
        Assert.Equal(1, style.SelectedIndex)
        pick.SelectedIndex = 1
        Assert.Equal(0, style.SelectedIndex)

        Dim p0 = AnnularAt(g, a, a.Scales(0), 40, 100), p1 = AnnularAt(g, a, a.Scales(0), 50, 100)
        Drag(g, p0.X, p0.Y, p1.X, p1.Y)
        Assert.Equal({20.0, 40.0, 60.0}, {hands(0).Value, hands(1).Value, hands(2).Value})

        style.SelectedIndex = 2
        Assert.Equal(2, CInt(hands(1).MouseControl))
        Drag(g, p0.X, p0.Y, p1.X, p1.Y)
        Assert.InRange(hands(1).Value, 49.0, 51.0)
        Assert.Equal({20.0, 60.0}, {hands(0).Value, hands(2).Value})
    End Sub

    ''' <summary>
    ''' The start slider turns the pointer scale; the arc frame sliders set radius, start and
    ''' sweep of its scale.
    ''' </summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub Sliders_ShapeTheScales(ByVal copy As String)
        Dim page = Open(copy, "AnnularGauge")
        Scroll(page, "hscAnnGauge1", 90)
        Assert.Equal(90.0F, CType(Ctl(page, "AnnularGauge2"), Gauge).AnnularGauges(0).Scales(0).StartAngle)
        Scroll(page, "hscAnnGauge2", 50)
        Scroll(page, "hscAnnGauge3", 200)
        Scroll(page, "hscAnnGauge4", 300)
        Dim arc = CType(Ctl(page, "AnnularGauge4"), Gauge).AnnularGauges(0).Scales(0)
        Assert.Equal({50.0F, 200.0F, 300.0F}, {arc.Radius, arc.StartAngle, arc.SweepAngle})
    End Sub

    ''' <summary>
    ''' The style combo reshapes knob 1 by item number, and only that knob; a gauge that does not
    ''' redraw by itself is redrawn, so the new shape shows.
    ''' </summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub KnobStyleCombo(ByVal copy As String)
        Dim page = Open(copy, "AnnularGauge")
        Dim g As Gauge = Ctl(page, "AnnularGauge3")
        Dim knobs = g.AnnularGauges(0).Knobs
        Dim other = knobs(0).Shape
        Dim redrawn = False
        AddHandler g.Invalidated, Sub() redrawn = True
        CType(Ctl(page, "cobAnnGauge1"), ComboBox).SelectedIndex = 1
        Assert.Equal(1, CInt(knobs(1).Shape))
        Assert.Equal(other, knobs(0).Shape)
        Assert.True(redrawn OrElse g.AutoRedraw)
    End Sub

End Class
