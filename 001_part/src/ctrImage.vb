''' <summary>
''' Lets a scroll bar rotate the gauge's first image and a check box set blue as the transparent
''' color of its first two images, redrawing the gauge after each change.
''' </summary>
Public Class ctrImage

    ''' <summary>
    ''' Stays False until InitializeComponent returns, so CheckedChanged events raised during
    ''' designer setup are skipped by the guard below.
    ''' </summary>
    Private ValueFlag As Boolean = False
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ValueFlag = True
    End Sub

    Private Sub hscImageAngle_Scroll(ByVal sender As Object, ByVal e As Global.System.Windows.Forms.ScrollEventArgs) Handles hscImageAngle.Scroll
        gauImage.Images(0).Angle = hscImageAngle.Value
        gauImage.Redraw()
    End Sub

    Private Sub chkImageTrans_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkImageTrans.CheckedChanged

        If ValueFlag = False Then Exit Sub
        If chkImageTrans.Checked = True Then
            gauImage.Images(0).TransparentColor = Color.Blue
            gauImage.Images(1).TransparentColor = Color.Blue
        Else
            gauImage.Images(0).TransparentColor = Color.Empty
            gauImage.Images(1).TransparentColor = Color.Empty
        End If

        gauImage.Redraw()

    End Sub

End Class
