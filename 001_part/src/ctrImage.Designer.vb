<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrImage
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim NamedImage1 As Steware.Wincontrol.Gauges.NamedImage = New Steware.Wincontrol.Gauges.NamedImage
        Dim NamedImage2 As Steware.Wincontrol.Gauges.NamedImage
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrImage))
        NamedImage2 = New Steware.Wincontrol.Gauges.NamedImage
        Dim GaugeImage1 As Steware.Wincontrol.Gauges.GaugeImage = New Steware.Wincontrol.Gauges.GaugeImage
        Dim GaugeImage2 As Steware.Wincontrol.Gauges.GaugeImage = New Steware.Wincontrol.Gauges.GaugeImage
        Me.chkImageTrans = New System.Windows.Forms.CheckBox
        Me.hscImageAngle = New System.Windows.Forms.HScrollBar
        Me.gauImage = New Steware.Wincontrol.Gauges.Gauge
        Me.Label42 = New System.Windows.Forms.Label
        CType(Me.gauImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkImageTrans
        '
        Me.chkImageTrans.Checked = True
        Me.chkImageTrans.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkImageTrans.Location = New System.Drawing.Point(467, 231)
        Me.chkImageTrans.Name = "chkImageTrans"
        Me.chkImageTrans.Size = New System.Drawing.Size(96, 18)
        Me.chkImageTrans.TabIndex = 3
        Me.chkImageTrans.Text = "Transparent"
        '
        'hscImageAngle
        '
        Me.hscImageAngle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hscImageAngle.LargeChange = 1
        Me.hscImageAngle.Location = New System.Drawing.Point(467, 193)
        Me.hscImageAngle.Maximum = 360
        Me.hscImageAngle.Name = "hscImageAngle"
        Me.hscImageAngle.Size = New System.Drawing.Size(134, 22)
        Me.hscImageAngle.TabIndex = 1
        '
        'gauImage
        '
        Me.gauImage.AutoRedraw = False
        Me.gauImage.BackFrame.BackColor = System.Drawing.Color.White
        Me.gauImage.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.gauImage.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Vertical
        Me.gauImage.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.None
        Me.gauImage.BackFrame.FrameInWidth = 0.0!
        Me.gauImage.BackFrame.FrameOutWidth = 0.0!
        Me.gauImage.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.PlaneBorder
        NamedImage1.Image = CType(resources.GetObject("NamedImage1.Image"), System.Drawing.Image)
        NamedImage1.Name = "NamedImage"
        NamedImage2.Image = CType(resources.GetObject("NamedImage2.Image"), System.Drawing.Image)
        NamedImage2.Name = "NamedImage0"
        Me.gauImage.ImageList.Add(CType(NamedImage1, System.Object))
        Me.gauImage.ImageList.Add(CType(NamedImage2, System.Object))
        GaugeImage1.Image = "NamedImage"
        GaugeImage1.Name = "GaugeImage"
        GaugeImage1.ResizeMode = Steware.Wincontrol.Gauges.ResizeMode.Scale
        GaugeImage1.TransparentColor = System.Drawing.Color.Blue
        GaugeImage2.Image = "NamedImage0"
        GaugeImage2.Location = New Steware.Wincontrol.Gauges.GaugeLocation(32.0!, 33.0!)
        GaugeImage2.Name = "GaugeImage1"
        GaugeImage2.ResizeMode = Steware.Wincontrol.Gauges.ResizeMode.Scale
        GaugeImage2.TransparentColor = System.Drawing.Color.Blue
        Me.gauImage.Images.Add(CType(GaugeImage1, System.Object))
        Me.gauImage.Images.Add(CType(GaugeImage2, System.Object))
        Me.gauImage.Location = New System.Drawing.Point(149, 141)
        Me.gauImage.Name = "gauImage"
        Me.gauImage.Size = New System.Drawing.Size(262, 260)
        Me.gauImage.TabIndex = 0
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(425, 195)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 16)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "Angle:"
        '
        'ctrImage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.chkImageTrans)
        Me.Controls.Add(Me.hscImageAngle)
        Me.Controls.Add(Me.gauImage)
        Me.Controls.Add(Me.Label42)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Name = "ctrImage"
        Me.Size = New System.Drawing.Size(750, 614)
        CType(Me.gauImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkImageTrans As System.Windows.Forms.CheckBox
    Friend WithEvents hscImageAngle As System.Windows.Forms.HScrollBar
    Friend WithEvents gauImage As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents Label42 As System.Windows.Forms.Label

End Class
