Imports Steware.Wincontrol.Gauges

Partial Public Class Gauges
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim NumberGauge13 As New Steware.Wincontrol.Gauges.NumberGauge
        Dim NumberGauge14 As New Steware.Wincontrol.Gauges.NumberGauge
        Dim NumberGauge12 As New Steware.Wincontrol.Gauges.NumberGauge
        Dim NumberGauge11 As New Steware.Wincontrol.Gauges.NumberGauge
        Dim NumberGauge10 As New Steware.Wincontrol.Gauges.NumberGauge
        Dim StateGauge3_StateGauge3 As New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator17 As New Steware.Wincontrol.Gauges.Indicator
        Dim State17 As New Steware.Wincontrol.Gauges.State
        Dim StateGauge3_StateGauge5 As New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator16 As New Steware.Wincontrol.Gauges.Indicator
        Dim State16 As New Steware.Wincontrol.Gauges.State
        Dim StateGauge3_StateGauge7 As New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator18 As New Steware.Wincontrol.Gauges.Indicator
        Dim State18 As New Steware.Wincontrol.Gauges.State
        '
        'NumberGauge5
        '
        Me.NumberGauge5.BackFrame.BackColor = System.Drawing.Color.Black
        Me.NumberGauge5.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.NumberGauge5.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ForwardDiagonal
        Me.NumberGauge5.BackFrame.FrameLight = System.Drawing.Color.White
        Me.NumberGauge5.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.NumberGauge5.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.standard
        Me.NumberGauge5.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Simple
        Me.NumberGauge5.Location = New System.Drawing.Point(2, 117)
        Me.NumberGauge5.Name = "NumberGauge5"
        NumberGauge13.BackFrame.BackColor = System.Drawing.Color.Black
        NumberGauge13.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        NumberGauge13.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ForwardDiagonal
        NumberGauge13.BackFrame.FrameLight = System.Drawing.Color.White
        NumberGauge13.BackFrame.FrameShadow = System.Drawing.Color.Black
        NumberGauge13.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style3
        NumberGauge13.DecimalBackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(50, Byte), CType(0, Byte))
        NumberGauge13.DecimalColor = System.Drawing.Color.YellowGreen
        NumberGauge13.DigitalOffset = New Steware.Wincontrol.Gauges.GaugeLocation(2, 0)
        NumberGauge13.DigitNumber = 6
        NumberGauge13.LeadingZeros = True
        NumberGauge13.LedDigital.Angle = 4
        NumberGauge13.LedDigital.SegmentWidth = 18
        NumberGauge13.LedDigital.Size = 88
        NumberGauge13.LedDigital.Style = Steware.Wincontrol.Gauges.LedDigitalStyle.Style3
        NumberGauge13.Name = "NumberGauge"
        NumberGauge13.ShowSign = True
        NumberGauge13.Style = Steware.Wincontrol.Gauges.NumberGaugeStyle.WheelDigital
        NumberGauge13.Value = 25.55
        NumberGauge13.WheelDigital.BorderColor = System.Drawing.Color.FromArgb(CType(50, Byte), CType(50, Byte), CType(50, Byte))
        NumberGauge13.WheelDigital.Color = System.Drawing.Color.Black
        NumberGauge13.WheelDigital.DigitalColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        NumberGauge13.WheelDigital.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        NumberGauge13.WheelDigital.GradientEndColor = System.Drawing.Color.White
        NumberGauge13.WheelDigital.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BackwardDiagonal
        NumberGauge13.WheelDigital.Height = 120
        NumberGauge13.WheelDigital.Shape = Steware.Wincontrol.Gauges.WheelShape.Round
        Me.NumberGauge5.NumberGauges.Add(NumberGauge13)
        Me.NumberGauge5.Size = New System.Drawing.Size(294, 74)
        Me.NumberGauge5.TabIndex = 79
        '
        'NumberGauge4
        '
        Me.NumberGauge4.AutoRedraw = False
        Me.NumberGauge4.BackFrame.BackColor = System.Drawing.Color.Black
        Me.NumberGauge4.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.NumberGauge4.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ForwardDiagonal
        Me.NumberGauge4.BackFrame.FrameLight = System.Drawing.Color.White
        Me.NumberGauge4.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.NumberGauge4.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.standard
        Me.NumberGauge4.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Simple
        Me.NumberGauge4.Location = New System.Drawing.Point(2, 29)
        Me.NumberGauge4.Name = "NumberGauge4"
        NumberGauge14.BackFrame.BackColor = System.Drawing.Color.Black
        NumberGauge14.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        NumberGauge14.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ForwardDiagonal
        NumberGauge14.BackFrame.FrameLight = System.Drawing.Color.White
        NumberGauge14.BackFrame.FrameShadow = System.Drawing.Color.Black
        NumberGauge14.DecimalBackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(50, Byte), CType(0, Byte))
        NumberGauge14.DecimalColor = System.Drawing.Color.YellowGreen
        NumberGauge14.DigitalOffset = New Steware.Wincontrol.Gauges.GaugeLocation(2, 0)
        NumberGauge14.DigitNumber = 6
        NumberGauge14.LeadingZeros = True
        NumberGauge14.LedDigital.Angle = 4
        NumberGauge14.LedDigital.SegmentWidth = 18
        NumberGauge14.LedDigital.Size = 88
        NumberGauge14.LedDigital.Style = Steware.Wincontrol.Gauges.LedDigitalStyle.Style3
        NumberGauge14.Name = "NumberGauge"
        NumberGauge14.ShowSign = True
        NumberGauge14.Style = Steware.Wincontrol.Gauges.NumberGaugeStyle.WheelDigital
        NumberGauge14.Value = 25.55
        NumberGauge14.WheelDigital.BorderColor = System.Drawing.Color.FromArgb(CType(50, Byte), CType(50, Byte), CType(50, Byte))
        NumberGauge14.WheelDigital.Color = System.Drawing.Color.Black
        NumberGauge14.WheelDigital.DigitalColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        NumberGauge14.WheelDigital.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        NumberGauge14.WheelDigital.GradientEndColor = System.Drawing.Color.White
        NumberGauge14.WheelDigital.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BackwardDiagonal
        NumberGauge14.WheelDigital.Height = 120
        Me.NumberGauge4.NumberGauges.Add(NumberGauge14)
        Me.NumberGauge4.Size = New System.Drawing.Size(294, 74)
        Me.NumberGauge4.TabIndex = 78
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(1, 1)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(294, 22)
        Me.Label24.TabIndex = 31
        Me.Label24.Text = "Label/Wheel Digit"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(12, 294)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(82, 20)
        Me.Label23.TabIndex = 82
        Me.Label23.Text = "Wheel String:"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.DimGray
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(362, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(300, 326)
        Me.Label25.TabIndex = 78
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.hscNumGauge1)
        Me.Panel9.Controls.Add(Me.NumberGauge2)
        Me.Panel9.Controls.Add(Me.Label26)
        Me.Panel9.Controls.Add(Me.Label27)
        Me.Panel9.Location = New System.Drawing.Point(18, 184)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(298, 166)
        Me.Panel9.TabIndex = 75
        '
        'hscNumGauge1
        '
        Me.hscNumGauge1.LargeChange = 1
        Me.hscNumGauge1.Location = New System.Drawing.Point(56, 140)
        Me.hscNumGauge1.Maximum = 30
        Me.hscNumGauge1.Minimum = -30
        Me.hscNumGauge1.Name = "hscNumGauge1"
        Me.hscNumGauge1.Size = New System.Drawing.Size(100, 20)
        Me.hscNumGauge1.TabIndex = 74
        '
        'NumberGauge2
        '
        Me.NumberGauge2.AutoRedraw = False
        Me.NumberGauge2.BackFrame.BackColor = System.Drawing.Color.Black
        Me.NumberGauge2.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.NumberGauge2.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ForwardDiagonal
        Me.NumberGauge2.BackFrame.FrameLight = System.Drawing.Color.White
        Me.NumberGauge2.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.NumberGauge2.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.standard
        Me.NumberGauge2.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Simple
        Me.NumberGauge2.Location = New System.Drawing.Point(15, 28)
        Me.NumberGauge2.Name = "NumberGauge2"
        NumberGauge12.BackFrame.BackColor = System.Drawing.Color.Black
        NumberGauge12.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        NumberGauge12.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ForwardDiagonal
        NumberGauge12.BackFrame.FrameLight = System.Drawing.Color.White
        NumberGauge12.BackFrame.FrameShadow = System.Drawing.Color.Black
        NumberGauge12.DecimalBackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(50, Byte), CType(0, Byte))
        NumberGauge12.DecimalColor = System.Drawing.Color.YellowGreen
        NumberGauge12.DigitalOffset = New Steware.Wincontrol.Gauges.GaugeLocation(4, 0)
        NumberGauge12.DigitNumber = 4
        NumberGauge12.LeadingZeros = True
        NumberGauge12.LedDigital.SegmentWidth = 18
        NumberGauge12.LedDigital.Size = 88
        NumberGauge12.LedDigital.Style = Steware.Wincontrol.Gauges.LedDigitalStyle.Style3
        NumberGauge12.Name = "NumberGauge"
        NumberGauge12.ShowSign = True
        NumberGauge12.Style = Steware.Wincontrol.Gauges.NumberGaugeStyle.LedDigital
        NumberGauge12.WheelDigital.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.NumberGauge2.NumberGauges.Add(NumberGauge12)
        Me.NumberGauge2.Size = New System.Drawing.Size(263, 106)
        Me.NumberGauge2.TabIndex = 73
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(16, 140)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 20)
        Me.Label26.TabIndex = 72
        Me.Label26.Text = "Angle:"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(1, 1)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(294, 22)
        Me.Label27.TabIndex = 31
        Me.Label27.Text = "Italic LED"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.DimGray
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(18, 186)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(300, 166)
        Me.Label28.TabIndex = 74
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label29)
        Me.Panel10.Controls.Add(Me.cobNumGauge1)
        Me.Panel10.Controls.Add(Me.NumberGauge1)
        Me.Panel10.Controls.Add(Me.Label30)
        Me.Panel10.Location = New System.Drawing.Point(18, 8)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(298, 166)
        Me.Panel10.TabIndex = 72
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(6, 138)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(66, 20)
        Me.Label29.TabIndex = 72
        Me.Label29.Text = "LED Style:"
        '
        'cobNumGauge1
        '
        Me.cobNumGauge1.Items.AddRange(New Object() {"0-7SegmentA", "1-7SegmentB", "2-14SegmentA", "3-14SegmentB"})
        Me.cobNumGauge1.Location = New System.Drawing.Point(72, 134)
        Me.cobNumGauge1.Name = "cobNumGauge1"
        Me.cobNumGauge1.Size = New System.Drawing.Size(110, 23)
        Me.cobNumGauge1.TabIndex = 71
        Me.cobNumGauge1.Text = "0-7SegmentB"
        '
        'NumberGauge1
        '
        Me.NumberGauge1.AutoRedraw = False
        Me.NumberGauge1.BackFrame.BackColor = System.Drawing.Color.Black
        Me.NumberGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.NumberGauge1.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ForwardDiagonal
        Me.NumberGauge1.BackFrame.FrameLight = System.Drawing.Color.White
        Me.NumberGauge1.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.NumberGauge1.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.standard
        Me.NumberGauge1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Simple
        Me.NumberGauge1.Location = New System.Drawing.Point(4, 28)
        Me.NumberGauge1.Name = "NumberGauge1"
        NumberGauge11.BackFrame.BackColor = System.Drawing.Color.Black
        NumberGauge11.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        NumberGauge11.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ForwardDiagonal
        NumberGauge11.BackFrame.FrameLight = System.Drawing.Color.White
        NumberGauge11.BackFrame.FrameShadow = System.Drawing.Color.Black
        NumberGauge11.DecimalBackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(50, Byte), CType(0, Byte))
        NumberGauge11.DecimalColor = System.Drawing.Color.YellowGreen
        NumberGauge11.DigitNumber = 5
        NumberGauge11.LeadingZeros = True
        NumberGauge11.LedDigital.SegmentWidth = 18
        NumberGauge11.LedDigital.Size = 82
        NumberGauge11.LedDigital.Style = Steware.Wincontrol.Gauges.LedDigitalStyle.Style2
        NumberGauge11.Name = "NumberGauge"
        NumberGauge11.ShowSign = True
        NumberGauge11.Style = Steware.Wincontrol.Gauges.NumberGaugeStyle.LedDigital
        NumberGauge11.Value = 25
        NumberGauge11.WheelDigital.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.NumberGauge1.NumberGauges.Add(NumberGauge11)
        Me.NumberGauge1.Size = New System.Drawing.Size(288, 94)
        Me.NumberGauge1.TabIndex = 66
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(1, 1)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(294, 22)
        Me.Label30.TabIndex = 31
        Me.Label30.Text = "7 and 14 Segments LED"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.DimGray
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(18, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(300, 166)
        Me.Label31.TabIndex = 71
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.txtNumGauge2)
        Me.Panel11.Controls.Add(Me.NumberGauge3)
        Me.Panel11.Controls.Add(Me.Label32)
        Me.Panel11.Location = New System.Drawing.Point(48, 362)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(594, 120)
        Me.Panel11.TabIndex = 69
        '
        'txtNumGauge2
        '
        Me.txtNumGauge2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNumGauge2.Location = New System.Drawing.Point(474, 2)
        Me.txtNumGauge2.Name = "txtNumGauge2"
        Me.txtNumGauge2.Size = New System.Drawing.Size(115, 21)
        Me.txtNumGauge2.TabIndex = 69
        Me.txtNumGauge2.Text = "NumberGauge"
        Me.txtNumGauge2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumberGauge3
        '
        Me.NumberGauge3.AutoRedraw = False
        Me.NumberGauge3.BackFrame.BackColor = System.Drawing.Color.Black
        Me.NumberGauge3.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.NumberGauge3.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ForwardDiagonal
        Me.NumberGauge3.BackFrame.FrameLight = System.Drawing.Color.White
        Me.NumberGauge3.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.NumberGauge3.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.standard
        Me.NumberGauge3.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Simple
        Me.NumberGauge3.Location = New System.Drawing.Point(8, 30)
        Me.NumberGauge3.Name = "NumberGauge3"
        NumberGauge10.BackFrame.BackColor = System.Drawing.Color.Black
        NumberGauge10.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        NumberGauge10.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ForwardDiagonal
        NumberGauge10.BackFrame.FrameLight = System.Drawing.Color.White
        NumberGauge10.BackFrame.FrameShadow = System.Drawing.Color.Black
        NumberGauge10.DataType = Steware.Wincontrol.Gauges.NumberGaugeDataType.StringAndNumber
        NumberGauge10.DecimalBackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(50, Byte), CType(0, Byte))
        NumberGauge10.DecimalColor = System.Drawing.Color.YellowGreen
        NumberGauge10.DigitNumber = 12
        NumberGauge10.LeadingZeros = True
        NumberGauge10.LedDigital.OffColor = System.Drawing.Color.FromArgb(CType(100, Byte), CType(0, Byte), CType(0, Byte))
        NumberGauge10.LedDigital.OnColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(200, Byte), CType(0, Byte))
        NumberGauge10.LedDigital.SegmentWidth = 18
        NumberGauge10.LedDigital.Size = 82
        NumberGauge10.LedDigital.Style = Steware.Wincontrol.Gauges.LedDigitalStyle.Style4
        NumberGauge10.Name = "NumberGauge"
        NumberGauge10.ShowSign = True
        NumberGauge10.Style = Steware.Wincontrol.Gauges.NumberGaugeStyle.LedDigital
        NumberGauge10.Text = "NumerGauge"
        NumberGauge10.WheelDigital.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.NumberGauge3.NumberGauges.Add(NumberGauge10)
        Me.NumberGauge3.Size = New System.Drawing.Size(578, 80)
        Me.NumberGauge3.TabIndex = 68
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(1, 1)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(471, 22)
        Me.Label32.TabIndex = 31
        Me.Label32.Text = "String LED"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.DimGray
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(48, 364)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(596, 120)
        Me.Label33.TabIndex = 68
        '
        'palStateGauge
        '
        Me.palStateGauge.BackColor = System.Drawing.SystemColors.Control
        Me.palStateGauge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.palStateGauge.Controls.Add(Me.Label34)
        Me.palStateGauge.Controls.Add(Me.Panel12)
        Me.palStateGauge.Controls.Add(Me.Label37)
        Me.palStateGauge.Controls.Add(Me.Panel13)
        Me.palStateGauge.Controls.Add(Me.Label39)
        Me.palStateGauge.Controls.Add(Me.StateGauge4)
        Me.palStateGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.palStateGauge.Location = New System.Drawing.Point(154, 104)
        Me.palStateGauge.Name = "palStateGauge"
        Me.palStateGauge.Size = New System.Drawing.Size(683, 494)
        Me.palStateGauge.TabIndex = 67
        Me.palStateGauge.Visible = False
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(340, 252)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(218, 22)
        Me.Label34.TabIndex = 79
        Me.Label34.Text = "Non-Linear indicators"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.StateGauge3)
        Me.Panel12.Controls.Add(Me.cobStateGauge1)
        Me.Panel12.Controls.Add(Me.Label35)
        Me.Panel12.Controls.Add(Me.Label36)
        Me.Panel12.Location = New System.Drawing.Point(352, 10)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(298, 184)
        Me.Panel12.TabIndex = 75
        '
        'StateGauge3
        '
        Me.StateGauge3.AutoRedraw = False
        Me.StateGauge3.BackFrame.BackColor = System.Drawing.Color.Gray
        Me.StateGauge3.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.StateGauge3.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BackwardDiagonal
        Me.StateGauge3.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.RaisedInner
        Me.StateGauge3.BackFrame.BorderWidth = 0
        Me.StateGauge3.BackFrame.FrameInWidth = 1.0!
        Me.StateGauge3.BackFrame.FrameLight = System.Drawing.Color.White
        Me.StateGauge3.BackFrame.FrameOutWidth = 2.0!
        Me.StateGauge3.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.StateGauge3.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.standard
        Me.StateGauge3.Location = New System.Drawing.Point(9, 37)
        Me.StateGauge3.Name = "StateGauge3"
        Me.StateGauge3.Size = New System.Drawing.Size(278, 108)
        StateGauge3_StateGauge3.BackColor = System.Drawing.Color.Transparent
        StateGauge3_StateGauge3.Cursor = System.Windows.Forms.Cursors.Hand
        StateGauge3_StateGauge3.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator17.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.RaisedInner
        Indicator17.Color = System.Drawing.Color.FromArgb(CType(0, Byte), CType(50, Byte), CType(0, Byte))
        Indicator17.GradientEndColor = System.Drawing.Color.YellowGreen
        Indicator17.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Vertical
        Indicator17.Name = "Indicator"
        Indicator17.ShadowOffset = 2
        Indicator17.Style = Steware.Wincontrol.Gauges.IndicatorStyle.Ellipse
        StateGauge3_StateGauge3.Indicators.Add(Indicator17)
        StateGauge3_StateGauge3.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Percent
        StateGauge3_StateGauge3.Location = New Steware.Wincontrol.Gauges.GaugeLocation(36, 5)
        StateGauge3_StateGauge3.Name = "StateGauge"
        StateGauge3_StateGauge3.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        StateGauge3_StateGauge3.Size = New Steware.Wincontrol.Gauges.GaugeSize(27, 90)
        State17.Color = System.Drawing.Color.Green
        State17.GradientEndColor = System.Drawing.Color.White
        State17.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Vertical
        State17.Name = "State"
        StateGauge3_StateGauge3.States.Add(State17)
        StateGauge3_StateGauge5.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte))
        StateGauge3_StateGauge5.Cursor = System.Windows.Forms.Cursors.Hand
        StateGauge3_StateGauge5.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator16.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.RaisedInner
        Indicator16.Color = System.Drawing.Color.FromArgb(CType(50, Byte), CType(0, Byte), CType(0, Byte))
        Indicator16.GradientEndColor = System.Drawing.Color.Red
        Indicator16.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Vertical
        Indicator16.Name = "Indicator"
        Indicator16.ShadowOffset = 2
        Indicator16.Style = Steware.Wincontrol.Gauges.IndicatorStyle.Ellipse
        StateGauge3_StateGauge5.Indicators.Add(Indicator16)
        StateGauge3_StateGauge5.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Percent
        StateGauge3_StateGauge5.Location = New Steware.Wincontrol.Gauges.GaugeLocation(6, 5)
        StateGauge3_StateGauge5.Name = "StateGauge0"
        StateGauge3_StateGauge5.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        StateGauge3_StateGauge5.Size = New Steware.Wincontrol.Gauges.GaugeSize(27, 90)
        State16.GradientEndColor = System.Drawing.Color.White
        State16.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Vertical
        State16.Name = "State"
        StateGauge3_StateGauge5.States.Add(State16)
        StateGauge3_StateGauge7.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte))
        StateGauge3_StateGauge7.Cursor = System.Windows.Forms.Cursors.Hand
        StateGauge3_StateGauge7.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator18.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.RaisedInner
        Indicator18.Color = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(50, Byte))
        Indicator18.GradientEndColor = System.Drawing.Color.Blue
        Indicator18.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Vertical
        Indicator18.Name = "Indicator"
        Indicator18.ShadowOffset = 2
        Indicator18.Style = Steware.Wincontrol.Gauges.IndicatorStyle.Ellipse
        StateGauge3_StateGauge7.Indicators.Add(Indicator18)
        StateGauge3_StateGauge7.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Percent
        StateGauge3_StateGauge7.Location = New Steware.Wincontrol.Gauges.GaugeLocation(67, 5)
        StateGauge3_StateGauge7.Name = "StateGauge1"
        StateGauge3_StateGauge7.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        StateGauge3_StateGauge7.Size = New Steware.Wincontrol.Gauges.GaugeSize(27, 90)
        State18.Color = System.Drawing.Color.Blue
        State18.GradientEndColor = System.Drawing.Color.White
        State18.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Vertical
        State18.Name = "State"
        StateGauge3_StateGauge7.States.Add(State18)
        Me.StateGauge3.StateGauges.Add(StateGauge3_StateGauge3)
        Me.StateGauge3.StateGauges.Add(StateGauge3_StateGauge5)
        Me.StateGauge3.StateGauges.Add(StateGauge3_StateGauge7)
        Me.StateGauge3.TabIndex = 82
        '
        'cobStateGauge1
        '
        Me.cobStateGauge1.Items.AddRange(New Object() {"0-Rectangle", "1-Ellipse", "2-RoundRect"})
        Me.cobStateGauge1.Location = New System.Drawing.Point(94, 150)
        Me.cobStateGauge1.Name = "cobStateGauge1"
        Me.cobStateGauge1.Size = New System.Drawing.Size(112, 23)
        Me.cobStateGauge1.TabIndex = 81
        Me.cobStateGauge1.Text = "1-Ellipse"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(8, 154)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(86, 20)
        Me.Label35.TabIndex = 80
        Me.Label35.Text = "Indicator Style:"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(1, 1)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(294, 22)
        Me.Label36.TabIndex = 31
        Me.Label36.Text = "Single Indicator"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.DimGray
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(352, 12)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(300, 184)
        Me.Label37.TabIndex = 74
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.StateGauge1)
        Me.Panel13.Controls.Add(Me.Label38)
        Me.Panel13.Controls.Add(Me.StateGauge2)
        Me.Panel13.Location = New System.Drawing.Point(18, 8)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(304, 386)
        Me.Panel13.TabIndex = 72
        '
        'StateGauge1
        '
        Me.StateGauge1.AutoRedraw = False
        Me.StateGauge1.BackFrame.BackColor = System.Drawing.Color.Gray
        Me.StateGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.StateGauge1.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BackwardDiagonal
        Me.StateGauge1.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.RaisedInner
        Me.StateGauge1.BackFrame.BorderWidth = 0
        Me.StateGauge1.BackFrame.FrameInWidth = 1.0!
        Me.StateGauge1.BackFrame.FrameLight = System.Drawing.Color.White
        Me.StateGauge1.BackFrame.FrameOutWidth = 2.0!
        Me.StateGauge1.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.StateGauge1.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.standard
        Me.StateGauge1.Location = New System.Drawing.Point(8, 34)
        Me.StateGauge1.Name = "StateGauge1"
        Me.StateGauge1.Size = New System.Drawing.Size(140, 338)
    End Sub

#End Region

End Class
