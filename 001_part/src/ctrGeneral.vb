' Drives demo gauges: two timers animate pointers, and two knobs mirror their values onto other
' gauge controls. The first timer random-walks the voltage pointers and copies each into its
' control's state gauge, while the second steps one shared counter from 0 to 100 across both speed
' controls. Handlers redraw the controls they change.
Imports Steware.Wincontrol.Gauges

Public Class ctrGeneral

#Region " constructor "
	Public Sub New()

		' This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub
#End Region


#Region " Timers "
	Private Sub timGeneral1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timGeneral1.Tick
		Dim aPoi1 As AnnularPointer = gauAnVolt.AnnularGauges(0).Pointers(0)
		Dim lPoi1 As Steware.Wincontrol.Gauges.LinearPointer
		Dim stg1 As StateGauge = gauAnVolt.StateGauges(0)
		Dim stg2 As StateGauge

		' Rnd() is in [0,1), so the step lies in (-10, 10]; Rnd 0.25 adds +5. Nothing clamps the
		' value here.
		aPoi1.Value += 10 - 20 * Rnd()

		stg1.Value = aPoi1.Value

		lPoi1 = gauLiVolt.LinearGauges(0).Pointers(0)
		stg2 = gauLiVolt.StateGauges(0)
		' Same random walk at half the step, within (-5, 5].
		lPoi1.Value += 5 - 10 * Rnd()
		stg2.Value = lPoi1.Value

		gauAnVolt.Redraw()
		gauLiVolt.Redraw()

	End Sub
#End Region

#Region " gauges "

	''' <summary>
	''' Counter kept between ticks so both speed controls show one value.
	''' </summary>
	Private m_POI_value As Double

	Private Sub timGeneral2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timGeneral2.Tick
		Dim aPoi1 As AnnularPointer = gauAnMPH1.AnnularGauges(0).Pointers(0)
		Dim lPoi1 As LinearPointer = gauAnMPH1.LinearGauges(0).Pointers(0)

		m_POI_value += 1
		' After 100 the next tick gives 101, reset to 0, so values cycle 0..100.
		If m_POI_value > 100 Then m_POI_value = 0
		aPoi1.Value = m_POI_value
		lPoi1.Value = m_POI_value
		gauAnMPH1.Redraw()

		aPoi1 = gauAnMPH2.AnnularGauges(0).Pointers(0)
		aPoi1.Value = m_POI_value
		gauAnMPH2.NumberGauges(0).Value = m_POI_value
		gauAnMPH2.Redraw()

	End Sub

	Private Sub gauKnob1_ValueChanging(ByVal sender As System.Object, ByVal e As Steware.Wincontrol.Gauges.PreValueChangeEventArgs) Handles gauKnob1.PreValueChange
		gauNumTime.NumberGauges(0).Value = e.NewValue
		gauNumTime.StateGauges(0).Value = e.NewValue
		gauNumTime.Redraw()

	End Sub

	Private Sub gauKnob2_ValueChanging(ByVal sender As System.Object, ByVal e As Steware.Wincontrol.Gauges.PreValueChangeEventArgs) Handles gauKnob2.PreValueChange
		Dim lPoi1 As LinearPointer = gauLiState.LinearGauges(0).Pointers(0)
		Dim stg1 As StateGauge = gauLiState.StateGauges(0)

		lPoi1.Value = e.NewValue
		stg1.Value = e.NewValue
		gauLiState.Redraw()

	End Sub

	Private Sub gauLiState_ValueChanged(ByVal sender As System.Object, ByVal e As Steware.Wincontrol.Gauges.ValueChangedEventArgs) Handles gauLiState.ValueChanged
		Dim stg2 As StateGauge = gauLiState.StateGauges(0)

		' Only the linear pointer's changes reach the state gauge; other senders are ignored.
		If sender Is gauLiState.LinearGauges(0).Pointers(0) Then
			stg2.Value = e.Value
			gauLiState.Redraw()
		End If
	End Sub

#End Region

End Class
