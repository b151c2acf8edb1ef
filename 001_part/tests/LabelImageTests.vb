Imports Steware.Wincontrol.Gauges

''' <summary>The Label and Image pages of both copies.</summary>
Public Class LabelImageTests
    Inherits PageTest

    ''' <summary>The slider turns the label; the box sets its text on Enter and on leaving.</summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub Label_AngleAndText(ByVal copy As String)
        Dim page = Open(copy, "Label")
        Dim label = CType(Ctl(page, "gauLabel"), Gauge).Labels(0)
        Scroll(page, "hscLabelAngle", 45)
        Assert.Equal(45.0F, label.Angle)
        Enter(page, "txtLabelText", "Hello")
        Assert.Equal("Hello", label.Text)
        CType(Ctl(page, "txtLabelText"), TextBox).Text = "Bye"
        Raise(Ctl(page, "txtLabelText"), "OnLostFocus", EventArgs.Empty)
        Assert.Equal("Bye", label.Text)
    End Sub

    ''' <summary>The slider turns image 0 only; the check box makes blue see-through in both.</summary>
    <Theory, InlineData("old"), InlineData("new")>
    Public Sub Image_AngleAndTransparency(ByVal copy As String)
        Dim page = Open(copy, "Image")
        Dim images = CType(Ctl(page, "gauImage"), Gauge).Images
        Scroll(page, "hscImageAngle", 30)
        Assert.Equal({30.0F, 0.0F}, {images(0).Angle, images(1).Angle})
        Dim check As CheckBox = Ctl(page, "chkImageTrans")
        check.Checked = False
        Assert.Equal({Color.Empty, Color.Empty}, {images(0).TransparentColor, images(1).TransparentColor})
        check.Checked = True
        Assert.Equal({Color.Blue, Color.Blue}, {images(0).TransparentColor, images(1).TransparentColor})
    End Sub

End Class
