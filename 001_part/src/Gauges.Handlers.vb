' Drives a gauge demonstration form in which seven radio buttons switch between panels, and other
' controls edit gauge properties live. Selecting a button shows its panel and starts that panel's
' timers through its Initialize routine. The button being cleared hides its panel and stops its
' timers through the matching Terminate routine. Timer ticks and most handlers write values or
' properties into a gauge's nested collections, then call Redraw on that gauge. Combo and check
' box handlers do nothing while the shared ValueFlag field is False, so code can set those
' controls without the change being copied into a gauge.
Imports Steware.Wincontrol.Gauges

Partial Public Class Gauges
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        ' Mono's Application.Exit raises OnClosing on this form again, which looped until the stack
        ' overflowed; the flag ends that loop.
        Static Exiting As Boolean
        If Exiting Then Exit Sub
        Exiting = True
        ' Every timer in this form is disabled before exiting, so no Tick handler runs against
        ' gauges while the application is shutting down.
        Call TerminateGeneral()
        Call TerminateLinearGauge()
        Call TerminateAnnularGauge()
        Call TerminateNumberGauge()
        Call TerminateStateGauge()
        Application.Exit()
    End Sub

    ''' <summary>
    ''' One handler serves all seven panel buttons. Switching panels raises CheckedChanged twice:
    ''' once for the button being cleared and once for the button being set. Each branch therefore
    ''' covers both the start and the stop of its panel.
    ''' </summary>
    Private Sub rabGeneral_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rabGeneral.CheckedChanged, rabLinearGauge.CheckedChanged, rabAnnularGauge.CheckedChanged, rabNumberGauge.CheckedChanged, rabStateGauge.CheckedChanged, rabLabel.CheckedChanged, rabImage.CheckedChanged
        Dim rabThis As RadioButton
        ' The cast is safe to rely on here because only radio buttons are listed in the Handles
        ' clause. The first branch compares rabThis and the others compare sender, but both refer
        ' to the same object.
        rabThis = CType(sender, System.Windows.Forms.RadioButton)
        If rabThis Is rabGeneral Then
            palGeneral.Visible = rabThis.Checked
            If rabThis.Checked Then
                lblTitle.Text = "Gauge Elements"
                ' Timers start only when the panel becomes visible, so hidden panels cost no
                ' ticks.
                Call InitializeGeneral()
            Else
                Call TerminateGeneral()
            End If
        ElseIf sender Is rabLinearGauge Then
            palLinearGauge.Visible = rabThis.Checked
            If rabThis.Checked Then
                lblTitle.Text = "LinearGauges"
                Call InitializeLinearGauge()
            Else
                Call TerminateLinearGauge()
            End If
        ElseIf sender Is rabAnnularGauge Then
            palAnnularGauge.Visible = rabThis.Checked
            If rabThis.Checked Then
                lblTitle.Text = "AnnularGauges"
                Call InitializeAnnularGauge()
            Else
                Call TerminateAnnularGauge()
            End If
        ElseIf sender Is rabNumberGauge Then
            palNumberGauge.Visible = rabThis.Checked
            If rabThis.Checked Then
                lblTitle.Text = "NumberGauges"
                Call InitializeNumberGauge()
            Else
                Call TerminateNumberGauge()
            End If
        ElseIf sender Is rabStateGauge Then
            palStateGauge.Visible = rabThis.Checked
            If rabThis.Checked Then
                lblTitle.Text = "StateGauges"
                Call InitializeStateGauge()
            Else
                Call TerminateStateGauge()
            End If
        ElseIf sender Is rabLabel Then
            palLabel.Visible = rabThis.Checked
            If rabThis.Checked Then
                ' The label and image panels have no timers, so only the title changes and nothing
                ' needs stopping when they are cleared.
                lblTitle.Text = "GaugeLabel"
            End If
        ElseIf sender Is rabImage Then
            palImage.Visible = rabThis.Checked
            If rabThis.Checked Then
                lblTitle.Text = "GaugeImage"
            End If
        End If
    End Sub

    Private Sub InitializeGeneral()
        timGeneral1.Enabled = True
        timGeneral2.Enabled = True
    End Sub

    Private Sub TerminateGeneral()
        timGeneral1.Enabled = False
        timGeneral2.Enabled = False
    End Sub

    Private Sub timGeneral1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timGeneral1.Tick
        Dim annPoi As AnnularPointer
        Dim liPoi As LinearPointer
        Dim staG1 As StateGauge
        Dim staG2 As StateGauge

        annPoi = gauAnVolt.AnnularGauges(0).Pointers(0)
        staG1 = gauAnVolt.StateGauges(0)
        ' Rnd returns a value in [0, 1), so each tick moves the pointer by an amount in (-10, 10],
        ' giving a random walk; the linear pointer below moves by (-5, 5].
        annPoi.Value += 10 - 20 * Rnd()
        ' The state gauge copies the pointer's value as read back after the change, so it tracks
        ' whatever value the pointer holds.
        staG1.Value = annPoi.Value

        liPoi = gauLiVolt.LinearGauges(0).Pointers(0)
        staG2 = gauLiVolt.StateGauges(0)
        liPoi.Value += 5 - 10 * Rnd()
        staG2.Value = liPoi.Value

        Call gauAnVolt.Redraw()
        Call gauLiVolt.Redraw()
    End Sub

    Private Sub timGeneral2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timGeneral2.Tick
        Dim annPoi As AnnularPointer
        Dim liPoi As LinearPointer

        annPoi = gauAnMPH1.AnnularGauges(0).Pointers(0)
        liPoi = gauAnMPH1.LinearGauges(0).Pointers(0)
        ' The Static position survives between ticks and is shared by both gauges below. Starting
        ' from 0, the ticks give 1, 2, … 100; the next step reaches 101, which resets to 0, so
        ' every pointer cycles through 0 to 100.
        Static dblPos As Double
        dblPos += 1
        If dblPos > 100 Then dblPos = 0
        annPoi.Value = dblPos
        liPoi.Value = dblPos
        Call gauAnMPH1.Redraw()

        annPoi = gauAnMPH2.AnnularGauges(0).Pointers(0)
        annPoi.Value = dblPos
        gauAnMPH2.NumberGauges(0).Value = dblPos
        Call gauAnMPH2.Redraw()
    End Sub

    ''' <summary>
    ''' PreValueChange supplies the knob's incoming value as e.NewValue. The number and state gauges
    ''' follow the knob while it turns.
    ''' </summary>
    Private Sub gauKnob1_ValueChanging(ByVal sender As Object, ByVal e As PreValueChangeEventArgs) Handles gauKnob1.PreValueChange
        Me.gauNumTime.NumberGauges(0).Value = e.NewValue
        Me.gauNumTime.StateGauges(0).Value = e.NewValue
        Call Me.gauNumTime.Redraw()
    End Sub

    Private Sub gauKnob2_ValueChanging(ByVal sender As Object, ByVal e As PreValueChangeEventArgs) Handles gauKnob2.PreValueChange
        Me.gauLiState.LinearGauges(0).Pointers(0).Value = e.NewValue
        Me.gauLiState.StateGauges(0).Value = e.NewValue
        Call Me.gauLiState.Redraw()
    End Sub

    ''' <summary>
    ''' ValueChanged on gauLiState passes the changed element as sender. Only a change from its
    ''' first linear pointer is mirrored into the state gauge, so the state gauge follows the
    ''' pointer when it is dragged.
    ''' </summary>
    Private Sub gauLiState_ValueChanged(ByVal sender As Object, ByVal e As ValueChangedEventArgs) Handles gauLiState.ValueChanged
        If sender Is gauLiState.LinearGauges(0).Pointers(0) Then
            Me.gauLiState.StateGauges(0).Value = e.Value
            Call Me.gauLiState.Redraw()
        End If
    End Sub

    Private Sub InitializeLinearGauge()
        timLiGauge1.Enabled = True
        timLiGauge2.Enabled = True
    End Sub

    Private Sub TerminateLinearGauge()
        timLiGauge1.Enabled = False
        timLiGauge2.Enabled = False
    End Sub

    Private Sub timLiGauge1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timLiGauge1.Tick
        Dim liPoi As LinearPointer
        liPoi = LinearGauge1.LinearGauges(0).Pointers(0)
        ' Both pointers take independent random steps in (-5, 5] each tick.
        liPoi.Value += 5 - Rnd() * 10
        liPoi = LinearGauge1.LinearGauges(1).Pointers(0)
        liPoi.Value += 5 - Rnd() * 10
        LinearGauge1.Redraw()
    End Sub
    Private Sub timLiGauge2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timLiGauge2.Tick
        Dim liPoi As LinearPointer
        ' Each pointer on the gauge advances by 1 and wraps to 0 once it reaches 100, so values
        ' run 0 to 99. Pointers keep their relative spacing until one of them wraps.
        For Each liPoi In LinearGauge3.LinearGauges(0).Pointers
            liPoi.Value += 1
            If liPoi.Value >= 100 Then liPoi.Value = 0
        Next
        Call LinearGauge3.Redraw()
    End Sub

    Private Sub cobLiGauge3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobLiGauge3.SelectedIndexChanged
        If Not ValueFlag Then Exit Sub
        ' The combo's SelectedIndex is cast straight to MouseControlStyle. Its items must
        ' therefore be listed in the same order as that enum's values, and the same rule holds for
        ' every combo cast below. The three gauges always receive the same style.
        LinearGauge4.LinearGauges(0).Pointers(0).MouseControl = CType(cobLiGauge3.SelectedIndex, MouseControlStyle)
        LinearGauge5.LinearGauges(0).Pointers(0).MouseControl = CType(cobLiGauge3.SelectedIndex, MouseControlStyle)
        LinearGauge6.LinearGauges(0).Pointers(0).MouseControl = CType(cobLiGauge3.SelectedIndex, MouseControlStyle)
    End Sub

    Private Sub cobLiGauge1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobLiGauge1.SelectedIndexChanged, cobLiGauge2.SelectedIndexChanged
        If Not ValueFlag Then Exit Sub
        Dim cob As ComboBox
        cob = CType(sender, System.Windows.Forms.ComboBox)
        Dim linSca As LinearScale
        ' Both combos edit the first scale of LinearGauge3: cobLiGauge1 sets its orientation and
        ' cobLiGauge2 sets its direction. No Redraw follows here.
        linSca = LinearGauge3.LinearGauges(0).Scales(0)
        If cob Is cobLiGauge1 Then
            linSca.Orientation = CType(cob.SelectedIndex, OrientationStyle)
        ElseIf cob Is cobLiGauge2 Then
            linSca.Direction = CType(cob.SelectedIndex, DirectionStyle)
        End If
    End Sub

    Private Sub LinearGauge2_ValueChanged(ByVal sender As Object, ByVal e As ValueChangedEventArgs) Handles LinearGauge2.ValueChanged
        Dim liPo1 As LinearPointer
        Dim liPo2 As LinearPointer
        liPo1 = LinearGauge2.LinearGauges(0).Pointers(0)
        liPo2 = LinearGauge2.LinearGauges(1).Pointers(0)
        ' Only a move of the second gauge's pointer is copied to the first gauge's pointer.
        ' Setting liPo1 may raise ValueChanged again with liPo1 as sender, and that call falls
        ' through without action.
        If sender Is liPo2 Then
            liPo1.Value = liPo2.Value
            LinearGauge2.Redraw()
        End If
    End Sub

    Private Sub InitializeAnnularGauge()
        timAnnularGauge1.Enabled = True
    End Sub

    Private Sub TerminateAnnularGauge()
        timAnnularGauge1.Enabled = False
    End Sub

    Private Sub timAnnularGauge1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timAnnularGauge1.Tick
        ' dblSec is a Static counter that grows by 0.2 per tick. Each pointer shows that count
        ' modulo a different power of ten.
        Static dblSec As Double
        Dim annPoi As AnnularPointer
        dblSec += 0.2

        annPoi = AnnularGauge1.AnnularGauges(0).Pointers(3)
        ' x/1000 − Floor(x/1000), scaled back by 1000, is x modulo 1000. For example, with dblSec
        ' = 1234.6, pointer 3 gets 234.6, pointer 0 gets 34.6, pointer 1 gets 4.6 and pointer 2
        ' gets 0.6, apart from floating-point rounding.
        annPoi.Value = (dblSec / 1000 - Math.Floor(dblSec / 1000)) * 1000
        annPoi = AnnularGauge1.AnnularGauges(0).Pointers(0)
        annPoi.Value = (dblSec / 100 - Math.Floor(dblSec / 100)) * 100
        annPoi = AnnularGauge1.AnnularGauges(0).Pointers(1)
        annPoi.Value = (dblSec / 10 - Math.Floor(dblSec / 10)) * 10
        annPoi = AnnularGauge1.AnnularGauges(0).Pointers(2)
        annPoi.Value = (dblSec - Math.Floor(dblSec))

        Call AnnularGauge1.Redraw()
    End Sub

    Private Sub cobAnnGauge2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobAnnGauge2.SelectedIndexChanged
        If Not ValueFlag Then Exit Sub
        Dim annPoi As AnnularPointer
        ' Choosing a pointer in cobAnnGauge2 loads that pointer's mouse style into cobAnnGauge3.
        ' ValueFlag is cleared around the assignment so that cobAnnGauge3's handler returns at
        ' once instead of writing the style back to the pointer.
        annPoi = AnnularGauge2.AnnularGauges(0).Pointers(cobAnnGauge2.SelectedIndex)
        ValueFlag = False
        cobAnnGauge3.SelectedIndex = CInt(annPoi.MouseControl)
        ValueFlag = True
    End Sub

    Private Sub cobAnnGauge3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobAnnGauge3.SelectedIndexChanged
        If Not ValueFlag Then Exit Sub
        Dim annPoi As AnnularPointer
        ' The style is written to whichever pointer cobAnnGauge2 currently selects, so the two
        ' combos must be used together: first pick the pointer, then pick the style.
        annPoi = AnnularGauge2.AnnularGauges(0).Pointers(cobAnnGauge2.SelectedIndex)
        annPoi.MouseControl = CType(cobAnnGauge3.SelectedIndex, MouseControlStyle)
    End Sub

    Private Sub hscAnnGauge1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hscAnnGauge1.Scroll
        ' The scroll bar's integer value is used directly as the start angle of AnnularGauge2's
        ' first scale.
        AnnularGauge2.AnnularGauges(0).Scales(0).StartAngle = Me.hscAnnGauge1.Value
        AnnularGauge2.Redraw()
    End Sub

    Private Sub cobAnnGauge1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobAnnGauge1.SelectedIndexChanged
        If Not ValueFlag Then Exit Sub
        AnnularGauge3.AnnularGauges(0).Knobs(1).Shape = CType(cobAnnGauge1.SelectedIndex, KnobShape)
        AnnularGauge3.Redraw()
    End Sub

    ''' <summary>
    ''' The three scroll bars share this handler. Each one sets a different geometry property of the
    ''' same scale: radius, start angle or sweep angle. The gauge is redrawn in every case.
    ''' </summary>
    Private Sub hscAnnGauge2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hscAnnGauge2.Scroll, hscAnnGauge3.Scroll, hscAnnGauge4.Scroll
        Dim hsc As HScrollBar
        Dim intVal As Integer
        hsc = CType(sender, System.Windows.Forms.HScrollBar)
        intVal = hsc.Value
        Dim anSc As AnnularScale
        anSc = AnnularGauge4.AnnularGauges(0).Scales(0)
        If sender Is hscAnnGauge2 Then
            anSc.Radius = intVal
        ElseIf sender Is hscAnnGauge3 Then
            anSc.StartAngle = intVal
        ElseIf sender Is hscAnnGauge4 Then
            anSc.SweepAngle = intVal
        End If
        AnnularGauge4.Redraw()
    End Sub

    Private Sub InitializeNumberGauge()
        timNumGauge1.Enabled = True
        timNumGauge2.Enabled = True
    End Sub

    Private Sub TerminateNumberGauge()
        timNumGauge1.Enabled = False
        timNumGauge2.Enabled = False
    End Sub

    Private Sub cobNumGauge1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobNumGauge1.SelectedIndexChanged
        If Not ValueFlag Then Exit Sub
        Dim ledDig As LedDigital
        ledDig = NumberGauge1.NumberGauges(0).LedDigital
        ledDig.Style = CType(cobNumGauge1.SelectedIndex, LedDigitalStyle)
        Call NumberGauge1.Redraw()
    End Sub

    Private Sub hscNumGauge1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hscNumGauge1.Scroll
        NumberGauge2.NumberGauges(0).LedDigital.Angle = Me.hscNumGauge1.Value
        Call NumberGauge2.Redraw()
    End Sub

    Private Sub txtNumGauge2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumGauge2.KeyPress
        ' Pressing Enter or leaving the box copies the typed text into the number gauge. Either
        ' event applies the edit, and Enter does not have to be pressed first.
        If e.KeyChar = vbCr Then
            NumberGauge3.NumberGauges(0).Text = txtNumGauge2.Text
            NumberGauge3.Redraw()
        End If
    End Sub

    Private Sub txtNumGauge2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumGauge2.LostFocus
        NumberGauge3.NumberGauges(0).Text = txtNumGauge2.Text
        NumberGauge3.Redraw()
    End Sub

    Private Sub txtNumGauge1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumGauge1.KeyPress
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
        Dim dblBeg As Double
        ' dblStep is Static, so the direction persists between ticks, and the value is read back
        ' from the gauge each time. Starting at 0 the value climbs to 100. At that point 100 > 99
        ' turns the step to −1, the value falls to −100, and −100 < −99 turns it back to +1,
        ' provided the gauge stores each value as given.
        Static dblStep As Integer = 1
        dblBeg = Me.NumberGauge2.NumberGauges(0).Value
        If dblBeg > 99 Then
            dblStep = -1
        ElseIf dblBeg < -99 Then
            dblStep = 1
        End If
        dblBeg += dblStep
        Me.NumberGauge2.NumberGauges(0).Value = dblBeg
        ' NumberGauge4 counts up by 0.01 per tick with no bound, while timNumGauge2 counts
        ' NumberGauge5 down at the same rate.
        Me.NumberGauge4.NumberGauges(0).Value += 0.01
        Call Me.NumberGauge2.Redraw()
        Call Me.NumberGauge4.Redraw()
    End Sub

    Private Sub timNumGauge2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timNumGauge2.Tick
        ' This is a random step in (-10, 10] per tick, the same walk pattern used by the general
        ' panel.
        Me.NumberGauge1.NumberGauges(0).Value += 10 - Rnd() * 20
        Me.NumberGauge5.NumberGauges(0).Value -= 0.01
        Call Me.NumberGauge1.Redraw()
        Call Me.NumberGauge5.Redraw()
    End Sub

    Private Sub InitializeStateGauge()
        timStaGauge1.Enabled = True
        timStaGauge2.Enabled = True
    End Sub

    Private Sub TerminateStateGauge()
        timStaGauge1.Enabled = False
        timStaGauge2.Enabled = False
    End Sub

    Private Sub timStaGauge1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timStaGauge1.Tick
        Dim staGau As StateGauge
        ' Every state gauge in both controls takes its own random step in (-5, 5] per tick.
        For Each staGau In Me.StateGauge1.StateGauges
            staGau.Value += 5 - 10 * Rnd()
        Next
        For Each staGau In Me.StateGauge2.StateGauges
            staGau.Value += 5 - 10 * Rnd()
        Next
        Call Me.StateGauge1.Redraw()
        Call Me.StateGauge2.Redraw()
    End Sub

    Private Sub timStaGauge2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timStaGauge2.Tick
        Dim dblVal As Double
        dblVal = Me.StateGauge4.StateGauges(0).Value
        dblVal += 2
        ' The value steps by 2 and wraps once it passes 100. From 0 it runs 2, 4, … 100 and then
        ' resets to 0; from an odd start such as 99 it goes 101 and then 0.
        If dblVal > 100 Then dblVal = 0
        Me.StateGauge4.StateGauges(0).Value = dblVal
        Call Me.StateGauge4.Redraw()
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobStateGauge1.SelectedIndexChanged
        If Not ValueFlag Then Exit Sub
        Dim staGau As StateGauge
        For Each staGau In Me.StateGauge3.StateGauges
            ' All state gauges in StateGauge3 get the same indicator style, taken from the combo's
            ' index.
            staGau.Indicators(0).Style = CType(cobStateGauge1.SelectedIndex, IndicatorStyle)
        Next
        Call Me.StateGauge3.Redraw()
    End Sub

    Private Sub StateGauge3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StateGauge3.MouseDown
        Dim gau As Gauge
        Dim staGau As StateGauge
        gau = CType(sender, Gauge)
        ' The control's SelectedObject is cast to StateGauge. Only when that state gauge also
        ' reports a SelectedObject of its own is its value changed.
        If Not gau.SelectedObject Is Nothing Then
            staGau = CType(gau.SelectedObject, StateGauge)
            If Not staGau.SelectedObject Is Nothing Then
                ' The value becomes 100 − value on mouse down, and MouseUp applies the same flip
                ' again. A press followed by a release therefore restores the value, for example 0
                ' → 100 → 0, which makes the gauge act like a push button.
                staGau.Value = 100 - staGau.Value
                StateGauge3.Redraw()
            End If
        End If
    End Sub

    Private Sub StateGauge3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StateGauge3.MouseUp
        Dim gau As Gauge
        Dim staGau As StateGauge
        gau = CType(sender, Gauge)
        If Not gau.SelectedObject Is Nothing Then
            staGau = CType(gau.SelectedObject, StateGauge)
            If Not staGau.SelectedObject Is Nothing Then
                staGau.Value = 100 - staGau.Value
                StateGauge3.Redraw()
            End If
        End If
    End Sub

    Private Sub hscLabelAngle_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hscLabelAngle.Scroll
        ' The scroll bar value is used directly as the label's angle.
        Me.gauLabel.Labels(0).Angle = Me.hscLabelAngle.Value
        Me.gauLabel.Redraw()
    End Sub

    Private Sub txtLabelText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLabelText.KeyPress
        If e.KeyChar = vbCr Then
            ' As with the number gauges, both Enter and loss of focus copy the typed text into the
            ' label.
            Me.gauLabel.Labels(0).Text = Me.txtLabelText.Text
            Me.gauLabel.Redraw()
        End If
    End Sub

    Private Sub txtLabelText_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLabelText.LostFocus
        Me.gauLabel.Labels(0).Text = Me.txtLabelText.Text
        Me.gauLabel.Redraw()
    End Sub

    Private Sub hscImageAngle_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hscImageAngle.Scroll
        Me.gauImage.Images(0).Angle = Me.hscImageAngle.Value
        Me.gauImage.Redraw()
    End Sub

    Private Sub chkImageTrans_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkImageTrans.CheckedChanged
        If Not ValueFlag Then Exit Sub
        If chkImageTrans.Checked Then
            ' Both images are switched together: Blue is set as their transparent color when the
            ' box is checked, and Color.Empty is restored when it is cleared.
            Me.gauImage.Images(0).TransparentColor = Color.Blue
            Me.gauImage.Images(1).TransparentColor = Color.Blue
        Else
            Me.gauImage.Images(0).TransparentColor = Color.Empty
            Me.gauImage.Images(1).TransparentColor = Color.Empty
        End If
        Me.gauImage.Redraw()
    End Sub

    Private Sub gauAnMPH2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gauAnMPH2.Click

    End Sub
End Class
