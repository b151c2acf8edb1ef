Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports Steware.Wincontrol.Gauges

Partial Public Class Gauges
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Gauges))
        Dim GaugeLabel1 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim NamedImage1 As Steware.Wincontrol.Gauges.NamedImage = New Steware.Wincontrol.Gauges.NamedImage
        Dim NamedImage2 As Steware.Wincontrol.Gauges.NamedImage = New Steware.Wincontrol.Gauges.NamedImage
        Dim GaugeImage1 As Steware.Wincontrol.Gauges.GaugeImage = New Steware.Wincontrol.Gauges.GaugeImage
        Dim GaugeImage2 As Steware.Wincontrol.Gauges.GaugeImage = New Steware.Wincontrol.Gauges.GaugeImage

        '
        'hscLabelAngle
        '
        Me.hscLabelAngle.Name = "hscLabelAngle"
        Me.hscLabelAngle.Size = New System.Drawing.Size(134, 22)
        Me.hscLabelAngle.TabIndex = 1
        '
        'gauLabel
        '
        Me.gauLabel.BackFrame.BackColor = System.Drawing.Color.White
        Me.gauLabel.BackFrame.BackGradientEndColor = System.Drawing.SystemColors.AppWorkspace
        Me.gauLabel.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Linear
        Me.gauLabel.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.EtchedLight
        Me.gauLabel.BackFrame.FrameInWidth = 0.0!
        Me.gauLabel.BackFrame.FrameLight = System.Drawing.SystemColors.Window
        Me.gauLabel.BackFrame.FrameOutWidth = 0.0!
        Me.gauLabel.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Flat
        GaugeLabel1.Font = New System.Drawing.Font("Arial", 9.0!)
        GaugeLabel1.Location = New Steware.Wincontrol.Gauges.GaugeLocation(15.0!, 25.0!)
        GaugeLabel1.Name = "GaugeLabel"
        GaugeLabel1.Size = New Steware.Wincontrol.Gauges.GaugeSize(70.0!, 50.0!)
        GaugeLabel1.Text = "Label"
        GaugeLabel1.TextShadowOffset = 4
        Me.gauLabel.Labels.Add(GaugeLabel1)
        Me.gauLabel.Location = New System.Drawing.Point(48, 32)
        Me.gauLabel.Name = "gauLabel"
        Me.gauLabel.Size = New System.Drawing.Size(412, 348)
        Me.gauLabel.TabIndex = 0
        '
        'palImage
        '
        Me.palImage.BackColor = System.Drawing.SystemColors.Control
        Me.palImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.palImage.Controls.Add(Me.chkImageTrans)
        Me.palImage.Controls.Add(Me.hscImageAngle)
        Me.palImage.Controls.Add(Me.gauImage)
        Me.palImage.Controls.Add(Me.Label42)
        Me.palImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.palImage.Location = New System.Drawing.Point(154, 104)
        Me.palImage.Name = "palImage"
        Me.palImage.Size = New System.Drawing.Size(683, 494)
        Me.palImage.TabIndex = 69
        Me.palImage.Visible = False
        '
        'chkImageTrans
        '
        Me.chkImageTrans.Checked = True
        Me.chkImageTrans.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkImageTrans.Location = New System.Drawing.Point(508, 174)
        Me.chkImageTrans.Name = "chkImageTrans"
        Me.chkImageTrans.Size = New System.Drawing.Size(96, 18)
        Me.chkImageTrans.TabIndex = 3
        Me.chkImageTrans.Text = "Transparent"
        '
        'hscImageAngle
        '
        Me.hscImageAngle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hscImageAngle.LargeChange = 1
        Me.hscImageAngle.Location = New System.Drawing.Point(508, 136)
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
        Me.gauImage.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Linear
        Me.gauImage.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.EtchedLight
        Me.gauImage.BackFrame.FrameInWidth = 0.0!
        Me.gauImage.BackFrame.FrameOutWidth = 0.0!
        Me.gauImage.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Flat
        NamedImage1.Image = CType(resources.GetObject("NamedImage1.Image"), System.Drawing.Image)
        NamedImage1.Name = "NamedImage"
        NamedImage2.Image = CType(resources.GetObject("NamedImage2.Image"), System.Drawing.Image)
        NamedImage2.Name = "NamedImage0"
        Me.gauImage.ImageList.Add(NamedImage1)
        Me.gauImage.ImageList.Add(NamedImage2)
        GaugeImage1.Image = "NamedImage"
        GaugeImage1.Name = "GaugeImage"
        GaugeImage1.ResizeMode = Steware.Wincontrol.Gauges.ResizeMode.Scale
        GaugeImage1.TransparentColor = System.Drawing.Color.Blue
        GaugeImage2.Image = "NamedImage0"
        GaugeImage2.Location = New Steware.Wincontrol.Gauges.GaugeLocation(32.0!, 33.0!)
        GaugeImage2.Name = "GaugeImage1"
        GaugeImage2.ResizeMode = Steware.Wincontrol.Gauges.ResizeMode.Scale
        GaugeImage2.TransparentColor = System.Drawing.Color.Blue
        Me.gauImage.Images.Add(GaugeImage1)
        Me.gauImage.Images.Add(GaugeImage2)
        Me.gauImage.Location = New System.Drawing.Point(190, 84)
        Me.gauImage.Name = "gauImage"
        Me.gauImage.Size = New System.Drawing.Size(262, 260)
        Me.gauImage.TabIndex = 0
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(466, 138)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 16)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "Angle:"
        '
        'Gauges
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(840, 602)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.palTitle)
        Me.Controls.Add(Me.palGeneral)
        Me.Controls.Add(Me.palStateGauge)
        Me.Controls.Add(Me.palImage)
        Me.Controls.Add(Me.palLabel)
        Me.Controls.Add(Me.palNumberGauge)
        Me.Controls.Add(Me.palAnnularGauge)
        Me.Controls.Add(Me.palLinearGauge)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Gauges"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Steware Gauges .NET Demo"
        Me.palTitle.ResumeLayout(False)
        Me.tabContainer.ResumeLayout(False)
        Me.palGeneral.ResumeLayout(False)
        CType(Me.gauLiState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gauKnob2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gauKnob1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gauLiVolt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gauAnMPH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gauAnMPH2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gauAnVolt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gauNumTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palLinearGauge.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.LinearGauge3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.LinearGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.LinearGauge6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinearGauge5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinearGauge4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinearGauge2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palAnnularGauge.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.AnnularGauge3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.AnnularGauge4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.AnnularGauge2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        CType(Me.AnnularGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palNumberGauge.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.NumberGauge6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberGauge5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberGauge4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        CType(Me.NumberGauge2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        CType(Me.NumberGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        CType(Me.NumberGauge3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palStateGauge.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        CType(Me.StateGauge3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        CType(Me.StateGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateGauge2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateGauge4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palLabel.ResumeLayout(False)
        CType(Me.gauLabel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palImage.ResumeLayout(False)
        CType(Me.gauImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
