Partial Public Class Gauges
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim AnnularGauge1 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular1 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular2 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular3 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim AnnularPointer1 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularScale1 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim AnnularGauge3 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular4 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular5 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular6 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim AnnularPointer2 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularPointer3 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularPointer4 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularScale2 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim AnnularGauge2 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular7 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular8 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular9 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim AnnularPointer5 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularPointer6 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularPointer7 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularPointer8 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularScale3 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim CustomTickLabel1 As Steware.Wincontrol.Gauges.CustomTickLabel = New Steware.Wincontrol.Gauges.CustomTickLabel
        Dim AnnularScale4 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim AnnularScale5 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim AnnularScale6 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim NumberGauge1 As Steware.Wincontrol.Gauges.NumberGauge = New Steware.Wincontrol.Gauges.NumberGauge
        '
        'Label14
        '
        Me.Label14.Size = New System.Drawing.Size(103, 17)
        Me.Label14.TabIndex = 69
        Me.Label14.Text = "Scale Start Angle:"
        '
        'hscAnnGauge3
        '
        Me.hscAnnGauge3.LargeChange = 1
        Me.hscAnnGauge3.Location = New System.Drawing.Point(262, 156)
        Me.hscAnnGauge3.Maximum = 360
        Me.hscAnnGauge3.Name = "hscAnnGauge3"
        Me.hscAnnGauge3.Size = New System.Drawing.Size(110, 18)
        Me.hscAnnGauge3.TabIndex = 68
        Me.hscAnnGauge3.Value = 120
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(262, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(102, 16)
        Me.Label10.TabIndex = 67
        Me.Label10.Text = "Scale Radius:"
        '
        'hscAnnGauge2
        '
        Me.hscAnnGauge2.LargeChange = 1
        Me.hscAnnGauge2.Location = New System.Drawing.Point(262, 54)
        Me.hscAnnGauge2.Minimum = 30
        Me.hscAnnGauge2.Name = "hscAnnGauge2"
        Me.hscAnnGauge2.Size = New System.Drawing.Size(110, 18)
        Me.hscAnnGauge2.TabIndex = 66
        Me.hscAnnGauge2.Value = 69
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(260, 178)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(115, 17)
        Me.Label11.TabIndex = 64
        Me.Label11.Text = "Scale Sweep Angle:"
        '
        'hscAnnGauge4
        '
        Me.hscAnnGauge4.LargeChange = 1
        Me.hscAnnGauge4.Location = New System.Drawing.Point(262, 198)
        Me.hscAnnGauge4.Maximum = 360
        Me.hscAnnGauge4.Minimum = 30
        Me.hscAnnGauge4.Name = "hscAnnGauge4"
        Me.hscAnnGauge4.Size = New System.Drawing.Size(110, 18)
        Me.hscAnnGauge4.TabIndex = 63
        Me.hscAnnGauge4.Value = 120
        '
        'Annular1
        '
        Annular1.Color = System.Drawing.Color.Blue
        Annular1.EndValue = 150.0R
        Annular1.EndWidth = 5.0!
        Annular1.Name = "Annular"
        Annular1.Position = -19.0!
        Annular1.ShadowOffset = 2
        Annular1.StartWidth = 5.0!
        '
        'Annular2
        '
        Annular2.Color = System.Drawing.Color.Yellow
        Annular2.EndValue = 400.0R
        Annular2.EndWidth = 5.0!
        Annular2.Name = "Annular0"
        Annular2.Position = -19.0!
        Annular2.ShadowOffset = 2
        Annular2.StartValue = 150.0R
        Annular2.StartWidth = 5.0!
        '
        'Annular3
        '
        Annular3.EndValue = 500.0R
        Annular3.EndWidth = 5.0!
        Annular3.Name = "Annular1"
        Annular3.Position = -19.0!
        Annular3.ShadowOffset = 2
        Annular3.StartValue = 400.0R
        Annular3.StartWidth = 5.0!
        '
        'AnnularGauge1
        '
        AnnularGauge1.Annulars.Add(Annular1)
        AnnularGauge1.Annulars.Add(Annular2)
        AnnularGauge1.Annulars.Add(Annular3)
        AnnularGauge1.BackFrame.BackColor = System.Drawing.Color.Cyan
        AnnularGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        AnnularGauge1.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        AnnularGauge1.BackFrame.FrameGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.RectangleCenterCenter
        AnnularGauge1.BackFrame.FrameLight = System.Drawing.Color.Black
        AnnularGauge1.BackFrame.FrameOutWidth = 2.0!
        AnnularGauge1.BackFrame.FrameShadow = System.Drawing.Color.White
        AnnularGauge1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.SimplePrintFrame
        AnnularGauge1.Name = "AnnularGauge"
        '
        'AnnularPointer1
        '
        AnnularPointer1.BorderColor = System.Drawing.Color.Black
        AnnularPointer1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        AnnularPointer1.CapStyle.Radius = 15.0!
        AnnularPointer1.CapStyle.Visible = True
        AnnularPointer1.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer1.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Sigma
        AnnularPointer1.Length = 112.0!
        AnnularPointer1.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Relative
        AnnularPointer1.Name = "AnnularPointer"
        AnnularPointer1.Position = -11.0!
        AnnularPointer1.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.Type03
        AnnularPointer1.ShowCap = Steware.Wincontrol.Gauges.ShowCapStyle.PointerCap
        AnnularPointer1.Value = 200.0R
        AnnularGauge1.Pointers.Add(AnnularPointer1)
        '
        'AnnularScale1
        '
        AnnularScale1.Location = New Steware.Wincontrol.Gauges.GaugeLocation(50.0!, 70.0!)
        AnnularScale1.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        AnnularScale1.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale1.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Sigma
        AnnularScale1.MajorTick.Interval = 100.0R
        AnnularScale1.MajorTick.Length = -8.0!
        AnnularScale1.MajorTick.Position = -18.0!
        AnnularScale1.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Broken
        AnnularScale1.MajorTick.Width = 4.0!
        AnnularScale1.Maximum = 500.0R
        AnnularScale1.MaxPin.Value = 100.0R
        AnnularScale1.MaxPin.Visible = False
        AnnularScale1.MinorTick.Interval = 20.0R
        AnnularScale1.MinorTick.Length = 4.0!
        AnnularScale1.MinorTick.Position = -20.0!
        AnnularScale1.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Line
        AnnularScale1.MinorTick.Width = 1.5!
        AnnularScale1.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        AnnularScale1.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale1.MinPin.Length = 10.0!
        AnnularScale1.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Arrow
        AnnularScale1.MinPin.Visible = False
        AnnularScale1.MinPin.Width = 5.0!
        AnnularScale1.Name = "AnnularScale"
        AnnularScale1.Radius = 69.0!
        AnnularScale1.StartAngle = 120.0!
        AnnularScale1.SweepAngle = 120.0!
        AnnularScale1.TickLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        AnnularScale1.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale1.TickLabel.FormatString = "0"
        AnnularScale1.TickLabel.Interval = 100.0R
        AnnularScale1.TickLabel.Position = -31.0!
        AnnularScale1.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.RotateUpsideDown
        AnnularGauge1.Scales.Add(AnnularScale1)
        Me.AnnularGauge4.AnnularGauges.Add(AnnularGauge1)
        Me.AnnularGauge4.AutoRedraw = False
        Me.AnnularGauge4.BackFrame.BackColor = System.Drawing.Color.Cyan
        Me.AnnularGauge4.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.AnnularGauge4.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Sigma
        Me.AnnularGauge4.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        Me.AnnularGauge4.BackFrame.BorderWidth = 0
        Me.AnnularGauge4.BackFrame.FrameLight = System.Drawing.Color.White
        Me.AnnularGauge4.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.AnnularGauge4.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Style01
        Me.AnnularGauge4.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.SteelFrame
        Me.AnnularGauge4.Location = New System.Drawing.Point(4, 26)
        Me.AnnularGauge4.Name = "AnnularGauge4"
        Me.AnnularGauge4.Size = New System.Drawing.Size(256, 202)
        Me.AnnularGauge4.TabIndex = 65
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(1, 1)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(380, 22)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "Arc Shape Frame"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.DimGray
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(292, 258)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(386, 230)
        Me.Label13.TabIndex = 57
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.hscAnnGauge1)
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.cobAnnGauge2)
        Me.Panel6.Controls.Add(Me.Label18)
        Me.Panel6.Controls.Add(Me.cobAnnGauge3)
        Me.Panel6.Controls.Add(Me.AnnularGauge2)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Location = New System.Drawing.Point(292, 2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(384, 248)
        Me.Panel6.TabIndex = 56
        '
        'hscAnnGauge1
        '
        Me.hscAnnGauge1.LargeChange = 1
        Me.hscAnnGauge1.Location = New System.Drawing.Point(252, 158)
        Me.hscAnnGauge1.Maximum = 360
        Me.hscAnnGauge1.Name = "hscAnnGauge1"
        Me.hscAnnGauge1.Size = New System.Drawing.Size(112, 18)
        Me.hscAnnGauge1.TabIndex = 61
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(250, 138)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 16)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Scale Start:"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(248, 34)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 16)
        Me.Label15.TabIndex = 59
        Me.Label15.Text = "Pointer:"
        '
        'cobAnnGauge2
        '
        Me.cobAnnGauge2.Items.AddRange(New Object() {"0-Pointer1", "1-Pointer2", "2-MarkPointer"})
        Me.cobAnnGauge2.Location = New System.Drawing.Point(250, 52)
        Me.cobAnnGauge2.Name = "cobAnnGauge2"
        Me.cobAnnGauge2.Size = New System.Drawing.Size(110, 23)
        Me.cobAnnGauge2.TabIndex = 58
        Me.cobAnnGauge2.Text = "0-Pointer1"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(250, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(96, 16)
        Me.Label18.TabIndex = 57
        Me.Label18.Text = "MouseControl:"
        '
        'cobAnnGauge3
        '
        Me.cobAnnGauge3.Items.AddRange(New Object() {"0-None", "1-Relative", "2-Click"})
        Me.cobAnnGauge3.Location = New System.Drawing.Point(250, 100)
        Me.cobAnnGauge3.Name = "cobAnnGauge3"
        Me.cobAnnGauge3.Size = New System.Drawing.Size(110, 23)
        Me.cobAnnGauge3.TabIndex = 56
        Me.cobAnnGauge3.Text = "1-Relative"
        '
        'Annular4
        '
        Annular4.Color = System.Drawing.SystemColors.ActiveCaptionText
        Annular4.EndValue = 20.0R
        Annular4.EndWidth = 5.0!
        Annular4.Name = "Annular"
        Annular4.ShadowOffset = 2
        Annular4.StartWidth = 5.0!
        '
        'Annular5
        '
        Annular5.Color = System.Drawing.Color.Cyan
        Annular5.EndValue = 80.0R
        Annular5.EndWidth = 5.0!
        Annular5.Name = "Annular0"
        Annular5.ShadowOffset = 2
        Annular5.StartValue = 20.0R
        Annular5.StartWidth = 5.0!
        '
        'Annular6
        '
        Annular6.EndWidth = 5.0!
        Annular6.GradientEndColor = System.Drawing.Color.Yellow
        Annular6.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.RectangleCenterCenter
        Annular6.Name = "Annular1"
        Annular6.ShadowOffset = 2
        Annular6.StartValue = 80.0R
        Annular6.StartWidth = 5.0!
        '
        'AnnularGauge3
        '
        AnnularGauge3.Annulars.Add(Annular4)
        AnnularGauge3.Annulars.Add(Annular5)
        AnnularGauge3.Annulars.Add(Annular6)
        AnnularGauge3.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge3.BackFrame.BackGradientEndColor = System.Drawing.Color.SteelBlue
        AnnularGauge3.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        AnnularGauge3.BackFrame.FrameInWidth = 1.0!
        AnnularGauge3.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge3.BackFrame.FrameOutWidth = 4.0!
        AnnularGauge3.BackFrame.FrameShadow = System.Drawing.Color.Teal
        AnnularGauge3.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.GaugeMiniFrame
        AnnularGauge3.Name = "AnnularGauge"
        '
        'AnnularPointer2
        '
        AnnularPointer2.BorderColor = System.Drawing.Color.Black
        AnnularPointer2.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        AnnularPointer2.CapStyle.Radius = 15.0!
        AnnularPointer2.CapStyle.ShadowOffset = 2
        AnnularPointer2.CapStyle.Visible = True
        AnnularPointer2.Cursor = System.Windows.Forms.Cursors.Hand
        AnnularPointer2.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer2.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Diamond
        AnnularPointer2.Length = 170.0!
        AnnularPointer2.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        AnnularPointer2.MarkStyle.Color = System.Drawing.Color.Red
        AnnularPointer2.MarkStyle.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer2.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.RectangleCenterCenter
        AnnularPointer2.MarkStyle.Length = 15.0!
        AnnularPointer2.MarkStyle.Position = 2.0!
        AnnularPointer2.MarkStyle.ShadowOffset = 3
        AnnularPointer2.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Broken
        AnnularPointer2.MarkStyle.Width = 13.0!
        AnnularPointer2.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Relative
        AnnularPointer2.Name = "AnnularPointer"
        AnnularPointer2.Position = -20.0!
        AnnularPointer2.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.MiniShuttle
        AnnularPointer2.Value = 20.0R
        AnnularPointer2.Width = 16.0!
        '
        'AnnularPointer3
        '
        AnnularPointer3.BorderColor = System.Drawing.Color.Black
        AnnularPointer3.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        AnnularPointer3.Color = System.Drawing.Color.White
        AnnularPointer3.Cursor = System.Windows.Forms.Cursors.Hand
        AnnularPointer3.Length = 121.0!
        AnnularPointer3.Name = "AnnularPointer1"
        AnnularPointer3.Position = -3.0!
        AnnularPointer3.Value = 40.0R
        AnnularPointer3.Width = 3.0!
        '
        'AnnularPointer4
        '
        AnnularPointer4.BorderColor = System.Drawing.Color.Black
        AnnularPointer4.Cursor = System.Windows.Forms.Cursors.Hand
        AnnularPointer4.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        AnnularPointer4.MarkStyle.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer4.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.RectangleCenterCenter
        AnnularPointer4.MarkStyle.Length = 17.0!
        AnnularPointer4.MarkStyle.ShadowOffset = 3
        AnnularPointer4.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Broken
        AnnularPointer4.MarkStyle.Width = 14.0!
        AnnularPointer4.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Relative
        AnnularPointer4.Name = "AnnularPointer0"
        AnnularPointer4.Style = Steware.Wincontrol.Gauges.AnnularPointerStyle.Pointer
        AnnularPointer4.Value = 60.0R
        '
        'AnnularGauge3
        '
        AnnularGauge3.Pointers.Add(AnnularPointer2)
        AnnularGauge3.Pointers.Add(AnnularPointer3)
        AnnularGauge3.Pointers.Add(AnnularPointer4)
        '
        'AnnularScale2
        '
        AnnularScale2.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        AnnularScale2.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale2.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Sigma
        AnnularScale2.MajorTick.Length = -13.0!
        AnnularScale2.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Broken
        AnnularScale2.MajorTick.Width = 8.0!
        AnnularScale2.MaxPin.GradientEndColor = System.Drawing.Color.Yellow
        AnnularScale2.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.RectangleCenterCenter
        AnnularScale2.MaxPin.Length = 8.0!
        AnnularScale2.MaxPin.ShadowOffset = 2
        AnnularScale2.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Line
        AnnularScale2.MaxPin.Value = 100.0R
        AnnularScale2.MaxPin.Visible = False
        AnnularScale2.MaxPin.Width = 8.0!
        AnnularScale2.MinorTick.Interval = 2.0R
        AnnularScale2.MinorTick.Length = 8.0!
        AnnularScale2.MinorTick.Position = -2.0!
        AnnularScale2.MinorTick.Width = 2.0!
        AnnularScale2.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        AnnularScale2.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale2.MinPin.Length = 10.0!
        AnnularScale2.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Arrow
        AnnularScale2.MinPin.Visible = False
        AnnularScale2.MinPin.Width = 5.0!
        AnnularScale2.Name = "AnnularScale"
        AnnularScale2.Radius = 42.0!
        AnnularScale2.TickLabel.EndLabel = Steware.Wincontrol.Gauges.EndLabelStyle.Both
        AnnularScale2.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        AnnularScale2.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale2.TickLabel.Position = -15.0!
        AnnularScale2.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.RotateUpsideDown
        AnnularGauge3.Scales.Add(AnnularScale2)
        Me.AnnularGauge2.AnnularGauges.Add(AnnularGauge3)
        Me.AnnularGauge2.AutoRedraw = False
        Me.AnnularGauge2.BackColor = System.Drawing.SystemColors.Control
        Me.AnnularGauge2.BackFrame.BackColor = System.Drawing.Color.White
        Me.AnnularGauge2.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.AnnularGauge2.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        Me.AnnularGauge2.BackFrame.FrameLight = System.Drawing.Color.White
        Me.AnnularGauge2.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.AnnularGauge2.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.SteelFrame
        Me.AnnularGauge2.Location = New System.Drawing.Point(8, 26)
        Me.AnnularGauge2.Name = "AnnularGauge2"
        Me.AnnularGauge2.Size = New System.Drawing.Size(232, 220)
        Me.AnnularGauge2.TabIndex = 55
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(1, 1)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(380, 22)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "Multiple Pointers"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.DimGray
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(292, 4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(386, 248)
        Me.Label20.TabIndex = 55
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.AnnularGauge1)
        Me.Panel7.Location = New System.Drawing.Point(2, 2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(280, 304)
        Me.Panel7.TabIndex = 51
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(1, 1)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(276, 22)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "Multiple Scales"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Annular7
        '
        Annular7.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        Annular7.Color = System.Drawing.Color.Blue
        Annular7.EndValue = 200.0R
        Annular7.EndWidth = 5.0!
        Annular7.Name = "Annular"
        Annular7.ShadowOffset = 3
        Annular7.StartWidth = 5.0!
        '
        'Annular8
        '
        Annular8.Color = System.Drawing.Color.Cyan
        Annular8.EndValue = 800.0R
        Annular8.EndWidth = 5.0!
        Annular8.Name = "Annular0"
        Annular8.ShadowOffset = 3
        Annular8.StartValue = 200.0R
        Annular8.StartWidth = 5.0!
        '
        'Annular9
        '
        Annular9.EndValue = 1000.0R
        Annular9.EndWidth = 5.0!
        Annular9.Name = "Annular1"
        Annular9.ShadowOffset = 3
        Annular9.StartValue = 800.0R
        Annular9.StartWidth = 5.0!
        '
        'AnnularGauge2
        '
        AnnularGauge2.Annulars.Add(Annular7)
        AnnularGauge2.Annulars.Add(Annular8)
        AnnularGauge2.Annulars.Add(Annular9)
        AnnularGauge2.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge2.BackFrame.BackGradientEndColor = System.Drawing.Color.Maroon
        AnnularGauge2.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        AnnularGauge2.BackFrame.FrameInWidth = 1.0!
        AnnularGauge2.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge2.BackFrame.FrameOutWidth = 4.0!
        AnnularGauge2.BackFrame.FrameShadow = System.Drawing.Color.Maroon
        AnnularGauge2.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.ThinFrame
        AnnularGauge2.Name = "AnnularGauge"
        '
        'AnnularPointer5
        '
        AnnularPointer5.BorderColor = System.Drawing.Color.Black
        AnnularPointer5.CapStyle.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer5.CapStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.RectangleCenterCenter
        AnnularPointer5.CapStyle.Radius = 11.0!
        AnnularPointer5.CapStyle.ReflectionEffect = False
        AnnularPointer5.CapStyle.ShadowOffset = 2
        AnnularPointer5.CapStyle.Visible = True
        AnnularPointer5.Length = 140.0!
        AnnularPointer5.Name = "AnnularPointer0"
        AnnularPointer5.Position = 5.0!
        AnnularPointer5.ScaleID = 1
        AnnularPointer5.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.Type04
        AnnularPointer5.Width = 16.0!
        '
        'AnnularPointer6
        '
        AnnularPointer6.BorderColor = System.Drawing.Color.Black
        AnnularPointer6.CapStyle.GradientEndColor = System.Drawing.Color.White
        AnnularPointer6.CapStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.RectangleCenterCenter
        AnnularPointer6.CapStyle.ShadowOffset = 2
        AnnularPointer6.CapStyle.Visible = True
        AnnularPointer6.Length = 140.0!
        AnnularPointer6.Name = "AnnularPointer1"
        AnnularPointer6.Position = 5.0!
        AnnularPointer6.ScaleID = 2
        AnnularPointer6.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.Type04
        AnnularPointer6.Width = 12.0!
        '
        'AnnularPointer7
        '
        AnnularPointer7.BorderColor = System.Drawing.Color.Black
        AnnularPointer7.CapStyle.Color = System.Drawing.Color.Blue
        AnnularPointer7.CapStyle.GradientEndColor = System.Drawing.Color.White
        AnnularPointer7.CapStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.RectangleCenterCenter
        AnnularPointer7.CapStyle.ShadowOffset = 2
        AnnularPointer7.CapStyle.Visible = True
        AnnularPointer7.Length = 140.0!
        AnnularPointer7.Name = "AnnularPointer2"
        AnnularPointer7.Position = 5.0!
        AnnularPointer7.ScaleID = 3
        AnnularPointer7.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.Type04
        AnnularPointer7.Width = 12.0!
        '
        'AnnularPointer8
        '
        AnnularPointer8.BorderColor = System.Drawing.Color.Black
        AnnularPointer8.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        AnnularPointer8.CapStyle.Radius = 15.0!
        AnnularPointer8.CapStyle.Visible = True
        AnnularPointer8.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer8.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Sigma
        AnnularPointer8.Length = 135.0!
        AnnularPointer8.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Relative
        AnnularPointer8.Name = "AnnularPointer"
        AnnularPointer8.Position = 8.0!
        AnnularPointer8.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.Type03
        AnnularPointer8.ShowCap = Steware.Wincontrol.Gauges.ShowCapStyle.PointerCap
        AnnularPointer8.Width = 14.0!
        '
        'AnnularGauge2
        '
        AnnularGauge2.Pointers.Add(AnnularPointer5)
        AnnularGauge2.Pointers.Add(AnnularPointer6)
        AnnularGauge2.Pointers.Add(AnnularPointer7)
        AnnularGauge2.Pointers.Add(AnnularPointer8)
        '
        'CustomTickLabel1
        '
        CustomTickLabel1.Color = System.Drawing.Color.Red
        CustomTickLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        CustomTickLabel1.Name = "CustomTickLabel"
        CustomTickLabel1.Position = -21.0!
        CustomTickLabel1.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.RotateUpsideDown
        CustomTickLabel1.ShadowOffset = 3
        CustomTickLabel1.Text = "MAX"
        CustomTickLabel1.Value = 1000.0R
        AnnularScale3.CustomLabels.Add(CustomTickLabel1)
        AnnularScale3.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        AnnularScale3.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale3.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Sigma
        AnnularScale3.MajorTick.Interval = 100.0R
        AnnularScale3.MajorTick.Length = -12.0!
        AnnularScale3.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Broken
        AnnularScale3.MajorTick.Width = 8.0!
        AnnularScale3.Maximum = 1000.0R
        AnnularScale3.MaxPin.GradientEndColor = System.Drawing.Color.Yellow
        AnnularScale3.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.RectangleCenterCenter
        AnnularScale3.MaxPin.Length = 8.0!
        AnnularScale3.MaxPin.ShadowOffset = 2
        AnnularScale3.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Line
        AnnularScale3.MaxPin.Value = 1000.0R
        AnnularScale3.MaxPin.Width = 8.0!
        AnnularScale3.MinorTick.Interval = 20.0R
        AnnularScale3.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Line
        AnnularScale3.MinorTick.Width = 5.0!
        AnnularScale3.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        AnnularScale3.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale3.MinPin.Length = 10.0!
        AnnularScale3.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Arrow
        AnnularScale3.MinPin.Visible = False
        AnnularScale3.MinPin.Width = 5.0!
        AnnularScale3.Name = "AnnularScale"
        AnnularScale3.Radius = 42.0!
        AnnularScale3.TickLabel.EndLabel = Steware.Wincontrol.Gauges.EndLabelStyle.Both
        AnnularScale3.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        AnnularScale3.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale3.TickLabel.Interval = 100.0R
        AnnularScale3.TickLabel.Position = -15.0!
        AnnularScale3.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.RotateUpsideDown
        '
        'AnnularScale4
        '
        AnnularScale4.Location = New Steware.Wincontrol.Gauges.GaugeLocation(50.0!, 32.0!)
        AnnularScale4.MajorTick.Length = 15.0!
        AnnularScale4.MajorTick.Position = -15.0!
        AnnularScale4.MajorTick.Width = 6.0!
        AnnularScale4.MaxPin.Value = 100.0R
        AnnularScale4.MaxPin.Visible = False
        AnnularScale4.MinorTick.Interval = 2.0R
        AnnularScale4.MinorTick.Visible = False
        AnnularScale4.MinorTick.Width = 0.5!
        AnnularScale4.MinPin.Visible = False
        AnnularScale4.Name = "AnnularScale0"
        AnnularScale4.Radius = 12.0!
        AnnularScale4.TickLabel.Font = New System.Drawing.Font("Arial", 7.5!)
        AnnularScale4.TickLabel.Position = 12.0!
        '
        'AnnularScale5
        '
        AnnularScale5.Location = New Steware.Wincontrol.Gauges.GaugeLocation(32.0!, 62.0!)
        AnnularScale5.MajorTick.Interval = 1.0R
        AnnularScale5.MajorTick.Length = 14.0!
        AnnularScale5.MajorTick.Position = -29.0!
        AnnularScale5.MajorTick.Width = 5.0!
        AnnularScale5.Maximum = 10.0R
        AnnularScale5.MaxPin.Value = 100.0R
        AnnularScale5.MaxPin.Visible = False
        AnnularScale5.MinorTick.Interval = 2.0R
        AnnularScale5.MinorTick.Visible = False
        AnnularScale5.MinorTick.Width = 0.5!
        AnnularScale5.MinPin.Visible = False
        AnnularScale5.Name = "AnnularScale1"
        AnnularScale5.Radius = 14.0!
        AnnularScale5.TickLabel.EndLabel = Steware.Wincontrol.Gauges.EndLabelStyle.Both
        AnnularScale5.TickLabel.Font = New System.Drawing.Font("Arial", 7.5!)
        AnnularScale5.TickLabel.Interval = 1.0R
        AnnularScale5.TickLabel.Position = -5.0!
        '
        'AnnularScale6
        '
        AnnularScale6.Location = New Steware.Wincontrol.Gauges.GaugeLocation(66.0!, 62.0!)
        AnnularScale6.MajorTick.Alignment = Steware.Wincontrol.Gauges.AlignmentStyle.Opposite
        AnnularScale6.MajorTick.Interval = 0.1R
        AnnularScale6.MajorTick.Length = 14.0!
        AnnularScale6.MajorTick.Position = -29.0!
        AnnularScale6.MajorTick.Width = 5.0!
        AnnularScale6.Maximum = 1.0R
        AnnularScale6.MaxPin.Value = 100.0R
        AnnularScale6.MaxPin.Visible = False
        AnnularScale6.MinorTick.Interval = 2.0R
        AnnularScale6.MinorTick.Visible = False
        AnnularScale6.MinorTick.Width = 0.5!
        AnnularScale6.MinPin.Visible = False
        AnnularScale6.Name = "AnnularScale2"
        AnnularScale6.Radius = 14.0!
        AnnularScale6.TickLabel.EndLabel = Steware.Wincontrol.Gauges.EndLabelStyle.Both
        AnnularScale6.TickLabel.Font = New System.Drawing.Font("Arial", 7.5!)
        AnnularScale6.TickLabel.FormatString = "##0.0"
        AnnularScale6.TickLabel.Interval = 0.1R
        '
        'AnnularGauge2
        '
        AnnularGauge2.Scales.Add(AnnularScale3)
        AnnularGauge2.Scales.Add(AnnularScale4)
        AnnularGauge2.Scales.Add(AnnularScale5)
        AnnularGauge2.Scales.Add(AnnularScale6)
        Me.AnnularGauge1.AnnularGauges.Add(AnnularGauge2)
        Me.AnnularGauge1.AutoRedraw = False
        Me.AnnularGauge1.BackColor = System.Drawing.SystemColors.Control
        Me.AnnularGauge1.BackFrame.BackColor = System.Drawing.Color.White
        Me.AnnularGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.AnnularGauge1.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Lowered
        Me.AnnularGauge1.BackFrame.FrameLight = System.Drawing.Color.White
        Me.AnnularGauge1.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.AnnularGauge1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.SteelFrame
        Me.AnnularGauge1.Location = New System.Drawing.Point(1, 20)
        Me.AnnularGauge1.Name = "AnnularGauge1"
        Me.AnnularGauge1.Size = New System.Drawing.Size(276, 286)
        Me.AnnularGauge1.TabIndex = 32
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.DimGray
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(2, 4)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(282, 304)
        Me.Label22.TabIndex = 50
        '
        'palNumberGauge
        '
        Me.palNumberGauge.BackColor = System.Drawing.SystemColors.Control
        Me.palNumberGauge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.palNumberGauge.Controls.Add(Me.Panel8)
        Me.palNumberGauge.Controls.Add(Me.Label25)
        Me.palNumberGauge.Controls.Add(Me.Panel9)
        Me.palNumberGauge.Controls.Add(Me.Label28)
        Me.palNumberGauge.Controls.Add(Me.Panel10)
        Me.palNumberGauge.Controls.Add(Me.Label31)
        Me.palNumberGauge.Controls.Add(Me.Panel11)
        Me.palNumberGauge.Controls.Add(Me.Label33)
        Me.palNumberGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.palNumberGauge.Location = New System.Drawing.Point(154, 104)
        Me.palNumberGauge.Name = "palNumberGauge"
        Me.palNumberGauge.Size = New System.Drawing.Size(683, 494)
        Me.palNumberGauge.TabIndex = 66
        Me.palNumberGauge.Visible = False
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.txtNumGauge1)
        Me.Panel8.Controls.Add(Me.NumberGauge6)
        Me.Panel8.Controls.Add(Me.NumberGauge5)
        Me.Panel8.Controls.Add(Me.NumberGauge4)
        Me.Panel8.Controls.Add(Me.Label24)
        Me.Panel8.Controls.Add(Me.Label23)
        Me.Panel8.Location = New System.Drawing.Point(362, 10)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(298, 326)
        Me.Panel8.TabIndex = 79
        '
        'txtNumGauge1
        '
        Me.txtNumGauge1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNumGauge1.Location = New System.Drawing.Point(92, 292)
        Me.txtNumGauge1.Name = "txtNumGauge1"
        Me.txtNumGauge1.Size = New System.Drawing.Size(84, 21)
        Me.txtNumGauge1.TabIndex = 81
        Me.txtNumGauge1.Text = "Gauge"
        Me.txtNumGauge1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumberGauge6
        '
        Me.NumberGauge6.BackFrame.BackColor = System.Drawing.Color.Black
        Me.NumberGauge6.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.NumberGauge6.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.None
        Me.NumberGauge6.BackFrame.FrameLight = System.Drawing.Color.White
        Me.NumberGauge6.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.NumberGauge6.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Style01
        Me.NumberGauge6.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.SteelFrame
        Me.NumberGauge6.Location = New System.Drawing.Point(0, 206)
        Me.NumberGauge6.Name = "NumberGauge6"
        '
        'NumberGauge1
        '
        NumberGauge1.BackFrame.BackColor = System.Drawing.Color.Black
        NumberGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        NumberGauge1.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.None
        NumberGauge1.BackFrame.FrameLight = System.Drawing.Color.White
        NumberGauge1.BackFrame.FrameShadow = System.Drawing.Color.Black
        NumberGauge1.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Style01
        NumberGauge1.DataType = Steware.Wincontrol.Gauges.NumberGaugeDataType.Integer
        NumberGauge1.DigitNumber = 6
        NumberGauge1.Name = "NumberGauge"
        NumberGauge1.Style = Steware.Wincontrol.Gauges.NumberGaugeStyle.Window
        NumberGauge1.Text = "Gauge"
        NumberGauge1.WheelDigital.Color = System.Drawing.Color.Black
        NumberGauge1.WheelDigital.DigitalColor = System.Drawing.Color.Blue
        NumberGauge1.WheelDigital.DigitalFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumberGauge1.WheelDigital.GradientEndColor = System.Drawing.Color.White
        NumberGauge1.WheelDigital.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Diamond
        Me.NumberGauge6.NumberGauges.Add(NumberGauge1)
        Me.NumberGauge6.Size = New System.Drawing.Size(294, 74)
        Me.NumberGauge6.TabIndex = 80
        '
        'NumberGauge5
        '
        Me.NumberGauge5.AutoRedraw = False
    End Sub

End Class
