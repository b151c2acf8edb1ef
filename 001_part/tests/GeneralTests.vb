Imports Steware.Wincontrol.Gauges

''' <summary>The General page of both copies: meters driven by timers, knobs and a dragged pointer.</summary>
Public Class GeneralTests
    Inherits PageTest

    ''' <summary>
    ''' Volt meters take a random step each tick, each lamp showing its pointer's value; the
    ''' speedometers and the MPH number sweep 1..100 and start again at 0.
    ''' </summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub VoltMetersWalk_SpeedometersSweep(ByVal copy As String)
        Dim page = Open(copy, "General")
        Dim anVolt As Gauge = Ctl(page, "gauAnVolt"), liVolt As Gauge = Ctl(page, "gauLiVolt")
        Dim moved As Integer = 0
        For i As Integer = 1 To 5
            Dim before = anVolt.AnnularGauges(0).Pointers(0).Value + liVolt.LinearGauges(0).Pointers(0).Value
            Tick(page, "timGeneral1")
            Assert.Equal(anVolt.AnnularGauges(0).Pointers(0).Value, anVolt.StateGauges(0).Value)
            Assert.Equal(liVolt.LinearGauges(0).Pointers(0).Value, liVolt.StateGauges(0).Value)
            If anVolt.AnnularGauges(0).Pointers(0).Value + liVolt.LinearGauges(0).Pointers(0).Value <> before Then moved += 1
        Next
        Assert.True(moved > 0)

        Dim mph1 As Gauge = Ctl(page, "gauAnMPH1"), mph2 As Gauge = Ctl(page, "gauAnMPH2")
        Tick(page, "timGeneral2", 100)
        Assert.Equal({100.0, 100.0, 100.0, 100.0}, {mph1.AnnularGauges(0).Pointers(0).Value, mph1.LinearGauges(0).Pointers(0).Value, mph2.AnnularGauges(0).Pointers(0).Value, mph2.NumberGauges(0).Value})
        Tick(page, "timGeneral2")
        Assert.Equal({0.0, 0.0, 0.0, 0.0}, {mph1.AnnularGauges(0).Pointers(0).Value, mph1.LinearGauges(0).Pointers(0).Value, mph2.AnnularGauges(0).Pointers(0).Value, mph2.NumberGauges(0).Value})
    End Sub

    ''' <summary>
    ''' Knob 1 sets the remaining time and its lamp; knob 2 moves the state pointer and its lamp;
    ''' dragging that pointer by hand moves the lamp too.
    ''' </summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub Knobs_AndDraggedPointer_DriveTheirLamps(ByVal copy As String)
        Dim page = Open(copy, "General")
        Dim knob1 As Gauge = Ctl(page, "gauKnob1"), time As Gauge = Ctl(page, "gauNumTime")
        TurnKnob(knob1, 0, 50, 100)
        Assert.Equal(100.0, knob1.AnnularGauges(0).Knobs(0).Value)
        Assert.Equal({100.0, 100.0}, {time.NumberGauges(0).Value, time.StateGauges(0).Value})

        Dim knob2 As Gauge = Ctl(page, "gauKnob2"), state As Gauge = Ctl(page, "gauLiState")
        TurnKnob(knob2, 0, 25, 60)
        Assert.InRange(state.LinearGauges(0).Pointers(0).Value, 59.0, 61.0)
        Assert.Equal(state.LinearGauges(0).Pointers(0).Value, state.StateGauges(0).Value)

        DragLinear(state, 0, 30)
        Assert.InRange(state.LinearGauges(0).Pointers(0).Value, 29.0, 31.0)
        Assert.Equal(state.LinearGauges(0).Pointers(0).Value, state.StateGauges(0).Value)
    End Sub

End Class
