<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrLinearGauge
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LinearGauge3 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cobLiGauge1 As System.Windows.Forms.ComboBox
    Friend WithEvents cobLiGauge2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cobLiGauge3 As System.Windows.Forms.ComboBox
    Friend WithEvents LinearGauge4 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents LinearGauge6 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents LinearGauge5 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LinearGauge1 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents LinearGauge2 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents timLiGauge1 As System.Windows.Forms.Timer
    Friend WithEvents timLiGauge2 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim LinearGauge3_LinearGauges_0 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim LinearGauge3_LinearGauges_0_Bands_0 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim LinearGauge3_LinearGauges_0_Bands_1 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim LinearGauge3_LinearGauges_0_Pointers_0 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim PointerBand1 As Steware.Wincontrol.Gauges.PointerBand = New Steware.Wincontrol.Gauges.PointerBand
        Dim LinearGauge3_LinearGauges_0_Pointers_1 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim PointerBand2 As Steware.Wincontrol.Gauges.PointerBand = New Steware.Wincontrol.Gauges.PointerBand
        Dim LinearGauge3_LinearGauges_0_Pointers_2 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim PointerBand3 As Steware.Wincontrol.Gauges.PointerBand = New Steware.Wincontrol.Gauges.PointerBand
        Dim LinearGauge3_LinearGauges_0_Pointers_3 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim PointerBand4 As Steware.Wincontrol.Gauges.PointerBand = New Steware.Wincontrol.Gauges.PointerBand
        Dim LinearGauge3_LinearGauges_0_Scales_0 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim LinearGauge4_LinearGauges_0 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim LinearGauge4_LinearGauges_0_Pointers_0 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim PointerBand5 As Steware.Wincontrol.Gauges.PointerBand = New Steware.Wincontrol.Gauges.PointerBand
        Dim LinearGauge4_LinearGauges_0_Scales_0 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim LinearGauge6_LinearGauges_0 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim LinearGauge6_LinearGauges_0_Pointers_0 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim PointerBand6 As Steware.Wincontrol.Gauges.PointerBand = New Steware.Wincontrol.Gauges.PointerBand
        Dim LinearGauge6_LinearGauges_0_Scales_0 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim LinearGauge5_LinearGauges_0 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim LinearGauge5_LinearGauges_0_Pointers_0 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim PointerBand7 As Steware.Wincontrol.Gauges.PointerBand = New Steware.Wincontrol.Gauges.PointerBand
        Dim LinearGauge5_LinearGauges_0_Scales_0 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim LinearGauge1_LinearGauges_0 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim LinearGauge1_LinearGauges_0_Bands_0 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim LinearGauge1_LinearGauges_0_Pointers_0 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim LinearGauge1_LinearGauges_0_Scales_0 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim LinearGauge1_LinearGauges_1 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim LinearGauge1_LinearGauges_1_Bands_0 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim LinearGauge1_LinearGauges_1_Bands_1 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim LinearGauge1_LinearGauges_1_Bands_2 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim LinearGauge1_LinearGauges_1_Pointers_0 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim LinearGauge1_LinearGauges_1_Scales_0 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim CustomTickLabel1 As Steware.Wincontrol.Gauges.CustomTickLabel = New Steware.Wincontrol.Gauges.CustomTickLabel
        Dim CustomTickLabel2 As Steware.Wincontrol.Gauges.CustomTickLabel = New Steware.Wincontrol.Gauges.CustomTickLabel
        Dim CustomTickMark1 As Steware.Wincontrol.Gauges.CustomTickMark = New Steware.Wincontrol.Gauges.CustomTickMark
        Dim CustomTickMark2 As Steware.Wincontrol.Gauges.CustomTickMark = New Steware.Wincontrol.Gauges.CustomTickMark
        Dim LinearGauge2_LinearGauges_0 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim LinearGauge2_LinearGauges_0_Pointers_0 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim PointerBand8 As Steware.Wincontrol.Gauges.PointerBand = New Steware.Wincontrol.Gauges.PointerBand
        Dim LinearGauge2_LinearGauges_0_Scales_0 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim LinearGauge2_LinearGauges_1 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim LinearGauge2_LinearGauges_1_Bands_0 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim LinearGauge2_LinearGauges_1_Pointers_0 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim LinearGauge2_LinearGauges_1_Scales_0 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim CustomTickLabel3 As Steware.Wincontrol.Gauges.CustomTickLabel = New Steware.Wincontrol.Gauges.CustomTickLabel
        Dim CustomTickLabel4 As Steware.Wincontrol.Gauges.CustomTickLabel = New Steware.Wincontrol.Gauges.CustomTickLabel
        Dim CustomTickMark3 As Steware.Wincontrol.Gauges.CustomTickMark = New Steware.Wincontrol.Gauges.CustomTickMark
        Dim CustomTickMark4 As Steware.Wincontrol.Gauges.CustomTickMark = New Steware.Wincontrol.Gauges.CustomTickMark
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrLinearGauge))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.LinearGauge3 = New Steware.Wincontrol.Gauges.Gauge
        Me.Label8 = New System.Windows.Forms.Label
        Me.cobLiGauge1 = New System.Windows.Forms.ComboBox
        Me.cobLiGauge2 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cobLiGauge3 = New System.Windows.Forms.ComboBox
        Me.LinearGauge4 = New Steware.Wincontrol.Gauges.Gauge
        Me.LinearGauge6 = New Steware.Wincontrol.Gauges.Gauge
        Me.LinearGauge5 = New Steware.Wincontrol.Gauges.Gauge
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LinearGauge1 = New Steware.Wincontrol.Gauges.Gauge
        Me.LinearGauge2 = New Steware.Wincontrol.Gauges.Gauge
        Me.timLiGauge1 = New System.Windows.Forms.Timer(Me.components)
        Me.timLiGauge2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox3.SuspendLayout()
        CType(Me.LinearGauge3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.LinearGauge4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinearGauge6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinearGauge5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LinearGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinearGauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LinearGauge3)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.cobLiGauge1)
        Me.GroupBox3.Controls.Add(Me.cobLiGauge2)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Location = New System.Drawing.Point(171, 295)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(386, 300)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Band Pointers:"
        '
        'LinearGauge3
        '
        Me.LinearGauge3.BackColor = System.Drawing.Color.Transparent
        Me.LinearGauge3.BackFrame.BackColor = System.Drawing.Color.White
        Me.LinearGauge3.BackFrame.BackGradientEndColor = System.Drawing.Color.DarkRed
        Me.LinearGauge3.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        Me.LinearGauge3.BackFrame.FrameLight = System.Drawing.Color.White
        Me.LinearGauge3.BackFrame.FrameShadow = System.Drawing.Color.SaddleBrown
        Me.LinearGauge3.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Glass
        Me.LinearGauge3.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        Me.LinearGauge3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinearGauge3_LinearGauges_0.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge3_LinearGauges_0.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        LinearGauge3_LinearGauges_0_Bands_0.Color = System.Drawing.Color.Cyan
        LinearGauge3_LinearGauges_0_Bands_0.EndWidth = 1.0!
        LinearGauge3_LinearGauges_0_Bands_0.Name = "Band"
        LinearGauge3_LinearGauges_0_Bands_0.StartWidth = 1.0!
        LinearGauge3_LinearGauges_0_Bands_1.Alignment = Steware.Wincontrol.Gauges.AlignmentStyle.Outside
        LinearGauge3_LinearGauges_0_Bands_1.EndWidth = 8.0!
        LinearGauge3_LinearGauges_0_Bands_1.GradientEndColor = System.Drawing.Color.Yellow
        LinearGauge3_LinearGauges_0_Bands_1.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ForwardDiagonal
        LinearGauge3_LinearGauges_0_Bands_1.Name = "Band0"
        LinearGauge3_LinearGauges_0_Bands_1.Position = -14.0!
        LinearGauge3_LinearGauges_0_Bands_1.ShadowOffset = 2
        LinearGauge3_LinearGauges_0_Bands_1.StartWidth = 1.0!
        LinearGauge3_LinearGauges_0.Bands.Add(LinearGauge3_LinearGauges_0_Bands_0)
        LinearGauge3_LinearGauges_0.Bands.Add(LinearGauge3_LinearGauges_0_Bands_1)
        LinearGauge3_LinearGauges_0.Location = New Steware.Wincontrol.Gauges.GaugeLocation(0.0!, 0.5!)
        LinearGauge3_LinearGauges_0.Name = "LinearGauge"
        LinearGauge3_LinearGauges_0_Pointers_0.BorderColor = System.Drawing.Color.Black
        LinearGauge3_LinearGauges_0_Pointers_0.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge3_LinearGauges_0_Pointers_0.GradientEndColor = System.Drawing.Color.White
        LinearGauge3_LinearGauges_0_Pointers_0.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.OutlineGlass
        LinearGauge3_LinearGauges_0_Pointers_0.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Relative
        LinearGauge3_LinearGauges_0_Pointers_0.Name = "LinearPointer"
        PointerBand1.GradientEndColor = System.Drawing.Color.White
        PointerBand1.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.OutlineGlass
        PointerBand1.Name = "PointerBand"
        LinearGauge3_LinearGauges_0_Pointers_0.OnBands.Add(PointerBand1)
        LinearGauge3_LinearGauges_0_Pointers_0.Position = 18.0!
        LinearGauge3_LinearGauges_0_Pointers_0.Shape = Steware.Wincontrol.Gauges.LinearPointerShape.Style4
        LinearGauge3_LinearGauges_0_Pointers_0.ShowOnScale = False
        LinearGauge3_LinearGauges_0_Pointers_0.Style = Steware.Wincontrol.Gauges.LinearPointerStyle.Style1
        LinearGauge3_LinearGauges_0_Pointers_0.Value = 20
        LinearGauge3_LinearGauges_0_Pointers_0.Width = 13.0!
        LinearGauge3_LinearGauges_0_Pointers_1.BorderColor = System.Drawing.Color.Black
        LinearGauge3_LinearGauges_0_Pointers_1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge3_LinearGauges_0_Pointers_1.GradientEndColor = System.Drawing.Color.White
        LinearGauge3_LinearGauges_0_Pointers_1.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge3_LinearGauges_0_Pointers_1.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge3_LinearGauges_0_Pointers_1.MarkStyle.GradientEndColor = System.Drawing.Color.Yellow
        LinearGauge3_LinearGauges_0_Pointers_1.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge3_LinearGauges_0_Pointers_1.MarkStyle.Length = 3.0!
        LinearGauge3_LinearGauges_0_Pointers_1.MarkStyle.Position = 33.0!
        LinearGauge3_LinearGauges_0_Pointers_1.MarkStyle.ShadowOffset = 2
        LinearGauge3_LinearGauges_0_Pointers_1.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        LinearGauge3_LinearGauges_0_Pointers_1.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Relative
        LinearGauge3_LinearGauges_0_Pointers_1.Name = "LinearPointer0"
        PointerBand2.GradientEndColor = System.Drawing.Color.Yellow
        PointerBand2.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        PointerBand2.Name = "PointerBand"
        LinearGauge3_LinearGauges_0_Pointers_1.OnBands.Add(PointerBand2)
        LinearGauge3_LinearGauges_0_Pointers_1.Position = 33.0!
        LinearGauge3_LinearGauges_0_Pointers_1.Style = Steware.Wincontrol.Gauges.LinearPointerStyle.Style3
        LinearGauge3_LinearGauges_0_Pointers_1.Value = 20
        LinearGauge3_LinearGauges_0_Pointers_2.BorderColor = System.Drawing.Color.Black
        LinearGauge3_LinearGauges_0_Pointers_2.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge3_LinearGauges_0_Pointers_2.GradientEndColor = System.Drawing.Color.Yellow
        LinearGauge3_LinearGauges_0_Pointers_2.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.OutlineGlass
        LinearGauge3_LinearGauges_0_Pointers_2.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge3_LinearGauges_0_Pointers_2.MarkStyle.GradientEndColor = System.Drawing.Color.White
        LinearGauge3_LinearGauges_0_Pointers_2.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge3_LinearGauges_0_Pointers_2.MarkStyle.Length = 4.0!
        LinearGauge3_LinearGauges_0_Pointers_2.MarkStyle.Position = 48.0!
        LinearGauge3_LinearGauges_0_Pointers_2.MarkStyle.ShadowOffset = 2
        LinearGauge3_LinearGauges_0_Pointers_2.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.TriangleLine
        LinearGauge3_LinearGauges_0_Pointers_2.MarkStyle.Width = 4.0!
        LinearGauge3_LinearGauges_0_Pointers_2.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Relative
        LinearGauge3_LinearGauges_0_Pointers_2.Name = "LinearPointer1"
        PointerBand3.GradientEndColor = System.Drawing.Color.White
        PointerBand3.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.OutlineGlass
        PointerBand3.Name = "PointerBand"
        LinearGauge3_LinearGauges_0_Pointers_2.OnBands.Add(PointerBand3)
        LinearGauge3_LinearGauges_0_Pointers_2.Position = 48.0!
        LinearGauge3_LinearGauges_0_Pointers_2.Shape = Steware.Wincontrol.Gauges.LinearPointerShape.Style3
        LinearGauge3_LinearGauges_0_Pointers_2.Style = Steware.Wincontrol.Gauges.LinearPointerStyle.Style3
        LinearGauge3_LinearGauges_0_Pointers_2.Value = 50
        LinearGauge3_LinearGauges_0_Pointers_3.BorderColor = System.Drawing.Color.Black
        LinearGauge3_LinearGauges_0_Pointers_3.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge3_LinearGauges_0_Pointers_3.Color = System.Drawing.Color.Blue
        LinearGauge3_LinearGauges_0_Pointers_3.GradientEndColor = System.Drawing.Color.White
        LinearGauge3_LinearGauges_0_Pointers_3.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge3_LinearGauges_0_Pointers_3.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge3_LinearGauges_0_Pointers_3.MarkStyle.Color = System.Drawing.Color.Blue
        LinearGauge3_LinearGauges_0_Pointers_3.MarkStyle.GradientEndColor = System.Drawing.Color.Yellow
        LinearGauge3_LinearGauges_0_Pointers_3.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge3_LinearGauges_0_Pointers_3.MarkStyle.Position = 64.0!
        LinearGauge3_LinearGauges_0_Pointers_3.MarkStyle.ShadowOffset = 2
        LinearGauge3_LinearGauges_0_Pointers_3.MarkStyle.Width = 1.0!
        LinearGauge3_LinearGauges_0_Pointers_3.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Relative
        LinearGauge3_LinearGauges_0_Pointers_3.Name = "LinearPointer2"
        PointerBand4.GradientEndColor = System.Drawing.Color.White
        PointerBand4.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        PointerBand4.Name = "PointerBand"
        LinearGauge3_LinearGauges_0_Pointers_3.OnBands.Add(PointerBand4)
        LinearGauge3_LinearGauges_0_Pointers_3.Position = 64.0!
        LinearGauge3_LinearGauges_0_Pointers_3.Shape = Steware.Wincontrol.Gauges.LinearPointerShape.Style2
        LinearGauge3_LinearGauges_0_Pointers_3.Style = Steware.Wincontrol.Gauges.LinearPointerStyle.Style1
        LinearGauge3_LinearGauges_0_Pointers_3.Value = 20
        LinearGauge3_LinearGauges_0.Pointers.Add(LinearGauge3_LinearGauges_0_Pointers_0)
        LinearGauge3_LinearGauges_0.Pointers.Add(LinearGauge3_LinearGauges_0_Pointers_1)
        LinearGauge3_LinearGauges_0.Pointers.Add(LinearGauge3_LinearGauges_0_Pointers_2)
        LinearGauge3_LinearGauges_0.Pointers.Add(LinearGauge3_LinearGauges_0_Pointers_3)
        LinearGauge3_LinearGauges_0_Scales_0.EndPosition = 95.0!
        LinearGauge3_LinearGauges_0_Scales_0.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge3_LinearGauges_0_Scales_0.MajorTick.GradientEndColor = System.Drawing.Color.White
        LinearGauge3_LinearGauges_0_Scales_0.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.OutlineGlass
        LinearGauge3_LinearGauges_0_Scales_0.MajorTick.Length = 6.0!
        LinearGauge3_LinearGauges_0_Scales_0.MajorTick.ShadowOffset = 3
        LinearGauge3_LinearGauges_0_Scales_0.MajorTick.Width = 1.0!
        LinearGauge3_LinearGauges_0_Scales_0.MaxPin.Color = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearGauge3_LinearGauges_0_Scales_0.MaxPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearGauge3_LinearGauges_0_Scales_0.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge3_LinearGauges_0_Scales_0.MaxPin.Length = 3.0!
        LinearGauge3_LinearGauges_0_Scales_0.MaxPin.ShadowOffset = 2
        LinearGauge3_LinearGauges_0_Scales_0.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        LinearGauge3_LinearGauges_0_Scales_0.MaxPin.Value = 100
        LinearGauge3_LinearGauges_0_Scales_0.MinorTick.Interval = 5
        LinearGauge3_LinearGauges_0_Scales_0.MinorTick.Width = 0.5!
        LinearGauge3_LinearGauges_0_Scales_0.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge3_LinearGauges_0_Scales_0.MinPin.Color = System.Drawing.Color.DarkGreen
        LinearGauge3_LinearGauges_0_Scales_0.MinPin.Enabled = True
        LinearGauge3_LinearGauges_0_Scales_0.MinPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearGauge3_LinearGauges_0_Scales_0.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge3_LinearGauges_0_Scales_0.MinPin.Length = 3.0!
        LinearGauge3_LinearGauges_0_Scales_0.MinPin.ShadowOffset = 2
        LinearGauge3_LinearGauges_0_Scales_0.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        LinearGauge3_LinearGauges_0_Scales_0.Name = "LinearScale"
        LinearGauge3_LinearGauges_0_Scales_0.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.OppositeVertical
        LinearGauge3_LinearGauges_0_Scales_0.Position = 26.0!
        LinearGauge3_LinearGauges_0_Scales_0.StartPosition = 3.0!
        LinearGauge3_LinearGauges_0_Scales_0.TickLabel.Alignment = Steware.Wincontrol.Gauges.AlignmentStyle.Outside
        LinearGauge3_LinearGauges_0_Scales_0.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearGauge3_LinearGauges_0_Scales_0.TickLabel.Position = -4.0!
        LinearGauge3_LinearGauges_0.Scales.Add(LinearGauge3_LinearGauges_0_Scales_0)
        Me.LinearGauge3.LinearGauges.Add(LinearGauge3_LinearGauges_0)
        Me.LinearGauge3.Location = New System.Drawing.Point(6, 16)
        Me.LinearGauge3.Name = "LinearGauge3"
        Me.LinearGauge3.Size = New System.Drawing.Size(246, 273)
        Me.LinearGauge3.TabIndex = 32
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(273, 91)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 14)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Direction:"
        '
        'cobLiGauge1
        '
        Me.cobLiGauge1.Items.AddRange(New Object() {"0-Horizontal", "1-Vertical"})
        Me.cobLiGauge1.Location = New System.Drawing.Point(275, 55)
        Me.cobLiGauge1.Name = "cobLiGauge1"
        Me.cobLiGauge1.Size = New System.Drawing.Size(99, 21)
        Me.cobLiGauge1.TabIndex = 33
        Me.cobLiGauge1.Text = "1-Vertical"
        '
        'cobLiGauge2
        '
        Me.cobLiGauge2.Items.AddRange(New Object() {"0-Forword", "1-Backword"})
        Me.cobLiGauge2.Location = New System.Drawing.Point(275, 111)
        Me.cobLiGauge2.Name = "cobLiGauge2"
        Me.cobLiGauge2.Size = New System.Drawing.Size(99, 21)
        Me.cobLiGauge2.TabIndex = 35
        Me.cobLiGauge2.Text = "0-Forward"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(273, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 14)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Orientation:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cobLiGauge3)
        Me.GroupBox2.Controls.Add(Me.LinearGauge4)
        Me.GroupBox2.Controls.Add(Me.LinearGauge6)
        Me.GroupBox2.Controls.Add(Me.LinearGauge5)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 295)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(145, 300)
        Me.GroupBox2.TabIndex = 37
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Pointer MouseControl:"
        '
        'cobLiGauge3
        '
        Me.cobLiGauge3.Items.AddRange(New Object() {"0-None", "1-Relative", "2-Click"})
        Me.cobLiGauge3.Location = New System.Drawing.Point(23, 24)
        Me.cobLiGauge3.Name = "cobLiGauge3"
        Me.cobLiGauge3.Size = New System.Drawing.Size(99, 21)
        Me.cobLiGauge3.TabIndex = 32
        Me.cobLiGauge3.Text = "2-Click"
        '
        'LinearGauge4
        '
        Me.LinearGauge4.AutoRedraw = False
        Me.LinearGauge4.BackFrame.BackColor = System.Drawing.Color.Gray
        Me.LinearGauge4.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.LinearGauge4.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Diagonal
        Me.LinearGauge4.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        Me.LinearGauge4.BackFrame.BorderWidth = 0
        Me.LinearGauge4.BackFrame.FrameLight = System.Drawing.Color.White
        Me.LinearGauge4.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.LinearGauge4.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Glass
        Me.LinearGauge4.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        LinearGauge4_LinearGauges_0.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        LinearGauge4_LinearGauges_0.Name = "LinearGauge"
        LinearGauge4_LinearGauges_0_Pointers_0.BorderColor = System.Drawing.Color.Black
        LinearGauge4_LinearGauges_0_Pointers_0.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge4_LinearGauges_0_Pointers_0.Color = System.Drawing.Color.Red
        LinearGauge4_LinearGauges_0_Pointers_0.Cursor = System.Windows.Forms.Cursors.Hand
        LinearGauge4_LinearGauges_0_Pointers_0.GradientEndColor = System.Drawing.Color.Yellow
        LinearGauge4_LinearGauges_0_Pointers_0.MarkStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearGauge4_LinearGauges_0_Pointers_0.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge4_LinearGauges_0_Pointers_0.MarkStyle.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearGauge4_LinearGauges_0_Pointers_0.MarkStyle.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        LinearGauge4_LinearGauges_0_Pointers_0.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge4_LinearGauges_0_Pointers_0.MarkStyle.Length = 59.0!
        LinearGauge4_LinearGauges_0_Pointers_0.MarkStyle.ShadowOffset = 3
        LinearGauge4_LinearGauges_0_Pointers_0.MarkStyle.Width = 25.0!
        LinearGauge4_LinearGauges_0_Pointers_0.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Click
        LinearGauge4_LinearGauges_0_Pointers_0.Name = "LinearPointer"
        PointerBand5.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        PointerBand5.Name = "PointerBand"
        LinearGauge4_LinearGauges_0_Pointers_0.OnBands.Add(PointerBand5)
        LinearGauge4_LinearGauges_0_Pointers_0.SnapValue = 5
        LinearGauge4_LinearGauges_0_Pointers_0.Style = Steware.Wincontrol.Gauges.LinearPointerStyle.Style3
        LinearGauge4_LinearGauges_0_Pointers_0.Value = 50
        LinearGauge4_LinearGauges_0_Pointers_0.Width = 15.0!
        LinearGauge4_LinearGauges_0.Pointers.Add(LinearGauge4_LinearGauges_0_Pointers_0)
        LinearGauge4_LinearGauges_0_Scales_0.EndPosition = 94.0!
        LinearGauge4_LinearGauges_0_Scales_0.MajorTick.GradientEndColor = System.Drawing.Color.White
        LinearGauge4_LinearGauges_0_Scales_0.MajorTick.Length = 50.0!
        LinearGauge4_LinearGauges_0_Scales_0.MajorTick.Width = 2.0!
        LinearGauge4_LinearGauges_0_Scales_0.MaxPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge4_LinearGauges_0_Scales_0.MaxPin.Color = System.Drawing.Color.Red
        LinearGauge4_LinearGauges_0_Scales_0.MaxPin.GradientEndColor = System.Drawing.Color.White
        LinearGauge4_LinearGauges_0_Scales_0.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge4_LinearGauges_0_Scales_0.MaxPin.Length = 10.0!
        LinearGauge4_LinearGauges_0_Scales_0.MaxPin.ShadowOffset = 1
        LinearGauge4_LinearGauges_0_Scales_0.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        LinearGauge4_LinearGauges_0_Scales_0.MaxPin.Value = 100
        LinearGauge4_LinearGauges_0_Scales_0.MaxPin.Visible = False
        LinearGauge4_LinearGauges_0_Scales_0.MaxPin.Width = 10.0!
        LinearGauge4_LinearGauges_0_Scales_0.MinorTick.Interval = 5
        LinearGauge4_LinearGauges_0_Scales_0.MinorTick.Length = 40.0!
        LinearGauge4_LinearGauges_0_Scales_0.MinorTick.Width = 2.0!
        LinearGauge4_LinearGauges_0_Scales_0.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge4_LinearGauges_0_Scales_0.MinPin.Color = System.Drawing.Color.Blue
        LinearGauge4_LinearGauges_0_Scales_0.MinPin.GradientEndColor = System.Drawing.Color.White
        LinearGauge4_LinearGauges_0_Scales_0.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge4_LinearGauges_0_Scales_0.MinPin.Length = 10.0!
        LinearGauge4_LinearGauges_0_Scales_0.MinPin.ShadowOffset = 1
        LinearGauge4_LinearGauges_0_Scales_0.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        LinearGauge4_LinearGauges_0_Scales_0.MinPin.Visible = False
        LinearGauge4_LinearGauges_0_Scales_0.MinPin.Width = 10.0!
        LinearGauge4_LinearGauges_0_Scales_0.Name = "LinearScale"
        LinearGauge4_LinearGauges_0_Scales_0.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.OppositeVertical
        LinearGauge4_LinearGauges_0_Scales_0.StartPosition = 6.0!
        LinearGauge4_LinearGauges_0_Scales_0.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearGauge4_LinearGauges_0_Scales_0.TickLabel.Position = -20.0!
        LinearGauge4_LinearGauges_0_Scales_0.TickLabel.Visible = False
        LinearGauge4_LinearGauges_0.Scales.Add(LinearGauge4_LinearGauges_0_Scales_0)
        Me.LinearGauge4.LinearGauges.Add(LinearGauge4_LinearGauges_0)
        Me.LinearGauge4.Location = New System.Drawing.Point(17, 42)
        Me.LinearGauge4.Name = "LinearGauge4"
        Me.LinearGauge4.Size = New System.Drawing.Size(38, 254)
        Me.LinearGauge4.TabIndex = 28
        '
        'LinearGauge6
        '
        Me.LinearGauge6.AutoRedraw = False
        Me.LinearGauge6.BackFrame.BackColor = System.Drawing.Color.Gray
        Me.LinearGauge6.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.LinearGauge6.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Diagonal
        Me.LinearGauge6.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        Me.LinearGauge6.BackFrame.BorderWidth = 0
        Me.LinearGauge6.BackFrame.FrameLight = System.Drawing.Color.White
        Me.LinearGauge6.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.LinearGauge6.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Glass
        Me.LinearGauge6.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        LinearGauge6_LinearGauges_0.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        LinearGauge6_LinearGauges_0.Name = "LinearGauge"
        LinearGauge6_LinearGauges_0_Pointers_0.BorderColor = System.Drawing.Color.Black
        LinearGauge6_LinearGauges_0_Pointers_0.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge6_LinearGauges_0_Pointers_0.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        LinearGauge6_LinearGauges_0_Pointers_0.Cursor = System.Windows.Forms.Cursors.Hand
        LinearGauge6_LinearGauges_0_Pointers_0.GradientEndColor = System.Drawing.Color.Yellow
        LinearGauge6_LinearGauges_0_Pointers_0.MarkStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearGauge6_LinearGauges_0_Pointers_0.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge6_LinearGauges_0_Pointers_0.MarkStyle.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        LinearGauge6_LinearGauges_0_Pointers_0.MarkStyle.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        LinearGauge6_LinearGauges_0_Pointers_0.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge6_LinearGauges_0_Pointers_0.MarkStyle.Length = 59.0!
        LinearGauge6_LinearGauges_0_Pointers_0.MarkStyle.ShadowOffset = 3
        LinearGauge6_LinearGauges_0_Pointers_0.MarkStyle.Width = 25.0!
        LinearGauge6_LinearGauges_0_Pointers_0.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Click
        LinearGauge6_LinearGauges_0_Pointers_0.Name = "LinearPointer"
        PointerBand6.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        PointerBand6.Name = "PointerBand"
        LinearGauge6_LinearGauges_0_Pointers_0.OnBands.Add(PointerBand6)
        LinearGauge6_LinearGauges_0_Pointers_0.SnapValue = 5
        LinearGauge6_LinearGauges_0_Pointers_0.Style = Steware.Wincontrol.Gauges.LinearPointerStyle.Style3
        LinearGauge6_LinearGauges_0_Pointers_0.Value = 50
        LinearGauge6_LinearGauges_0_Pointers_0.Width = 15.0!
        LinearGauge6_LinearGauges_0.Pointers.Add(LinearGauge6_LinearGauges_0_Pointers_0)
        LinearGauge6_LinearGauges_0_Scales_0.EndPosition = 94.0!
        LinearGauge6_LinearGauges_0_Scales_0.MajorTick.GradientEndColor = System.Drawing.Color.White
        LinearGauge6_LinearGauges_0_Scales_0.MajorTick.Length = 50.0!
        LinearGauge6_LinearGauges_0_Scales_0.MajorTick.Width = 2.0!
        LinearGauge6_LinearGauges_0_Scales_0.MaxPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge6_LinearGauges_0_Scales_0.MaxPin.Color = System.Drawing.Color.Red
        LinearGauge6_LinearGauges_0_Scales_0.MaxPin.GradientEndColor = System.Drawing.Color.White
        LinearGauge6_LinearGauges_0_Scales_0.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge6_LinearGauges_0_Scales_0.MaxPin.Length = 10.0!
        LinearGauge6_LinearGauges_0_Scales_0.MaxPin.ShadowOffset = 1
        LinearGauge6_LinearGauges_0_Scales_0.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        LinearGauge6_LinearGauges_0_Scales_0.MaxPin.Value = 100
        LinearGauge6_LinearGauges_0_Scales_0.MaxPin.Visible = False
        LinearGauge6_LinearGauges_0_Scales_0.MaxPin.Width = 10.0!
        LinearGauge6_LinearGauges_0_Scales_0.MinorTick.Interval = 5
        LinearGauge6_LinearGauges_0_Scales_0.MinorTick.Length = 40.0!
        LinearGauge6_LinearGauges_0_Scales_0.MinorTick.Width = 2.0!
        LinearGauge6_LinearGauges_0_Scales_0.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge6_LinearGauges_0_Scales_0.MinPin.Color = System.Drawing.Color.Blue
        LinearGauge6_LinearGauges_0_Scales_0.MinPin.GradientEndColor = System.Drawing.Color.White
        LinearGauge6_LinearGauges_0_Scales_0.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge6_LinearGauges_0_Scales_0.MinPin.Length = 10.0!
        LinearGauge6_LinearGauges_0_Scales_0.MinPin.ShadowOffset = 1
        LinearGauge6_LinearGauges_0_Scales_0.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        LinearGauge6_LinearGauges_0_Scales_0.MinPin.Visible = False
        LinearGauge6_LinearGauges_0_Scales_0.MinPin.Width = 10.0!
        LinearGauge6_LinearGauges_0_Scales_0.Name = "LinearScale"
        LinearGauge6_LinearGauges_0_Scales_0.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.OppositeVertical
        LinearGauge6_LinearGauges_0_Scales_0.StartPosition = 6.0!
        LinearGauge6_LinearGauges_0_Scales_0.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearGauge6_LinearGauges_0_Scales_0.TickLabel.Position = -20.0!
        LinearGauge6_LinearGauges_0_Scales_0.TickLabel.Visible = False
        LinearGauge6_LinearGauges_0.Scales.Add(LinearGauge6_LinearGauges_0_Scales_0)
        Me.LinearGauge6.LinearGauges.Add(LinearGauge6_LinearGauges_0)
        Me.LinearGauge6.Location = New System.Drawing.Point(89, 42)
        Me.LinearGauge6.Name = "LinearGauge6"
        Me.LinearGauge6.Size = New System.Drawing.Size(38, 254)
        Me.LinearGauge6.TabIndex = 30
        '
        'LinearGauge5
        '
        Me.LinearGauge5.AutoRedraw = False
        Me.LinearGauge5.BackFrame.BackColor = System.Drawing.Color.Gray
        Me.LinearGauge5.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.LinearGauge5.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Diagonal
        Me.LinearGauge5.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        Me.LinearGauge5.BackFrame.BorderWidth = 0
        Me.LinearGauge5.BackFrame.FrameLight = System.Drawing.Color.White
        Me.LinearGauge5.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.LinearGauge5.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Glass
        Me.LinearGauge5.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        LinearGauge5_LinearGauges_0.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        LinearGauge5_LinearGauges_0.Name = "LinearGauge"
        LinearGauge5_LinearGauges_0_Pointers_0.BorderColor = System.Drawing.Color.Black
        LinearGauge5_LinearGauges_0_Pointers_0.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge5_LinearGauges_0_Pointers_0.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearGauge5_LinearGauges_0_Pointers_0.Cursor = System.Windows.Forms.Cursors.Hand
        LinearGauge5_LinearGauges_0_Pointers_0.GradientEndColor = System.Drawing.Color.Yellow
        LinearGauge5_LinearGauges_0_Pointers_0.MarkStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearGauge5_LinearGauges_0_Pointers_0.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge5_LinearGauges_0_Pointers_0.MarkStyle.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearGauge5_LinearGauges_0_Pointers_0.MarkStyle.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        LinearGauge5_LinearGauges_0_Pointers_0.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge5_LinearGauges_0_Pointers_0.MarkStyle.Length = 59.0!
        LinearGauge5_LinearGauges_0_Pointers_0.MarkStyle.ShadowOffset = 3
        LinearGauge5_LinearGauges_0_Pointers_0.MarkStyle.Width = 25.0!
        LinearGauge5_LinearGauges_0_Pointers_0.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Click
        LinearGauge5_LinearGauges_0_Pointers_0.Name = "LinearPointer"
        PointerBand7.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        PointerBand7.Name = "PointerBand"
        LinearGauge5_LinearGauges_0_Pointers_0.OnBands.Add(PointerBand7)
        LinearGauge5_LinearGauges_0_Pointers_0.SnapValue = 5
        LinearGauge5_LinearGauges_0_Pointers_0.Style = Steware.Wincontrol.Gauges.LinearPointerStyle.Style3
        LinearGauge5_LinearGauges_0_Pointers_0.Value = 50
        LinearGauge5_LinearGauges_0_Pointers_0.Width = 15.0!
        LinearGauge5_LinearGauges_0.Pointers.Add(LinearGauge5_LinearGauges_0_Pointers_0)
        LinearGauge5_LinearGauges_0_Scales_0.EndPosition = 94.0!
        LinearGauge5_LinearGauges_0_Scales_0.MajorTick.GradientEndColor = System.Drawing.Color.White
        LinearGauge5_LinearGauges_0_Scales_0.MajorTick.Length = 50.0!
        LinearGauge5_LinearGauges_0_Scales_0.MajorTick.Width = 2.0!
        LinearGauge5_LinearGauges_0_Scales_0.MaxPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge5_LinearGauges_0_Scales_0.MaxPin.Color = System.Drawing.Color.Red
        LinearGauge5_LinearGauges_0_Scales_0.MaxPin.GradientEndColor = System.Drawing.Color.White
        LinearGauge5_LinearGauges_0_Scales_0.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge5_LinearGauges_0_Scales_0.MaxPin.Length = 10.0!
        LinearGauge5_LinearGauges_0_Scales_0.MaxPin.ShadowOffset = 1
        LinearGauge5_LinearGauges_0_Scales_0.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        LinearGauge5_LinearGauges_0_Scales_0.MaxPin.Value = 100
        LinearGauge5_LinearGauges_0_Scales_0.MaxPin.Visible = False
        LinearGauge5_LinearGauges_0_Scales_0.MaxPin.Width = 10.0!
        LinearGauge5_LinearGauges_0_Scales_0.MinorTick.Interval = 5
        LinearGauge5_LinearGauges_0_Scales_0.MinorTick.Length = 40.0!
        LinearGauge5_LinearGauges_0_Scales_0.MinorTick.Width = 2.0!
        LinearGauge5_LinearGauges_0_Scales_0.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge5_LinearGauges_0_Scales_0.MinPin.Color = System.Drawing.Color.Blue
        LinearGauge5_LinearGauges_0_Scales_0.MinPin.GradientEndColor = System.Drawing.Color.White
        LinearGauge5_LinearGauges_0_Scales_0.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge5_LinearGauges_0_Scales_0.MinPin.Length = 10.0!
        LinearGauge5_LinearGauges_0_Scales_0.MinPin.ShadowOffset = 1
        LinearGauge5_LinearGauges_0_Scales_0.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        LinearGauge5_LinearGauges_0_Scales_0.MinPin.Visible = False
        LinearGauge5_LinearGauges_0_Scales_0.MinPin.Width = 10.0!
        LinearGauge5_LinearGauges_0_Scales_0.Name = "LinearScale"
        LinearGauge5_LinearGauges_0_Scales_0.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.OppositeVertical
        LinearGauge5_LinearGauges_0_Scales_0.StartPosition = 6.0!
        LinearGauge5_LinearGauges_0_Scales_0.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearGauge5_LinearGauges_0_Scales_0.TickLabel.Position = -20.0!
        LinearGauge5_LinearGauges_0_Scales_0.TickLabel.Visible = False
        LinearGauge5_LinearGauges_0.Scales.Add(LinearGauge5_LinearGauges_0_Scales_0)
        Me.LinearGauge5.LinearGauges.Add(LinearGauge5_LinearGauges_0)
        Me.LinearGauge5.Location = New System.Drawing.Point(51, 42)
        Me.LinearGauge5.Name = "LinearGauge5"
        Me.LinearGauge5.Size = New System.Drawing.Size(38, 254)
        Me.LinearGauge5.TabIndex = 29
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LinearGauge1)
        Me.GroupBox1.Location = New System.Drawing.Point(35, 69)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(509, 190)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mark Pointers:"
        '
        'LinearGauge1
        '
        Me.LinearGauge1.AutoRedraw = False
        Me.LinearGauge1.BackFrame.BackColor = System.Drawing.Color.White
        Me.LinearGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(113, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.LinearGauge1.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        Me.LinearGauge1.BackFrame.FrameInWidth = 3.0!
        Me.LinearGauge1.BackFrame.FrameLight = System.Drawing.Color.White
        Me.LinearGauge1.BackFrame.FrameOutWidth = 6.0!
        Me.LinearGauge1.BackFrame.FrameShadow = System.Drawing.Color.DarkCyan
        Me.LinearGauge1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style4
        Me.LinearGauge1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinearGauge1_LinearGauges_0.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge1_LinearGauges_0.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        LinearGauge1_LinearGauges_0_Bands_0.Color = System.Drawing.Color.Cyan
        LinearGauge1_LinearGauges_0_Bands_0.Name = "Band"
        LinearGauge1_LinearGauges_0_Bands_0.ShadowOffset = 2
        LinearGauge1_LinearGauges_0.Bands.Add(LinearGauge1_LinearGauges_0_Bands_0)
        LinearGauge1_LinearGauges_0.Name = "LinearGauge"
        LinearGauge1_LinearGauges_0_Pointers_0.BorderColor = System.Drawing.Color.Black
        LinearGauge1_LinearGauges_0_Pointers_0.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge1_LinearGauges_0_Pointers_0.BorderWidth = 2
        LinearGauge1_LinearGauges_0_Pointers_0.Cursor = System.Windows.Forms.Cursors.Hand
        LinearGauge1_LinearGauges_0_Pointers_0.GradientEndColor = System.Drawing.Color.White
        LinearGauge1_LinearGauges_0_Pointers_0.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Glass
        LinearGauge1_LinearGauges_0_Pointers_0.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge1_LinearGauges_0_Pointers_0.MarkStyle.Color = System.Drawing.Color.Blue
        LinearGauge1_LinearGauges_0_Pointers_0.MarkStyle.Length = 15.0!
        LinearGauge1_LinearGauges_0_Pointers_0.MarkStyle.Position = 9.0!
        LinearGauge1_LinearGauges_0_Pointers_0.MarkStyle.ShadowOffset = 3
        LinearGauge1_LinearGauges_0_Pointers_0.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.AntiTriangle
        LinearGauge1_LinearGauges_0_Pointers_0.MarkStyle.Width = 5.0!
        LinearGauge1_LinearGauges_0_Pointers_0.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Relative
        LinearGauge1_LinearGauges_0_Pointers_0.Name = "LinearPointer"
        LinearGauge1_LinearGauges_0_Pointers_0.Position = -1.0!
        LinearGauge1_LinearGauges_0_Pointers_0.Value = 55
        LinearGauge1_LinearGauges_0_Pointers_0.Width = 8.0!
        LinearGauge1_LinearGauges_0.Pointers.Add(LinearGauge1_LinearGauges_0_Pointers_0)
        LinearGauge1_LinearGauges_0_Scales_0.EndPosition = 90.0!
        LinearGauge1_LinearGauges_0_Scales_0.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge1_LinearGauges_0_Scales_0.MajorTick.GradientEndColor = System.Drawing.Color.White
        LinearGauge1_LinearGauges_0_Scales_0.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.OutlineGlass
        LinearGauge1_LinearGauges_0_Scales_0.MajorTick.Length = 10.0!
        LinearGauge1_LinearGauges_0_Scales_0.MajorTick.ShadowOffset = 2
        LinearGauge1_LinearGauges_0_Scales_0.MajorTick.Width = 1.0!
        LinearGauge1_LinearGauges_0_Scales_0.MaxPin.Color = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearGauge1_LinearGauges_0_Scales_0.MaxPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearGauge1_LinearGauges_0_Scales_0.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge1_LinearGauges_0_Scales_0.MaxPin.ShadowOffset = 2
        LinearGauge1_LinearGauges_0_Scales_0.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        LinearGauge1_LinearGauges_0_Scales_0.MaxPin.Value = 100
        LinearGauge1_LinearGauges_0_Scales_0.MaxPin.Width = 5.0!
        LinearGauge1_LinearGauges_0_Scales_0.MinorTick.Interval = 2
        LinearGauge1_LinearGauges_0_Scales_0.MinorTick.Width = 1.0!
        LinearGauge1_LinearGauges_0_Scales_0.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge1_LinearGauges_0_Scales_0.MinPin.Color = System.Drawing.Color.DarkGreen
        LinearGauge1_LinearGauges_0_Scales_0.MinPin.Enabled = True
        LinearGauge1_LinearGauges_0_Scales_0.MinPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearGauge1_LinearGauges_0_Scales_0.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge1_LinearGauges_0_Scales_0.MinPin.ShadowOffset = 2
        LinearGauge1_LinearGauges_0_Scales_0.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        LinearGauge1_LinearGauges_0_Scales_0.MinPin.Width = 5.0!
        LinearGauge1_LinearGauges_0_Scales_0.Name = "LinearScale"
        LinearGauge1_LinearGauges_0_Scales_0.Position = 70.0!
        LinearGauge1_LinearGauges_0_Scales_0.StartPosition = 10.0!
        LinearGauge1_LinearGauges_0_Scales_0.TickLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LinearGauge1_LinearGauges_0_Scales_0.TickLabel.Position = -10.0!
        LinearGauge1_LinearGauges_0.Scales.Add(LinearGauge1_LinearGauges_0_Scales_0)
        LinearGauge1_LinearGauges_1.BackFrame.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        LinearGauge1_LinearGauges_1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        LinearGauge1_LinearGauges_1_Bands_0.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(200, Byte), Integer))
        LinearGauge1_LinearGauges_1_Bands_0.EndValue = 20
        LinearGauge1_LinearGauges_1_Bands_0.GradientEndColor = System.Drawing.Color.White
        LinearGauge1_LinearGauges_1_Bands_0.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Cylinder
        LinearGauge1_LinearGauges_1_Bands_0.Name = "Band"
        LinearGauge1_LinearGauges_1_Bands_1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearGauge1_LinearGauges_1_Bands_1.EndValue = 80
        LinearGauge1_LinearGauges_1_Bands_1.GradientEndColor = System.Drawing.Color.White
        LinearGauge1_LinearGauges_1_Bands_1.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Cylinder
        LinearGauge1_LinearGauges_1_Bands_1.Name = "Band0"
        LinearGauge1_LinearGauges_1_Bands_1.StartValue = 20
        LinearGauge1_LinearGauges_1_Bands_2.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearGauge1_LinearGauges_1_Bands_2.GradientEndColor = System.Drawing.Color.White
        LinearGauge1_LinearGauges_1_Bands_2.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Cylinder
        LinearGauge1_LinearGauges_1_Bands_2.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        LinearGauge1_LinearGauges_1_Bands_2.Name = "Band1"
        LinearGauge1_LinearGauges_1_Bands_2.StartValue = 80
        LinearGauge1_LinearGauges_1.Bands.Add(LinearGauge1_LinearGauges_1_Bands_0)
        LinearGauge1_LinearGauges_1.Bands.Add(LinearGauge1_LinearGauges_1_Bands_1)
        LinearGauge1_LinearGauges_1.Bands.Add(LinearGauge1_LinearGauges_1_Bands_2)
        LinearGauge1_LinearGauges_1.Name = "LinearGauge0"
        LinearGauge1_LinearGauges_1_Pointers_0.BorderColor = System.Drawing.Color.Black
        LinearGauge1_LinearGauges_1_Pointers_0.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge1_LinearGauges_1_Pointers_0.Color = System.Drawing.Color.Blue
        LinearGauge1_LinearGauges_1_Pointers_0.Cursor = System.Windows.Forms.Cursors.Hand
        LinearGauge1_LinearGauges_1_Pointers_0.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge1_LinearGauges_1_Pointers_0.MarkStyle.Color = System.Drawing.Color.Red
        LinearGauge1_LinearGauges_1_Pointers_0.MarkStyle.Length = 45.0!
        LinearGauge1_LinearGauges_1_Pointers_0.MarkStyle.ShadowOffset = 3
        LinearGauge1_LinearGauges_1_Pointers_0.MarkStyle.Width = 1.5!
        LinearGauge1_LinearGauges_1_Pointers_0.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Click
        LinearGauge1_LinearGauges_1_Pointers_0.Name = "LinearPointer"
        LinearGauge1_LinearGauges_1_Pointers_0.Value = 80
        LinearGauge1_LinearGauges_1_Pointers_0.Width = 7.0!
        LinearGauge1_LinearGauges_1.Pointers.Add(LinearGauge1_LinearGauges_1_Pointers_0)
        CustomTickLabel1.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CustomTickLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        CustomTickLabel1.Name = "CustomTickLabel"
        CustomTickLabel1.Position = -10.0!
        CustomTickLabel1.ShadowOffset = 2
        CustomTickLabel1.Text = "High"
        CustomTickLabel1.Value = 80
        CustomTickLabel2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(200, Byte), Integer))
        CustomTickLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        CustomTickLabel2.Name = "CustomTickLabel0"
        CustomTickLabel2.Position = -10.0!
        CustomTickLabel2.ShadowOffset = 2
        CustomTickLabel2.Text = "Low"
        CustomTickLabel2.Value = 20
        LinearGauge1_LinearGauges_1_Scales_0.CustomLabels.Add(CustomTickLabel1)
        LinearGauge1_LinearGauges_1_Scales_0.CustomLabels.Add(CustomTickLabel2)
        CustomTickMark1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        CustomTickMark1.Color = System.Drawing.Color.Blue
        CustomTickMark1.GradientEndColor = System.Drawing.Color.White
        CustomTickMark1.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        CustomTickMark1.Name = "CustomTickMark"
        CustomTickMark1.ShadowOffset = 2
        CustomTickMark1.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        CustomTickMark1.Value = 20
        CustomTickMark1.Width = 5.0!
        CustomTickMark2.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        CustomTickMark2.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CustomTickMark2.GradientEndColor = System.Drawing.Color.White
        CustomTickMark2.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        CustomTickMark2.Name = "CustomTickMark0"
        CustomTickMark2.ShadowOffset = 2
        CustomTickMark2.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        CustomTickMark2.Value = 80
        CustomTickMark2.Width = 5.0!
        LinearGauge1_LinearGauges_1_Scales_0.CustomTicks.Add(CustomTickMark1)
        LinearGauge1_LinearGauges_1_Scales_0.CustomTicks.Add(CustomTickMark2)
        LinearGauge1_LinearGauges_1_Scales_0.Direction = Steware.Wincontrol.Gauges.DirectionStyle.CounterClockwise
        LinearGauge1_LinearGauges_1_Scales_0.EndPosition = 90.0!
        LinearGauge1_LinearGauges_1_Scales_0.MajorTick.Length = 17.0!
        LinearGauge1_LinearGauges_1_Scales_0.MajorTick.ShadowOffset = 2
        LinearGauge1_LinearGauges_1_Scales_0.MajorTick.Width = 1.0!
        LinearGauge1_LinearGauges_1_Scales_0.MaxPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge1_LinearGauges_1_Scales_0.MaxPin.Color = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearGauge1_LinearGauges_1_Scales_0.MaxPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearGauge1_LinearGauges_1_Scales_0.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge1_LinearGauges_1_Scales_0.MaxPin.LabelStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        LinearGauge1_LinearGauges_1_Scales_0.MaxPin.LabelStyle.Position = New Steware.Wincontrol.Gauges.GaugeLocation(-4.0!, -6.0!)
        LinearGauge1_LinearGauges_1_Scales_0.MaxPin.LabelStyle.ShadowOffset = 2
        LinearGauge1_LinearGauges_1_Scales_0.MaxPin.LabelStyle.Text = "MAX"
        LinearGauge1_LinearGauges_1_Scales_0.MaxPin.LabelStyle.Visible = True
        LinearGauge1_LinearGauges_1_Scales_0.MaxPin.Length = 6.0!
        LinearGauge1_LinearGauges_1_Scales_0.MaxPin.ShadowOffset = 2
        LinearGauge1_LinearGauges_1_Scales_0.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.TriangleLine
        LinearGauge1_LinearGauges_1_Scales_0.MaxPin.Value = 102
        LinearGauge1_LinearGauges_1_Scales_0.MaxPin.Width = 6.0!
        LinearGauge1_LinearGauges_1_Scales_0.MinorTick.Interval = 2
        LinearGauge1_LinearGauges_1_Scales_0.MinorTick.Width = 0.5!
        LinearGauge1_LinearGauges_1_Scales_0.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge1_LinearGauges_1_Scales_0.MinPin.Color = System.Drawing.Color.DarkGreen
        LinearGauge1_LinearGauges_1_Scales_0.MinPin.Enabled = True
        LinearGauge1_LinearGauges_1_Scales_0.MinPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearGauge1_LinearGauges_1_Scales_0.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge1_LinearGauges_1_Scales_0.MinPin.LabelStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        LinearGauge1_LinearGauges_1_Scales_0.MinPin.LabelStyle.Position = New Steware.Wincontrol.Gauges.GaugeLocation(8.0!, -6.0!)
        LinearGauge1_LinearGauges_1_Scales_0.MinPin.LabelStyle.ShadowOffset = 2
        LinearGauge1_LinearGauges_1_Scales_0.MinPin.LabelStyle.Text = "MIN"
        LinearGauge1_LinearGauges_1_Scales_0.MinPin.LabelStyle.Visible = True
        LinearGauge1_LinearGauges_1_Scales_0.MinPin.Length = 6.0!
        LinearGauge1_LinearGauges_1_Scales_0.MinPin.ShadowOffset = 2
        LinearGauge1_LinearGauges_1_Scales_0.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.TriangleLine
        LinearGauge1_LinearGauges_1_Scales_0.MinPin.Value = -2
        LinearGauge1_LinearGauges_1_Scales_0.MinPin.Width = 6.0!
        LinearGauge1_LinearGauges_1_Scales_0.Name = "LinearScale"
        LinearGauge1_LinearGauges_1_Scales_0.Position = 30.0!
        LinearGauge1_LinearGauges_1_Scales_0.StartPosition = 10.0!
        LinearGauge1_LinearGauges_1_Scales_0.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearGauge1_LinearGauges_1_Scales_0.TickLabel.Position = 16.0!
        LinearGauge1_LinearGauges_1_Scales_0.TickLabel.ShadowOffset = 2
        LinearGauge1_LinearGauges_1.Scales.Add(LinearGauge1_LinearGauges_1_Scales_0)
        Me.LinearGauge1.LinearGauges.Add(LinearGauge1_LinearGauges_0)
        Me.LinearGauge1.LinearGauges.Add(LinearGauge1_LinearGauges_1)
        Me.LinearGauge1.Location = New System.Drawing.Point(9, 20)
        Me.LinearGauge1.Name = "LinearGauge1"
        Me.LinearGauge1.Size = New System.Drawing.Size(490, 152)
        Me.LinearGauge1.TabIndex = 32
        '
        'LinearGauge2
        '
        Me.LinearGauge2.BackFrame.BackColor = System.Drawing.Color.White
        Me.LinearGauge2.BackFrame.BackGradientEndColor = System.Drawing.Color.DarkRed
        Me.LinearGauge2.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        Me.LinearGauge2.BackFrame.FrameLight = System.Drawing.Color.White
        Me.LinearGauge2.BackFrame.FrameShadow = System.Drawing.Color.SaddleBrown
        Me.LinearGauge2.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Glass
        LinearGauge2_LinearGauges_0.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge2_LinearGauges_0.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        LinearGauge2_LinearGauges_0.Location = New Steware.Wincontrol.Gauges.GaugeLocation(50.0!, 0.0!)
        LinearGauge2_LinearGauges_0.Name = "LinearGauge"
        LinearGauge2_LinearGauges_0_Pointers_0.BorderColor = System.Drawing.Color.Black
        LinearGauge2_LinearGauges_0_Pointers_0.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge2_LinearGauges_0_Pointers_0.EndValue = 105
        LinearGauge2_LinearGauges_0_Pointers_0.GradientEndColor = System.Drawing.SystemColors.ActiveBorder
        LinearGauge2_LinearGauges_0_Pointers_0.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.OutlineGlass
        LinearGauge2_LinearGauges_0_Pointers_0.Name = "LinearPointer"
        PointerBand8.GradientEndColor = System.Drawing.Color.Yellow
        PointerBand8.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.OutlineGlass
        PointerBand8.Name = "PointerBand"
        PointerBand8.StartValue = -10
        LinearGauge2_LinearGauges_0_Pointers_0.OnBands.Add(PointerBand8)
        LinearGauge2_LinearGauges_0_Pointers_0.Shape = Steware.Wincontrol.Gauges.LinearPointerShape.Style4
        LinearGauge2_LinearGauges_0_Pointers_0.ShowOnScale = False
        LinearGauge2_LinearGauges_0_Pointers_0.StartValue = -10
        LinearGauge2_LinearGauges_0_Pointers_0.Style = Steware.Wincontrol.Gauges.LinearPointerStyle.Style1
        LinearGauge2_LinearGauges_0_Pointers_0.Width = 32.0!
        LinearGauge2_LinearGauges_0.Pointers.Add(LinearGauge2_LinearGauges_0_Pointers_0)
        LinearGauge2_LinearGauges_0_Scales_0.EndPosition = 90.0!
        LinearGauge2_LinearGauges_0_Scales_0.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge2_LinearGauges_0_Scales_0.MajorTick.GradientEndColor = System.Drawing.Color.White
        LinearGauge2_LinearGauges_0_Scales_0.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.OutlineGlass
        LinearGauge2_LinearGauges_0_Scales_0.MajorTick.Length = 25.0!
        LinearGauge2_LinearGauges_0_Scales_0.MajorTick.ShadowOffset = 3
        LinearGauge2_LinearGauges_0_Scales_0.MajorTick.Width = 2.0!
        LinearGauge2_LinearGauges_0_Scales_0.MaxPin.Color = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearGauge2_LinearGauges_0_Scales_0.MaxPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearGauge2_LinearGauges_0_Scales_0.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge2_LinearGauges_0_Scales_0.MaxPin.ShadowOffset = 2
        LinearGauge2_LinearGauges_0_Scales_0.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        LinearGauge2_LinearGauges_0_Scales_0.MaxPin.Value = 100
        LinearGauge2_LinearGauges_0_Scales_0.MaxPin.Width = 5.0!
        LinearGauge2_LinearGauges_0_Scales_0.MinorTick.Interval = 2
        LinearGauge2_LinearGauges_0_Scales_0.MinorTick.Length = 11.0!
        LinearGauge2_LinearGauges_0_Scales_0.MinorTick.Width = 1.0!
        LinearGauge2_LinearGauges_0_Scales_0.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge2_LinearGauges_0_Scales_0.MinPin.Color = System.Drawing.Color.DarkGreen
        LinearGauge2_LinearGauges_0_Scales_0.MinPin.Enabled = True
        LinearGauge2_LinearGauges_0_Scales_0.MinPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearGauge2_LinearGauges_0_Scales_0.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge2_LinearGauges_0_Scales_0.MinPin.ShadowOffset = 2
        LinearGauge2_LinearGauges_0_Scales_0.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        LinearGauge2_LinearGauges_0_Scales_0.MinPin.Width = 5.0!
        LinearGauge2_LinearGauges_0_Scales_0.Name = "LinearScale"
        LinearGauge2_LinearGauges_0_Scales_0.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.OppositeVertical
        LinearGauge2_LinearGauges_0_Scales_0.Position = 40.0!
        LinearGauge2_LinearGauges_0_Scales_0.StartPosition = 10.0!
        LinearGauge2_LinearGauges_0_Scales_0.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearGauge2_LinearGauges_0_Scales_0.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Italic
        LinearGauge2_LinearGauges_0_Scales_0.TickLabel.FormatString = "##0.0"
        LinearGauge2_LinearGauges_0_Scales_0.TickLabel.Position = 28.0!
        LinearGauge2_LinearGauges_0.Scales.Add(LinearGauge2_LinearGauges_0_Scales_0)
        LinearGauge2_LinearGauges_0.Size = New Steware.Wincontrol.Gauges.GaugeSize(50.0!, 95.0!)
        LinearGauge2_LinearGauges_1.BackFrame.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        LinearGauge2_LinearGauges_1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Style1
        LinearGauge2_LinearGauges_1_Bands_0.Color = System.Drawing.Color.Blue
        LinearGauge2_LinearGauges_1_Bands_0.Name = "Band"
        LinearGauge2_LinearGauges_1.Bands.Add(LinearGauge2_LinearGauges_1_Bands_0)
        LinearGauge2_LinearGauges_1.Name = "LinearGauge0"
        LinearGauge2_LinearGauges_1_Pointers_0.BorderColor = System.Drawing.Color.Black
        LinearGauge2_LinearGauges_1_Pointers_0.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge2_LinearGauges_1_Pointers_0.Color = System.Drawing.Color.Green
        LinearGauge2_LinearGauges_1_Pointers_0.Cursor = System.Windows.Forms.Cursors.Hand
        LinearGauge2_LinearGauges_1_Pointers_0.GradientEndColor = System.Drawing.Color.White
        LinearGauge2_LinearGauges_1_Pointers_0.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Glass
        LinearGauge2_LinearGauges_1_Pointers_0.MarkStyle.Alignment = Steware.Wincontrol.Gauges.AlignmentStyle.Outside
        LinearGauge2_LinearGauges_1_Pointers_0.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge2_LinearGauges_1_Pointers_0.MarkStyle.GradientEndColor = System.Drawing.Color.Yellow
        LinearGauge2_LinearGauges_1_Pointers_0.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.OutlineGlass
        LinearGauge2_LinearGauges_1_Pointers_0.MarkStyle.Length = -35.0!
        LinearGauge2_LinearGauges_1_Pointers_0.MarkStyle.ShadowOffset = 3
        LinearGauge2_LinearGauges_1_Pointers_0.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle
        LinearGauge2_LinearGauges_1_Pointers_0.MarkStyle.Width = 16.0!
        LinearGauge2_LinearGauges_1_Pointers_0.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Relative
        LinearGauge2_LinearGauges_1_Pointers_0.Name = "LinearPointer"
        LinearGauge2_LinearGauges_1_Pointers_0.ShowOnScale = False
        LinearGauge2_LinearGauges_1_Pointers_0.Style = Steware.Wincontrol.Gauges.LinearPointerStyle.Style3
        LinearGauge2_LinearGauges_1_Pointers_0.Width = 16.0!
        LinearGauge2_LinearGauges_1.Pointers.Add(LinearGauge2_LinearGauges_1_Pointers_0)
        CustomTickLabel3.Alignment = Steware.Wincontrol.Gauges.AlignmentStyle.Outside
        CustomTickLabel3.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CustomTickLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        CustomTickLabel3.Name = "CustomTickLabel"
        CustomTickLabel3.Position = -7.0!
        CustomTickLabel3.ShadowOffset = 2
        CustomTickLabel3.Text = "High"
        CustomTickLabel3.Value = 80
        CustomTickLabel4.Alignment = Steware.Wincontrol.Gauges.AlignmentStyle.Outside
        CustomTickLabel4.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(200, Byte), Integer))
        CustomTickLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        CustomTickLabel4.Name = "CustomTickLabel0"
        CustomTickLabel4.Position = -10.0!
        CustomTickLabel4.ShadowOffset = 2
        CustomTickLabel4.Text = "Low"
        CustomTickLabel4.Value = 20
        LinearGauge2_LinearGauges_1_Scales_0.CustomLabels.Add(CustomTickLabel3)
        LinearGauge2_LinearGauges_1_Scales_0.CustomLabels.Add(CustomTickLabel4)
        CustomTickMark3.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        CustomTickMark3.Color = System.Drawing.Color.Blue
        CustomTickMark3.GradientEndColor = System.Drawing.Color.White
        CustomTickMark3.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        CustomTickMark3.Length = 12.0!
        CustomTickMark3.Name = "CustomTickMark"
        CustomTickMark3.ShadowOffset = 2
        CustomTickMark3.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        CustomTickMark3.Value = 20
        CustomTickMark3.Width = 12.0!
        CustomTickMark4.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        CustomTickMark4.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CustomTickMark4.GradientEndColor = System.Drawing.Color.White
        CustomTickMark4.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        CustomTickMark4.Length = 12.0!
        CustomTickMark4.Name = "CustomTickMark0"
        CustomTickMark4.ShadowOffset = 2
        CustomTickMark4.Style = Steware.Wincontrol.Gauges.MarkStyle.RoundLine
        CustomTickMark4.Value = 80
        CustomTickMark4.Width = 12.0!
        LinearGauge2_LinearGauges_1_Scales_0.CustomTicks.Add(CustomTickMark3)
        LinearGauge2_LinearGauges_1_Scales_0.CustomTicks.Add(CustomTickMark4)
        LinearGauge2_LinearGauges_1_Scales_0.EndPosition = 90.0!
        LinearGauge2_LinearGauges_1_Scales_0.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge2_LinearGauges_1_Scales_0.MajorTick.Color = System.Drawing.Color.Aqua
        LinearGauge2_LinearGauges_1_Scales_0.MajorTick.Length = 30.0!
        LinearGauge2_LinearGauges_1_Scales_0.MajorTick.ShadowOffset = 2
        LinearGauge2_LinearGauges_1_Scales_0.MajorTick.Width = 4.0!
        LinearGauge2_LinearGauges_1_Scales_0.MaxPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge2_LinearGauges_1_Scales_0.MaxPin.Color = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearGauge2_LinearGauges_1_Scales_0.MaxPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearGauge2_LinearGauges_1_Scales_0.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge2_LinearGauges_1_Scales_0.MaxPin.LabelStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        LinearGauge2_LinearGauges_1_Scales_0.MaxPin.LabelStyle.Position = New Steware.Wincontrol.Gauges.GaugeLocation(0.0!, -12.0!)
        LinearGauge2_LinearGauges_1_Scales_0.MaxPin.LabelStyle.ShadowOffset = 2
        LinearGauge2_LinearGauges_1_Scales_0.MaxPin.LabelStyle.Text = "MAX"
        LinearGauge2_LinearGauges_1_Scales_0.MaxPin.LabelStyle.Visible = True
        LinearGauge2_LinearGauges_1_Scales_0.MaxPin.Length = 10.0!
        LinearGauge2_LinearGauges_1_Scales_0.MaxPin.ShadowOffset = 2
        LinearGauge2_LinearGauges_1_Scales_0.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.TriangleLine
        LinearGauge2_LinearGauges_1_Scales_0.MaxPin.Value = 102
        LinearGauge2_LinearGauges_1_Scales_0.MaxPin.Width = 10.0!
        LinearGauge2_LinearGauges_1_Scales_0.MinorTick.Interval = 2
        LinearGauge2_LinearGauges_1_Scales_0.MinorTick.Width = 0.5!
        LinearGauge2_LinearGauges_1_Scales_0.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Inset
        LinearGauge2_LinearGauges_1_Scales_0.MinPin.Color = System.Drawing.Color.DarkGreen
        LinearGauge2_LinearGauges_1_Scales_0.MinPin.Enabled = True
        LinearGauge2_LinearGauges_1_Scales_0.MinPin.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer))
        LinearGauge2_LinearGauges_1_Scales_0.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ReverseDiagonal
        LinearGauge2_LinearGauges_1_Scales_0.MinPin.LabelStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        LinearGauge2_LinearGauges_1_Scales_0.MinPin.LabelStyle.Position = New Steware.Wincontrol.Gauges.GaugeLocation(0.0!, 15.0!)
        LinearGauge2_LinearGauges_1_Scales_0.MinPin.LabelStyle.ShadowOffset = 2
        LinearGauge2_LinearGauges_1_Scales_0.MinPin.LabelStyle.Text = "MIN"
        LinearGauge2_LinearGauges_1_Scales_0.MinPin.LabelStyle.Visible = True
        LinearGauge2_LinearGauges_1_Scales_0.MinPin.Length = 10.0!
        LinearGauge2_LinearGauges_1_Scales_0.MinPin.ShadowOffset = 2
        LinearGauge2_LinearGauges_1_Scales_0.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.TriangleLine
        LinearGauge2_LinearGauges_1_Scales_0.MinPin.Value = -2
        LinearGauge2_LinearGauges_1_Scales_0.MinPin.Width = 10.0!
        LinearGauge2_LinearGauges_1_Scales_0.Name = "LinearScale"
        LinearGauge2_LinearGauges_1_Scales_0.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.OppositeVertical
        LinearGauge2_LinearGauges_1_Scales_0.Position = 56.0!
        LinearGauge2_LinearGauges_1_Scales_0.StartPosition = 10.0!
        LinearGauge2_LinearGauges_1_Scales_0.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearGauge2_LinearGauges_1_Scales_0.TickLabel.Position = 30.0!
        LinearGauge2_LinearGauges_1_Scales_0.TickLabel.ShadowOffset = 1
        LinearGauge2_LinearGauges_1.Scales.Add(LinearGauge2_LinearGauges_1_Scales_0)
        LinearGauge2_LinearGauges_1.Size = New Steware.Wincontrol.Gauges.GaugeSize(50.0!, 100.0!)
        Me.LinearGauge2.LinearGauges.Add(LinearGauge2_LinearGauges_0)
        Me.LinearGauge2.LinearGauges.Add(LinearGauge2_LinearGauges_1)
        Me.LinearGauge2.Location = New System.Drawing.Point(573, 74)
        Me.LinearGauge2.Name = "LinearGauge2"
        Me.LinearGauge2.Size = New System.Drawing.Size(155, 521)
        Me.LinearGauge2.TabIndex = 36
        '
        'timLiGauge1
        '
        Me.timLiGauge1.Enabled = True
        Me.timLiGauge1.Interval = 300
        '
        'timLiGauge2
        '
        Me.timLiGauge2.Enabled = True
        Me.timLiGauge2.Interval = 300
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(727, 37)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'ctrLinearGauge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LinearGauge2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Name = "ctrLinearGauge"
        Me.Size = New System.Drawing.Size(750, 614)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.LinearGauge3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.LinearGauge4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinearGauge6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinearGauge5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.LinearGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinearGauge2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
