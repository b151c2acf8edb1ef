<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrNumberGauge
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
        Me.components = New System.ComponentModel.Container
        Dim NumberGauge_S1 As Steware.Wincontrol.Gauges.NumberGauge = New Steware.Wincontrol.Gauges.NumberGauge
        Dim NumberGauge_2 As Steware.Wincontrol.Gauges.NumberGauge = New Steware.Wincontrol.Gauges.NumberGauge
        Dim NumberGauge_S2 As Steware.Wincontrol.Gauges.NumberGauge = New Steware.Wincontrol.Gauges.NumberGauge
        Dim NumberGauge_3 As Steware.Wincontrol.Gauges.NumberGauge = New Steware.Wincontrol.Gauges.NumberGauge
        Dim NumberGauge_4 As Steware.Wincontrol.Gauges.NumberGauge = New Steware.Wincontrol.Gauges.NumberGauge
        Dim NumberGauge_1 As Steware.Wincontrol.Gauges.NumberGauge = New Steware.Wincontrol.Gauges.NumberGauge
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrNumberGauge))
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.txtNumGauge2 = New System.Windows.Forms.TextBox
        Me.NumberGauge3 = New Steware.Wincontrol.Gauges.Gauge
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.hscNumGauge1 = New System.Windows.Forms.HScrollBar
        Me.NumberGauge2 = New Steware.Wincontrol.Gauges.Gauge
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txtNumGauge1 = New System.Windows.Forms.TextBox
        Me.NumberGauge4 = New Steware.Wincontrol.Gauges.Gauge
        Me.NumberGauge6 = New Steware.Wincontrol.Gauges.Gauge
        Me.Label23 = New System.Windows.Forms.Label
        Me.NumberGauge5 = New Steware.Wincontrol.Gauges.Gauge
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.NumberGauge1 = New Steware.Wincontrol.Gauges.Gauge
        Me.cobNumGauge1 = New System.Windows.Forms.ComboBox
        Me.timNumGauge1 = New System.Windows.Forms.Timer(Me.components)
        Me.timNumGauge2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox9.SuspendLayout()
        CType(Me.NumberGauge3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.NumberGauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NumberGauge4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberGauge6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberGauge5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.NumberGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtNumGauge2)
        Me.GroupBox9.Controls.Add(Me.NumberGauge3)
        Me.GroupBox9.Location = New System.Drawing.Point(90, 440)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(594, 136)
        Me.GroupBox9.TabIndex = 87
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "String LED:"
        '
        'txtNumGauge2
        '
        Me.txtNumGauge2.Location = New System.Drawing.Point(466, 107)
        Me.txtNumGauge2.Name = "txtNumGauge2"
        Me.txtNumGauge2.Size = New System.Drawing.Size(119, 20)
        Me.txtNumGauge2.TabIndex = 69
        Me.txtNumGauge2.Text = "NumberGauge"
        Me.txtNumGauge2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumberGauge3
        '
        Me.NumberGauge3.AutoRedraw = False
        Me.NumberGauge3.BackFrame.BackColor = System.Drawing.Color.Black
        Me.NumberGauge3.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.NumberGauge3.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LeftToRight
        Me.NumberGauge3.BackFrame.FrameLight = System.Drawing.Color.White
        Me.NumberGauge3.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.NumberGauge3.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Low
        Me.NumberGauge3.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.FlatSimple
        Me.NumberGauge3.Location = New System.Drawing.Point(7, 21)
        Me.NumberGauge3.Name = "NumberGauge3"
        NumberGauge_S1.BackFrame.BackColor = System.Drawing.Color.Black
        NumberGauge_S1.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        NumberGauge_S1.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LeftToRight
        NumberGauge_S1.BackFrame.FrameLight = System.Drawing.Color.White
        NumberGauge_S1.BackFrame.FrameShadow = System.Drawing.Color.Black
        NumberGauge_S1.DataType = Steware.Wincontrol.Gauges.NumberGaugeDataType.String
        NumberGauge_S1.DecimalBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer))
        NumberGauge_S1.DecimalColor = System.Drawing.Color.YellowGreen
        NumberGauge_S1.DigitNumber = 12
        NumberGauge_S1.LeadingZeros = True
        NumberGauge_S1.LedDigital.OffColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        NumberGauge_S1.LedDigital.OnColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer))
        NumberGauge_S1.LedDigital.SegmentWidth = 18
        NumberGauge_S1.LedDigital.Size = 82
        NumberGauge_S1.LedDigital.Style = Steware.Wincontrol.Gauges.LedDigitalStyle.Segment14_B
        NumberGauge_S1.Location = New Steware.Wincontrol.Gauges.GaugeLocation(0, 0)
        NumberGauge_S1.Name = "NumberGauge"
        NumberGauge_S1.ShowSign = True
        NumberGauge_S1.Size = New Steware.Wincontrol.Gauges.GaugeSize(100, 100)
        NumberGauge_S1.Style = Steware.Wincontrol.Gauges.NumberGaugeStyle.LED_Digital
        NumberGauge_S1.Text = "NumerGauge"
        NumberGauge_S1.WheelDigital.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.NumberGauge3.NumberGauges.Add(NumberGauge_S1)
        Me.NumberGauge3.Size = New System.Drawing.Size(578, 80)
        Me.NumberGauge3.TabIndex = 68
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.hscNumGauge1)
        Me.GroupBox8.Controls.Add(Me.NumberGauge2)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Location = New System.Drawing.Point(48, 259)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(310, 164)
        Me.GroupBox8.TabIndex = 86
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Italic LED:"
        '
        'hscNumGauge1
        '
        Me.hscNumGauge1.LargeChange = 1
        Me.hscNumGauge1.Location = New System.Drawing.Point(61, 134)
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
        Me.NumberGauge2.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LeftToRight
        Me.NumberGauge2.BackFrame.FrameLight = System.Drawing.Color.White
        Me.NumberGauge2.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.NumberGauge2.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Low
        Me.NumberGauge2.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.FlatSimple
        Me.NumberGauge2.Location = New System.Drawing.Point(9, 21)
        Me.NumberGauge2.Name = "NumberGauge2"
        NumberGauge_2.BackFrame.BackColor = System.Drawing.Color.Black
        NumberGauge_2.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        NumberGauge_2.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LeftToRight
        NumberGauge_2.BackFrame.FrameLight = System.Drawing.Color.White
        NumberGauge_2.BackFrame.FrameShadow = System.Drawing.Color.Black
        NumberGauge_2.DecimalBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer))
        NumberGauge_2.DecimalColor = System.Drawing.Color.YellowGreen
        NumberGauge_2.DigitalOffset = New Steware.Wincontrol.Gauges.GaugeLocation(4.0!, 0.0!)
        NumberGauge_2.DigitNumber = 4
        NumberGauge_2.LeadingZeros = True
        NumberGauge_2.LedDigital.SegmentWidth = 18
        NumberGauge_2.LedDigital.Size = 88
        NumberGauge_2.LedDigital.Style = Steware.Wincontrol.Gauges.LedDigitalStyle.Segment14_A
        NumberGauge_2.Location = New Steware.Wincontrol.Gauges.GaugeLocation(0, 0)
        NumberGauge_2.Name = "NumberGauge"
        NumberGauge_2.ShowSign = True
        NumberGauge_2.Size = New Steware.Wincontrol.Gauges.GaugeSize(100, 100)
        NumberGauge_2.Style = Steware.Wincontrol.Gauges.NumberGaugeStyle.LED_Digital
        NumberGauge_2.WheelDigital.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.NumberGauge2.NumberGauges.Add(NumberGauge_2)
        Me.NumberGauge2.Size = New System.Drawing.Size(288, 99)
        Me.NumberGauge2.TabIndex = 73
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(21, 134)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 20)
        Me.Label26.TabIndex = 72
        Me.Label26.Text = "Angle:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtNumGauge1)
        Me.GroupBox7.Controls.Add(Me.NumberGauge4)
        Me.GroupBox7.Controls.Add(Me.NumberGauge6)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.NumberGauge5)
        Me.GroupBox7.Location = New System.Drawing.Point(388, 77)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(314, 315)
        Me.GroupBox7.TabIndex = 85
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Label/Wheel Digits:"
        '
        'txtNumGauge1
        '
        Me.txtNumGauge1.Location = New System.Drawing.Point(99, 286)
        Me.txtNumGauge1.Name = "txtNumGauge1"
        Me.txtNumGauge1.Size = New System.Drawing.Size(84, 20)
        Me.txtNumGauge1.TabIndex = 81
        Me.txtNumGauge1.Text = "Gauge"
        Me.txtNumGauge1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumberGauge4
        '
        Me.NumberGauge4.AutoRedraw = False
        Me.NumberGauge4.BackFrame.BackColor = System.Drawing.Color.Black
        Me.NumberGauge4.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.NumberGauge4.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LeftToRight
        Me.NumberGauge4.BackFrame.FrameLight = System.Drawing.Color.White
        Me.NumberGauge4.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.NumberGauge4.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Low
        Me.NumberGauge4.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.FlatSimple
        Me.NumberGauge4.Location = New System.Drawing.Point(9, 23)
        Me.NumberGauge4.Name = "NumberGauge4"
        NumberGauge_3.BackFrame.BackColor = System.Drawing.Color.Black
        NumberGauge_3.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        NumberGauge_3.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LeftToRight
        NumberGauge_3.BackFrame.FrameLight = System.Drawing.Color.White
        NumberGauge_3.BackFrame.FrameShadow = System.Drawing.Color.Black
        NumberGauge_3.DecimalBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer))
        NumberGauge_3.DecimalColor = System.Drawing.Color.YellowGreen
        NumberGauge_3.DigitalOffset = New Steware.Wincontrol.Gauges.GaugeLocation(2.0!, 0.0!)
        NumberGauge_3.DigitNumber = 6
        NumberGauge_3.LeadingZeros = True
        NumberGauge_3.LedDigital.Angle = 4
        NumberGauge_3.LedDigital.SegmentWidth = 18
        NumberGauge_3.LedDigital.Size = 88
        NumberGauge_3.LedDigital.Style = Steware.Wincontrol.Gauges.LedDigitalStyle.Segment14_A
        NumberGauge_3.Location = New Steware.Wincontrol.Gauges.GaugeLocation(0, 0)
        NumberGauge_3.Name = "NumberGauge"
        NumberGauge_3.ShowSign = True
        NumberGauge_3.Size = New Steware.Wincontrol.Gauges.GaugeSize(100, 100)
        NumberGauge_3.Style = Steware.Wincontrol.Gauges.NumberGaugeStyle.WheelDigital
        NumberGauge_3.Value = 25.55
        NumberGauge_3.WheelDigital.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        NumberGauge_3.WheelDigital.Color = System.Drawing.Color.Black
        NumberGauge_3.WheelDigital.DigitalColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        NumberGauge_3.WheelDigital.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        NumberGauge_3.WheelDigital.GradientEndColor = System.Drawing.Color.White
        NumberGauge_3.WheelDigital.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.RoundCenter
        NumberGauge_3.WheelDigital.Height = 120
        Me.NumberGauge4.NumberGauges.Add(NumberGauge_3)
        Me.NumberGauge4.Size = New System.Drawing.Size(294, 74)
        Me.NumberGauge4.TabIndex = 78
        '
        'NumberGauge6
        '
        Me.NumberGauge6.BackFrame.BackColor = System.Drawing.Color.Black
        Me.NumberGauge6.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.NumberGauge6.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LeftToRight
        Me.NumberGauge6.BackFrame.FrameLight = System.Drawing.Color.White
        Me.NumberGauge6.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.NumberGauge6.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Low
        Me.NumberGauge6.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.FlatSimple
        Me.NumberGauge6.Location = New System.Drawing.Point(7, 200)
        Me.NumberGauge6.Name = "NumberGauge6"
        NumberGauge_4.BackFrame.BackColor = System.Drawing.Color.Black
        NumberGauge_4.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        NumberGauge_4.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LeftToRight
        NumberGauge_4.BackFrame.FrameLight = System.Drawing.Color.White
        NumberGauge_4.BackFrame.FrameShadow = System.Drawing.Color.Black
        NumberGauge_4.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Low
        NumberGauge_4.DataType = Steware.Wincontrol.Gauges.NumberGaugeDataType.String
        NumberGauge_4.DigitNumber = 6
        NumberGauge_4.Location = New Steware.Wincontrol.Gauges.GaugeLocation(0, 0)
        NumberGauge_4.Name = "NumberGauge"
        NumberGauge_4.Size = New Steware.Wincontrol.Gauges.GaugeSize(100, 100)
        NumberGauge_4.Style = Steware.Wincontrol.Gauges.NumberGaugeStyle.WheelDigital
        NumberGauge_4.Text = "Gauge"
        NumberGauge_4.WheelDigital.Color = System.Drawing.Color.Black
        NumberGauge_4.WheelDigital.DigitalColor = System.Drawing.Color.Blue
        NumberGauge_4.WheelDigital.DigitalFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumberGauge_4.WheelDigital.GradientEndColor = System.Drawing.Color.White
        NumberGauge_4.WheelDigital.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.RoundCenter
        Me.NumberGauge6.NumberGauges.Add(NumberGauge_4)
        Me.NumberGauge6.Size = New System.Drawing.Size(294, 74)
        Me.NumberGauge6.TabIndex = 80
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(19, 288)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(82, 20)
        Me.Label23.TabIndex = 82
        Me.Label23.Text = "Wheel String:"
        '
        'NumberGauge5
        '
        Me.NumberGauge5.AutoRedraw = False
        Me.NumberGauge5.BackFrame.BackColor = System.Drawing.Color.Black
        Me.NumberGauge5.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.NumberGauge5.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LeftToRight
        Me.NumberGauge5.BackFrame.FrameLight = System.Drawing.Color.White
        Me.NumberGauge5.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.NumberGauge5.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Low
        Me.NumberGauge5.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.FlatSimple
        Me.NumberGauge5.Location = New System.Drawing.Point(9, 111)
        Me.NumberGauge5.Name = "NumberGauge5"
        NumberGauge_S2.BackFrame.BackColor = System.Drawing.Color.Black
        NumberGauge_S2.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        NumberGauge_S2.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LeftToRight
        NumberGauge_S2.BackFrame.FrameLight = System.Drawing.Color.White
        NumberGauge_S2.BackFrame.FrameShadow = System.Drawing.Color.Black
        NumberGauge_S2.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Thin3DInset
        NumberGauge_S2.DecimalBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer))
        NumberGauge_S2.DecimalColor = System.Drawing.Color.YellowGreen
        NumberGauge_S2.DigitalOffset = New Steware.Wincontrol.Gauges.GaugeLocation(2.0!, 0.0!)
        NumberGauge_S2.DigitNumber = 6
        NumberGauge_S2.LeadingZeros = True
        NumberGauge_S2.LedDigital.Angle = 4
        NumberGauge_S2.LedDigital.SegmentWidth = 18
        NumberGauge_S2.LedDigital.Size = 88
        NumberGauge_S2.LedDigital.Style = Steware.Wincontrol.Gauges.LedDigitalStyle.Segment14_A
        NumberGauge_S2.Location = New Steware.Wincontrol.Gauges.GaugeLocation(0, 0)
        NumberGauge_S2.Name = "NumberGauge"
        NumberGauge_S2.ShowSign = True
        NumberGauge_S2.Size = New Steware.Wincontrol.Gauges.GaugeSize(100, 100)
        NumberGauge_S2.Style = Steware.Wincontrol.Gauges.NumberGaugeStyle.WheelDigital
        NumberGauge_S2.Value = 25.55
        NumberGauge_S2.WheelDigital.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        NumberGauge_S2.WheelDigital.Color = System.Drawing.Color.Black
        NumberGauge_S2.WheelDigital.DigitalColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        NumberGauge_S2.WheelDigital.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        NumberGauge_S2.WheelDigital.GradientEndColor = System.Drawing.Color.White
        NumberGauge_S2.WheelDigital.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.RoundCenter
        NumberGauge_S2.WheelDigital.Height = 120
        NumberGauge_S2.WheelDigital.Shape = Steware.Wincontrol.Gauges.WheelShape.Tiny
        Me.NumberGauge5.NumberGauges.Add(NumberGauge_S2)
        Me.NumberGauge5.Size = New System.Drawing.Size(294, 74)
        Me.NumberGauge5.TabIndex = 79
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.NumberGauge1)
        Me.GroupBox6.Controls.Add(Me.cobNumGauge1)
        Me.GroupBox6.Location = New System.Drawing.Point(48, 78)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(310, 164)
        Me.GroupBox6.TabIndex = 84
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "7 and 14 Segments LED:"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(14, 134)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(66, 20)
        Me.Label29.TabIndex = 72
        Me.Label29.Text = "LED Style:"
        '
        'NumberGauge1
        '
        Me.NumberGauge1.AutoRedraw = False
        Me.NumberGauge1.BackFrame.BackColor = System.Drawing.Color.Black
        Me.NumberGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.NumberGauge1.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LeftToRight
        Me.NumberGauge1.BackFrame.FrameLight = System.Drawing.Color.White
        Me.NumberGauge1.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.NumberGauge1.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Low
        Me.NumberGauge1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.FlatSimple
        Me.NumberGauge1.Location = New System.Drawing.Point(12, 24)
        Me.NumberGauge1.Name = "NumberGauge1"
        NumberGauge_1.BackFrame.BackColor = System.Drawing.Color.Black
        NumberGauge_1.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        NumberGauge_1.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LeftToRight
        NumberGauge_1.BackFrame.FrameLight = System.Drawing.Color.White
        NumberGauge_1.BackFrame.FrameShadow = System.Drawing.Color.Black
        NumberGauge_1.DecimalBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer))
        NumberGauge_1.DecimalColor = System.Drawing.Color.YellowGreen
        NumberGauge_1.DigitNumber = 5
        NumberGauge_1.LeadingZeros = True
        NumberGauge_1.LedDigital.SegmentWidth = 18
        NumberGauge_1.LedDigital.Size = 82
        NumberGauge_1.LedDigital.Style = Steware.Wincontrol.Gauges.LedDigitalStyle.Segment7_B
        NumberGauge_1.Location = New Steware.Wincontrol.Gauges.GaugeLocation(0, 0)
        NumberGauge_1.Name = "NumberGauge"
        NumberGauge_1.ShowSign = True
        NumberGauge_1.Size = New Steware.Wincontrol.Gauges.GaugeSize(100, 100)
        NumberGauge_1.Style = Steware.Wincontrol.Gauges.NumberGaugeStyle.LED_Digital
        NumberGauge_1.Value = 25.0R
        NumberGauge_1.WheelDigital.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.NumberGauge1.NumberGauges.Add(NumberGauge_1)
        Me.NumberGauge1.Size = New System.Drawing.Size(288, 94)
        Me.NumberGauge1.TabIndex = 66
        '
        'cobNumGauge1
        '
        Me.cobNumGauge1.Items.AddRange(New Object() {"0-7SegmentA", "1-7SegmentB", "2-14SegmentA", "3-14SegmentB"})
        Me.cobNumGauge1.Location = New System.Drawing.Point(80, 130)
        Me.cobNumGauge1.Name = "cobNumGauge1"
        Me.cobNumGauge1.Size = New System.Drawing.Size(110, 21)
        Me.cobNumGauge1.TabIndex = 71
        Me.cobNumGauge1.Text = "0-7SegmentB"
        '
        'timNumGauge1
        '
        Me.timNumGauge1.Enabled = True
        Me.timNumGauge1.Interval = 500
        '
        'timNumGauge2
        '
        Me.timNumGauge2.Enabled = True
        Me.timNumGauge2.Interval = 200
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(742, 34)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'ctrNumberGauge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Name = "ctrNumberGauge"
        Me.Size = New System.Drawing.Size(750, 614)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.NumberGauge3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.NumberGauge2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.NumberGauge4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberGauge6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberGauge5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.NumberGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNumGauge2 As System.Windows.Forms.TextBox
    Friend WithEvents NumberGauge3 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents hscNumGauge1 As System.Windows.Forms.HScrollBar
    Friend WithEvents NumberGauge2 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNumGauge1 As System.Windows.Forms.TextBox
    Friend WithEvents NumberGauge4 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents NumberGauge6 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents NumberGauge5 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents NumberGauge1 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents cobNumGauge1 As System.Windows.Forms.ComboBox
    Friend WithEvents timNumGauge1 As System.Windows.Forms.Timer
    Friend WithEvents timNumGauge2 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
