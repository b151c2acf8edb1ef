Imports Steware.Wincontrol.Gauges

Partial Public Class Gauges
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim AnnularGauge2 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular7 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular8 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular9 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Knob2 As Steware.Wincontrol.Gauges.Knob = New Steware.Wincontrol.Gauges.Knob
        Dim AnnularScale2 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim AnnularGauge1 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular4 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular5 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular6 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Knob1 As Steware.Wincontrol.Gauges.Knob = New Steware.Wincontrol.Gauges.Knob
        Dim AnnularScale1 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim GaugeLabel3 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim LinearGauge4 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim Band1 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim Band2 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim Band3 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim LinearPointer3 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim LinearScale8 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim StateGauge1 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator1 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State1 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim State2 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim AnnularGauge4 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular2 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim AnnularPointer4 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularScale5 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim GaugeLabel2 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim LinearGauge7 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim LinearPointer4 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim LinearScale11 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim AnnularGauge3 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular1 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular2s As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular3 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim AnnularPointer3 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularScale4 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim CustomTickLabel1 As Steware.Wincontrol.Gauges.CustomTickLabel = New Steware.Wincontrol.Gauges.CustomTickLabel
        Dim GaugeLabel1 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim NumberGauge1 As Steware.Wincontrol.Gauges.NumberGauge = New Steware.Wincontrol.Gauges.NumberGauge
        Dim AnnularGauge5 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular10 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular11 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular12 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim AnnularPointer1 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularScale3 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim GaugeLabel4 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        '
        'Annular7
        '
        Annular7.BorderColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Annular7.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Annular7.Color = System.Drawing.Color.Blue
        Annular7.EndValue = 20
        Annular7.EndWidth = 5
        Annular7.Name = "Annular"
        Annular7.StartWidth = 5
        '
        'Annular8
        '
        Annular8.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Annular8.Color = System.Drawing.Color.Cyan
        Annular8.EndValue = 80
        Annular8.EndWidth = 5
        Annular8.Name = "Annular0"
        Annular8.StartValue = 20
        Annular8.StartWidth = 5
        '
        'Annular9
        '
        Annular9.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Annular9.EndWidth = 5
        Annular9.Name = "Annular1"
        Annular9.StartValue = 80
        Annular9.StartWidth = 5
        '
        'AnnularGauge2
        '
        AnnularGauge2.Annulars.Add(Annular7)
        AnnularGauge2.Annulars.Add(Annular8)
        AnnularGauge2.Annulars.Add(Annular9)
        AnnularGauge2.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge2.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        AnnularGauge2.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularGauge2.BackFrame.FrameInWidth = 1
        AnnularGauge2.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge2.BackFrame.FrameOutWidth = 4
        AnnularGauge2.BackFrame.FrameShadow = System.Drawing.Color.Black
        AnnularGauge2.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        '
        'Knob2
        '
        Knob2.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Knob2.CapStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Knob2.CapStyle.Color = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(255, Byte))
        Knob2.CapStyle.GradientEndColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Knob2.CapStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromLeft
        Knob2.CapStyle.Radius = 60
        Knob2.CapStyle.ShadowOffset = 2
        Knob2.CapStyle.Visible = True
        Knob2.Color = System.Drawing.Color.White
        Knob2.Cursor = System.Windows.Forms.Cursors.Hand
        Knob2.GradientEndColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Knob2.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromLeft
        Knob2.MarkStyle.Alignment = Steware.Wincontrol.Gauges.AlignmentStyle.Far
        Knob2.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Knob2.MarkStyle.GradientEndColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(0, Byte))
        Knob2.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromMiddle
        Knob2.MarkStyle.Length = -40
        Knob2.MarkStyle.Position = 60
        Knob2.MarkStyle.ShadowOffset = 1
        Knob2.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle
        Knob2.MarkStyle.Width = 15
        Knob2.Name = "Knob"
        Knob2.ShadowOffset = 3
        Knob2.Shape = Steware.Wincontrol.Gauges.KnobShape.Ellipse
        AnnularGauge2.Knobs.Add(Knob2)
        AnnularGauge2.Name = "AnnularGauge"
        AnnularScale2.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularScale2.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale2.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromMiddle
        AnnularScale2.MajorTick.Length = -15
        AnnularScale2.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Round
        AnnularScale2.MajorTick.Width = 8
        AnnularScale2.MaxPin.Value = 100
        AnnularScale2.MaxPin.Visible = False
        AnnularScale2.MinorTick.Interval = 2
        AnnularScale2.MinorTick.Length = 8
        AnnularScale2.MinorTick.Position = -2
        AnnularScale2.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Square
        AnnularScale2.MinorTick.Width = 2
        AnnularScale2.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularScale2.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale2.MinPin.Length = 10
        AnnularScale2.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle
        AnnularScale2.MinPin.Visible = False
        AnnularScale2.MinPin.Width = 5
        AnnularScale2.Name = "AnnularScale"
        AnnularScale2.Radius = 43
        AnnularScale2.TickLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        AnnularScale2.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale2.TickLabel.Position = 12
        AnnularScale2.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Rotate
        AnnularGauge2.Scales.Add(AnnularScale2)
        Me.gauKnob2.AnnularGauges.Add(AnnularGauge2)
        Me.gauKnob2.AutoRedraw = False
        Me.gauKnob2.BackColor = System.Drawing.SystemColors.Control
        Me.gauKnob2.BackFrame.BackColor = System.Drawing.Color.White
        Me.gauKnob2.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.gauKnob2.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Me.gauKnob2.BackFrame.FrameLight = System.Drawing.Color.White
        Me.gauKnob2.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.gauKnob2.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        Me.gauKnob2.Location = New System.Drawing.Point(424, 116)
        Me.gauKnob2.Name = "gauKnob2"
        Me.gauKnob2.Size = New System.Drawing.Size(108, 110)
        Me.gauKnob2.TabIndex = 24
        '
        'Annular4
        '
        Annular4.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Annular4.Color = System.Drawing.Color.Blue
        Annular4.EndValue = 20
        Annular4.EndWidth = 5
        Annular4.Name = "Annular"
        Annular4.StartWidth = 5
        '
        'Annular5
        '
        Annular5.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Annular5.Color = System.Drawing.Color.Cyan
        Annular5.EndValue = 80
        Annular5.EndWidth = 5
        Annular5.Name = "Annular0"
        Annular5.StartValue = 20
        Annular5.StartWidth = 5
        '
        'Annular6
        '
        Annular6.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Annular6.EndWidth = 5
        Annular6.Name = "Annular1"
        Annular6.StartValue = 80
        Annular6.StartWidth = 5
        '
        'AnnularGauge1
        '
        AnnularGauge1.Annulars.Add(Annular4)
        AnnularGauge1.Annulars.Add(Annular5)
        AnnularGauge1.Annulars.Add(Annular6)
        AnnularGauge1.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        AnnularGauge1.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularGauge1.BackFrame.FrameInWidth = 1
        AnnularGauge1.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge1.BackFrame.FrameOutWidth = 4
        AnnularGauge1.BackFrame.FrameShadow = System.Drawing.Color.Black
        AnnularGauge1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        '
        'Knob1
        '
        Knob1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Knob1.CapStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Knob1.CapStyle.Color = System.Drawing.Color.White
        Knob1.CapStyle.GradientEndColor = System.Drawing.Color.Black
        Knob1.CapStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromLeft
        Knob1.CapStyle.Radius = 60
        Knob1.CapStyle.ShadowOffset = 2
        Knob1.CapStyle.Visible = True
        Knob1.Color = System.Drawing.Color.White
        Knob1.Cursor = System.Windows.Forms.Cursors.Hand
        Knob1.GradientEndColor = System.Drawing.Color.Black
        Knob1.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromLeft
        Knob1.MarkStyle.Alignment = Steware.Wincontrol.Gauges.AlignmentStyle.Far
        Knob1.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Knob1.MarkStyle.GradientEndColor = System.Drawing.Color.Yellow
        Knob1.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromMiddle
        Knob1.MarkStyle.Length = -40
        Knob1.MarkStyle.Position = 60
        Knob1.MarkStyle.ShadowOffset = 1
        Knob1.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle
        Knob1.MarkStyle.Width = 15
        Knob1.Maximum = 200
        Knob1.Name = "Knob"
        Knob1.ShadowOffset = 3
        Knob1.Shape = Steware.Wincontrol.Gauges.KnobShape.Rectangle
        Knob1.SnapValue = 1
        AnnularGauge1.Knobs.Add(Knob1)
        AnnularGauge1.Name = "AnnularGauge"
        AnnularScale1.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularScale1.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale1.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromMiddle
        AnnularScale1.MajorTick.Length = -15
        AnnularScale1.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Round
        AnnularScale1.MajorTick.Width = 8
        AnnularScale1.MaxPin.Value = 100
        AnnularScale1.MaxPin.Visible = False
        AnnularScale1.MinorTick.Interval = 2
        AnnularScale1.MinorTick.Length = 8
        AnnularScale1.MinorTick.Position = -2
        AnnularScale1.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Square
        AnnularScale1.MinorTick.Width = 2
        AnnularScale1.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularScale1.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale1.MinPin.Length = 10
        AnnularScale1.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle
        AnnularScale1.MinPin.Visible = False
        AnnularScale1.MinPin.Width = 5
        AnnularScale1.Name = "AnnularScale"
        AnnularScale1.Radius = 43
        AnnularScale1.TickLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        AnnularScale1.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale1.TickLabel.Position = 12
        AnnularScale1.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Rotate
        AnnularGauge1.Scales.Add(AnnularScale1)
        Me.gauKnob1.AnnularGauges.Add(AnnularGauge1)
        Me.gauKnob1.AutoRedraw = False
        Me.gauKnob1.BackColor = System.Drawing.SystemColors.Control
        Me.gauKnob1.BackFrame.BackColor = System.Drawing.Color.White
        Me.gauKnob1.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.gauKnob1.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Me.gauKnob1.BackFrame.FrameLight = System.Drawing.Color.White
        Me.gauKnob1.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.gauKnob1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        Me.gauKnob1.Location = New System.Drawing.Point(302, 112)
        Me.gauKnob1.Name = "gauKnob1"
        Me.gauKnob1.Size = New System.Drawing.Size(114, 116)
        Me.gauKnob1.TabIndex = 23
        '
        'gauLiVolt
        '
        Me.gauLiVolt.AutoRedraw = False
        Me.gauLiVolt.BackFrame.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.gauLiVolt.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.gauLiVolt.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromMiddle
        Me.gauLiVolt.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Me.gauLiVolt.BackFrame.BorderWidth = 0
        Me.gauLiVolt.BackFrame.FrameLight = System.Drawing.Color.LightSkyBlue
        Me.gauLiVolt.BackFrame.FrameShadow = System.Drawing.Color.DarkSlateBlue
        Me.gauLiVolt.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Style4
        '
        'GaugeLabel3
        '
        GaugeLabel3.BackColor = System.Drawing.Color.Black
        GaugeLabel3.BackStyle = Steware.Wincontrol.Gauges.LabelBackStyle.Style3
        GaugeLabel3.BorderColor = System.Drawing.Color.Yellow
        GaugeLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        GaugeLabel3.Location = New Steware.Wincontrol.Gauges.GaugeLocation(58.0!, 67.0!)
        GaugeLabel3.Name = "GaugeLabel"
        GaugeLabel3.Size = New Steware.Wincontrol.Gauges.GaugeSize(15.0!, 21.0!)
        GaugeLabel3.Text = "Volt"
        GaugeLabel3.TextShadowOffset = 3
        Me.gauLiVolt.Labels.Add(GaugeLabel3)
        LinearGauge4.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        '
        'Band1
        '
        Band1.Color = System.Drawing.Color.Blue
        Band1.EndValue = 25
        Band1.Name = "Band"
        '
        'Band2
        '
        Band2.Color = System.Drawing.Color.Yellow
        Band2.EndValue = 75
        Band2.Name = "Band0"
        Band2.StartValue = 25
        '
        'Band3
        '
        Band3.Name = "Band1"
        Band3.StartValue = 75
        LinearGauge4.Bands.Add(Band1)
        LinearGauge4.Bands.Add(Band2)
        LinearGauge4.Bands.Add(Band3)
        LinearGauge4.Name = "LinearGauge"
        LinearPointer3.BorderColor = System.Drawing.Color.Black
        LinearPointer3.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        LinearPointer3.Color = System.Drawing.Color.Red
        LinearPointer3.MarkStyle.Length = 100
        LinearPointer3.MarkStyle.ShadowOffset = 3
        LinearPointer3.Name = "LinearPointer"
        LinearPointer3.Position = 3
        LinearPointer3.Value = 50
        LinearPointer3.Width = 3
        LinearGauge4.Pointers.Add(LinearPointer3)
        LinearScale8.EndPosition = 93
        LinearScale8.MajorTick.Interval = 20
        LinearScale8.MajorTick.Length = 21
        LinearScale8.MajorTick.ShadowOffset = 3
        LinearScale8.MajorTick.Width = 2
        LinearScale8.MaxPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        LinearScale8.MaxPin.Color = System.Drawing.Color.Red
        LinearScale8.MaxPin.GradientEndColor = System.Drawing.Color.Yellow
        LinearScale8.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromRight
        LinearScale8.MaxPin.Length = 10
        LinearScale8.MaxPin.ShadowOffset = 3
        LinearScale8.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Square
        LinearScale8.MaxPin.Value = 100
        LinearScale8.MaxPin.Width = 10
        LinearScale8.MinorTick.Interval = 4
        LinearScale8.MinorTick.Length = 11
        LinearScale8.MinorTick.Width = 1
        LinearScale8.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        LinearScale8.MinPin.Color = System.Drawing.Color.Blue
        LinearScale8.MinPin.GradientEndColor = System.Drawing.Color.Yellow
        LinearScale8.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromRight
        LinearScale8.MinPin.Length = 10
        LinearScale8.MinPin.ShadowOffset = 3
        LinearScale8.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Square
        LinearScale8.MinPin.Width = 10
        LinearScale8.Name = "LinearScale"
        LinearScale8.StartPosition = 6
        LinearScale8.TickLabel.Interval = 20
        LinearScale8.TickLabel.Position = -17
        LinearGauge4.Scales.Add(LinearScale8)
        LinearGauge4.ZOrder = 2
        Me.gauLiVolt.LinearGauges.Add(LinearGauge4)
        Me.gauLiVolt.Location = New System.Drawing.Point(14, 120)
        Me.gauLiVolt.Name = "gauLiVolt"
        Me.gauLiVolt.Size = New System.Drawing.Size(266, 96)
        StateGauge1.BackColor = System.Drawing.Color.Transparent
        StateGauge1.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Indicator1.Color = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(50, Byte))
        Indicator1.GradientEndColor = System.Drawing.Color.Blue
        Indicator1.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromRight
        Indicator1.Length = 75
        Indicator1.Name = "Indicator"
        Indicator1.ShadowOffset = 2
        Indicator1.Style = Steware.Wincontrol.Gauges.IndicatorStyle.Rectangle
        Indicator1.Width = 59
        StateGauge1.Indicators.Add(Indicator1)
        StateGauge1.Location = New Steware.Wincontrol.Gauges.GaugeLocation(39.5!, 69.0!)
        StateGauge1.Name = "StateGauge"
        StateGauge1.Size = New Steware.Wincontrol.Gauges.GaugeSize(20.0!, 20.0!)
        State1.Color = System.Drawing.Color.FromArgb(CType(50, Byte), CType(50, Byte), CType(0, Byte))
        State1.EndValue = 75
        State1.GradientEndColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(100, Byte))
        State1.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromRight
        State1.Name = "State0"
        State1.StartValue = 25
        State2.Color = System.Drawing.Color.FromArgb(CType(50, Byte), CType(0, Byte), CType(0, Byte))
        State2.GradientEndColor = System.Drawing.Color.Red
        State2.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromRight
        State2.Name = "State1"
        State2.StartValue = 75
        StateGauge1.States.Add(State1)
        StateGauge1.States.Add(State2)
        StateGauge1.Value = 100
        Me.gauLiVolt.StateGauges.Add(StateGauge1)
        Me.gauLiVolt.TabIndex = 22
        '
        'Annular2
        '
        Annular2.Color = System.Drawing.Color.Cyan
        Annular2.EndWidth = 5
        Annular2.Name = "Annular"
        Annular2.ShadowOffset = 2
        Annular2.StartWidth = 5
        AnnularGauge4.Annulars.Add(Annular2)
        AnnularGauge4.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge4.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        AnnularGauge4.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularGauge4.BackFrame.FrameInWidth = 1
        AnnularGauge4.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge4.BackFrame.FrameOutWidth = 4
        AnnularGauge4.BackFrame.FrameShadow = System.Drawing.Color.Black
        AnnularGauge4.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        AnnularGauge4.Name = "AnnularGauge"
        '
        'AnnularPointer4
        '
        AnnularPointer4.BorderColor = System.Drawing.Color.Black
        AnnularPointer4.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularPointer4.CapStyle.Radius = 15
        AnnularPointer4.CapStyle.Visible = True
        AnnularPointer4.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer4.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromMiddle
        AnnularPointer4.Length = 145
        AnnularPointer4.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Rotation
        AnnularPointer4.Name = "AnnularPointer"
        AnnularPointer4.Position = 8
        AnnularPointer4.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.Style2
        AnnularPointer4.ShowCap = Steware.Wincontrol.Gauges.ShowCapStyle.Style2
        AnnularPointer4.Width = 14
        AnnularGauge4.Pointers.Add(AnnularPointer4)
        AnnularScale5.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularScale5.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale5.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromMiddle
        AnnularScale5.MajorTick.Length = -15
        AnnularScale5.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Round
        AnnularScale5.MajorTick.Width = 8
        AnnularScale5.MaxPin.Value = 100
        AnnularScale5.MaxPin.Visible = False
        AnnularScale5.MinorTick.Interval = 2
        AnnularScale5.MinorTick.Length = 8
        AnnularScale5.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Square
        AnnularScale5.MinorTick.Width = 2
        AnnularScale5.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularScale5.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale5.MinPin.Length = 10
        AnnularScale5.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle
        AnnularScale5.MinPin.Visible = False
        AnnularScale5.MinPin.Width = 5
        AnnularScale5.Name = "AnnularScale"
        AnnularScale5.TickLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        AnnularScale5.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale5.TickLabel.Position = -15
        AnnularScale5.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Rotate
        AnnularScale5.TickLabel.ShadowOffset = 1
        AnnularGauge4.Scales.Add(AnnularScale5)
        AnnularGauge4.Size = New Steware.Wincontrol.Gauges.GaugeSize(99.0!, 99.0!)
        Me.gauAnMPH1.AnnularGauges.Add(AnnularGauge4)
        Me.gauAnMPH1.AutoRedraw = False
        Me.gauAnMPH1.BackColor = System.Drawing.SystemColors.Control
        Me.gauAnMPH1.BackFrame.BackColor = System.Drawing.Color.White
        Me.gauAnMPH1.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.gauAnMPH1.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Me.gauAnMPH1.BackFrame.FrameLight = System.Drawing.Color.White
        Me.gauAnMPH1.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.gauAnMPH1.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Style4
        Me.gauAnMPH1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style4
        '
        'GaugeLabel2
        '
        GaugeLabel2.BackColor = System.Drawing.Color.Black
        GaugeLabel2.BorderColor = System.Drawing.Color.Yellow
        GaugeLabel2.Font = New System.Drawing.Font("Arial", 9.0!)
        GaugeLabel2.Location = New Steware.Wincontrol.Gauges.GaugeLocation(40.0!, 33.0!)
        GaugeLabel2.Name = "GaugeLabel"
        GaugeLabel2.Size = New Steware.Wincontrol.Gauges.GaugeSize(20.0!, 6.0!)
        GaugeLabel2.Text = "MPH"
        GaugeLabel2.TextColor = System.Drawing.Color.Yellow
        Me.gauAnMPH1.Labels.Add(GaugeLabel2)
        LinearGauge7.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        LinearGauge7.Name = "LinearGauge"
        '
        'LinearPointer4
        '
        LinearPointer4.BorderColor = System.Drawing.Color.Black
        LinearPointer4.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        LinearPointer4.Color = System.Drawing.Color.Red
        LinearPointer4.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        LinearPointer4.MarkStyle.Color = System.Drawing.Color.FromArgb(CType(255, Byte), CType(0, Byte), CType(0, Byte))
        LinearPointer4.MarkStyle.Length = 9
        LinearPointer4.MarkStyle.ShadowOffset = 2
        LinearPointer4.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle
        LinearPointer4.Name = "LinearPointer"
        LinearPointer4.Position = 3
        LinearPointer4.Width = 3
        LinearGauge7.Pointers.Add(LinearPointer4)
        LinearScale11.EndPosition = 70
        LinearScale11.MajorTick.Color = System.Drawing.Color.White
        LinearScale11.MajorTick.Interval = 20
        LinearScale11.MajorTick.Length = 4
        LinearScale11.MajorTick.Width = 1
        LinearScale11.MaxPin.Value = 100
        LinearScale11.MaxPin.Visible = False
        LinearScale11.MinorTick.Color = System.Drawing.Color.White
        LinearScale11.MinorTick.Interval = 4
        LinearScale11.MinorTick.Length = 2
        LinearScale11.MinorTick.Width = 0.5!
        LinearScale11.MinPin.Visible = False
        LinearScale11.Name = "LinearScale"
        LinearScale11.Position = 65
        LinearScale11.StartPosition = 30
        LinearScale11.TickLabel.Color = System.Drawing.Color.Yellow
        LinearScale11.TickLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold)
        LinearScale11.TickLabel.Interval = 20
        LinearScale11.TickLabel.Position = -5
        LinearGauge7.Scales.Add(LinearScale11)
        Me.gauAnMPH1.LinearGauges.Add(LinearGauge7)
        Me.gauAnMPH1.Location = New System.Drawing.Point(22, 228)
        Me.gauAnMPH1.Name = "gauAnMPH1"
        Me.gauAnMPH1.Size = New System.Drawing.Size(240, 246)
        Me.gauAnMPH1.TabIndex = 20
        '
        'Annular1
        '
        Annular1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Annular1.Color = System.Drawing.Color.Blue
        Annular1.EndValue = 20
        Annular1.EndWidth = 5
        Annular1.Name = "Annular"
        Annular1.ShadowOffset = 3
        Annular1.StartWidth = 5
        '
        'Annular2s
        '
        Annular2s.Color = System.Drawing.Color.Cyan
        Annular2s.EndValue = 80
        Annular2s.EndWidth = 5
        Annular2s.Name = "Annular0"
        Annular2s.ShadowOffset = 3
        Annular2s.StartValue = 20
        Annular2s.StartWidth = 5
        '
        'Annular3
        '
        Annular3.EndWidth = 5
        Annular3.Name = "Annular1"
        Annular3.ShadowOffset = 3
        Annular3.StartValue = 80
        Annular3.StartWidth = 5
        AnnularGauge3.Annulars.Add(Annular1)
        AnnularGauge3.Annulars.Add(Annular2s)
        AnnularGauge3.Annulars.Add(Annular3)
        AnnularGauge3.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge3.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        AnnularGauge3.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularGauge3.BackFrame.FrameInWidth = 1
        AnnularGauge3.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge3.BackFrame.FrameOutWidth = 4
        AnnularGauge3.BackFrame.FrameShadow = System.Drawing.Color.Black
        AnnularGauge3.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style3
        AnnularGauge3.Name = "AnnularGauge"
        '
        'AnnularPointer3
        '
        AnnularPointer3.BorderColor = System.Drawing.Color.Black
        AnnularPointer3.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularPointer3.CapStyle.Radius = 15
        AnnularPointer3.CapStyle.Visible = True
        AnnularPointer3.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer3.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromMiddle
        AnnularPointer3.Length = 135
        AnnularPointer3.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Rotation
        AnnularPointer3.Name = "AnnularPointer"
        AnnularPointer3.Position = 8
        AnnularPointer3.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.Style2
        AnnularPointer3.ShowCap = Steware.Wincontrol.Gauges.ShowCapStyle.Style2
        AnnularPointer3.Width = 14
        AnnularGauge3.Pointers.Add(AnnularPointer3)
        '
        'CustomTickLabel1
        '
        CustomTickLabel1.Color = System.Drawing.Color.Red
        CustomTickLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        CustomTickLabel1.Name = "CustomTickLabel"
        CustomTickLabel1.Position = -21
        CustomTickLabel1.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Rotate
        CustomTickLabel1.ShadowOffset = 3
        CustomTickLabel1.Text = "MAX"
        CustomTickLabel1.Value = 100
        AnnularScale4.CustomLabels.Add(CustomTickLabel1)
        AnnularScale4.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularScale4.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale4.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromMiddle
        AnnularScale4.MajorTick.Length = -15
        AnnularScale4.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Round
        AnnularScale4.MajorTick.Width = 8
        AnnularScale4.MaxPin.GradientEndColor = System.Drawing.Color.Yellow
        AnnularScale4.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromRight
        AnnularScale4.MaxPin.Length = 8
        AnnularScale4.MaxPin.Position = -12
        AnnularScale4.MaxPin.ShadowOffset = 2
        AnnularScale4.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Square
        AnnularScale4.MaxPin.Value = 100
        AnnularScale4.MaxPin.Width = 8
        AnnularScale4.MinorTick.Interval = 2
        AnnularScale4.MinorTick.Length = 8
        AnnularScale4.MinorTick.Position = -2
        AnnularScale4.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Square
        AnnularScale4.MinorTick.Width = 2
        AnnularScale4.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularScale4.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale4.MinPin.Length = 10
        AnnularScale4.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle
        AnnularScale4.MinPin.Visible = False
        AnnularScale4.MinPin.Width = 5
        AnnularScale4.Name = "AnnularScale"
        AnnularScale4.TickLabel.EndLabel = Steware.Wincontrol.Gauges.EndLabelStyle.HideLast
        AnnularScale4.TickLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        AnnularScale4.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale4.TickLabel.Position = -20
        AnnularScale4.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Rotate
        AnnularGauge3.Scales.Add(AnnularScale4)
        AnnularGauge3.Size = New Steware.Wincontrol.Gauges.GaugeSize(99.0!, 99.0!)
        Me.gauAnMPH2.AnnularGauges.Add(AnnularGauge3)
        Me.gauAnMPH2.AutoRedraw = False
        Me.gauAnMPH2.BackColor = System.Drawing.SystemColors.Control
        Me.gauAnMPH2.BackFrame.BackColor = System.Drawing.Color.White
        Me.gauAnMPH2.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.gauAnMPH2.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Me.gauAnMPH2.BackFrame.FrameLight = System.Drawing.Color.White
        Me.gauAnMPH2.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.gauAnMPH2.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        '
        'GaugeLabel1
        '
        GaugeLabel1.BackColor = System.Drawing.Color.Black
        GaugeLabel1.BorderColor = System.Drawing.Color.Yellow
        GaugeLabel1.Font = New System.Drawing.Font("Arial", 9.0!)
        GaugeLabel1.Location = New Steware.Wincontrol.Gauges.GaugeLocation(40.0!, 33.0!)
        GaugeLabel1.Name = "GaugeLabel"
        GaugeLabel1.Size = New Steware.Wincontrol.Gauges.GaugeSize(20.0!, 6.0!)
        GaugeLabel1.Text = "MPH"
        GaugeLabel1.TextColor = System.Drawing.Color.Yellow
        Me.gauAnMPH2.Labels.Add(GaugeLabel1)
        Me.gauAnMPH2.Location = New System.Drawing.Point(282, 234)
        Me.gauAnMPH2.Name = "gauAnMPH2"
        NumberGauge1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        NumberGauge1.DigitNumber = 4
        NumberGauge1.LeadingZeros = True
        NumberGauge1.Location = New Steware.Wincontrol.Gauges.GaugeLocation(39.5!, 50.0!)
        NumberGauge1.Name = "NumberGauge"
        NumberGauge1.Size = New Steware.Wincontrol.Gauges.GaugeSize(20.0!, 20.0!)
        NumberGauge1.Style = Steware.Wincontrol.Gauges.NumberGaugeStyle.Style1
        NumberGauge1.Value = 3.55
        NumberGauge1.WheelDigital.Color = System.Drawing.Color.FromArgb(CType(0, Byte), CType(84, Byte), CType(227, Byte))
        NumberGauge1.WheelDigital.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        NumberGauge1.WheelDigital.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Regular
        NumberGauge1.WheelDigital.GradientEndColor = System.Drawing.Color.White
        NumberGauge1.WheelDigital.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Style2
        NumberGauge1.WheelDigital.Width = 87
        Me.gauAnMPH2.NumberGauges.Add(NumberGauge1)
        Me.gauAnMPH2.Size = New System.Drawing.Size(266, 246)
        Me.gauAnMPH2.TabIndex = 19
        '
        'Annular10
        '
        Annular10.Color = System.Drawing.Color.Blue
        Annular10.EndValue = 150
        Annular10.EndWidth = 5
        Annular10.Name = "Annular"
        Annular10.ShadowOffset = 2
        Annular10.StartWidth = 5
        '
        'Annular11
        '
        Annular11.Color = System.Drawing.Color.Yellow
        Annular11.EndValue = 400
        Annular11.EndWidth = 5
        Annular11.Name = "Annular0"
        Annular11.ShadowOffset = 2
        Annular11.StartValue = 150
        Annular11.StartWidth = 5
        '
        'Annular12
        '
        Annular12.EndValue = 500
        Annular12.EndWidth = 5
        Annular12.Name = "Annular1"
        Annular12.ShadowOffset = 2
        Annular12.StartValue = 400
        Annular12.StartWidth = 5
        '
        'AnnularGauge5
        '
        AnnularGauge5.Annulars.Add(Annular10)
        AnnularGauge5.Annulars.Add(Annular11)
        AnnularGauge5.Annulars.Add(Annular12)
        AnnularGauge5.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge5.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        AnnularGauge5.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularGauge5.BackFrame.FrameInWidth = 1
        AnnularGauge5.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge5.BackFrame.FrameOutWidth = 4
        AnnularGauge5.BackFrame.FrameShadow = System.Drawing.Color.Black
        AnnularGauge5.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        AnnularGauge5.Name = "AnnularGauge"
        '
        'AnnularPointer1
        '
        AnnularPointer1.BorderColor = System.Drawing.Color.Black
        AnnularPointer1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularPointer1.CapStyle.Radius = 15
        AnnularPointer1.CapStyle.Visible = True
        AnnularPointer1.Cursor = System.Windows.Forms.Cursors.Hand
        AnnularPointer1.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer1.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromMiddle
        AnnularPointer1.Length = 135
        AnnularPointer1.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Rotation
        AnnularPointer1.Name = "AnnularPointer"
        AnnularPointer1.Position = 10
        AnnularPointer1.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.Style1
        AnnularPointer1.ShowCap = Steware.Wincontrol.Gauges.ShowCapStyle.Style2
        AnnularPointer1.Value = 200
        AnnularPointer1.Width = 14
        AnnularGauge5.Pointers.Add(AnnularPointer1)
        AnnularScale3.Location = New Steware.Wincontrol.Gauges.GaugeLocation(50.0!, 150.0!)
        AnnularScale3.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularScale3.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale3.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FromMiddle
        AnnularScale3.MajorTick.Interval = 50
        AnnularScale3.MajorTick.Length = -8
        AnnularScale3.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Round
        AnnularScale3.MajorTick.Width = 4
        AnnularScale3.Maximum = 500
        AnnularScale3.MaxPin.Value = 100
        AnnularScale3.MaxPin.Visible = False
        AnnularScale3.MinorTick.Interval = 2
        AnnularScale3.MinorTick.Length = 4
        AnnularScale3.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Square
        AnnularScale3.MinorTick.Visible = False
        AnnularScale3.MinorTick.Width = 1.5!
        AnnularScale3.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        AnnularScale3.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale3.MinPin.Length = 10
        AnnularScale3.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle
        AnnularScale3.MinPin.Visible = False
        AnnularScale3.MinPin.Width = 5
        AnnularScale3.Name = "AnnularScale"
        AnnularScale3.Radius = 135
        AnnularScale3.StartAngle = 120
        AnnularScale3.SweepAngle = 120
        AnnularScale3.TickLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        AnnularScale3.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale3.TickLabel.FormatString = "0"
        AnnularScale3.TickLabel.Interval = 100
        AnnularScale3.TickLabel.Position = -12
        AnnularScale3.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Rotate
        AnnularGauge5.Scales.Add(AnnularScale3)
        Me.gauAnVolt.AnnularGauges.Add(AnnularGauge5)
        Me.gauAnVolt.AutoRedraw = False
        Me.gauAnVolt.BackFrame.BackColor = System.Drawing.Color.White
        Me.gauAnVolt.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.gauAnVolt.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Style1
        Me.gauAnVolt.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Style
        Me.gauAnVolt.BackFrame.BorderWidth = 0
        Me.gauAnVolt.BackFrame.FrameLight = System.Drawing.Color.White
        Me.gauAnVolt.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.gauAnVolt.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Style4
        GaugeLabel4.BackColor = System.Drawing.Color.Black
        GaugeLabel4.BackStyle = Steware.Wincontrol.Gauges.LabelBackStyle.Style3
        GaugeLabel4.BorderColor = System.Drawing.Color.Yellow
        GaugeLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        GaugeLabel4.Location = New Steware.Wincontrol.Gauges.GaugeLocation(42.5!, 57.0!)
        GaugeLabel4.Name = "GaugeLabel"
        GaugeLabel4.Size = New Steware.Wincontrol.Gauges.GaugeSize(15.0!, 21.0!)
        GaugeLabel4.Text = "Volt"
        GaugeLabel4.TextShadowOffset = 3
        Me.gauAnVolt.Labels.Add(GaugeLabel4)
        Me.gauAnVolt.Location = New System.Drawing.Point(14, 8)
        Me.gauAnVolt.Name = "gauAnVolt"
        Me.gauAnVolt.Size = New System.Drawing.Size(266, 100)
    End Sub

#End Region

End Class
