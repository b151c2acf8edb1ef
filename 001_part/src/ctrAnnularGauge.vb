''' <summary>
''' Drives four annular gauge demos on a form and redraws a gauge after each change it makes. A
''' timer advances a running value and splits it across four pointers of the first gauge like
''' odometer wheels. Combo boxes read and write the selected pointer's mouse-control mode and set a
''' knob shape, and scroll bars set scale radius, start angle and sweep angle. ValueFlag becomes
''' True only after InitializeComponent, so combo events raised during designer setup are ignored.
''' </summary>
Public Class ctrAnnularGauge
    Private ValueFlag As Boolean = False

    Public Sub New()
        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        ValueFlag = True

    End Sub

    Private Sub timAnnularGauge1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timAnnularGauge1.Tick
        ' Static keeps the value between ticks, so it grows by 0.2 on every tick.
        Static CurValue As Double

        CurValue += 0.2
        '
        With AnnularGauge1.AnnularGauges(0).Pointers(3)
            ' Each pointer shows the remainder of CurValue within its range: for 1234.6, pointer 3
            ' gets 234.6, pointer 0 gets 34.6, pointer 1 gets 4.6 and pointer 2 gets 0.6.
            .Value = (CurValue / 1000 - Math.Floor(CurValue / 1000)) * 1000
        End With
        '
        With AnnularGauge1.AnnularGauges(0).Pointers(0)
            .Value = (CurValue / 100 - Math.Floor(CurValue / 100)) * 100
        End With
        '
        With AnnularGauge1.AnnularGauges(0).Pointers(1)
            .Value = (CurValue / 10 - Math.Floor(CurValue / 10)) * 10
        End With
        '
        With AnnularGauge1.AnnularGauges(0).Pointers(2)
            .Value = CurValue - Math.Floor(CurValue)
        End With
        '
        AnnularGauge1.Redraw()
    End Sub

    Private Sub cobAnnGauge2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobAnnGauge2.SelectedIndexChanged
        If ValueFlag = False Then Exit Sub
        With AnnularGauge2.AnnularGauges(0).Pointers(cobAnnGauge2.SelectedIndex)
            ' Clearing the flag stops the cobAnnGauge3 handler from writing this same value back
            ' to the pointer.
            ValueFlag = False
            ' The MouseControl value is used directly as a combo item position, so the combo's
            ' item order must match the mode values.
            cobAnnGauge3.SelectedIndex = .MouseControl
            ValueFlag = True
        End With

    End Sub

    Private Sub cobAnnGauge3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobAnnGauge3.SelectedIndexChanged
        If ValueFlag = False Then Exit Sub
        With AnnularGauge2.AnnularGauges(0).Pointers(cobAnnGauge2.SelectedIndex)
            .MouseControl = cobAnnGauge3.SelectedIndex
        End With

    End Sub

    Private Sub hscAnnGauge1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hscAnnGauge1.Scroll
        AnnularGauge2.AnnularGauges(0).Scales(0).StartAngle = hscAnnGauge1.Value
        AnnularGauge2.Redraw()


    End Sub

    Private Sub cobAnnGauge1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobAnnGauge1.SelectedIndexChanged
        If ValueFlag = False Then Exit Sub

        With AnnularGauge3.AnnularGauges(0).Knobs(1)
            .Shape = cobAnnGauge1.SelectedIndex
        End With
    End Sub

    ''' <summary>
    ''' One handler serves three scroll bars, and the sender decides which scale property receives
    ''' the bar's value.
    ''' </summary>
    Private Sub hscAnnGauge2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hscAnnGauge4.Scroll, hscAnnGauge3.Scroll, hscAnnGauge2.Scroll
        Dim H As HScrollBar = sender
        Dim Val As Integer = H.Value
        '
        With AnnularGauge4.AnnularGauges(0).Scales(0)
            If H Is hscAnnGauge2 Then
                .Radius = Val
            ElseIf H Is hscAnnGauge3 Then
                .StartAngle = Val
            ElseIf H Is hscAnnGauge4 Then
                .SweepAngle = Val
            End If
        End With
        AnnularGauge4.Redraw()

    End Sub

End Class
