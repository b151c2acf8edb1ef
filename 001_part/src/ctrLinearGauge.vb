' Animates and wires up several linear gauges on one user control. Two timers move pointers: one
' nudges two pointers at random and the other steps every pointer of LinearGauge3 and wraps it at
' 100. Combo boxes set pointer mouse control and scale layout, and LinearGauge2 copies one
' pointer's value onto another.
Imports Steware.Wincontrol.Gauges

Public Class ctrLinearGauge
    ''' <summary>
    ''' Stays False until InitializeComponent has run, so combo events raised during designer setup
    ''' exit early.
    ''' </summary>
    Private ValueFlag As Boolean = False

    Public Sub New()

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在此处添加任何初始化。
        ValueFlag = True
    End Sub
    Private Sub timLiGauge1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timLiGauge1.Tick
        With LinearGauge1
            ' Rnd() is in [0, 1), so each tick moves the value by an amount in (-5, 5]; Rnd() =
            ' 0.3 gives +2.
            .LinearGauges(0).Pointers(0).Value += (5 - Rnd() * 10)
            .LinearGauges(1).Pointers(0).Value += (5 - Rnd() * 10)
            .Redraw()
        End With
    End Sub

    Private Sub timLiGauge2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timLiGauge2.Tick
        With LinearGauge3
            Dim ptr As LinearPointer
            For Each ptr In .LinearGauges(0).Pointers
                ptr.Value += 1
                ' A pointer at 99 goes to 100 and is reset to 0.
                If ptr.Value >= 100 Then
                    ptr.Value = 0
                End If
            Next
            .Redraw()
        End With
    End Sub

    Private Sub cobLiGauge3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobLiGauge3.SelectedIndexChanged
        If ValueFlag = False Then Exit Sub
        ' The combo's item order decides the value assigned.
        LinearGauge4.LinearGauges(0).Pointers(0).MouseControl = cobLiGauge3.SelectedIndex
        LinearGauge5.LinearGauges(0).Pointers(0).MouseControl = cobLiGauge3.SelectedIndex
        LinearGauge6.LinearGauges(0).Pointers(0).MouseControl = cobLiGauge3.SelectedIndex
    End Sub

    Private Sub cobLiGauge1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobLiGauge1.SelectedIndexChanged, cobLiGauge2.SelectedIndexChanged
        If ValueFlag = False Then Exit Sub
        ' Both combos share this handler, and the sender picks the property to set.
        Dim obj As ComboBox = sender
        With LinearGauge3.LinearGauges(0).Scales(0)
            If obj Is cobLiGauge1 Then
                .Orientation = obj.SelectedIndex
            ElseIf obj Is cobLiGauge2 Then
                .Direction = obj.SelectedIndex
            End If
        End With
    End Sub

    Private Sub LinearGauge2_ValueChanged(ByVal sender As Object, ByVal e As Steware.Wincontrol.Gauges.ValueChangedEventArgs) Handles LinearGauge2.ValueChanged
        With LinearGauge2
            Dim ptrDeg As Steware.Wincontrol.Gauges.LinearPointer = .LinearGauges(0).Pointers(0)
            Dim ptrDeg1 As Steware.Wincontrol.Gauges.LinearPointer = .LinearGauges(1).Pointers(0)
            ' Only a change on the second pointer is copied to the first.
            If sender Is ptrDeg1 Then
                ptrDeg.Value = ptrDeg1.Value
                .Redraw()
            End If
        End With
    End Sub
End Class
