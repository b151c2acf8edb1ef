<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrLabel
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim GaugeLabel1 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Me.txtLabelText = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.hscLabelAngle = New System.Windows.Forms.HScrollBar
        Me.gauLabel = New Steware.Wincontrol.Gauges.Gauge
        Me.Label41 = New System.Windows.Forms.Label
        CType(Me.gauLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtLabelText
        '
        Me.txtLabelText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLabelText.Location = New System.Drawing.Point(529, 261)
        Me.txtLabelText.Name = "txtLabelText"
        Me.txtLabelText.Size = New System.Drawing.Size(84, 20)
        Me.txtLabelText.TabIndex = 8
        Me.txtLabelText.Text = "Label"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(487, 263)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(46, 16)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "Text:"
        '
        'hscLabelAngle
        '
        Me.hscLabelAngle.LargeChange = 1
        Me.hscLabelAngle.Location = New System.Drawing.Point(528, 227)
        Me.hscLabelAngle.Maximum = 360
        Me.hscLabelAngle.Name = "hscLabelAngle"
        Me.hscLabelAngle.Size = New System.Drawing.Size(118, 22)
        Me.hscLabelAngle.TabIndex = 6
        '
        'gauLabel
        '
        Me.gauLabel.BackFrame.BackColor = System.Drawing.Color.White
        Me.gauLabel.BackFrame.BackGradientEndColor = System.Drawing.SystemColors.AppWorkspace
        Me.gauLabel.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Vertical
        Me.gauLabel.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.None
        Me.gauLabel.BackFrame.FrameInWidth = 0.0!
        Me.gauLabel.BackFrame.FrameLight = System.Drawing.SystemColors.Window
        Me.gauLabel.BackFrame.FrameOutWidth = 0.0!
        Me.gauLabel.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.PlaneBorder
        GaugeLabel1.Font = New System.Drawing.Font("Arial", 9.0!)
        GaugeLabel1.Location = New Steware.Wincontrol.Gauges.GaugeLocation(15.0!, 25.0!)
        GaugeLabel1.Name = "GaugeLabel"
        GaugeLabel1.Size = New Steware.Wincontrol.Gauges.GaugeSize(70.0!, 50.0!)
        GaugeLabel1.Text = "Label"
        GaugeLabel1.TextShadowOffset = 4
        Me.gauLabel.Labels.Add(CType(GaugeLabel1, System.Object))
        Me.gauLabel.Location = New System.Drawing.Point(105, 123)
        Me.gauLabel.Name = "gauLabel"
        Me.gauLabel.Size = New System.Drawing.Size(365, 306)
        Me.gauLabel.TabIndex = 5
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(487, 229)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(46, 16)
        Me.Label41.TabIndex = 7
        Me.Label41.Text = "Angle:"
        '
        'ctrLabel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.txtLabelText)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.hscLabelAngle)
        Me.Controls.Add(Me.gauLabel)
        Me.Controls.Add(Me.Label41)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Name = "ctrLabel"
        Me.Size = New System.Drawing.Size(750, 614)
        CType(Me.gauLabel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtLabelText As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents hscLabelAngle As System.Windows.Forms.HScrollBar
    Friend WithEvents gauLabel As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents Label41 As System.Windows.Forms.Label

End Class
