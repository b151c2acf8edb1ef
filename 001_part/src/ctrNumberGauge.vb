''' <summary>
''' A user control that feeds several NumberGauge displays from its own input controls and two
''' timers, calling Redraw after each change so the gauge shows it. A combo box, a scrollbar and two
''' text boxes set one gauge each, while the timers animate the values of the others.
''' </summary>
Public Class ctrNumberGauge
    ''' <summary>
    ''' Stays False until InitializeComponent has finished, so any SelectedIndexChanged raised
    ''' during designer setup is ignored.
    ''' </summary>
    Dim ValueFlag As Boolean = False
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ValueFlag = True
    End Sub

    Private Sub cobNumGauge1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobNumGauge1.SelectedIndexChanged
        If ValueFlag = False Then
            Exit Sub
        End If
        ' SelectedIndex is used directly as the style, so the combo's item order must match the
        ' style values.
        NumberGauge1.NumberGauges(0).LedDigital.Style = cobNumGauge1.SelectedIndex
        NumberGauge1.Redraw()
    End Sub

    Private Sub hscNumGauge1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hscNumGauge1.Scroll
        NumberGauge2.NumberGauges(0).LedDigital.Angle = hscNumGauge1.Value
        NumberGauge2.Redraw()
    End Sub

    Private Sub txtNumGauge2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumGauge2.KeyPress
        ' Only Enter commits the text here, and LostFocus commits it as well.
        If e.KeyChar = vbCr Then
            NumberGauge3.NumberGauges(0).Text = txtNumGauge2.Text
            NumberGauge3.Redraw()
        End If
    End Sub

    Private Sub txtNumGauge2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumGauge2.LostFocus
        NumberGauge3.NumberGauges(0).Text = txtNumGauge2.Text
        NumberGauge3.Redraw()
    End Sub

    Private Sub txtNumGauge1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumGauge1.KeyPress
        If e.KeyChar = vbCr Then
            NumberGauge6.NumberGauges(0).Text = txtNumGauge1.Text
            NumberGauge6.Redraw()
        End If
    End Sub

    Private Sub txtNumGauge1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumGauge1.LostFocus
        NumberGauge6.NumberGauges(0).Text = txtNumGauge1.Text
        NumberGauge6.Redraw()
    End Sub

    Private Sub timNumGauge1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timNumGauge1.Tick
        ' Static keeps the direction across ticks. At 99 the step of 1 gives 100, and the next
        ' tick sees 100 > 99 and steps down, so the value bounces between -100 and 100.
        Static Step_Renamed As Integer = 1
        Dim st2 As Double = NumberGauge2.NumberGauges(0).Value
        If st2 > 99 Then
            Step_Renamed = -1
        ElseIf st2 < -99 Then
            Step_Renamed = 1
        End If
        st2 = st2 + Step_Renamed
        NumberGauge2.NumberGauges(0).Value = st2

        NumberGauge4.NumberGauges(0).Value += 0.01

        NumberGauge2.Redraw()
        NumberGauge4.Redraw()
    End Sub

    Private Sub timNumGauge2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timNumGauge2.Tick
        ' Rnd() is in [0,1), so each tick moves the value by an amount in (-10, 10], with no
        ' bound.
        NumberGauge1.NumberGauges(0).Value += 10 - Rnd() * 20
        NumberGauge5.NumberGauges(0).Value -= 0.01
        NumberGauge1.Redraw()
        NumberGauge5.Redraw()
    End Sub
End Class
