Partial Class ctrAnnularGauge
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrAnnularGauge))
        Dim AnnularGauge5 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular1 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular2 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular3 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim AnnularPointer1 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularPointer2 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularPointer3 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularPointer4 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularScale1 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim CustomTickLabel1 As Steware.Wincontrol.Gauges.CustomTickLabel = New Steware.Wincontrol.Gauges.CustomTickLabel
        Dim AnnularScale2 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim AnnularScale3 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim AnnularScale4 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim AnnularGauge6 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular4 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular5 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular6 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Knob1 As Steware.Wincontrol.Gauges.Knob = New Steware.Wincontrol.Gauges.Knob
        Dim Knob2 As Steware.Wincontrol.Gauges.Knob = New Steware.Wincontrol.Gauges.Knob
        Dim AnnularScale5 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim AnnularScale6 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim AnnularGauge7 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular7 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular8 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular9 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim AnnularPointer5 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularPointer6 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularPointer7 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularScale7 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim AnnularGauge8 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular10 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular11 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular12 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim AnnularPointer8 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularScale8 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Me.timAnnularGauge1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.hscAnnGauge2 = New System.Windows.Forms.HScrollBar
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.hscAnnGauge4 = New System.Windows.Forms.HScrollBar
        Me.hscAnnGauge3 = New System.Windows.Forms.HScrollBar
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.cobAnnGauge2 = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.cobAnnGauge3 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.hscAnnGauge1 = New System.Windows.Forms.HScrollBar
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.cobAnnGauge1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.AnnularGauge1 = New Steware.Wincontrol.Gauges.Gauge
        Me.AnnularGauge3 = New Steware.Wincontrol.Gauges.Gauge
        Me.AnnularGauge2 = New Steware.Wincontrol.Gauges.Gauge
        Me.AnnularGauge4 = New Steware.Wincontrol.Gauges.Gauge
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.AnnularGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnnularGauge3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnnularGauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnnularGauge4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'timAnnularGauge1
        '
        Me.timAnnularGauge1.Enabled = True
        Me.timAnnularGauge1.Interval = 200
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(738, 33)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'hscAnnGauge2
        '
        Me.hscAnnGauge2.LargeChange = 1
        Me.hscAnnGauge2.Location = New System.Drawing.Point(267, 48)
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
        Me.Label11.Location = New System.Drawing.Point(265, 172)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(116, 15)
        Me.Label11.TabIndex = 64
        Me.Label11.Text = "Scale Sweep Angle:"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(267, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(102, 16)
        Me.Label10.TabIndex = 67
        Me.Label10.Text = "Scale Radius:"
        '
        'hscAnnGauge4
        '
        Me.hscAnnGauge4.LargeChange = 1
        Me.hscAnnGauge4.Location = New System.Drawing.Point(267, 192)
        Me.hscAnnGauge4.Maximum = 360
        Me.hscAnnGauge4.Minimum = 30
        Me.hscAnnGauge4.Name = "hscAnnGauge4"
        Me.hscAnnGauge4.Size = New System.Drawing.Size(110, 18)
        Me.hscAnnGauge4.TabIndex = 63
        Me.hscAnnGauge4.Value = 120
        '
        'hscAnnGauge3
        '
        Me.hscAnnGauge3.LargeChange = 1
        Me.hscAnnGauge3.Location = New System.Drawing.Point(267, 150)
        Me.hscAnnGauge3.Maximum = 360
        Me.hscAnnGauge3.Name = "hscAnnGauge3"
        Me.hscAnnGauge3.Size = New System.Drawing.Size(110, 18)
        Me.hscAnnGauge3.TabIndex = 68
        Me.hscAnnGauge3.Value = 120
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(266, 130)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(103, 15)
        Me.Label14.TabIndex = 69
        Me.Label14.Text = "Scale Start Angle:"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.AnnularGauge4)
        Me.GroupBox10.Controls.Add(Me.Label14)
        Me.GroupBox10.Controls.Add(Me.hscAnnGauge3)
        Me.GroupBox10.Controls.Add(Me.hscAnnGauge4)
        Me.GroupBox10.Controls.Add(Me.Label10)
        Me.GroupBox10.Controls.Add(Me.Label11)
        Me.GroupBox10.Controls.Add(Me.hscAnnGauge2)
        Me.GroupBox10.Location = New System.Drawing.Point(343, 349)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(386, 233)
        Me.GroupBox10.TabIndex = 64
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Arc Shape Frame:"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.AnnularGauge1)
        Me.GroupBox12.Location = New System.Drawing.Point(22, 61)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(303, 310)
        Me.GroupBox12.TabIndex = 65
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Multiple Scales:"
        '
        'cobAnnGauge2
        '
        Me.cobAnnGauge2.Items.AddRange(New Object() {"0-Pointer1", "1-Pointer2", "2-MarkPointer"})
        Me.cobAnnGauge2.Location = New System.Drawing.Point(251, 55)
        Me.cobAnnGauge2.Name = "cobAnnGauge2"
        Me.cobAnnGauge2.Size = New System.Drawing.Size(110, 21)
        Me.cobAnnGauge2.TabIndex = 58
        Me.cobAnnGauge2.Text = "0-Pointer1"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(249, 83)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(96, 16)
        Me.Label18.TabIndex = 57
        Me.Label18.Text = "MouseControl:"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(249, 37)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 16)
        Me.Label15.TabIndex = 59
        Me.Label15.Text = "Pointer:"
        '
        'cobAnnGauge3
        '
        Me.cobAnnGauge3.Items.AddRange(New Object() {"0-None", "1-Relative", "2-Click"})
        Me.cobAnnGauge3.Location = New System.Drawing.Point(251, 104)
        Me.cobAnnGauge3.Name = "cobAnnGauge3"
        Me.cobAnnGauge3.Size = New System.Drawing.Size(110, 21)
        Me.cobAnnGauge3.TabIndex = 56
        Me.cobAnnGauge3.Text = "1-Relative"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(249, 142)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 16)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Scale Start:"
        '
        'hscAnnGauge1
        '
        Me.hscAnnGauge1.LargeChange = 1
        Me.hscAnnGauge1.Location = New System.Drawing.Point(251, 162)
        Me.hscAnnGauge1.Maximum = 360
        Me.hscAnnGauge1.Name = "hscAnnGauge1"
        Me.hscAnnGauge1.Size = New System.Drawing.Size(109, 18)
        Me.hscAnnGauge1.TabIndex = 61
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.AnnularGauge2)
        Me.GroupBox13.Controls.Add(Me.hscAnnGauge1)
        Me.GroupBox13.Controls.Add(Me.Label9)
        Me.GroupBox13.Controls.Add(Me.cobAnnGauge3)
        Me.GroupBox13.Controls.Add(Me.Label15)
        Me.GroupBox13.Controls.Add(Me.Label18)
        Me.GroupBox13.Controls.Add(Me.cobAnnGauge2)
        Me.GroupBox13.Location = New System.Drawing.Point(343, 61)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(370, 260)
        Me.GroupBox13.TabIndex = 67
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Multiple Pointers:"
        '
        'cobAnnGauge1
        '
        Me.cobAnnGauge1.Items.AddRange(New Object() {"0-Knob1", "1-Knob2", "2-Knob3", "3-Knob4"})
        Me.cobAnnGauge1.Location = New System.Drawing.Point(190, 16)
        Me.cobAnnGauge1.Name = "cobAnnGauge1"
        Me.cobAnnGauge1.Size = New System.Drawing.Size(110, 21)
        Me.cobAnnGauge1.TabIndex = 59
        Me.cobAnnGauge1.Text = "3-Knob4"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(154, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 15)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "Style:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.AnnularGauge3)
        Me.GroupBox11.Controls.Add(Me.Label1)
        Me.GroupBox11.Controls.Add(Me.cobAnnGauge1)
        Me.GroupBox11.Location = New System.Drawing.Point(22, 377)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(311, 205)
        Me.GroupBox11.TabIndex = 66
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Knobs:"
        '
        'AnnularGauge1
        '
        Annular1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        Annular1.Color = System.Drawing.Color.Blue
        Annular1.EndValue = 200.0R
        Annular1.EndWidth = 5.0!
        Annular1.Name = "Annular"
        Annular1.ShadowOffset = 3
        Annular1.StartWidth = 5.0!
        Annular2.Color = System.Drawing.Color.Cyan
        Annular2.EndValue = 800.0R
        Annular2.EndWidth = 5.0!
        Annular2.Name = "Annular0"
        Annular2.ShadowOffset = 3
        Annular2.StartValue = 200.0R
        Annular2.StartWidth = 5.0!
        Annular3.EndValue = 1000.0R
        Annular3.EndWidth = 5.0!
        Annular3.Name = "Annular1"
        Annular3.ShadowOffset = 3
        Annular3.StartValue = 800.0R
        Annular3.StartWidth = 5.0!
        AnnularGauge5.Annulars.Add(Annular1)
        AnnularGauge5.Annulars.Add(Annular2)
        AnnularGauge5.Annulars.Add(Annular3)
        AnnularGauge5.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge5.BackFrame.BackGradientEndColor = System.Drawing.Color.Maroon
        AnnularGauge5.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularGauge5.BackFrame.FrameInWidth = 1.0!
        AnnularGauge5.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge5.BackFrame.FrameOutWidth = 4.0!
        AnnularGauge5.BackFrame.FrameShadow = System.Drawing.Color.Maroon
        AnnularGauge5.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Bevel1
        AnnularGauge5.Name = "AnnularGauge"
        AnnularPointer1.BorderColor = System.Drawing.Color.Black
        AnnularPointer1.CapStyle.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer1.CapStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Shape
        AnnularPointer1.CapStyle.Radius = 11.0!
        AnnularPointer1.CapStyle.ReflectionEffect = False
        AnnularPointer1.CapStyle.ShadowOffset = 2
        AnnularPointer1.CapStyle.Visible = True
        AnnularPointer1.Length = 140.0!
        AnnularPointer1.Name = "AnnularPointer0"
        AnnularPointer1.Position = 5.0!
        AnnularPointer1.ScaleID = 1
        AnnularPointer1.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.DartArrow
        AnnularPointer1.Width = 16.0!
        AnnularPointer2.BorderColor = System.Drawing.Color.Black
        AnnularPointer2.CapStyle.GradientEndColor = System.Drawing.Color.White
        AnnularPointer2.CapStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Shape
        AnnularPointer2.CapStyle.ShadowOffset = 2
        AnnularPointer2.CapStyle.Visible = True
        AnnularPointer2.Length = 140.0!
        AnnularPointer2.Name = "AnnularPointer1"
        AnnularPointer2.Position = 5.0!
        AnnularPointer2.ScaleID = 2
        AnnularPointer2.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.DartArrow
        AnnularPointer2.Width = 12.0!
        AnnularPointer3.BorderColor = System.Drawing.Color.Black
        AnnularPointer3.CapStyle.Color = System.Drawing.Color.Blue
        AnnularPointer3.CapStyle.GradientEndColor = System.Drawing.Color.White
        AnnularPointer3.CapStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Shape
        AnnularPointer3.CapStyle.ShadowOffset = 2
        AnnularPointer3.CapStyle.Visible = True
        AnnularPointer3.Length = 140.0!
        AnnularPointer3.Name = "AnnularPointer2"
        AnnularPointer3.Position = 5.0!
        AnnularPointer3.ScaleID = 3
        AnnularPointer3.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.DartArrow
        AnnularPointer3.Width = 12.0!
        AnnularPointer4.BorderColor = System.Drawing.Color.Black
        AnnularPointer4.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularPointer4.CapStyle.Radius = 15.0!
        AnnularPointer4.CapStyle.Visible = True
        AnnularPointer4.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer4.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LinearGradientVertical
        AnnularPointer4.Length = 135.0!
        AnnularPointer4.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Relative
        AnnularPointer4.Name = "AnnularPointer"
        AnnularPointer4.Position = 8.0!
        AnnularPointer4.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.RoundArrow
        AnnularPointer4.ShowCap = Steware.Wincontrol.Gauges.ShowCapStyle.Circle
        AnnularPointer4.Width = 14.0!
        AnnularGauge5.Pointers.Add(AnnularPointer1)
        AnnularGauge5.Pointers.Add(AnnularPointer2)
        AnnularGauge5.Pointers.Add(AnnularPointer3)
        AnnularGauge5.Pointers.Add(AnnularPointer4)
        CustomTickLabel1.Color = System.Drawing.Color.Red
        CustomTickLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        CustomTickLabel1.Name = "CustomTickLabel"
        CustomTickLabel1.Position = -21.0!
        CustomTickLabel1.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Rotate270
        CustomTickLabel1.ShadowOffset = 3
        CustomTickLabel1.Text = "MAX"
        CustomTickLabel1.Value = 1000.0R
        AnnularScale1.CustomLabels.Add(CustomTickLabel1)
        AnnularScale1.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularScale1.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale1.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LinearGradientVertical
        AnnularScale1.MajorTick.Interval = 100.0R
        AnnularScale1.MajorTick.Length = -12.0!
        AnnularScale1.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Circle
        AnnularScale1.MajorTick.Width = 8.0!
        AnnularScale1.Maximum = 1000.0R
        AnnularScale1.MaxPin.GradientEndColor = System.Drawing.Color.Yellow
        AnnularScale1.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Shape
        AnnularScale1.MaxPin.Length = 8.0!
        AnnularScale1.MaxPin.ShadowOffset = 2
        AnnularScale1.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Square
        AnnularScale1.MaxPin.Value = 1000.0R
        AnnularScale1.MaxPin.Width = 8.0!
        AnnularScale1.MinorTick.Interval = 20.0R
        AnnularScale1.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Square
        AnnularScale1.MinorTick.Width = 5.0!
        AnnularScale1.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularScale1.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale1.MinPin.Length = 10.0!
        AnnularScale1.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle
        AnnularScale1.MinPin.Visible = False
        AnnularScale1.MinPin.Width = 5.0!
        AnnularScale1.Name = "AnnularScale"
        AnnularScale1.Radius = 42.0!
        AnnularScale1.TickLabel.EndLabel = Steware.Wincontrol.Gauges.EndLabelStyle.AllEnd
        AnnularScale1.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        AnnularScale1.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale1.TickLabel.Interval = 100.0R
        AnnularScale1.TickLabel.Position = -15.0!
        AnnularScale1.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Rotate270
        AnnularScale2.Location = New Steware.Wincontrol.Gauges.GaugeLocation(50.0!, 32.0!)
        AnnularScale2.MajorTick.Length = 15.0!
        AnnularScale2.MajorTick.Position = -15.0!
        AnnularScale2.MajorTick.Width = 6.0!
        AnnularScale2.MaxPin.Value = 100.0R
        AnnularScale2.MaxPin.Visible = False
        AnnularScale2.MinorTick.Interval = 2.0R
        AnnularScale2.MinorTick.Visible = False
        AnnularScale2.MinorTick.Width = 0.5!
        AnnularScale2.MinPin.Visible = False
        AnnularScale2.Name = "AnnularScale0"
        AnnularScale2.Radius = 12.0!
        AnnularScale2.TickLabel.Font = New System.Drawing.Font("Arial", 7.5!)
        AnnularScale2.TickLabel.Position = 12.0!
        AnnularScale3.Location = New Steware.Wincontrol.Gauges.GaugeLocation(32.0!, 62.0!)
        AnnularScale3.MajorTick.Interval = 1.0R
        AnnularScale3.MajorTick.Length = 14.0!
        AnnularScale3.MajorTick.Position = -29.0!
        AnnularScale3.MajorTick.Width = 5.0!
        AnnularScale3.Maximum = 10.0R
        AnnularScale3.MaxPin.Value = 100.0R
        AnnularScale3.MaxPin.Visible = False
        AnnularScale3.MinorTick.Interval = 2.0R
        AnnularScale3.MinorTick.Visible = False
        AnnularScale3.MinorTick.Width = 0.5!
        AnnularScale3.MinPin.Visible = False
        AnnularScale3.Name = "AnnularScale1"
        AnnularScale3.Radius = 14.0!
        AnnularScale3.TickLabel.EndLabel = Steware.Wincontrol.Gauges.EndLabelStyle.AllEnd
        AnnularScale3.TickLabel.Font = New System.Drawing.Font("Arial", 7.5!)
        AnnularScale3.TickLabel.Interval = 1.0R
        AnnularScale3.TickLabel.Position = -5.0!
        AnnularScale4.Location = New Steware.Wincontrol.Gauges.GaugeLocation(66.0!, 62.0!)
        AnnularScale4.MajorTick.Alignment = Steware.Wincontrol.Gauges.AlignmentStyle.Outside
        AnnularScale4.MajorTick.Interval = 0.1R
        AnnularScale4.MajorTick.Length = 14.0!
        AnnularScale4.MajorTick.Position = -29.0!
        AnnularScale4.MajorTick.Width = 5.0!
        AnnularScale4.Maximum = 1.0R
        AnnularScale4.MaxPin.Value = 100.0R
        AnnularScale4.MaxPin.Visible = False
        AnnularScale4.MinorTick.Interval = 2.0R
        AnnularScale4.MinorTick.Visible = False
        AnnularScale4.MinorTick.Width = 0.5!
        AnnularScale4.MinPin.Visible = False
        AnnularScale4.Name = "AnnularScale2"
        AnnularScale4.Radius = 14.0!
        AnnularScale4.TickLabel.EndLabel = Steware.Wincontrol.Gauges.EndLabelStyle.AllEnd
        AnnularScale4.TickLabel.Font = New System.Drawing.Font("Arial", 7.5!)
        AnnularScale4.TickLabel.FormatString = "##0.0"
        AnnularScale4.TickLabel.Interval = 0.1R
        AnnularGauge5.Scales.Add(AnnularScale1)
        AnnularGauge5.Scales.Add(AnnularScale2)
        AnnularGauge5.Scales.Add(AnnularScale3)
        AnnularGauge5.Scales.Add(AnnularScale4)
        Me.AnnularGauge1.AnnularGauges.Add(AnnularGauge5)
        Me.AnnularGauge1.AutoRedraw = False
        Me.AnnularGauge1.BackFrame.BackColor = System.Drawing.Color.White
        Me.AnnularGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.AnnularGauge1.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        Me.AnnularGauge1.BackFrame.FrameLight = System.Drawing.Color.White
        Me.AnnularGauge1.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.AnnularGauge1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circle
        Me.AnnularGauge1.Location = New System.Drawing.Point(13, 12)
        Me.AnnularGauge1.Name = "AnnularGauge1"
        Me.AnnularGauge1.Size = New System.Drawing.Size(276, 286)
        Me.AnnularGauge1.TabIndex = 33
        '
        'AnnularGauge3
        '
        Annular4.Color = System.Drawing.Color.Blue
        Annular4.EndValue = 20.0R
        Annular4.EndWidth = 5.0!
        Annular4.Name = "Annular"
        Annular4.ShadowOffset = 2
        Annular4.StartWidth = 5.0!
        Annular5.Color = System.Drawing.Color.Yellow
        Annular5.EndValue = 80.0R
        Annular5.EndWidth = 5.0!
        Annular5.Name = "Annular0"
        Annular5.ShadowOffset = 2
        Annular5.StartValue = 20.0R
        Annular5.StartWidth = 5.0!
        Annular6.EndWidth = 5.0!
        Annular6.Name = "Annular1"
        Annular6.ShadowOffset = 2
        Annular6.StartValue = 80.0R
        Annular6.StartWidth = 5.0!
        AnnularGauge6.Annulars.Add(Annular4)
        AnnularGauge6.Annulars.Add(Annular5)
        AnnularGauge6.Annulars.Add(Annular6)
        AnnularGauge6.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge6.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        AnnularGauge6.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularGauge6.BackFrame.FrameInWidth = 1.0!
        AnnularGauge6.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge6.BackFrame.FrameOutWidth = 4.0!
        AnnularGauge6.BackFrame.FrameShadow = System.Drawing.Color.Black
        AnnularGauge6.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circle
        Knob1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        Knob1.CapStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        Knob1.CapStyle.Color = System.Drawing.Color.White
        Knob1.CapStyle.GradientEndColor = System.Drawing.Color.Black
        Knob1.CapStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Diamond
        Knob1.CapStyle.Radius = 60.0!
        Knob1.CapStyle.Visible = True
        Knob1.Color = System.Drawing.Color.White
        Knob1.GradientEndColor = System.Drawing.Color.Black
        Knob1.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Diamond
        Knob1.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        Knob1.MarkStyle.GradientEndColor = System.Drawing.Color.Yellow
        Knob1.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LinearGradientVertical
        Knob1.MarkStyle.Length = -30.0!
        Knob1.MarkStyle.Position = 83.0!
        Knob1.MarkStyle.ShadowOffset = 1
        Knob1.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Diamond
        Knob1.MarkStyle.Width = 21.0!
        Knob1.Name = "Knob"
        Knob1.Radius = 92.0!
        Knob1.ScaleID = 1
        Knob1.ShadowOffset = 3
        Knob1.Shape = Steware.Wincontrol.Gauges.KnobShape.GaugeClass
        Knob1.Value = 20.0R
        Knob2.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        Knob2.CapStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        Knob2.CapStyle.Color = System.Drawing.Color.DarkBlue
        Knob2.CapStyle.Radius = 60.0!
        Knob2.CapStyle.ShadowOffset = 2
        Knob2.CapStyle.Visible = True
        Knob2.Color = System.Drawing.Color.DarkBlue
        Knob2.GradientEndColor = System.Drawing.Color.White
        Knob2.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Shape
        Knob2.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        Knob2.MarkStyle.Color = System.Drawing.Color.Yellow
        Knob2.MarkStyle.Length = -30.0!
        Knob2.MarkStyle.Position = 80.0!
        Knob2.MarkStyle.ShadowOffset = 1
        Knob2.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Star
        Knob2.MarkStyle.Width = 15.0!
        Knob2.Name = "Knob0"
        Knob2.Radius = 89.0!
        Knob2.RotateGradient = True
        Knob2.ShadowOffset = 2
        Knob2.Shape = Steware.Wincontrol.Gauges.KnobShape.GaugeClass
        Knob2.Value = 12.0R
        AnnularGauge6.Knobs.Add(Knob1)
        AnnularGauge6.Knobs.Add(Knob2)
        AnnularGauge6.Name = "AnnularGauge"
        AnnularScale5.Location = New Steware.Wincontrol.Gauges.GaugeLocation(24.0!, 50.0!)
        AnnularScale5.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularScale5.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale5.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LinearGradientVertical
        AnnularScale5.MajorTick.Length = -8.0!
        AnnularScale5.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Circle
        AnnularScale5.MajorTick.Width = 4.0!
        AnnularScale5.MaxPin.Value = 100.0R
        AnnularScale5.MaxPin.Visible = False
        AnnularScale5.MinorTick.Interval = 2.0R
        AnnularScale5.MinorTick.Length = 4.0!
        AnnularScale5.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Square
        AnnularScale5.MinorTick.Visible = False
        AnnularScale5.MinorTick.Width = 1.5!
        AnnularScale5.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularScale5.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale5.MinPin.Length = 10.0!
        AnnularScale5.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle
        AnnularScale5.MinPin.Visible = False
        AnnularScale5.MinPin.Width = 5.0!
        AnnularScale5.Name = "AnnularScale"
        AnnularScale5.TickLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        AnnularScale5.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale5.TickLabel.FormatString = "0"
        AnnularScale5.TickLabel.Position = 14.0!
        AnnularScale5.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Rotate270
        AnnularScale6.Location = New Steware.Wincontrol.Gauges.GaugeLocation(76.0!, 50.0!)
        AnnularScale6.MajorTick.Length = 10.0!
        AnnularScale6.MajorTick.Width = 1.0!
        AnnularScale6.MaxPin.Value = 100.0R
        AnnularScale6.MinorTick.Interval = 2.0R
        AnnularScale6.MinorTick.Width = 1.0!
        AnnularScale6.Name = "AnnularScale0"
        AnnularScale6.Radius = 43.0!
        AnnularScale6.TickLabel.EndLabel = Steware.Wincontrol.Gauges.EndLabelStyle.AllEnd
        AnnularScale6.TickLabel.Font = New System.Drawing.Font("Arial", 6.75!)
        AnnularScale6.TickLabel.Position = 10.0!
        AnnularScale6.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Rotate270
        AnnularGauge6.Scales.Add(AnnularScale5)
        AnnularGauge6.Scales.Add(AnnularScale6)
        Me.AnnularGauge3.AnnularGauges.Add(AnnularGauge6)
        Me.AnnularGauge3.BackFrame.BackColor = System.Drawing.Color.Cyan
        Me.AnnularGauge3.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.AnnularGauge3.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LinearGradientVertical
        Me.AnnularGauge3.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        Me.AnnularGauge3.BackFrame.BorderWidth = 0
        Me.AnnularGauge3.BackFrame.FrameLight = System.Drawing.Color.White
        Me.AnnularGauge3.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.AnnularGauge3.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.LightTop
        Me.AnnularGauge3.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circle
        Me.AnnularGauge3.Location = New System.Drawing.Point(14, 49)
        Me.AnnularGauge3.Name = "AnnularGauge3"
        Me.AnnularGauge3.Size = New System.Drawing.Size(282, 142)
        Me.AnnularGauge3.TabIndex = 61
        '
        'AnnularGauge2
        '
        Annular7.Color = System.Drawing.SystemColors.ActiveCaptionText
        Annular7.EndValue = 20.0R
        Annular7.EndWidth = 5.0!
        Annular7.Name = "Annular"
        Annular7.ShadowOffset = 2
        Annular7.StartWidth = 5.0!
        Annular8.Color = System.Drawing.Color.Cyan
        Annular8.EndValue = 80.0R
        Annular8.EndWidth = 5.0!
        Annular8.Name = "Annular0"
        Annular8.ShadowOffset = 2
        Annular8.StartValue = 20.0R
        Annular8.StartWidth = 5.0!
        Annular9.EndWidth = 5.0!
        Annular9.GradientEndColor = System.Drawing.Color.Yellow
        Annular9.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Shape
        Annular9.Name = "Annular1"
        Annular9.ShadowOffset = 2
        Annular9.StartValue = 80.0R
        Annular9.StartWidth = 5.0!
        AnnularGauge7.Annulars.Add(Annular7)
        AnnularGauge7.Annulars.Add(Annular8)
        AnnularGauge7.Annulars.Add(Annular9)
        AnnularGauge7.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge7.BackFrame.BackGradientEndColor = System.Drawing.Color.SteelBlue
        AnnularGauge7.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularGauge7.BackFrame.FrameInWidth = 1.0!
        AnnularGauge7.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge7.BackFrame.FrameOutWidth = 4.0!
        AnnularGauge7.BackFrame.FrameShadow = System.Drawing.Color.Teal
        AnnularGauge7.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Bevel2
        AnnularGauge7.Name = "AnnularGauge"
        AnnularPointer5.BorderColor = System.Drawing.Color.Black
        AnnularPointer5.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularPointer5.CapStyle.Radius = 15.0!
        AnnularPointer5.CapStyle.ShadowOffset = 2
        AnnularPointer5.CapStyle.Visible = True
        AnnularPointer5.Cursor = System.Windows.Forms.Cursors.Hand
        AnnularPointer5.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer5.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.FourColorGradientHorizontal
        AnnularPointer5.Length = 170.0!
        AnnularPointer5.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularPointer5.MarkStyle.Color = System.Drawing.Color.Red
        AnnularPointer5.MarkStyle.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer5.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Shape
        AnnularPointer5.MarkStyle.Length = 15.0!
        AnnularPointer5.MarkStyle.Position = 2.0!
        AnnularPointer5.MarkStyle.ShadowOffset = 3
        AnnularPointer5.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Circle
        AnnularPointer5.MarkStyle.Width = 13.0!
        AnnularPointer5.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Relative
        AnnularPointer5.Name = "AnnularPointer"
        AnnularPointer5.Position = -20.0!
        AnnularPointer5.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.Line
        AnnularPointer5.Value = 20.0R
        AnnularPointer5.Width = 16.0!
        AnnularPointer6.BorderColor = System.Drawing.Color.Black
        AnnularPointer6.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularPointer6.Color = System.Drawing.Color.White
        AnnularPointer6.Cursor = System.Windows.Forms.Cursors.Hand
        AnnularPointer6.Length = 121.0!
        AnnularPointer6.Name = "AnnularPointer1"
        AnnularPointer6.Position = -3.0!
        AnnularPointer6.Value = 40.0R
        AnnularPointer6.Width = 3.0!
        AnnularPointer7.BorderColor = System.Drawing.Color.Black
        AnnularPointer7.Cursor = System.Windows.Forms.Cursors.Hand
        AnnularPointer7.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularPointer7.MarkStyle.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer7.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Shape
        AnnularPointer7.MarkStyle.Length = 17.0!
        AnnularPointer7.MarkStyle.ShadowOffset = 3
        AnnularPointer7.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Circle
        AnnularPointer7.MarkStyle.Width = 14.0!
        AnnularPointer7.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Relative
        AnnularPointer7.Name = "AnnularPointer0"
        AnnularPointer7.Style = Steware.Wincontrol.Gauges.AnnularPointerStyle.Mark
        AnnularPointer7.Value = 60.0R
        AnnularGauge7.Pointers.Add(AnnularPointer5)
        AnnularGauge7.Pointers.Add(AnnularPointer6)
        AnnularGauge7.Pointers.Add(AnnularPointer7)
        AnnularScale7.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularScale7.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale7.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LinearGradientVertical
        AnnularScale7.MajorTick.Length = -13.0!
        AnnularScale7.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Circle
        AnnularScale7.MajorTick.Width = 8.0!
        AnnularScale7.MaxPin.GradientEndColor = System.Drawing.Color.Yellow
        AnnularScale7.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Shape
        AnnularScale7.MaxPin.Length = 8.0!
        AnnularScale7.MaxPin.ShadowOffset = 2
        AnnularScale7.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Square
        AnnularScale7.MaxPin.Value = 100.0R
        AnnularScale7.MaxPin.Visible = False
        AnnularScale7.MaxPin.Width = 8.0!
        AnnularScale7.MinorTick.Interval = 2.0R
        AnnularScale7.MinorTick.Length = 8.0!
        AnnularScale7.MinorTick.Position = -2.0!
        AnnularScale7.MinorTick.Width = 2.0!
        AnnularScale7.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularScale7.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale7.MinPin.Length = 10.0!
        AnnularScale7.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle
        AnnularScale7.MinPin.Visible = False
        AnnularScale7.MinPin.Width = 5.0!
        AnnularScale7.Name = "AnnularScale"
        AnnularScale7.Radius = 42.0!
        AnnularScale7.TickLabel.EndLabel = Steware.Wincontrol.Gauges.EndLabelStyle.AllEnd
        AnnularScale7.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        AnnularScale7.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale7.TickLabel.Position = -15.0!
        AnnularScale7.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Rotate270
        AnnularGauge7.Scales.Add(AnnularScale7)
        Me.AnnularGauge2.AnnularGauges.Add(AnnularGauge7)
        Me.AnnularGauge2.AutoRedraw = False
        Me.AnnularGauge2.BackFrame.BackColor = System.Drawing.Color.White
        Me.AnnularGauge2.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.AnnularGauge2.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        Me.AnnularGauge2.BackFrame.FrameLight = System.Drawing.Color.White
        Me.AnnularGauge2.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.AnnularGauge2.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circle
        Me.AnnularGauge2.Location = New System.Drawing.Point(8, 25)
        Me.AnnularGauge2.Name = "AnnularGauge2"
        Me.AnnularGauge2.Size = New System.Drawing.Size(232, 220)
        Me.AnnularGauge2.TabIndex = 62
        '
        'AnnularGauge4
        '
        Annular10.Color = System.Drawing.Color.Blue
        Annular10.EndValue = 150.0R
        Annular10.EndWidth = 5.0!
        Annular10.Name = "Annular"
        Annular10.Position = -19.0!
        Annular10.ShadowOffset = 2
        Annular10.StartWidth = 5.0!
        Annular11.Color = System.Drawing.Color.Yellow
        Annular11.EndValue = 400.0R
        Annular11.EndWidth = 5.0!
        Annular11.Name = "Annular0"
        Annular11.Position = -19.0!
        Annular11.ShadowOffset = 2
        Annular11.StartValue = 150.0R
        Annular11.StartWidth = 5.0!
        Annular12.EndValue = 500.0R
        Annular12.EndWidth = 5.0!
        Annular12.Name = "Annular1"
        Annular12.Position = -19.0!
        Annular12.ShadowOffset = 2
        Annular12.StartValue = 400.0R
        Annular12.StartWidth = 5.0!
        AnnularGauge8.Annulars.Add(Annular10)
        AnnularGauge8.Annulars.Add(Annular11)
        AnnularGauge8.Annulars.Add(Annular12)
        AnnularGauge8.BackFrame.BackColor = System.Drawing.Color.Cyan
        AnnularGauge8.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        AnnularGauge8.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularGauge8.BackFrame.FrameGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Shape
        AnnularGauge8.BackFrame.FrameLight = System.Drawing.Color.Black
        AnnularGauge8.BackFrame.FrameOutWidth = 2.0!
        AnnularGauge8.BackFrame.FrameShadow = System.Drawing.Color.White
        AnnularGauge8.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Bevel3
        AnnularGauge8.Name = "AnnularGauge"
        AnnularPointer8.BorderColor = System.Drawing.Color.Black
        AnnularPointer8.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularPointer8.CapStyle.Radius = 15.0!
        AnnularPointer8.CapStyle.Visible = True
        AnnularPointer8.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer8.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LinearGradientVertical
        AnnularPointer8.Length = 112.0!
        AnnularPointer8.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Relative
        AnnularPointer8.Name = "AnnularPointer"
        AnnularPointer8.Position = -11.0!
        AnnularPointer8.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.RoundArrow
        AnnularPointer8.ShowCap = Steware.Wincontrol.Gauges.ShowCapStyle.Circle
        AnnularPointer8.Value = 200.0R
        AnnularGauge8.Pointers.Add(AnnularPointer8)
        AnnularScale8.Location = New Steware.Wincontrol.Gauges.GaugeLocation(50.0!, 70.0!)
        AnnularScale8.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularScale8.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale8.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LinearGradientVertical
        AnnularScale8.MajorTick.Interval = 100.0R
        AnnularScale8.MajorTick.Length = -8.0!
        AnnularScale8.MajorTick.Position = -18.0!
        AnnularScale8.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Circle
        AnnularScale8.MajorTick.Width = 4.0!
        AnnularScale8.Maximum = 500.0R
        AnnularScale8.MaxPin.Value = 100.0R
        AnnularScale8.MaxPin.Visible = False
        AnnularScale8.MinorTick.Interval = 20.0R
        AnnularScale8.MinorTick.Length = 4.0!
        AnnularScale8.MinorTick.Position = -20.0!
        AnnularScale8.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Square
        AnnularScale8.MinorTick.Width = 1.5!
        AnnularScale8.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        AnnularScale8.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale8.MinPin.Length = 10.0!
        AnnularScale8.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle
        AnnularScale8.MinPin.Visible = False
        AnnularScale8.MinPin.Width = 5.0!
        AnnularScale8.Name = "AnnularScale"
        AnnularScale8.Radius = 69.0!
        AnnularScale8.StartAngle = 120.0!
        AnnularScale8.SweepAngle = 120.0!
        AnnularScale8.TickLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        AnnularScale8.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale8.TickLabel.FormatString = "0"
        AnnularScale8.TickLabel.Interval = 100.0R
        AnnularScale8.TickLabel.Position = -31.0!
        AnnularScale8.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Rotate270
        AnnularGauge8.Scales.Add(AnnularScale8)
        Me.AnnularGauge4.AnnularGauges.Add(AnnularGauge8)
        Me.AnnularGauge4.AutoRedraw = False
        Me.AnnularGauge4.BackFrame.BackColor = System.Drawing.Color.Cyan
        Me.AnnularGauge4.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.AnnularGauge4.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LinearGradientVertical
        Me.AnnularGauge4.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.ThreeD
        Me.AnnularGauge4.BackFrame.BorderWidth = 0
        Me.AnnularGauge4.BackFrame.FrameLight = System.Drawing.Color.White
        Me.AnnularGauge4.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.AnnularGauge4.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.LightTop
        Me.AnnularGauge4.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circle
        Me.AnnularGauge4.Location = New System.Drawing.Point(14, 30)
        Me.AnnularGauge4.Name = "AnnularGauge4"
        Me.AnnularGauge4.Size = New System.Drawing.Size(232, 180)
        Me.AnnularGauge4.TabIndex = 70
        '
        'ctrAnnularGauge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox10)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Name = "ctrAnnularGauge"
        Me.Size = New System.Drawing.Size(750, 614)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.AnnularGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnnularGauge3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnnularGauge2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnnularGauge4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents timAnnularGauge1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents hscAnnGauge2 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents hscAnnGauge4 As System.Windows.Forms.HScrollBar
    Friend WithEvents hscAnnGauge3 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents AnnularGauge4 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents AnnularGauge1 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents cobAnnGauge2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cobAnnGauge3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents hscAnnGauge1 As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents AnnularGauge2 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents cobAnnGauge1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents AnnularGauge3 As Steware.Wincontrol.Gauges.Gauge

End Class
