Imports System.Linq
Imports Steware.Wincontrol.Gauges

''' <summary>The Linear page of both copies.</summary>
Public Class LinearTests
    Inherits PageTest

    ''' <summary>
    ''' Mark pointers take random steps; band pointers step by 1 and go back to 0 on reaching 100,
    ''' so after 100 ticks each is where it started.
    ''' </summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub MarkPointersWander_BandPointersWrapAt100(ByVal copy As String)
        Dim page = Open(copy, "LinearGauge")
        Dim marks As Gauge = Ctl(page, "LinearGauge1")
        Dim before = {marks.LinearGauges(0).Pointers(0).Value, marks.LinearGauges(1).Pointers(0).Value}
        Tick(page, "timLiGauge1", 3)
        Assert.NotEqual(before, {marks.LinearGauges(0).Pointers(0).Value, marks.LinearGauges(1).Pointers(0).Value})

        Dim bands = CType(Ctl(page, "LinearGauge3"), Gauge).LinearGauges(0).Pointers
        Dim start = bands.Select(Function(p) p.Value).ToArray()
        For n As Integer = 1 To 100
            Tick(page, "timLiGauge2")
            Assert.Equal(start.Select(Function(v) (v + n) Mod 100).ToArray(), bands.Select(Function(p) p.Value).ToArray())
        Next
    End Sub

    ''' <summary>The two combos set the band scale's orientation and direction by item number.</summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub OrientationAndDirectionCombos(ByVal copy As String)
        Dim page = Open(copy, "LinearGauge")
        Dim scale = CType(Ctl(page, "LinearGauge3"), Gauge).LinearGauges(0).Scales(0)
        CType(Ctl(page, "cobLiGauge1"), ComboBox).SelectedIndex = 0
        CType(Ctl(page, "cobLiGauge2"), ComboBox).SelectedIndex = 1
        Assert.Equal({0, 1}, {CInt(scale.Orientation), CInt(scale.Direction)})
        CType(Ctl(page, "cobLiGauge1"), ComboBox).SelectedIndex = 1
        CType(Ctl(page, "cobLiGauge2"), ComboBox).SelectedIndex = 0
        Assert.Equal({1, 0}, {CInt(scale.Orientation), CInt(scale.Direction)})
    End Sub

    ''' <summary>
    ''' "0-None" leaves the three pointers deaf to the mouse; "1-Relative" lets them be dragged.
    ''' </summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub MouseControlCombo_ThenDrag(ByVal copy As String)
        Dim page = Open(copy, "LinearGauge")
        Dim combo As ComboBox = Ctl(page, "cobLiGauge3")
        For Each mode As Integer In {0, 1}
            combo.SelectedIndex = mode
            For Each name As String In {"LinearGauge4", "LinearGauge5", "LinearGauge6"}
                Dim g As Gauge = Ctl(page, name)
                Dim before = g.LinearGauges(0).Pointers(0).Value
                Assert.Equal(mode, CInt(g.LinearGauges(0).Pointers(0).MouseControl))
                DragLinear(g, 0, 80)
                If mode = 0 Then Assert.Equal(before, g.LinearGauges(0).Pointers(0).Value)
                If mode = 1 Then Assert.InRange(g.LinearGauges(0).Pointers(0).Value, 79.0, 81.0)
            Next
        Next
    End Sub

    ''' <summary>Dragging the second scale's pointer carries the first scale's pointer along.</summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub LinkedScales_FollowTheDraggedPointer(ByVal copy As String)
        Dim page = Open(copy, "LinearGauge")
        Dim linked As Gauge = Ctl(page, "LinearGauge2")
        DragLinear(linked, 1, 70)
        Assert.InRange(linked.LinearGauges(1).Pointers(0).Value, 69.0, 71.0)
        Assert.Equal(linked.LinearGauges(1).Pointers(0).Value, linked.LinearGauges(0).Pointers(0).Value)
    End Sub

End Class
