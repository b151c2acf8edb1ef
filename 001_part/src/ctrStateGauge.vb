''' <summary>
''' Animates and handles input for a set of state gauges. One timer nudges every gauge in
''' StateGauge1 and StateGauge2 by a random step, and another steps StateGauge4's first gauge upward
''' in a loop. The combo box sets StateGauge3's indicator style, and the mouse handlers flip the
''' value of the clicked gauge. Each handler changes values first and then calls Redraw on the
''' affected control.
''' </summary>
Public Class ctrStateGauge

    Private ValueFlag As Boolean = False

    Public Sub New()

        InitializeComponent()
        ' Set only after InitializeComponent, so that selection changes raised while the combo box
        ' is being set up are ignored.
        ValueFlag = True

    End Sub

    Private Sub timStaGauge1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timStaGauge1.Tick
        For Each sta As Steware.Wincontrol.Gauges.StateGauge In StateGauge1.StateGauges
            ' Rnd returns a value in [0, 1), so each step lies in (-5, 5].
            sta.Value += 5 - 10 * Rnd()
        Next
        For Each sta As Steware.Wincontrol.Gauges.StateGauge In StateGauge2.StateGauges
            sta.Value += 5 - 10 * Rnd()
        Next
        StateGauge1.Redraw()
        StateGauge2.Redraw()

    End Sub

    Private Sub timStaGauge2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timStaGauge2.Tick

        Dim value As Double = StateGauge4.StateGauges(0).Value
        value += 2
        ' For example, 98 becomes 100 and is kept, and the next tick gives 102, which resets the
        ' value to 0.
        If value > 100 Then value = 0
        StateGauge4.StateGauges(0).Value = value
        StateGauge4.Redraw()

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobStateGauge1.SelectedIndexChanged
        If Not ValueFlag Then Return
        For Each sta As Steware.Wincontrol.Gauges.StateGauge In StateGauge3.StateGauges
            ' The selected index is used directly as the style value, so the order of the combo
            ' items decides the style.
            sta.Indicators(0).Style = cobStateGauge1.SelectedIndex
        Next
        StateGauge3.Redraw()
    End Sub

    Private Sub StateGauge3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StateGauge3.MouseDown
        Dim gau As Steware.Wincontrol.Gauges.Gauge = CType(sender, Steware.Wincontrol.Gauges.Gauge)
        If gau.SelectedObject IsNot Nothing Then
            Dim sta As Steware.Wincontrol.Gauges.StateGauge = CType(gau.SelectedObject, Steware.Wincontrol.Gauges.StateGauge)
            If sta.SelectedObject IsNot Nothing Then
                ' Mirrors the value around 100, for example 30 becomes 70.
                sta.Value = 100 - sta.Value
                StateGauge3.Redraw()
            End If
        End If
    End Sub

    Private Sub StateGauge3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StateGauge3.MouseUp
        Dim gau As Steware.Wincontrol.Gauges.Gauge = CType(sender, Steware.Wincontrol.Gauges.Gauge)
        If gau.SelectedObject IsNot Nothing Then
            Dim sta As Steware.Wincontrol.Gauges.StateGauge = CType(gau.SelectedObject, Steware.Wincontrol.Gauges.StateGauge)
            If sta.SelectedObject IsNot Nothing Then
                ' MouseDown flips the value too, so a full click on the same object restores it:
                ' 30 becomes 70 and then 30 again.
                sta.Value = 100 - sta.Value
                StateGauge3.Redraw()
            End If
        End If
    End Sub

End Class
