''' <summary>
''' Lets a scroll bar rotate the gauge's first label and a text box set that label's text, applied
''' on Enter or when focus leaves, each followed by a redraw.
''' </summary>
Public Class ctrLabel

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub hscLabelAngle_Scroll(ByVal sender As Object, ByVal e As Global.System.Windows.Forms.ScrollEventArgs) Handles hscLabelAngle.Scroll

        gauLabel.Labels(0).Angle = hscLabelAngle.Value
        gauLabel.Redraw()

    End Sub

    Private Sub txtLabelText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLabelText.KeyPress

        ' ChrW(Keys.Enter) is character 13, the carriage return the Enter key types; other keys
        ' only edit the box.
        If e.KeyChar() = ChrW(Keys.Enter) Then
            gauLabel.Labels(0).Text = txtLabelText.Text
            gauLabel.Redraw()
        End If

    End Sub

    Private Sub txtLabelText_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLabelText.LostFocus

        gauLabel.Labels(0).Text = txtLabelText.Text
        gauLabel.Redraw()

    End Sub

End Class
