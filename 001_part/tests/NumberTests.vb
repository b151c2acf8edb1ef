Imports Steware.Wincontrol.Gauges

''' <summary>The Number page of both copies.</summary>
Public Class NumberTests
    Inherits PageTest

    ''' <summary>
    ''' The LED style combo sets the style by item number, and that LED walks at random (under
    ''' 10 a step); the angle slider slants the italic LED, which counts 1 a step between -100
    ''' and 100; one wheel climbs 0.01 a tick of the slow timer, the other falls 0.01 a tick of
    ''' the fast one.
    ''' </summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub LedStyle_Angle_Counters(ByVal copy As String)
        Dim page = Open(copy, "NumberGauge")
        Dim led = CType(Ctl(page, "NumberGauge1"), Gauge).NumberGauges(0)
        CType(Ctl(page, "cobNumGauge1"), ComboBox).SelectedIndex = 3
        Assert.Equal(3, CInt(led.LedDigital.Style))
        Dim down = CType(Ctl(page, "NumberGauge5"), Gauge).NumberGauges(0)
        Dim ledStart = led.Value, downStart = down.Value
        Tick(page, "timNumGauge2", 3)
        Assert.NotEqual(ledStart, led.Value)
        Assert.InRange(led.Value, ledStart - 30, ledStart + 30)
        Assert.Equal(downStart - 0.03, down.Value, 9)

        Dim italic = CType(Ctl(page, "NumberGauge2"), Gauge).NumberGauges(0)
        Scroll(page, "hscNumGauge1", -20)
        Assert.Equal(-20.0F, italic.LedDigital.Angle)
        Dim up = CType(Ctl(page, "NumberGauge4"), Gauge).NumberGauges(0)
        Dim upStart = up.Value, low = italic.Value, high = italic.Value
        For i As Integer = 1 To 400
            Dim was = italic.Value
            Tick(page, "timNumGauge1")
            Assert.Equal(1.0, Math.Abs(italic.Value - was))
            low = Math.Min(low, italic.Value) : high = Math.Max(high, italic.Value)
        Next
        Assert.Equal({-100.0, 100.0}, {low, high})
        Assert.Equal(upStart + 4, up.Value, 9)
    End Sub

    ''' <summary>Both text boxes pass their text on with Enter and on leaving the box.</summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub TextBoxes_FeedWheelAndLedStrings(ByVal copy As String)
        Dim page = Open(copy, "NumberGauge")
        Dim wheel = CType(Ctl(page, "NumberGauge6"), Gauge).NumberGauges(0)
        Dim led = CType(Ctl(page, "NumberGauge3"), Gauge).NumberGauges(0)
        Enter(page, "txtNumGauge1", "Wheel")
        Enter(page, "txtNumGauge2", "LED")
        Assert.Equal({"Wheel", "LED"}, {wheel.Text, led.Text})
        For Each box As String In {"txtNumGauge1", "txtNumGauge2"}
            CType(Ctl(page, box), TextBox).Text = "Left"
            Raise(Ctl(page, box), "OnLostFocus", EventArgs.Empty)
        Next
        Assert.Equal({"Left", "Left"}, {wheel.Text, led.Text})
    End Sub

End Class
