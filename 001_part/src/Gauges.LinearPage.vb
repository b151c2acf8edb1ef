Imports Steware.Wincontrol.Gauges

Partial Public Class Gauges
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim StateGauge1 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator1 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State10 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim State11 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim GaugeLabel10 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim GaugeLabel11 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim GaugeLabel12 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim GaugeLabel13 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim NumberGauge1 As Steware.Wincontrol.Gauges.NumberGauge = New Steware.Wincontrol.Gauges.NumberGauge
        Dim StateGauge11 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator10 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State12 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim State13 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim LinearGauge10 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim Band10 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim Band11 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim LinearPointer10 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim PointerBand11 As Steware.Wincontrol.Gauges.PointerBand = New Steware.Wincontrol.Gauges.PointerBand
        Dim LinearPointer11 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim PointerBand12 As Steware.Wincontrol.Gauges.PointerBand = New Steware.Wincontrol.Gauges.PointerBand
        Dim LinearPointer12 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim PointerBand13 As Steware.Wincontrol.Gauges.PointerBand = New Steware.Wincontrol.Gauges.PointerBand
        Dim LinearPointer13 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim PointerBand14 As Steware.Wincontrol.Gauges.PointerBand = New Steware.Wincontrol.Gauges.PointerBand
        Dim LinearScale10 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim LinearGauge11 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim Band12 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim LinearPointer14 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim LinearScale11 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim LinearGauge12 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim Band13 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim Band14 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim Band15 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim LinearPointer15 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim LinearScale12 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim CustomTickLabel10 As Steware.Wincontrol.Gauges.CustomTickLabel = New Steware.Wincontrol.Gauges.CustomTickLabel
        Dim CustomTickLabel11 As Steware.Wincontrol.Gauges.CustomTickLabel = New Steware.Wincontrol.Gauges.CustomTickLabel
        Dim CustomTickMark10 As Steware.Wincontrol.Gauges.CustomTickMark = New Steware.Wincontrol.Gauges.CustomTickMark
        Dim CustomTickMark11 As Steware.Wincontrol.Gauges.CustomTickMark = New Steware.Wincontrol.Gauges.CustomTickMark
        '
        'gauAnVolt
        '
        StateGauge1.BackColor = Color.Transparent
        StateGauge1.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator1.BorderStyle = GaugeBorderStyle.Solid
        Indicator1.Color = Color.Blue
        Indicator1.GradientEndColor = Color.White
        Indicator1.GradientStyle = GradientStyle.HorizontalCenter
        Indicator1.Maximum = 500
        Indicator1.Name = "Indicator"
        Indicator1.ShadowOffset = 1
        Indicator1.Style = IndicatorStyle.Circle
        StateGauge1.Indicators.Add(Indicator1)
        StateGauge1.Location = New GaugeLocation(41.0!, 40.0!)
        StateGauge1.Name = "StateGauge"
        StateGauge1.Size = New GaugeSize(16.0!, 14.0!)
        State10.Color = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        State10.EndValue = 400
        State10.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        State10.GradientStyle = GradientStyle.HorizontalCenter
        State10.Name = "State0"
        State10.StartValue = 150
        State11.EndValue = 500
        State11.GradientEndColor = System.Drawing.Color.White
        State11.GradientStyle = GradientStyle.HorizontalCenter
        State11.Name = "State1"
        State11.StartValue = 400
        StateGauge1.States.Add(State10)
        StateGauge1.States.Add(State11)
        StateGauge1.Value = 450
        gauAnVolt.StateGauges.Add(StateGauge1)
        gauAnVolt.TabIndex = 18
        '
        'gauNumTime
        '
        Me.gauNumTime.AutoRedraw = False
        Me.gauNumTime.BackFrame.BackColor = Color.Black
        Me.gauNumTime.BackFrame.BackGradientEndColor = Color.Black
        Me.gauNumTime.BackFrame.BackGradientStyle = GradientStyle.None
        Me.gauNumTime.BackFrame.FrameLight = Color.White
        Me.gauNumTime.BackFrame.FrameShadow = Color.Black
        Me.gauNumTime.BackFrame.GlassEffect = GlassEffectStyle.Top
        GaugeLabel10.BackStyle = LabelBackStyle.Transparent
        GaugeLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        GaugeLabel10.Location = New GaugeLocation(4.0!, 6.0!)
        GaugeLabel10.Name = "GaugeLabel"
        GaugeLabel10.Size = New GaugeSize(68.0!, 23.0!)
        GaugeLabel10.Text = "REMAINING   TIME"
        GaugeLabel10.TextAlignment = TextAlignment.Center
        GaugeLabel10.TextColor = Color.Yellow
        GaugeLabel11.BackStyle = LabelBackStyle.Transparent
        GaugeLabel11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        GaugeLabel11.Location = New GaugeLocation(76.0!, 27.0!)
        GaugeLabel11.Name = "GaugeLabel0"
        GaugeLabel11.Size = New GaugeSize(17.0!, 17.0!)
        GaugeLabel11.Text = "MIN"
        GaugeLabel11.TextColor = Color.Brown
        GaugeLabel12.BackStyle = LabelBackStyle.Transparent
        GaugeLabel12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        GaugeLabel12.Location = New GaugeLocation(76.0!, 44.0!)
        GaugeLabel12.Name = "GaugeLabel1"
        GaugeLabel12.Size = New GaugeSize(17.0!, 17.0!)
        GaugeLabel12.Text = "AHz"
        GaugeLabel12.TextColor = Color.Brown
        GaugeLabel13.BackStyle = LabelBackStyle.Transparent
        GaugeLabel13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        GaugeLabel13.Location = New GaugeLocation(76.5!, 62.0!)
        GaugeLabel13.Name = "GaugeLabel2"
        GaugeLabel13.Size = New GaugeSize(17.0!, 17.0!)
        GaugeLabel13.Text = "VKw"
        GaugeLabel13.TextColor = Color.Yellow
        Me.gauNumTime.Labels.Add(GaugeLabel10)
        Me.gauNumTime.Labels.Add(GaugeLabel11)
        Me.gauNumTime.Labels.Add(GaugeLabel12)
        Me.gauNumTime.Labels.Add(GaugeLabel13)
        Me.gauNumTime.Location = New System.Drawing.Point(310, 4)
        Me.gauNumTime.Name = "gauNumTime"
        NumberGauge1.BackFrame.BackColor = Color.Black
        NumberGauge1.BackFrame.BackGradientEndColor = Color.Black
        NumberGauge1.BackFrame.BackGradientStyle = GradientStyle.None
        NumberGauge1.BackFrame.FrameLight = Color.White
        NumberGauge1.BackFrame.FrameShadow = Color.Black
        NumberGauge1.BackFrame.Style = BackFrameStyle.None
        NumberGauge1.DecimalDigits = 0
        NumberGauge1.DigitalOffset = New GaugeLocation(4.0!, 0.0!)
        NumberGauge1.LedDigital.SegmentWidth = 18.0!
        NumberGauge1.LedDigital.Size = 85.0!
        NumberGauge1.LedDigital.Style = LedDigitalStyle.Italic
        NumberGauge1.Location = New GaugeLocation(0.0!, 22.0!)
        NumberGauge1.Name = "NumberGauge"
        NumberGauge1.Size = New GaugeSize(77.0!, 73.0!)
        NumberGauge1.Style = NumberGaugeStyle.LedDigital
        NumberGauge1.Value = 100
        NumberGauge1.WheelDigital.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.gauNumTime.NumberGauges.Add(NumberGauge1)
        Me.gauNumTime.Size = New System.Drawing.Size(196, 106)
        StateGauge11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        StateGauge11.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator10.BorderStyle = GaugeBorderStyle.Solid
        Indicator10.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator10.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Indicator10.GradientStyle = GradientStyle.HorizontalCenter
        Indicator10.Maximum = 200
        Indicator10.Name = "Indicator"
        StateGauge11.Indicators.Add(Indicator10)
        StateGauge11.Location = New GaugeLocation(78.0!, 11.0!)
        StateGauge11.Name = "StateGauge"
        StateGauge11.Size = New GaugeSize(15.0!, 12.0!)
        State12.Color = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        State12.EndValue = 200
        State12.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        State12.GradientStyle = GradientStyle.HorizontalCenter
        State12.Name = "State"
        State12.StartValue = 150
        State13.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(200, Byte), Integer))
        State13.EndValue = 50
        State13.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        State13.GradientStyle = GradientStyle.HorizontalCenter
        State13.Name = "State0"
        StateGauge11.States.Add(State12)
        StateGauge11.States.Add(State13)
        StateGauge11.Value = 200
        Me.gauNumTime.StateGauges.Add(StateGauge11)
        Me.gauNumTime.TabIndex = 13
        '
        'timGeneral1
        '
        Me.timGeneral1.Enabled = True
        '
        'timGeneral2
        '
        Me.timGeneral2.Enabled = True
        Me.timGeneral2.Interval = 300
        '
        'timLiGauge1
        '
        Me.timLiGauge1.Interval = 300
        '
        'palLinearGauge
        '
        Me.palLinearGauge.BackColor = System.Drawing.SystemColors.Control
        Me.palLinearGauge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.palLinearGauge.Controls.Add(Me.Panel3)
        Me.palLinearGauge.Controls.Add(Me.Label6)
        Me.palLinearGauge.Controls.Add(Me.Panel2)
        Me.palLinearGauge.Controls.Add(Me.Panel1)
        Me.palLinearGauge.Controls.Add(Me.LinearGauge2)
        Me.palLinearGauge.Controls.Add(Me.Label1)
        Me.palLinearGauge.Controls.Add(Me.Label4)
        Me.palLinearGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.palLinearGauge.Location = New System.Drawing.Point(154, 104)
        Me.palLinearGauge.Name = "palLinearGauge"
        Me.palLinearGauge.Size = New System.Drawing.Size(683, 494)
        Me.palLinearGauge.TabIndex = 47
        Me.palLinearGauge.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.cobLiGauge2)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.cobLiGauge1)
        Me.Panel3.Controls.Add(Me.LinearGauge3)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Location = New System.Drawing.Point(146, 192)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(360, 296)
        Me.Panel3.TabIndex = 32
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(254, 98)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 14)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Direction:"
        '
        'cobLiGauge2
        '
        Me.cobLiGauge2.Items.AddRange(New Object() {"0-Forword", "1-Backword"})
        Me.cobLiGauge2.Location = New System.Drawing.Point(256, 118)
        Me.cobLiGauge2.Name = "cobLiGauge2"
        Me.cobLiGauge2.Size = New System.Drawing.Size(99, 23)
        Me.cobLiGauge2.TabIndex = 35
        Me.cobLiGauge2.Text = "0-Forward"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(254, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 14)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Orientation:"
        '
        'cobLiGauge1
        '
        Me.cobLiGauge1.Items.AddRange(New Object() {"0-Horizontal", "1-Vertical"})
        Me.cobLiGauge1.Location = New System.Drawing.Point(256, 62)
        Me.cobLiGauge1.Name = "cobLiGauge1"
        Me.cobLiGauge1.Size = New System.Drawing.Size(99, 23)
        Me.cobLiGauge1.TabIndex = 33
        Me.cobLiGauge1.Text = "1-Vertical"
        '
        'LinearGauge3
        '
        Me.LinearGauge3.AutoRedraw = False
        Me.LinearGauge3.BackColor = System.Drawing.SystemColors.Control
        Me.LinearGauge3.BackFrame.BackColor = Color.White
        Me.LinearGauge3.BackFrame.BackGradientEndColor = Color.DarkRed
        Me.LinearGauge3.BackFrame.BorderStyle = GaugeBorderStyle.Solid
        Me.LinearGauge3.BackFrame.FrameLight = Color.White
        Me.LinearGauge3.BackFrame.FrameShadow = Color.SaddleBrown
        Me.LinearGauge3.BackFrame.GlassEffect = GlassEffectStyle.Top
        Me.LinearGauge3.BackFrame.Style = BackFrameStyle.None
        LinearGauge10.BackFrame.BorderStyle = GaugeBorderStyle.Solid
        LinearGauge10.BackFrame.Style = BackFrameStyle.None
        '
        'Band10
        '
        Band10.Color = Color.Cyan
        Band10.EndWidth = 1
        Band10.Name = "Band"
        Band10.StartWidth = 1
        '
        'Band11
        '
        Band11.Alignment = AlignmentStyle.Center
        Band11.EndWidth = 8
        Band11.GradientEndColor = Color.Yellow
        Band11.GradientStyle = GradientStyle.Vertical
        Band11.Name = "Band0"
        Band11.Position = -14
        Band11.ShadowOffset = 2
        Band11.StartWidth = 1
        LinearGauge10.Bands.Add(Band10)
        LinearGauge10.Bands.Add(Band11)
        LinearGauge10.Location = New GaugeLocation(0.0!, 0.5!)
        LinearGauge10.Name = "LinearGauge"
        LinearPointer10.BorderColor = System.Drawing.Color.Black
        LinearPointer10.BorderStyle = GaugeBorderStyle.Solid
        LinearPointer10.GradientEndColor = System.Drawing.Color.White
        LinearPointer10.GradientStyle = GradientStyle.VerticalCenter
        LinearPointer10.MouseControl = MouseControlStyle.Relative
        LinearPointer10.Name = "LinearPointer"
        PointerBand11.GradientEndColor = Color.White
        PointerBand11.GradientStyle = GradientStyle.VerticalCenter
        PointerBand11.Name = "PointerBand"
        LinearPointer10.OnBands.Add(PointerBand11)
        LinearPointer10.Position = 18
        LinearPointer10.Shape = LinearPointerShape.Arrow
        LinearPointer10.ShowOnScale = False
        LinearPointer10.Style = LinearPointerStyle.Band
        LinearPointer10.Value = 20
        LinearPointer10.Width = 13
        LinearPointer11.BorderColor = System.Drawing.Color.Black
        LinearPointer11.BorderStyle = GaugeBorderStyle.Solid
        LinearPointer11.GradientEndColor = System.Drawing.Color.White
        LinearPointer11.GradientStyle = GradientStyle.HorizontalCenter
        LinearPointer11.MarkStyle.BorderStyle = GaugeBorderStyle.Solid
        LinearPointer11.MarkStyle.GradientEndColor = Color.Yellow
        LinearPointer11.MarkStyle.GradientStyle = GradientStyle.HorizontalCenter
        LinearPointer11.MarkStyle.Length = 3
        LinearPointer11.MarkStyle.Position = 33
        LinearPointer11.MarkStyle.ShadowOffset = 2
        LinearPointer11.MarkStyle.Style = MarkStyle.Round
        LinearPointer11.MouseControl = MouseControlStyle.Relative
        LinearPointer11.Name = "LinearPointer0"
        PointerBand12.GradientEndColor = Color.Yellow
        PointerBand12.GradientStyle = GradientStyle.HorizontalCenter
        PointerBand12.Name = "PointerBand"
        LinearPointer11.OnBands.Add(PointerBand12)
        LinearPointer11.Position = 33
        LinearPointer11.Style = LinearPointerStyle.BandAndMark
        LinearPointer11.Value = 20
        LinearPointer12.BorderColor = System.Drawing.Color.Black
        LinearPointer12.BorderStyle = GaugeBorderStyle.Solid
        LinearPointer12.GradientEndColor = Color.Yellow
        LinearPointer12.GradientStyle = GradientStyle.VerticalCenter
        LinearPointer12.MarkStyle.BorderStyle = GaugeBorderStyle.Solid
        LinearPointer12.MarkStyle.GradientEndColor = Color.White
        LinearPointer12.MarkStyle.GradientStyle = GradientStyle.HorizontalCenter
        LinearPointer12.MarkStyle.Length = 4
        LinearPointer12.MarkStyle.Position = 48
        LinearPointer12.MarkStyle.ShadowOffset = 2
        LinearPointer12.MarkStyle.Style = MarkStyle.Triangle
        LinearPointer12.MarkStyle.Width = 4
        LinearPointer12.MouseControl = MouseControlStyle.Relative
        LinearPointer12.Name = "LinearPointer1"
        PointerBand13.GradientEndColor = Color.White
        PointerBand13.GradientStyle = GradientStyle.VerticalCenter
        PointerBand13.Name = "PointerBand"
        LinearPointer12.OnBands.Add(PointerBand13)
        LinearPointer12.Position = 48
        LinearPointer12.Shape = LinearPointerShape.Triangle
        LinearPointer12.Style = LinearPointerStyle.BandAndMark
        LinearPointer12.Value = 50
        LinearPointer13.BorderColor = System.Drawing.Color.Black
        LinearPointer13.BorderStyle = GaugeBorderStyle.Solid
        LinearPointer13.Color = System.Drawing.Color.Blue
        LinearPointer13.GradientEndColor = System.Drawing.Color.White
        LinearPointer13.GradientStyle = GradientStyle.HorizontalCenter
        LinearPointer13.MarkStyle.BorderStyle = GaugeBorderStyle.Solid
        LinearPointer13.MarkStyle.Color = System.Drawing.Color.Blue
        LinearPointer13.MarkStyle.GradientEndColor = Color.Yellow
        LinearPointer13.MarkStyle.GradientStyle = GradientStyle.HorizontalCenter
        LinearPointer13.MarkStyle.Position = 64
        LinearPointer13.MarkStyle.ShadowOffset = 2
        LinearPointer13.MarkStyle.Width = 1
        LinearPointer13.MouseControl = MouseControlStyle.Relative
        LinearPointer13.Name = "LinearPointer2"
        PointerBand14.GradientEndColor = Color.White
        PointerBand14.GradientStyle = GradientStyle.HorizontalCenter
        PointerBand14.Name = "PointerBand"
        LinearPointer13.OnBands.Add(PointerBand14)
        LinearPointer13.Position = 64
        LinearPointer13.Shape = LinearPointerShape.Round
        LinearPointer13.Style = LinearPointerStyle.Band
        LinearPointer13.Value = 20
        LinearGauge10.Pointers.Add(LinearPointer10)
        LinearGauge10.Pointers.Add(LinearPointer11)
        LinearGauge10.Pointers.Add(LinearPointer12)
        LinearGauge10.Pointers.Add(LinearPointer13)
        LinearScale10.EndPosition = 95
        LinearScale10.MajorTick.BorderStyle = GaugeBorderStyle.Solid
        LinearScale10.MajorTick.GradientEndColor = System.Drawing.Color.White
        LinearScale10.MajorTick.GradientStyle = GradientStyle.VerticalCenter
        LinearScale10.MajorTick.Length = 6
        LinearScale10.MajorTick.ShadowOffset = 3
        LinearScale10.MajorTick.Width = 1
        LinearScale10.MaxPin.Color = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearScale10.MaxPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearScale10.MaxPin.GradientStyle = GradientStyle.HorizontalCenter
        LinearScale10.MaxPin.Length = 3
        LinearScale10.MaxPin.ShadowOffset = 2
        LinearScale10.MaxPin.Style = MarkStyle.Round
        LinearScale10.MaxPin.Value = 100
        LinearScale10.MinorTick.Interval = 5
        LinearScale10.MinorTick.Width = 0.5!
        LinearScale10.MinPin.BorderStyle = GaugeBorderStyle.Solid
        LinearScale10.MinPin.Color = System.Drawing.Color.DarkGreen
        LinearScale10.MinPin.Enabled = True
        LinearScale10.MinPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearScale10.MinPin.GradientStyle = GradientStyle.HorizontalCenter
        LinearScale10.MinPin.Length = 3
        LinearScale10.MinPin.ShadowOffset = 2
        LinearScale10.MinPin.Style = MarkStyle.Round
        LinearScale10.Name = "LinearScale"
        LinearScale10.Orientation = OrientationStyle.Vertical
        LinearScale10.Position = 26
        LinearScale10.StartPosition = 3
        LinearScale10.TickLabel.Alignment = AlignmentStyle.Center
        LinearScale10.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearScale10.TickLabel.Position = -4
        LinearGauge10.Scales.Add(LinearScale10)
        Me.LinearGauge3.LinearGauges.Add(LinearGauge10)
        Me.LinearGauge3.Location = New System.Drawing.Point(-2, 24)
        Me.LinearGauge3.Name = "LinearGauge3"
        Me.LinearGauge3.Size = New System.Drawing.Size(254, 264)
        Me.LinearGauge3.TabIndex = 32
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(356, 22)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Band Pointers"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = Color.DimGray
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(148, 194)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(360, 296)
        Me.Label6.TabIndex = 33
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.LinearGauge1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(4, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(502, 184)
        Me.Panel2.TabIndex = 30
        '
        'LinearGauge1
        '
        Me.LinearGauge1.AutoRedraw = False
        Me.LinearGauge1.BackFrame.BackColor = Color.White
        Me.LinearGauge1.BackFrame.BackGradientEndColor = Color.FromArgb(CType(CType(113, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.LinearGauge1.BackFrame.BorderStyle = GaugeBorderStyle.Solid
        Me.LinearGauge1.BackFrame.FrameInWidth = 3
        Me.LinearGauge1.BackFrame.FrameLight = Color.White
        Me.LinearGauge1.BackFrame.FrameOutWidth = 6
        Me.LinearGauge1.BackFrame.FrameShadow = Color.DarkCyan
        Me.LinearGauge1.BackFrame.Style = BackFrameStyle.Rectangle
        LinearGauge11.BackFrame.BorderStyle = GaugeBorderStyle.Solid
        LinearGauge11.BackFrame.Style = BackFrameStyle.None
        Band12.Color = Color.Cyan
        Band12.Name = "Band"
        Band12.ShadowOffset = 2
        LinearGauge11.Bands.Add(Band12)
        LinearGauge11.Name = "LinearGauge"
        LinearPointer14.BorderColor = Color.Black
        LinearPointer14.BorderStyle = GaugeBorderStyle.Solid
        LinearPointer14.BorderWidth = 2
        LinearPointer14.Cursor = System.Windows.Forms.Cursors.Hand
        LinearPointer14.GradientEndColor = Color.White
        LinearPointer14.GradientStyle = GradientStyle.Center
        LinearPointer14.MarkStyle.BorderStyle = GaugeBorderStyle.Solid
        LinearPointer14.MarkStyle.Color = System.Drawing.Color.Blue
        LinearPointer14.MarkStyle.Length = 15
        LinearPointer14.MarkStyle.Position = 9
        LinearPointer14.MarkStyle.ShadowOffset = 3
        LinearPointer14.MarkStyle.Style = MarkStyle.Diamond
        LinearPointer14.MarkStyle.Width = 5
        LinearPointer14.MouseControl = MouseControlStyle.Relative
        LinearPointer14.Name = "LinearPointer"
        LinearPointer14.Position = -1
        LinearPointer14.Value = 55
        LinearPointer14.Width = 8
        LinearGauge11.Pointers.Add(LinearPointer14)
        LinearScale11.EndPosition = 90
        LinearScale11.MajorTick.BorderStyle = GaugeBorderStyle.Solid
        LinearScale11.MajorTick.GradientEndColor = System.Drawing.Color.White
        LinearScale11.MajorTick.GradientStyle = GradientStyle.VerticalCenter
        LinearScale11.MajorTick.Length = 10
        LinearScale11.MajorTick.ShadowOffset = 2
        LinearScale11.MajorTick.Width = 1
        LinearScale11.MaxPin.Color = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearScale11.MaxPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearScale11.MaxPin.GradientStyle = GradientStyle.HorizontalCenter
        LinearScale11.MaxPin.ShadowOffset = 2
        LinearScale11.MaxPin.Style = MarkStyle.Round
        LinearScale11.MaxPin.Value = 100
        LinearScale11.MaxPin.Width = 5
        LinearScale11.MinorTick.Interval = 2
        LinearScale11.MinorTick.Width = 1
        LinearScale11.MinPin.BorderStyle = GaugeBorderStyle.Solid
        LinearScale11.MinPin.Color = System.Drawing.Color.DarkGreen
        LinearScale11.MinPin.Enabled = True
        LinearScale11.MinPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearScale11.MinPin.GradientStyle = GradientStyle.HorizontalCenter
        LinearScale11.MinPin.ShadowOffset = 2
        LinearScale11.MinPin.Style = MarkStyle.Round
        LinearScale11.MinPin.Width = 5
        LinearScale11.Name = "LinearScale"
        LinearScale11.Position = 70
        LinearScale11.StartPosition = 10
        LinearScale11.TickLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LinearScale11.TickLabel.Position = -10
        LinearGauge11.Scales.Add(LinearScale11)
        LinearGauge12.BackFrame.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        LinearGauge12.BackFrame.Style = BackFrameStyle.None
        Band13.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(200, Byte), Integer))
        Band13.EndValue = 20
        Band13.GradientEndColor = System.Drawing.Color.White
        Band13.GradientStyle = GradientStyle.Center
        Band13.Name = "Band"
        Band14.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(0, Byte), Integer))
        Band14.EndValue = 80
        Band14.GradientEndColor = System.Drawing.Color.White
        Band14.GradientStyle = GradientStyle.Center
        Band14.Name = "Band0"
        Band14.StartValue = 20
        Band15.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Band15.GradientEndColor = System.Drawing.Color.White
        Band15.GradientStyle = GradientStyle.Center
        Band15.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Band15.Name = "Band1"
        Band15.StartValue = 80
        LinearGauge12.Bands.Add(Band13)
        LinearGauge12.Bands.Add(Band14)
        LinearGauge12.Bands.Add(Band15)
        LinearGauge12.Name = "LinearGauge0"
        LinearPointer15.BorderColor = System.Drawing.Color.Black
        LinearPointer15.BorderStyle = GaugeBorderStyle.Solid
        LinearPointer15.Color = System.Drawing.Color.Blue
        LinearPointer15.Cursor = System.Windows.Forms.Cursors.Hand
        LinearPointer15.MarkStyle.BorderStyle = GaugeBorderStyle.Solid
        LinearPointer15.MarkStyle.Color = System.Drawing.Color.Red
        LinearPointer15.MarkStyle.Length = 45
        LinearPointer15.MarkStyle.ShadowOffset = 3
        LinearPointer15.MarkStyle.Width = 1.5!
        LinearPointer15.MouseControl = MouseControlStyle.Click
        LinearPointer15.Name = "LinearPointer"
        LinearPointer15.Value = 80
        LinearPointer15.Width = 7
        LinearGauge12.Pointers.Add(LinearPointer15)
        CustomTickLabel10.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CustomTickLabel10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        CustomTickLabel10.Name = "CustomTickLabel"
        CustomTickLabel10.Position = -10
        CustomTickLabel10.ShadowOffset = 2
        CustomTickLabel10.Text = "High"
        CustomTickLabel10.Value = 80
        CustomTickLabel11.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(200, Byte), Integer))
        CustomTickLabel11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        CustomTickLabel11.Name = "CustomTickLabel0"
        CustomTickLabel11.Position = -10
        CustomTickLabel11.ShadowOffset = 2
        CustomTickLabel11.Text = "Low"
        CustomTickLabel11.Value = 20
        LinearScale12.CustomLabels.Add(CustomTickLabel10)
        LinearScale12.CustomLabels.Add(CustomTickLabel11)
        CustomTickMark10.BorderStyle = GaugeBorderStyle.Solid
        CustomTickMark10.Color = System.Drawing.Color.Blue
        CustomTickMark10.GradientEndColor = System.Drawing.Color.White
        CustomTickMark10.GradientStyle = GradientStyle.HorizontalCenter
        CustomTickMark10.Name = "CustomTickMark"
        CustomTickMark10.ShadowOffset = 2
        CustomTickMark10.Style = MarkStyle.Round
        CustomTickMark10.Value = 20
        CustomTickMark10.Width = 5
        CustomTickMark11.BorderStyle = GaugeBorderStyle.Solid
        CustomTickMark11.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CustomTickMark11.GradientEndColor = System.Drawing.Color.White
        CustomTickMark11.GradientStyle = GradientStyle.HorizontalCenter
        CustomTickMark11.Name = "CustomTickMark0"
        CustomTickMark11.ShadowOffset = 2
        CustomTickMark11.Style = MarkStyle.Round
        CustomTickMark11.Value = 80
        CustomTickMark11.Width = 5
        LinearScale12.CustomTicks.Add(CustomTickMark10)
        LinearScale12.CustomTicks.Add(CustomTickMark11)
        LinearScale12.Direction = DirectionStyle.Backward
        LinearScale12.EndPosition = 90
        LinearScale12.MajorTick.Length = 17
        LinearScale12.MajorTick.ShadowOffset = 2
        LinearScale12.MajorTick.Width = 1
        LinearScale12.MaxPin.BorderStyle = GaugeBorderStyle.Solid
        LinearScale12.MaxPin.Color = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearScale12.MaxPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearScale12.MaxPin.GradientStyle = GradientStyle.HorizontalCenter
        LinearScale12.MaxPin.LabelStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        LinearScale12.MaxPin.LabelStyle.Position = New GaugeLocation(-4.0!, -6.0!)
        LinearScale12.MaxPin.LabelStyle.ShadowOffset = 2
        LinearScale12.MaxPin.LabelStyle.Text = "MAX"
        LinearScale12.MaxPin.LabelStyle.Visible = True
        LinearScale12.MaxPin.Length = 6
        LinearScale12.MaxPin.ShadowOffset = 2
        LinearScale12.MaxPin.Style = MarkStyle.Triangle
        LinearScale12.MaxPin.Value = 102
        LinearScale12.MaxPin.Width = 6
        LinearScale12.MinorTick.Interval = 2
        LinearScale12.MinorTick.Width = 0.5!
        LinearScale12.MinPin.BorderStyle = GaugeBorderStyle.Solid
        LinearScale12.MinPin.Color = System.Drawing.Color.DarkGreen
        LinearScale12.MinPin.Enabled = True
        LinearScale12.MinPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearScale12.MinPin.GradientStyle = GradientStyle.HorizontalCenter
        LinearScale12.MinPin.LabelStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        LinearScale12.MinPin.LabelStyle.Position = New GaugeLocation(8.0!, -6.0!)
        LinearScale12.MinPin.LabelStyle.ShadowOffset = 2
        LinearScale12.MinPin.LabelStyle.Text = "MIN"
        LinearScale12.MinPin.LabelStyle.Visible = True
        LinearScale12.MinPin.Length = 6
        LinearScale12.MinPin.ShadowOffset = 2
        LinearScale12.MinPin.Style = MarkStyle.Triangle
        LinearScale12.MinPin.Value = -2
        LinearScale12.MinPin.Width = 6
        LinearScale12.Name = "LinearScale"
        LinearScale12.Position = 30
        LinearScale12.StartPosition = 10
        LinearScale12.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearScale12.TickLabel.Position = 16
        LinearScale12.TickLabel.ShadowOffset = 2
        LinearGauge12.Scales.Add(LinearScale12)
        Me.LinearGauge1.LinearGauges.Add(LinearGauge11)
        Me.LinearGauge1.LinearGauges.Add(LinearGauge12)
        Me.LinearGauge1.Location = New System.Drawing.Point(2, 26)
        Me.LinearGauge1.Name = "LinearGauge1"
        Me.LinearGauge1.Size = New System.Drawing.Size(490, 152)
        Me.LinearGauge1.TabIndex = 32
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(498, 22)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Mark Pointers"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cobLiGauge3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.LinearGauge6)
        Me.Panel1.Controls.Add(Me.LinearGauge5)
        Me.Panel1.Controls.Add(Me.LinearGauge4)
        Me.Panel1.Location = New System.Drawing.Point(4, 191)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(133, 296)
        Me.Panel1.TabIndex = 28
        '
        'cobLiGauge3
        '
        Me.cobLiGauge3.Items.AddRange(New Object() {"0-None", "1-Relative", "2-Click"})
        Me.cobLiGauge3.Location = New System.Drawing.Point(16, 30)
        Me.cobLiGauge3.Name = "cobLiGauge3"
        Me.cobLiGauge3.Size = New System.Drawing.Size(99, 23)
        Me.cobLiGauge3.TabIndex = 32
        Me.cobLiGauge3.Text = "2-Click"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 22)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Pointer MouseControl"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinearGauge6
        '
        Me.LinearGauge6.AutoRedraw = False
        Me.LinearGauge6.BackFrame.BackColor = Color.Gray
        Me.LinearGauge6.BackFrame.BackGradientEndColor = Color.White
        Me.LinearGauge6.BackFrame.BackGradientStyle = GradientStyle.Center
        Me.LinearGauge6.BackFrame.BorderStyle = GaugeBorderStyle.Solid
        Me.LinearGauge6.BackFrame.BorderWidth = 0
        Me.LinearGauge6.BackFrame.FrameLight = Color.White
        Me.LinearGauge6.BackFrame.FrameShadow = Color.Black
        Me.LinearGauge6.BackFrame.GlassEffect = GlassEffectStyle.Top
        Me.LinearGauge6.BackFrame.Style = BackFrameStyle.None
    End Sub

End Class
