Imports Steware.Wincontrol.Gauges

Partial Public Class Gauges
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim LinearGauge1 As New Steware.Wincontrol.Gauges.LinearGauge()
        Dim LinearPointer1 As New Steware.Wincontrol.Gauges.LinearPointer()
        Dim PointerBand1 As New Steware.Wincontrol.Gauges.PointerBand()
        Dim LinearScale5 As New Steware.Wincontrol.Gauges.LinearScale()
        Dim LinearGauge13 As New Steware.Wincontrol.Gauges.LinearGauge()
        Dim LinearPointer13 As New Steware.Wincontrol.Gauges.LinearPointer()
        Dim PointerBand3 As New Steware.Wincontrol.Gauges.PointerBand()
        Dim LinearScale13 As New Steware.Wincontrol.Gauges.LinearScale()
        Dim LinearGauge12 As New Steware.Wincontrol.Gauges.LinearGauge()
        Dim LinearPointer12 As New Steware.Wincontrol.Gauges.LinearPointer()
        Dim PointerBand31 As New Steware.Wincontrol.Gauges.PointerBand()
        Dim LinearScale121 As New Steware.Wincontrol.Gauges.LinearScale()
        Dim LinearGauge121 As New Steware.Wincontrol.Gauges.LinearGauge()
        Dim LinearPointer121 As New Steware.Wincontrol.Gauges.LinearPointer()
        Dim PointerBand2 As New Steware.Wincontrol.Gauges.PointerBand()
        Dim LinearScale12 As New Steware.Wincontrol.Gauges.LinearScale()
        Dim LinearGauge122 As New Steware.Wincontrol.Gauges.LinearGauge()
        Dim Band2 As New Steware.Wincontrol.Gauges.Band()
        Dim LinearPointer14 As New Steware.Wincontrol.Gauges.LinearPointer()
        Dim LinearScale11 As New Steware.Wincontrol.Gauges.LinearScale()
        Dim CustomTickLabel3 As New Steware.Wincontrol.Gauges.CustomTickLabel()
        Dim CustomTickLabel0 As New Steware.Wincontrol.Gauges.CustomTickLabel()
        Dim CustomTickMark3 As New Steware.Wincontrol.Gauges.CustomTickMark()
        Dim CustomTickMark12 As New Steware.Wincontrol.Gauges.CustomTickMark()
        Dim AnnularGauge6 As New Steware.Wincontrol.Gauges.AnnularGauge()
        Dim Annular4 As New Steware.Wincontrol.Gauges.Annular()
        Dim Annular5 As New Steware.Wincontrol.Gauges.Annular()
        Dim Annular6 As New Steware.Wincontrol.Gauges.Annular()
        Dim Knob2 As New Steware.Wincontrol.Gauges.Knob()
        Dim Knob1 As New Steware.Wincontrol.Gauges.Knob()
        Dim AnnularScale3 As New Steware.Wincontrol.Gauges.AnnularScale()
        Dim AnnularScale1 As New Steware.Wincontrol.Gauges.AnnularScale()
        '
        'LinearGauge6
        '
        LinearGauge1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Vertical
        LinearGauge1.Name = "LinearGauge"
        LinearPointer1.BorderColor = System.Drawing.Color.Black
        LinearPointer1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearPointer1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        LinearPointer1.Cursor = System.Windows.Forms.Cursors.Hand
        LinearPointer1.GradientEndColor = System.Drawing.Color.Yellow
        LinearPointer1.MarkStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearPointer1.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearPointer1.MarkStyle.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        LinearPointer1.MarkStyle.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        LinearPointer1.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        LinearPointer1.MarkStyle.Length = 59.0!
        LinearPointer1.MarkStyle.ShadowOffset = 3
        LinearPointer1.MarkStyle.Width = 25.0!
        LinearPointer1.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.[Auto]
        LinearPointer1.Name = "LinearPointer"
        PointerBand1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        PointerBand1.Name = "PointerBand"
        LinearPointer1.OnBands.Add(PointerBand1)
        LinearPointer1.SnapValue = 5.0R
        LinearPointer1.Style = Steware.Wincontrol.Gauges.LinearPointerStyle.FullMark
        LinearPointer1.Value = 50
        LinearPointer1.Width = 15.0!
        LinearGauge1.Pointers.Add(LinearPointer1)
        LinearScale5.EndPosition = 94.0!
        LinearScale5.MajorTick.GradientEndColor = System.Drawing.Color.White
        LinearScale5.MajorTick.Length = 50.0!
        LinearScale5.MajorTick.Width = 2.0!
        LinearScale5.MaxPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale5.MaxPin.Color = System.Drawing.Color.Red
        LinearScale5.MaxPin.GradientEndColor = System.Drawing.Color.White
        LinearScale5.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        LinearScale5.MaxPin.Length = 10.0!
        LinearScale5.MaxPin.ShadowOffset = 1
        LinearScale5.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle2
        LinearScale5.MaxPin.Value = 100
        LinearScale5.MaxPin.Visible = False
        LinearScale5.MaxPin.Width = 10.0!
        LinearScale5.MinorTick.Interval = 5
        LinearScale5.MinorTick.Length = 40.0!
        LinearScale5.MinorTick.Width = 2.0!
        LinearScale5.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale5.MinPin.Color = System.Drawing.Color.Blue
        LinearScale5.MinPin.GradientEndColor = System.Drawing.Color.White
        LinearScale5.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        LinearScale5.MinPin.Length = 10.0!
        LinearScale5.MinPin.ShadowOffset = 1
        LinearScale5.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle2
        LinearScale5.MinPin.Visible = False
        LinearScale5.MinPin.Width = 10.0!
        LinearScale5.Name = "LinearScale"
        LinearScale5.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        LinearScale5.StartPosition = 6.0!
        LinearScale5.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearScale5.TickLabel.Position = -20.0!
        LinearScale5.TickLabel.Visible = False
        LinearGauge1.Scales.Add(LinearScale5)
        Me.LinearGauge6.LinearGauges.Add(LinearGauge1)
        Me.LinearGauge6.Location = New System.Drawing.Point(82, 48)
        Me.LinearGauge6.Name = "LinearGauge6"
        Me.LinearGauge6.Size = New System.Drawing.Size(38, 254)
        Me.LinearGauge6.TabIndex = 30
        '
        'LinearGauge5
        '
        Me.LinearGauge5.AutoRedraw = False
        Me.LinearGauge5.BackFrame.BackColor = System.Drawing.Color.Gray
        Me.LinearGauge5.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.LinearGauge5.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ForwardDiagonal
        Me.LinearGauge5.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Me.LinearGauge5.BackFrame.BorderWidth = 0
        Me.LinearGauge5.BackFrame.FrameLight = System.Drawing.Color.White
        Me.LinearGauge5.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.LinearGauge5.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.TopHalf
        Me.LinearGauge5.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Vertical
        LinearGauge13.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Vertical
        LinearGauge13.Name = "LinearGauge"
        LinearPointer13.BorderColor = System.Drawing.Color.Black
        LinearPointer13.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearPointer13.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearPointer13.Cursor = System.Windows.Forms.Cursors.Hand
        LinearPointer13.GradientEndColor = System.Drawing.Color.Yellow
        LinearPointer13.MarkStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearPointer13.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearPointer13.MarkStyle.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearPointer13.MarkStyle.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        LinearPointer13.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        LinearPointer13.MarkStyle.Length = 59.0!
        LinearPointer13.MarkStyle.ShadowOffset = 3
        LinearPointer13.MarkStyle.Width = 25.0!
        LinearPointer13.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.[Auto]
        LinearPointer13.Name = "LinearPointer"
        PointerBand3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        PointerBand3.Name = "PointerBand"
        LinearPointer13.OnBands.Add(PointerBand3)
        LinearPointer13.SnapValue = 5.0R
        LinearPointer13.Style = Steware.Wincontrol.Gauges.LinearPointerStyle.FullMark
        LinearPointer13.Value = 50
        LinearPointer13.Width = 15.0!
        LinearGauge13.Pointers.Add(LinearPointer13)
        LinearScale13.EndPosition = 94.0!
        LinearScale13.MajorTick.GradientEndColor = System.Drawing.Color.White
        LinearScale13.MajorTick.Length = 50.0!
        LinearScale13.MajorTick.Width = 2.0!
        LinearScale13.MaxPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale13.MaxPin.Color = System.Drawing.Color.Red
        LinearScale13.MaxPin.GradientEndColor = System.Drawing.Color.White
        LinearScale13.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        LinearScale13.MaxPin.Length = 10.0!
        LinearScale13.MaxPin.ShadowOffset = 1
        LinearScale13.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle2
        LinearScale13.MaxPin.Value = 100
        LinearScale13.MaxPin.Visible = False
        LinearScale13.MaxPin.Width = 10.0!
        LinearScale13.MinorTick.Interval = 5
        LinearScale13.MinorTick.Length = 40.0!
        LinearScale13.MinorTick.Width = 2.0!
        LinearScale13.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale13.MinPin.Color = System.Drawing.Color.Blue
        LinearScale13.MinPin.GradientEndColor = System.Drawing.Color.White
        LinearScale13.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        LinearScale13.MinPin.Length = 10.0!
        LinearScale13.MinPin.ShadowOffset = 1
        LinearScale13.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle2
        LinearScale13.MinPin.Visible = False
        LinearScale13.MinPin.Width = 10.0!
        LinearScale13.Name = "LinearScale"
        LinearScale13.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        LinearScale13.StartPosition = 6.0!
        LinearScale13.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearScale13.TickLabel.Position = -20.0!
        LinearScale13.TickLabel.Visible = False
        LinearGauge13.Scales.Add(LinearScale13)
        Me.LinearGauge5.LinearGauges.Add(LinearGauge13)
        Me.LinearGauge5.Location = New System.Drawing.Point(44, 48)
        Me.LinearGauge5.Name = "LinearGauge5"
        Me.LinearGauge5.Size = New System.Drawing.Size(38, 254)
        Me.LinearGauge5.TabIndex = 29
        '
        'LinearGauge4
        '
        Me.LinearGauge4.AutoRedraw = False
        Me.LinearGauge4.BackFrame.BackColor = System.Drawing.Color.Gray
        Me.LinearGauge4.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.LinearGauge4.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ForwardDiagonal
        Me.LinearGauge4.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Me.LinearGauge4.BackFrame.BorderWidth = 0
        Me.LinearGauge4.BackFrame.FrameLight = System.Drawing.Color.White
        Me.LinearGauge4.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.LinearGauge4.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.TopHalf
        Me.LinearGauge4.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Vertical
        LinearGauge12.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Vertical
        LinearGauge12.Name = "LinearGauge"
        LinearPointer12.BorderColor = System.Drawing.Color.Black
        LinearPointer12.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearPointer12.Color = System.Drawing.Color.Red
        LinearPointer12.Cursor = System.Windows.Forms.Cursors.Hand
        LinearPointer12.GradientEndColor = System.Drawing.Color.Yellow
        LinearPointer12.MarkStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearPointer12.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearPointer12.MarkStyle.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearPointer12.MarkStyle.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        LinearPointer12.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        LinearPointer12.MarkStyle.Length = 59.0!
        LinearPointer12.MarkStyle.ShadowOffset = 3
        LinearPointer12.MarkStyle.Width = 25.0!
        LinearPointer12.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.[Auto]
        LinearPointer12.Name = "LinearPointer"
        PointerBand31.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        PointerBand31.Name = "PointerBand"
        LinearPointer12.OnBands.Add(PointerBand31)
        LinearPointer12.SnapValue = 5.0R
        LinearPointer12.Style = Steware.Wincontrol.Gauges.LinearPointerStyle.FullMark
        LinearPointer12.Value = 50
        LinearPointer12.Width = 15.0!
        LinearGauge12.Pointers.Add(LinearPointer12)
        LinearScale121.EndPosition = 94.0!
        LinearScale121.MajorTick.GradientEndColor = System.Drawing.Color.White
        LinearScale121.MajorTick.Length = 50.0!
        LinearScale121.MajorTick.Width = 2.0!
        LinearScale121.MaxPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale121.MaxPin.Color = System.Drawing.Color.Red
        LinearScale121.MaxPin.GradientEndColor = System.Drawing.Color.White
        LinearScale121.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        LinearScale121.MaxPin.Length = 10.0!
        LinearScale121.MaxPin.ShadowOffset = 1
        LinearScale121.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle2
        LinearScale121.MaxPin.Value = 100
        LinearScale121.MaxPin.Visible = False
        LinearScale121.MaxPin.Width = 10.0!
        LinearScale121.MinorTick.Interval = 5
        LinearScale121.MinorTick.Length = 40.0!
        LinearScale121.MinorTick.Width = 2.0!
        LinearScale121.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale121.MinPin.Color = System.Drawing.Color.Blue
        LinearScale121.MinPin.GradientEndColor = System.Drawing.Color.White
        LinearScale121.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        LinearScale121.MinPin.Length = 10.0!
        LinearScale121.MinPin.ShadowOffset = 1
        LinearScale121.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle2
        LinearScale121.MinPin.Visible = False
        LinearScale121.MinPin.Width = 10.0!
        LinearScale121.Name = "LinearScale"
        LinearScale121.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        LinearScale121.StartPosition = 6.0!
        LinearScale121.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearScale121.TickLabel.Position = -20.0!
        LinearScale121.TickLabel.Visible = False
        LinearGauge12.Scales.Add(LinearScale121)
        Me.LinearGauge4.LinearGauges.Add(LinearGauge12)
        Me.LinearGauge4.Location = New System.Drawing.Point(10, 48)
        Me.LinearGauge4.Name = "LinearGauge4"
        Me.LinearGauge4.Size = New System.Drawing.Size(38, 254)
        Me.LinearGauge4.TabIndex = 28
        '
        'LinearGauge2
        '
        Me.LinearGauge2.BackFrame.BackColor = System.Drawing.Color.White
        Me.LinearGauge2.BackFrame.BackGradientEndColor = System.Drawing.Color.DarkRed
        Me.LinearGauge2.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Me.LinearGauge2.BackFrame.FrameLight = System.Drawing.Color.White
        Me.LinearGauge2.BackFrame.FrameShadow = System.Drawing.Color.SaddleBrown
        Me.LinearGauge2.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.TopHalf
        LinearGauge121.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearGauge121.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Vertical
        LinearGauge121.Location = New Steware.Wincontrol.Gauges.GaugeLocation(50.0!, 0.0!)
        LinearGauge121.Name = "LinearGauge"
        LinearPointer121.BorderColor = System.Drawing.Color.Black
        LinearPointer121.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearPointer121.EndValue = 105
        LinearPointer121.GradientEndColor = System.Drawing.SystemColors.ActiveBorder
        LinearPointer121.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Horizontal
        LinearPointer121.Name = "LinearPointer"
        PointerBand2.GradientEndColor = System.Drawing.Color.Yellow
        PointerBand2.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Horizontal
        PointerBand2.Name = "PointerBand"
        PointerBand2.StartValue = -10
        LinearPointer121.OnBands.Add(PointerBand2)
        LinearPointer121.Shape = Steware.Wincontrol.Gauges.LinearPointerShape.Pearl
        LinearPointer121.ShowOnScale = False
        LinearPointer121.StartValue = -10
        LinearPointer121.Style = Steware.Wincontrol.Gauges.LinearPointerStyle.StartMark
        LinearPointer121.Width = 32.0!
        LinearGauge121.Pointers.Add(LinearPointer121)
        LinearScale12.EndPosition = 90.0!
        LinearScale12.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale12.MajorTick.GradientEndColor = System.Drawing.Color.White
        LinearScale12.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Horizontal
        LinearScale12.MajorTick.Length = 25.0!
        LinearScale12.MajorTick.ShadowOffset = 3
        LinearScale12.MajorTick.Width = 2.0!
        LinearScale12.MaxPin.Color = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearScale12.MaxPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearScale12.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        LinearScale12.MaxPin.ShadowOffset = 2
        LinearScale12.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle2
        LinearScale12.MaxPin.Value = 100
        LinearScale12.MaxPin.Width = 5.0!
        LinearScale12.MinorTick.Interval = 2
        LinearScale12.MinorTick.Length = 11.0!
        LinearScale12.MinorTick.Width = 1.0!
        LinearScale12.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale12.MinPin.Color = System.Drawing.Color.DarkGreen
        LinearScale12.MinPin.Enabled = True
        LinearScale12.MinPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearScale12.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        LinearScale12.MinPin.ShadowOffset = 2
        LinearScale12.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle2
        LinearScale12.MinPin.Width = 5.0!
        LinearScale12.Name = "LinearScale"
        LinearScale12.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        LinearScale12.Position = 40.0!
        LinearScale12.StartPosition = 10.0!
        LinearScale12.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearScale12.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        LinearScale12.TickLabel.FormatString = "##0.0"
        LinearScale12.TickLabel.Position = 28.0!
        LinearGauge121.Scales.Add(LinearScale12)
        LinearGauge121.Size = New Steware.Wincontrol.Gauges.GaugeSize(50.0!, 95.0!)
        '
        'LinearGauge122
        '
        LinearGauge122.BackFrame.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        LinearGauge122.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Vertical
        Band2.Color = System.Drawing.Color.Blue
        Band2.Name = "Band"
        LinearGauge122.Bands.Add(Band2)
        LinearGauge122.Name = "LinearGauge0"
        LinearPointer14.BorderColor = System.Drawing.Color.Black
        LinearPointer14.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearPointer14.Color = System.Drawing.Color.Green
        LinearPointer14.Cursor = System.Windows.Forms.Cursors.Hand
        LinearPointer14.GradientEndColor = System.Drawing.Color.White
        LinearPointer14.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ForwardDiagonal
        LinearPointer14.MarkStyle.Alignment = Steware.Wincontrol.Gauges.AlignmentStyle.Far
        LinearPointer14.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearPointer14.MarkStyle.GradientEndColor = System.Drawing.Color.Yellow
        LinearPointer14.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Horizontal
        LinearPointer14.MarkStyle.Length = -35.0!
        LinearPointer14.MarkStyle.ShadowOffset = 3
        LinearPointer14.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle1
        LinearPointer14.MarkStyle.Width = 16.0!
        LinearPointer14.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.FullMark
        LinearPointer14.Name = "LinearPointer"
        LinearPointer14.ShowOnScale = False
        LinearPointer14.Style = Steware.Wincontrol.Gauges.LinearPointerStyle.FullMark
        LinearPointer14.Width = 16.0!
        LinearGauge122.Pointers.Add(LinearPointer14)
        CustomTickLabel3.Alignment = Steware.Wincontrol.Gauges.AlignmentStyle.Far
        CustomTickLabel3.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CustomTickLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        CustomTickLabel3.Name = "CustomTickLabel"
        CustomTickLabel3.Position = -7.0!
        CustomTickLabel3.ShadowOffset = 2
        CustomTickLabel3.Text = "High"
        CustomTickLabel3.Value = 80
        CustomTickLabel0.Alignment = Steware.Wincontrol.Gauges.AlignmentStyle.Far
        CustomTickLabel0.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(200, Byte), Integer))
        CustomTickLabel0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        CustomTickLabel0.Name = "CustomTickLabel0"
        CustomTickLabel0.Position = -10.0!
        CustomTickLabel0.ShadowOffset = 2
        CustomTickLabel0.Text = "Low"
        CustomTickLabel0.Value = 20
        LinearScale11.CustomLabels.Add(CustomTickLabel3)
        LinearScale11.CustomLabels.Add(CustomTickLabel0)
        CustomTickMark3.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        CustomTickMark3.Color = System.Drawing.Color.Blue
        CustomTickMark3.GradientEndColor = System.Drawing.Color.White
        CustomTickMark3.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        CustomTickMark3.Length = 12.0!
        CustomTickMark3.Name = "CustomTickMark"
        CustomTickMark3.ShadowOffset = 2
        CustomTickMark3.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle2
        CustomTickMark3.Value = 20
        CustomTickMark3.Width = 12.0!
        CustomTickMark12.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        CustomTickMark12.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CustomTickMark12.GradientEndColor = System.Drawing.Color.White
        CustomTickMark12.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        CustomTickMark12.Length = 12.0!
        CustomTickMark12.Name = "CustomTickMark0"
        CustomTickMark12.ShadowOffset = 2
        CustomTickMark12.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle2
        CustomTickMark12.Value = 80
        CustomTickMark12.Width = 12.0!
        LinearScale11.CustomTicks.Add(CustomTickMark3)
        LinearScale11.CustomTicks.Add(CustomTickMark12)
        LinearScale11.EndPosition = 90.0!
        LinearScale11.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale11.MajorTick.Color = System.Drawing.Color.Aqua
        LinearScale11.MajorTick.Length = 30.0!
        LinearScale11.MajorTick.ShadowOffset = 2
        LinearScale11.MajorTick.Width = 4.0!
        LinearScale11.MaxPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale11.MaxPin.Color = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearScale11.MaxPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearScale11.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        LinearScale11.MaxPin.LabelStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        LinearScale11.MaxPin.LabelStyle.Position = New Steware.Wincontrol.Gauges.GaugeLocation(0.0!, -12.0!)
        LinearScale11.MaxPin.LabelStyle.ShadowOffset = 2
        LinearScale11.MaxPin.LabelStyle.Text = "MAX"
        LinearScale11.MaxPin.LabelStyle.Visible = True
        LinearScale11.MaxPin.Length = 10.0!
        LinearScale11.MaxPin.ShadowOffset = 2
        LinearScale11.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Diamond2
        LinearScale11.MaxPin.Value = 102
        LinearScale11.MaxPin.Width = 10.0!
        LinearScale11.MinorTick.Interval = 2
        LinearScale11.MinorTick.Width = 0.5!
        LinearScale11.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale11.MinPin.Color = System.Drawing.Color.DarkGreen
        LinearScale11.MinPin.Enabled = True
        LinearScale11.MinPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearScale11.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        LinearScale11.MinPin.LabelStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        LinearScale11.MinPin.LabelStyle.Position = New Steware.Wincontrol.Gauges.GaugeLocation(0.0!, 15.0!)
        LinearScale11.MinPin.LabelStyle.ShadowOffset = 2
        LinearScale11.MinPin.LabelStyle.Text = "MIN"
        LinearScale11.MinPin.LabelStyle.Visible = True
        LinearScale11.MinPin.Length = 10.0!
        LinearScale11.MinPin.ShadowOffset = 2
        LinearScale11.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Diamond2
        LinearScale11.MinPin.Value = -2
        LinearScale11.MinPin.Width = 10.0!
        LinearScale11.Name = "LinearScale"
        LinearScale11.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        LinearScale11.Position = 56.0!
        LinearScale11.StartPosition = 10.0!
        LinearScale11.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearScale11.TickLabel.Position = 30.0!
        LinearScale11.TickLabel.ShadowOffset = 1
        LinearGauge122.Scales.Add(LinearScale11)
        LinearGauge122.Size = New Steware.Wincontrol.Gauges.GaugeSize(50.0!, 100.0!)
        Me.LinearGauge2.LinearGauges.Add(LinearGauge121)
        Me.LinearGauge2.LinearGauges.Add(LinearGauge122)
        Me.LinearGauge2.Location = New System.Drawing.Point(518, 6)
        Me.LinearGauge2.Name = "LinearGauge2"
        Me.LinearGauge2.Size = New System.Drawing.Size(156, 480)
        Me.LinearGauge2.TabIndex = 24
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DimGray
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 193)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 296)
        Me.Label1.TabIndex = 29
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DimGray
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(502, 184)
        Me.Label4.TabIndex = 31
        '
        'palAnnularGauge
        '
        Me.palAnnularGauge.BackColor = System.Drawing.SystemColors.Control
        Me.palAnnularGauge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.palAnnularGauge.Controls.Add(Me.Panel4)
        Me.palAnnularGauge.Controls.Add(Me.Label17)
        Me.palAnnularGauge.Controls.Add(Me.Panel5)
        Me.palAnnularGauge.Controls.Add(Me.Label13)
        Me.palAnnularGauge.Controls.Add(Me.Panel6)
        Me.palAnnularGauge.Controls.Add(Me.Label20)
        Me.palAnnularGauge.Controls.Add(Me.Panel7)
        Me.palAnnularGauge.Controls.Add(Me.Label22)
        Me.palAnnularGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.palAnnularGauge.Location = New System.Drawing.Point(154, 104)
        Me.palAnnularGauge.Name = "palAnnularGauge"
        Me.palAnnularGauge.Size = New System.Drawing.Size(683, 494)
        Me.palAnnularGauge.TabIndex = 48
        Me.palAnnularGauge.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.cobAnnGauge1)
        Me.Panel4.Controls.Add(Me.AnnularGauge3)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Location = New System.Drawing.Point(2, 312)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(282, 174)
        Me.Panel4.TabIndex = 60
        '
        'cobAnnGauge1
        '
        Me.cobAnnGauge1.Items.AddRange(New Object() {"0-Knob1", "1-Knob2", "2-Knob3", "3-Knob4"})
        Me.cobAnnGauge1.Location = New System.Drawing.Point(168, 1)
        Me.cobAnnGauge1.Name = "cobAnnGauge1"
        Me.cobAnnGauge1.Size = New System.Drawing.Size(110, 23)
        Me.cobAnnGauge1.TabIndex = 59
        Me.cobAnnGauge1.Text = "3-Knob4"
        '
        'Annular4
        '
        Annular4.Color = System.Drawing.Color.Blue
        Annular4.EndValue = 20
        Annular4.EndWidth = 5.0!
        Annular4.Name = "Annular"
        Annular4.ShadowOffset = 2
        Annular4.StartWidth = 5.0!
        '
        'Annular5
        '
        Annular5.Color = System.Drawing.Color.Yellow
        Annular5.EndValue = 80
        Annular5.EndWidth = 5.0!
        Annular5.Name = "Annular0"
        Annular5.ShadowOffset = 2
        Annular5.StartValue = 20
        Annular5.StartWidth = 5.0!
        '
        'Annular6
        '
        Annular6.EndWidth = 5.0!
        Annular6.Name = "Annular1"
        Annular6.ShadowOffset = 2
        Annular6.StartValue = 80
        Annular6.StartWidth = 5.0!
        '
        'AnnularGauge6
        '
        AnnularGauge6.Annulars.Add(Annular4)
        AnnularGauge6.Annulars.Add(Annular5)
        AnnularGauge6.Annulars.Add(Annular6)
        AnnularGauge6.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge6.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        AnnularGauge6.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularGauge6.BackFrame.FrameInWidth = 1.0!
        AnnularGauge6.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge6.BackFrame.FrameOutWidth = 4.0!
        AnnularGauge6.BackFrame.FrameShadow = System.Drawing.Color.Black
        AnnularGauge6.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Vertical
        Knob2.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Knob2.CapStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Knob2.CapStyle.Color = System.Drawing.Color.White
        Knob2.CapStyle.GradientEndColor = System.Drawing.Color.Black
        Knob2.CapStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Diagonal2
        Knob2.CapStyle.Radius = 60.0!
        Knob2.CapStyle.Visible = True
        Knob2.Color = System.Drawing.Color.White
        Knob2.GradientEndColor = System.Drawing.Color.Black
        Knob2.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Diagonal2
        Knob2.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Knob2.MarkStyle.GradientEndColor = System.Drawing.Color.Yellow
        Knob2.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Horizontal
        Knob2.MarkStyle.Length = -30.0!
        Knob2.MarkStyle.Position = 83.0!
        Knob2.MarkStyle.ShadowOffset = 1
        Knob2.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle1
        Knob2.MarkStyle.Width = 21.0!
        Knob2.Name = "Knob"
        Knob2.Radius = 92.0!
        Knob2.ScaleID = 1
        Knob2.ShadowOffset = 3
        Knob2.Shape = Steware.Wincontrol.Gauges.KnobShape.Circle
        Knob2.Value = 20
        Knob1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Knob1.CapStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Knob1.CapStyle.Color = System.Drawing.Color.DarkBlue
        Knob1.CapStyle.Radius = 60.0!
        Knob1.CapStyle.ShadowOffset = 2
        Knob1.CapStyle.Visible = True
        Knob1.Color = System.Drawing.Color.DarkBlue
        Knob1.GradientEndColor = System.Drawing.Color.White
        Knob1.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Radial
        Knob1.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Knob1.MarkStyle.Color = System.Drawing.Color.Yellow
        Knob1.MarkStyle.Length = -30.0!
        Knob1.MarkStyle.Position = 80.0!
        Knob1.MarkStyle.ShadowOffset = 1
        Knob1.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle4
        Knob1.MarkStyle.Width = 15.0!
        Knob1.Name = "Knob0"
        Knob1.Radius = 89.0!
        Knob1.RotateGradient = True
        Knob1.ShadowOffset = 2
        Knob1.Shape = Steware.Wincontrol.Gauges.KnobShape.Circle
        Knob1.Value = 12
        AnnularGauge6.Knobs.Add(Knob2)
        AnnularGauge6.Knobs.Add(Knob1)
        AnnularGauge6.Name = "AnnularGauge"
        AnnularScale3.Location = New Steware.Wincontrol.Gauges.GaugeLocation(24.0!, 50.0!)
        AnnularScale3.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularScale3.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale3.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Horizontal
        AnnularScale3.MajorTick.Length = -8.0!
        AnnularScale3.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle2
        AnnularScale3.MajorTick.Width = 4.0!
        AnnularScale3.MaxPin.Value = 100
        AnnularScale3.MaxPin.Visible = False
        AnnularScale3.MinorTick.Interval = 2
        AnnularScale3.MinorTick.Length = 4.0!
        AnnularScale3.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle2
        AnnularScale3.MinorTick.Visible = False
        AnnularScale3.MinorTick.Width = 1.5!
        AnnularScale3.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularScale3.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale3.MinPin.Length = 10.0!
        AnnularScale3.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Diamond2
        AnnularScale3.MinPin.Visible = False
        AnnularScale3.MinPin.Width = 5.0!
        AnnularScale3.Name = "AnnularScale"
        AnnularScale3.TickLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        AnnularScale3.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale3.TickLabel.FormatString = "0"
        AnnularScale3.TickLabel.Position = 14.0!
        AnnularScale3.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.None
        AnnularScale1.Location = New Steware.Wincontrol.Gauges.GaugeLocation(76.0!, 50.0!)
        AnnularScale1.MajorTick.Length = 10.0!
        AnnularScale1.MajorTick.Width = 1.0!
        AnnularScale1.MaxPin.Value = 100
        AnnularScale1.MinorTick.Interval = 2
        AnnularScale1.MinorTick.Width = 1.0!
        AnnularScale1.Name = "AnnularScale0"
        AnnularScale1.Radius = 43.0!
        AnnularScale1.TickLabel.EndLabel = Steware.Wincontrol.Gauges.EndLabelStyle.Overlap
        AnnularScale1.TickLabel.Font = New System.Drawing.Font("Arial", 6.75!)
        AnnularScale1.TickLabel.Position = 10.0!
        AnnularScale1.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.None
        AnnularGauge6.Scales.Add(AnnularScale3)
        AnnularGauge6.Scales.Add(AnnularScale1)
        Me.AnnularGauge3.AnnularGauges.Add(AnnularGauge6)
        Me.AnnularGauge3.AutoRedraw = False
        Me.AnnularGauge3.BackFrame.BackColor = System.Drawing.Color.Cyan
        Me.AnnularGauge3.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.AnnularGauge3.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Horizontal
        Me.AnnularGauge3.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Me.AnnularGauge3.BackFrame.BorderWidth = 0
        Me.AnnularGauge3.BackFrame.FrameLight = System.Drawing.Color.White
        Me.AnnularGauge3.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.AnnularGauge3.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.TopHalf
        Me.AnnularGauge3.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Vertical
        Me.AnnularGauge3.Location = New System.Drawing.Point(-2, 31)
        Me.AnnularGauge3.Name = "AnnularGauge3"
        Me.AnnularGauge3.Size = New System.Drawing.Size(282, 142)
        Me.AnnularGauge3.TabIndex = 53
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(1, 1)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(165, 22)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Knob"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.DimGray
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(2, 314)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(284, 174)
        Me.Label17.TabIndex = 59
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.hscAnnGauge3)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.hscAnnGauge2)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.hscAnnGauge4)
        Me.Panel5.Controls.Add(Me.AnnularGauge4)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Location = New System.Drawing.Point(292, 256)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(384, 230)
        Me.Panel5.TabIndex = 58
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(261, 136)
        Me.Label14.Name = "Label14"
    End Sub

End Class
