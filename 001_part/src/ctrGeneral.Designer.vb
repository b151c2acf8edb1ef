<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrGeneral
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
        Dim LinearGauge1 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim Band1 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim Band2 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim Band3 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim LinearPointer1 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim LinearScale1 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim StateGauge1 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator1 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator2 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator3 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator4 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator5 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator6 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator7 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator8 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator9 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator10 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator11 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator12 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator13 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator14 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator15 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator16 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator17 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator18 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator19 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator20 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator21 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator22 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator23 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator24 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator25 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator26 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator27 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator28 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator29 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator30 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator31 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator32 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator33 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator34 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator35 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator36 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator37 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator38 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator39 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator40 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State1 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim AnnularGauge1 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular1 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular2 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular3 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Knob1 As Steware.Wincontrol.Gauges.Knob = New Steware.Wincontrol.Gauges.Knob
        Dim AnnularScale1 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim AnnularGauge2 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular4 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular5 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular6 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Knob2 As Steware.Wincontrol.Gauges.Knob = New Steware.Wincontrol.Gauges.Knob
        Dim AnnularScale2 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim GaugeLabel1 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim LinearGauge2 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim Band4 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim Band5 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim Band6 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band
        Dim LinearPointer2 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim LinearScale2 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim StateGauge2 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator41 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State2 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim State3 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim AnnularGauge3 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular7 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim AnnularPointer1 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularScale3 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim GaugeLabel2 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim LinearGauge3 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge
        Dim LinearPointer3 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer
        Dim LinearScale3 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale
        Dim AnnularGauge4 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular8 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular9 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular10 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim AnnularPointer2 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularScale4 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim CustomTickLabel1 As Steware.Wincontrol.Gauges.CustomTickLabel = New Steware.Wincontrol.Gauges.CustomTickLabel
        Dim GaugeLabel3 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim NumberGauge1 As Steware.Wincontrol.Gauges.NumberGauge = New Steware.Wincontrol.Gauges.NumberGauge
        Dim AnnularGauge5 As Steware.Wincontrol.Gauges.AnnularGauge = New Steware.Wincontrol.Gauges.AnnularGauge
        Dim Annular11 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular12 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim Annular13 As Steware.Wincontrol.Gauges.Annular = New Steware.Wincontrol.Gauges.Annular
        Dim AnnularPointer3 As Steware.Wincontrol.Gauges.AnnularPointer = New Steware.Wincontrol.Gauges.AnnularPointer
        Dim AnnularScale5 As Steware.Wincontrol.Gauges.AnnularScale = New Steware.Wincontrol.Gauges.AnnularScale
        Dim GaugeLabel4 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim StateGauge3 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator42 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State4 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim State5 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim GaugeLabel5 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim GaugeLabel6 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim GaugeLabel7 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim GaugeLabel8 As Steware.Wincontrol.Gauges.GaugeLabel = New Steware.Wincontrol.Gauges.GaugeLabel
        Dim NumberGauge2 As Steware.Wincontrol.Gauges.NumberGauge = New Steware.Wincontrol.Gauges.NumberGauge
        Dim StateGauge4 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator43 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State6 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim State7 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Me.gauLiState = New Steware.Wincontrol.Gauges.Gauge
        Me.gauKnob2 = New Steware.Wincontrol.Gauges.Gauge
        Me.gauKnob1 = New Steware.Wincontrol.Gauges.Gauge
        Me.gauLiVolt = New Steware.Wincontrol.Gauges.Gauge
        Me.gauAnMPH1 = New Steware.Wincontrol.Gauges.Gauge
        Me.gauAnMPH2 = New Steware.Wincontrol.Gauges.Gauge
        Me.gauAnVolt = New Steware.Wincontrol.Gauges.Gauge
        Me.gauNumTime = New Steware.Wincontrol.Gauges.Gauge
        Me.timGeneral1 = New System.Windows.Forms.Timer(Me.components)
        Me.timGeneral2 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.gauLiState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gauKnob2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gauKnob1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gauLiVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gauAnMPH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gauAnMPH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gauAnVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gauNumTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gauLiState
        '
        Me.gauLiState.BackFrame.BackColor = System.Drawing.Color.Gray
        Me.gauLiState.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.gauLiState.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.AFromCenter1
        Me.gauLiState.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Me.gauLiState.BackFrame.BorderWidth = 0
        Me.gauLiState.BackFrame.FrameLight = System.Drawing.Color.White
        Me.gauLiState.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.gauLiState.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Complex
        LinearGauge1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circular1
        Band1.Color = System.Drawing.Color.Blue
        Band1.EndValue = 25
        Band1.Name = "Band"
        Band2.Color = System.Drawing.Color.Cyan
        Band2.EndValue = 75
        Band2.Name = "Band0"
        Band2.StartValue = 25
        Band3.Name = "Band1"
        Band3.StartValue = 75
        LinearGauge1.Bands.Add(Band1)
        LinearGauge1.Bands.Add(Band2)
        LinearGauge1.Bands.Add(Band3)
        LinearGauge1.Name = "LinearGauge"
        LinearPointer1.BorderColor = System.Drawing.Color.Black
        LinearPointer1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearPointer1.Color = System.Drawing.Color.Red
        LinearPointer1.Cursor = System.Windows.Forms.Cursors.Hand
        LinearPointer1.GradientEndColor = System.Drawing.Color.Yellow
        LinearPointer1.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearPointer1.MarkStyle.Color = System.Drawing.Color.Red
        LinearPointer1.MarkStyle.Length = 25
        LinearPointer1.MarkStyle.Position = 15
        LinearPointer1.MarkStyle.ShadowOffset = 3
        LinearPointer1.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Diamond
        LinearPointer1.MarkStyle.Width = 9
        LinearPointer1.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Normal
        LinearPointer1.Name = "LinearPointer"
        LinearPointer1.Position = 15
        LinearPointer1.Width = 9
        LinearGauge1.Pointers.Add(LinearPointer1)
        LinearScale1.EndPosition = 94
        LinearScale1.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale1.MajorTick.GradientEndColor = System.Drawing.Color.White
        LinearScale1.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BFromLeft
        LinearScale1.MajorTick.Length = 17
        LinearScale1.MajorTick.ShadowOffset = 2
        LinearScale1.MajorTick.Width = 5
        LinearScale1.MaxPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale1.MaxPin.Color = System.Drawing.Color.Red
        LinearScale1.MaxPin.GradientEndColor = System.Drawing.Color.White
        LinearScale1.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ABFromLeft
        LinearScale1.MaxPin.Length = 10
        LinearScale1.MaxPin.ShadowOffset = 1
        LinearScale1.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle
        LinearScale1.MaxPin.Value = 100
        LinearScale1.MaxPin.Width = 10
        LinearScale1.MinorTick.Interval = 2
        LinearScale1.MinorTick.Length = 10
        LinearScale1.MinorTick.Width = 1
        LinearScale1.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale1.MinPin.Color = System.Drawing.Color.Blue
        LinearScale1.MinPin.GradientEndColor = System.Drawing.Color.White
        LinearScale1.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ABFromLeft
        LinearScale1.MinPin.Length = 10
        LinearScale1.MinPin.ShadowOffset = 1
        LinearScale1.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle
        LinearScale1.MinPin.Width = 10
        LinearScale1.Name = "LinearScale"
        LinearScale1.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        LinearScale1.Position = 38
        LinearScale1.StartPosition = 6
        LinearScale1.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearScale1.TickLabel.Position = -20
        LinearScale1.TickLabel.ShadowOffset = 2
        LinearGauge1.Scales.Add(LinearScale1)
        Me.gauLiState.LinearGauges.Add(LinearGauge1)
        Me.gauLiState.Location = New System.Drawing.Point(592, 17)
        Me.gauLiState.Name = "gauLiState"
        Me.gauLiState.Size = New System.Drawing.Size(144, 559)
        StateGauge1.BackColor = System.Drawing.Color.Transparent
        StateGauge1.IndicatorOffset = New System.Drawing.Point(1, 1)
        Indicator1.Color = System.Drawing.Color.DarkRed
        Indicator1.Name = "Indicator"
        Indicator1.ShadowOffset = 2
        Indicator2.Color = System.Drawing.Color.DarkRed
        Indicator2.Minimum = 2.5
        Indicator2.Name = "Indicator0"
        Indicator2.ShadowOffset = 2
        Indicator3.Color = System.Drawing.Color.DarkRed
        Indicator3.Minimum = 5
        Indicator3.Name = "Indicator1"
        Indicator3.ShadowOffset = 2
        Indicator4.Color = System.Drawing.Color.DarkRed
        Indicator4.Minimum = 7.5
        Indicator4.Name = "Indicator2"
        Indicator4.ShadowOffset = 2
        Indicator5.Color = System.Drawing.Color.DarkRed
        Indicator5.Minimum = 10
        Indicator5.Name = "Indicator3"
        Indicator5.ShadowOffset = 2
        Indicator6.Color = System.Drawing.Color.DarkRed
        Indicator6.Minimum = 12.5
        Indicator6.Name = "Indicator4"
        Indicator6.ShadowOffset = 2
        Indicator7.Color = System.Drawing.Color.DarkRed
        Indicator7.Minimum = 15
        Indicator7.Name = "Indicator5"
        Indicator7.ShadowOffset = 2
        Indicator8.Color = System.Drawing.Color.DarkRed
        Indicator8.Minimum = 17.5
        Indicator8.Name = "Indicator6"
        Indicator8.ShadowOffset = 2
        Indicator9.Color = System.Drawing.Color.DarkRed
        Indicator9.Minimum = 20
        Indicator9.Name = "Indicator7"
        Indicator9.ShadowOffset = 2
        Indicator10.Color = System.Drawing.Color.DarkRed
        Indicator10.Minimum = 22.5
        Indicator10.Name = "Indicator8"
        Indicator10.ShadowOffset = 2
        Indicator11.Color = System.Drawing.Color.DarkRed
        Indicator11.Minimum = 25
        Indicator11.Name = "Indicator9"
        Indicator11.ShadowOffset = 2
        Indicator12.Color = System.Drawing.Color.DarkRed
        Indicator12.Minimum = 27.5
        Indicator12.Name = "Indicator10"
        Indicator12.ShadowOffset = 2
        Indicator13.Color = System.Drawing.Color.DarkRed
        Indicator13.Minimum = 30
        Indicator13.Name = "Indicator11"
        Indicator13.ShadowOffset = 2
        Indicator14.Color = System.Drawing.Color.DarkRed
        Indicator14.Minimum = 32.5
        Indicator14.Name = "Indicator12"
        Indicator14.ShadowOffset = 2
        Indicator15.Color = System.Drawing.Color.DarkRed
        Indicator15.Minimum = 35
        Indicator15.Name = "Indicator13"
        Indicator15.ShadowOffset = 2
        Indicator16.Color = System.Drawing.Color.DarkRed
        Indicator16.Minimum = 37.5
        Indicator16.Name = "Indicator14"
        Indicator16.ShadowOffset = 2
        Indicator17.Color = System.Drawing.Color.DarkRed
        Indicator17.Minimum = 40
        Indicator17.Name = "Indicator15"
        Indicator17.ShadowOffset = 2
        Indicator18.Color = System.Drawing.Color.DarkRed
        Indicator18.Minimum = 42.5
        Indicator18.Name = "Indicator16"
        Indicator18.ShadowOffset = 2
        Indicator19.Color = System.Drawing.Color.DarkRed
        Indicator19.Minimum = 45
        Indicator19.Name = "Indicator17"
        Indicator19.ShadowOffset = 2
        Indicator20.Color = System.Drawing.Color.DarkRed
        Indicator20.Minimum = 47.5
        Indicator20.Name = "Indicator18"
        Indicator20.ShadowOffset = 2
        Indicator21.Color = System.Drawing.Color.DarkRed
        Indicator21.Minimum = 50
        Indicator21.Name = "Indicator19"
        Indicator21.ShadowOffset = 2
        Indicator22.Color = System.Drawing.Color.DarkRed
        Indicator22.Minimum = 52.5
        Indicator22.Name = "Indicator20"
        Indicator22.ShadowOffset = 2
        Indicator23.Color = System.Drawing.Color.DarkRed
        Indicator23.Minimum = 55
        Indicator23.Name = "Indicator21"
        Indicator23.ShadowOffset = 2
        Indicator24.Color = System.Drawing.Color.DarkRed
        Indicator24.Minimum = 57.5
        Indicator24.Name = "Indicator22"
        Indicator24.ShadowOffset = 2
        Indicator25.Color = System.Drawing.Color.DarkRed
        Indicator25.Minimum = 60
        Indicator25.Name = "Indicator23"
        Indicator25.ShadowOffset = 2
        Indicator26.Color = System.Drawing.Color.DarkRed
        Indicator26.Minimum = 62.5
        Indicator26.Name = "Indicator24"
        Indicator26.ShadowOffset = 2
        Indicator27.Color = System.Drawing.Color.DarkRed
        Indicator27.Minimum = 65
        Indicator27.Name = "Indicator25"
        Indicator27.ShadowOffset = 2
        Indicator28.Color = System.Drawing.Color.DarkRed
        Indicator28.Minimum = 67.5
        Indicator28.Name = "Indicator26"
        Indicator28.ShadowOffset = 2
        Indicator29.Color = System.Drawing.Color.DarkRed
        Indicator29.Minimum = 70
        Indicator29.Name = "Indicator27"
        Indicator29.ShadowOffset = 2
        Indicator30.Color = System.Drawing.Color.DarkRed
        Indicator30.Minimum = 72.5
        Indicator30.Name = "Indicator28"
        Indicator30.ShadowOffset = 2
        Indicator31.Color = System.Drawing.Color.DarkRed
        Indicator31.Minimum = 75
        Indicator31.Name = "Indicator29"
        Indicator31.ShadowOffset = 2
        Indicator32.Color = System.Drawing.Color.DarkRed
        Indicator32.Minimum = 77.5
        Indicator32.Name = "Indicator30"
        Indicator32.ShadowOffset = 2
        Indicator33.Color = System.Drawing.Color.DarkRed
        Indicator33.Minimum = 80
        Indicator33.Name = "Indicator31"
        Indicator33.ShadowOffset = 2
        Indicator34.Color = System.Drawing.Color.DarkRed
        Indicator34.Minimum = 82.5
        Indicator34.Name = "Indicator32"
        Indicator34.ShadowOffset = 2
        Indicator35.Color = System.Drawing.Color.DarkRed
        Indicator35.Minimum = 85
        Indicator35.Name = "Indicator33"
        Indicator35.ShadowOffset = 2
        Indicator36.Color = System.Drawing.Color.DarkRed
        Indicator36.Minimum = 87.5
        Indicator36.Name = "Indicator34"
        Indicator36.ShadowOffset = 2
        Indicator37.Color = System.Drawing.Color.DarkRed
        Indicator37.Minimum = 90
        Indicator37.Name = "Indicator35"
        Indicator37.ShadowOffset = 2
        Indicator38.Color = System.Drawing.Color.DarkRed
        Indicator38.Minimum = 92.5
        Indicator38.Name = "Indicator36"
        Indicator38.ShadowOffset = 2
        Indicator39.Color = System.Drawing.Color.DarkRed
        Indicator39.Minimum = 95
        Indicator39.Name = "Indicator37"
        Indicator39.ShadowOffset = 2
        Indicator40.Color = System.Drawing.Color.DarkRed
        Indicator40.Minimum = 97.5
        Indicator40.Name = "Indicator38"
        Indicator40.ShadowOffset = 2
        StateGauge1.Indicators.Add(Indicator1)
        StateGauge1.Indicators.Add(Indicator2)
        StateGauge1.Indicators.Add(Indicator3)
        StateGauge1.Indicators.Add(Indicator4)
        StateGauge1.Indicators.Add(Indicator5)
        StateGauge1.Indicators.Add(Indicator6)
        StateGauge1.Indicators.Add(Indicator7)
        StateGauge1.Indicators.Add(Indicator8)
        StateGauge1.Indicators.Add(Indicator9)
        StateGauge1.Indicators.Add(Indicator10)
        StateGauge1.Indicators.Add(Indicator11)
        StateGauge1.Indicators.Add(Indicator12)
        StateGauge1.Indicators.Add(Indicator13)
        StateGauge1.Indicators.Add(Indicator14)
        StateGauge1.Indicators.Add(Indicator15)
        StateGauge1.Indicators.Add(Indicator16)
        StateGauge1.Indicators.Add(Indicator17)
        StateGauge1.Indicators.Add(Indicator18)
        StateGauge1.Indicators.Add(Indicator19)
        StateGauge1.Indicators.Add(Indicator20)
        StateGauge1.Indicators.Add(Indicator21)
        StateGauge1.Indicators.Add(Indicator22)
        StateGauge1.Indicators.Add(Indicator23)
        StateGauge1.Indicators.Add(Indicator24)
        StateGauge1.Indicators.Add(Indicator25)
        StateGauge1.Indicators.Add(Indicator26)
        StateGauge1.Indicators.Add(Indicator27)
        StateGauge1.Indicators.Add(Indicator28)
        StateGauge1.Indicators.Add(Indicator29)
        StateGauge1.Indicators.Add(Indicator30)
        StateGauge1.Indicators.Add(Indicator31)
        StateGauge1.Indicators.Add(Indicator32)
        StateGauge1.Indicators.Add(Indicator33)
        StateGauge1.Indicators.Add(Indicator34)
        StateGauge1.Indicators.Add(Indicator35)
        StateGauge1.Indicators.Add(Indicator36)
        StateGauge1.Indicators.Add(Indicator37)
        StateGauge1.Indicators.Add(Indicator38)
        StateGauge1.Indicators.Add(Indicator39)
        StateGauge1.Indicators.Add(Indicator40)
        StateGauge1.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.All
        StateGauge1.Location = New Steware.Wincontrol.Gauges.GaugeLocation(68.0!, 6.0!)
        StateGauge1.Name = "StateGauge"
        StateGauge1.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        StateGauge1.Size = New Steware.Wincontrol.Gauges.GaugeSize(18.0!, 89.0!)
        State1.Color = System.Drawing.Color.Yellow
        State1.Name = "State"
        StateGauge1.States.Add(State1)
        StateGauge1.Value = 20
        Me.gauLiState.StateGauges.Add(StateGauge1)
        Me.gauLiState.TabIndex = 29
        '
        'gauKnob2
        '
        Annular1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Annular1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Annular1.Color = System.Drawing.Color.Blue
        Annular1.EndValue = 20
        Annular1.EndWidth = 5
        Annular1.Name = "Annular"
        Annular1.StartWidth = 5
        Annular2.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Annular2.Color = System.Drawing.Color.Cyan
        Annular2.EndValue = 80
        Annular2.EndWidth = 5
        Annular2.Name = "Annular0"
        Annular2.StartValue = 20
        Annular2.StartWidth = 5
        Annular3.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Annular3.EndWidth = 5
        Annular3.Name = "Annular1"
        Annular3.StartValue = 80
        Annular3.StartWidth = 5
        AnnularGauge1.Annulars.Add(Annular1)
        AnnularGauge1.Annulars.Add(Annular2)
        AnnularGauge1.Annulars.Add(Annular3)
        AnnularGauge1.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        AnnularGauge1.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularGauge1.BackFrame.FrameInWidth = 1.0!
        AnnularGauge1.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge1.BackFrame.FrameOutWidth = 4.0!
        AnnularGauge1.BackFrame.FrameShadow = System.Drawing.Color.Black
        AnnularGauge1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circular1
        Knob1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Knob1.CapStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Knob1.CapStyle.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Knob1.CapStyle.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Knob1.CapStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.AFromLeft
        Knob1.CapStyle.Radius = 60
        Knob1.CapStyle.ShadowOffset = 2
        Knob1.CapStyle.Visible = True
        Knob1.Color = System.Drawing.Color.White
        Knob1.Cursor = System.Windows.Forms.Cursors.Hand
        Knob1.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Knob1.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.AFromLeft
        Knob1.MarkStyle.Alignment = Steware.Wincontrol.Gauges.AlignmentStyle.Far
        Knob1.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Knob1.MarkStyle.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Knob1.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BFromLeft
        Knob1.MarkStyle.Length = -40
        Knob1.MarkStyle.Position = 60
        Knob1.MarkStyle.ShadowOffset = 1
        Knob1.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Circle
        Knob1.MarkStyle.Width = 15
        Knob1.Name = "Knob"
        Knob1.ShadowOffset = 3
        Knob1.Shape = Steware.Wincontrol.Gauges.KnobShape.BottomLine
        AnnularGauge1.Knobs.Add(Knob1)
        AnnularGauge1.Name = "AnnularGauge"
        AnnularScale1.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularScale1.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale1.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BFromLeft
        AnnularScale1.MajorTick.Length = -15
        AnnularScale1.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Ellipse
        AnnularScale1.MajorTick.Width = 8
        AnnularScale1.MaxPin.Value = 100
        AnnularScale1.MaxPin.Visible = False
        AnnularScale1.MinorTick.Interval = 2
        AnnularScale1.MinorTick.Length = 8
        AnnularScale1.MinorTick.Position = -2
        AnnularScale1.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle
        AnnularScale1.MinorTick.Width = 2
        AnnularScale1.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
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
        AnnularScale1.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Circular
        AnnularGauge1.Scales.Add(AnnularScale1)
        Me.gauKnob2.AnnularGauges.Add(AnnularGauge1)
        Me.gauKnob2.AutoRedraw = False
        Me.gauKnob2.BackFrame.BackColor = System.Drawing.Color.White
        Me.gauKnob2.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.gauKnob2.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Me.gauKnob2.BackFrame.FrameLight = System.Drawing.Color.White
        Me.gauKnob2.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.gauKnob2.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circular1
        Me.gauKnob2.Location = New System.Drawing.Point(454, 156)
        Me.gauKnob2.Name = "gauKnob2"
        Me.gauKnob2.Size = New System.Drawing.Size(131, 132)
        Me.gauKnob2.TabIndex = 32
        '
        'gauKnob1
        '
        Annular4.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Annular4.Color = System.Drawing.Color.Blue
        Annular4.EndValue = 20
        Annular4.EndWidth = 5
        Annular4.Name = "Annular"
        Annular4.StartWidth = 5
        Annular5.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Annular5.Color = System.Drawing.Color.Cyan
        Annular5.EndValue = 80
        Annular5.EndWidth = 5
        Annular5.Name = "Annular0"
        Annular5.StartValue = 20
        Annular5.StartWidth = 5
        Annular6.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Annular6.EndWidth = 5
        Annular6.Name = "Annular1"
        Annular6.StartValue = 80
        Annular6.StartWidth = 5
        AnnularGauge2.Annulars.Add(Annular4)
        AnnularGauge2.Annulars.Add(Annular5)
        AnnularGauge2.Annulars.Add(Annular6)
        AnnularGauge2.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge2.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        AnnularGauge2.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularGauge2.BackFrame.FrameInWidth = 1.0!
        AnnularGauge2.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge2.BackFrame.FrameOutWidth = 4.0!
        AnnularGauge2.BackFrame.FrameShadow = System.Drawing.Color.Black
        AnnularGauge2.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circular1
        Knob2.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Knob2.CapStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Knob2.CapStyle.Color = System.Drawing.Color.White
        Knob2.CapStyle.GradientEndColor = System.Drawing.Color.Black
        Knob2.CapStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.AFromLeft
        Knob2.CapStyle.Radius = 60
        Knob2.CapStyle.ShadowOffset = 2
        Knob2.CapStyle.Visible = True
        Knob2.Color = System.Drawing.Color.White
        Knob2.Cursor = System.Windows.Forms.Cursors.Hand
        Knob2.GradientEndColor = System.Drawing.Color.Black
        Knob2.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.AFromLeft
        Knob2.MarkStyle.Alignment = Steware.Wincontrol.Gauges.AlignmentStyle.Far
        Knob2.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Knob2.MarkStyle.GradientEndColor = System.Drawing.Color.Yellow
        Knob2.MarkStyle.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BFromLeft
        Knob2.MarkStyle.Length = -40
        Knob2.MarkStyle.Position = 60
        Knob2.MarkStyle.ShadowOffset = 1
        Knob2.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Circle
        Knob2.MarkStyle.Width = 15
        Knob2.Maximum = 200
        Knob2.Name = "Knob"
        Knob2.ShadowOffset = 3
        Knob2.Shape = Steware.Wincontrol.Gauges.KnobShape.Circle
        Knob2.SnapValue = 1.0!
        AnnularGauge2.Knobs.Add(Knob2)
        AnnularGauge2.Name = "AnnularGauge"
        AnnularScale2.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularScale2.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale2.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BFromLeft
        AnnularScale2.MajorTick.Length = -15
        AnnularScale2.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Ellipse
        AnnularScale2.MajorTick.Width = 8
        AnnularScale2.MaxPin.Value = 100
        AnnularScale2.MaxPin.Visible = False
        AnnularScale2.MinorTick.Interval = 2
        AnnularScale2.MinorTick.Length = 8
        AnnularScale2.MinorTick.Position = -2
        AnnularScale2.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle
        AnnularScale2.MinorTick.Width = 2
        AnnularScale2.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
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
        AnnularScale2.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Circular
        AnnularGauge2.Scales.Add(AnnularScale2)
        Me.gauKnob1.AnnularGauges.Add(AnnularGauge2)
        Me.gauKnob1.AutoRedraw = False
        Me.gauKnob1.BackFrame.BackColor = System.Drawing.Color.White
        Me.gauKnob1.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.gauKnob1.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Me.gauKnob1.BackFrame.FrameLight = System.Drawing.Color.White
        Me.gauKnob1.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.gauKnob1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circular1
        Me.gauKnob1.Location = New System.Drawing.Point(309, 156)
        Me.gauKnob1.Name = "gauKnob1"
        Me.gauKnob1.Size = New System.Drawing.Size(135, 135)
        Me.gauKnob1.TabIndex = 31
        '
        'gauLiVolt
        '
        Me.gauLiVolt.AutoRedraw = False
        Me.gauLiVolt.BackFrame.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.gauLiVolt.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.gauLiVolt.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BFromLeft
        Me.gauLiVolt.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Me.gauLiVolt.BackFrame.BorderWidth = 0
        Me.gauLiVolt.BackFrame.FrameLight = System.Drawing.Color.LightSkyBlue
        Me.gauLiVolt.BackFrame.FrameShadow = System.Drawing.Color.DarkSlateBlue
        Me.gauLiVolt.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Complex
        GaugeLabel1.BackColor = System.Drawing.Color.Black
        GaugeLabel1.BackStyle = Steware.Wincontrol.Gauges.LabelBackStyle.No
        GaugeLabel1.BorderColor = System.Drawing.Color.Yellow
        GaugeLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        GaugeLabel1.Location = New Steware.Wincontrol.Gauges.GaugeLocation(58.0!, 67.0!)
        GaugeLabel1.Name = "GaugeLabel"
        GaugeLabel1.Size = New Steware.Wincontrol.Gauges.GaugeSize(15.0!, 21.0!)
        GaugeLabel1.Text = "Volt"
        GaugeLabel1.TextShadowOffset = 3
        Me.gauLiVolt.Labels.Add(GaugeLabel1)
        LinearGauge2.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circular1
        Band4.Color = System.Drawing.Color.Blue
        Band4.EndValue = 25
        Band4.Name = "Band"
        Band5.Color = System.Drawing.Color.Yellow
        Band5.EndValue = 75
        Band5.Name = "Band0"
        Band5.StartValue = 25
        Band6.Name = "Band1"
        Band6.StartValue = 75
        LinearGauge2.Bands.Add(Band4)
        LinearGauge2.Bands.Add(Band5)
        LinearGauge2.Bands.Add(Band6)
        LinearGauge2.Name = "LinearGauge"
        LinearPointer2.BorderColor = System.Drawing.Color.Black
        LinearPointer2.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearPointer2.Color = System.Drawing.Color.Red
        LinearPointer2.MarkStyle.Length = 100
        LinearPointer2.MarkStyle.ShadowOffset = 3
        LinearPointer2.Name = "LinearPointer"
        LinearPointer2.Position = 3
        LinearPointer2.Value = 50.0!
        LinearPointer2.Width = 3
        LinearGauge2.Pointers.Add(LinearPointer2)
        LinearScale2.EndPosition = 93
        LinearScale2.MajorTick.Interval = 20
        LinearScale2.MajorTick.Length = 21
        LinearScale2.MajorTick.ShadowOffset = 3
        LinearScale2.MajorTick.Width = 2
        LinearScale2.MaxPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale2.MaxPin.Color = System.Drawing.Color.Red
        LinearScale2.MaxPin.GradientEndColor = System.Drawing.Color.Yellow
        LinearScale2.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ABFromLeft
        LinearScale2.MaxPin.Length = 10
        LinearScale2.MaxPin.ShadowOffset = 3
        LinearScale2.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle
        LinearScale2.MaxPin.Value = 100
        LinearScale2.MaxPin.Width = 10
        LinearScale2.MinorTick.Interval = 4
        LinearScale2.MinorTick.Length = 11
        LinearScale2.MinorTick.Width = 1
        LinearScale2.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearScale2.MinPin.Color = System.Drawing.Color.Blue
        LinearScale2.MinPin.GradientEndColor = System.Drawing.Color.Yellow
        LinearScale2.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ABFromLeft
        LinearScale2.MinPin.Length = 10
        LinearScale2.MinPin.ShadowOffset = 3
        LinearScale2.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle
        LinearScale2.MinPin.Width = 10
        LinearScale2.Name = "LinearScale"
        LinearScale2.StartPosition = 6
        LinearScale2.TickLabel.Interval = 20
        LinearScale2.TickLabel.Position = -17
        LinearGauge2.Scales.Add(LinearScale2)
        LinearGauge2.ZOrder = 2
        Me.gauLiVolt.LinearGauges.Add(LinearGauge2)
        Me.gauLiVolt.Location = New System.Drawing.Point(10, 155)
        Me.gauLiVolt.Name = "gauLiVolt"
        Me.gauLiVolt.Size = New System.Drawing.Size(286, 119)
        StateGauge2.BackColor = System.Drawing.Color.Transparent
        StateGauge2.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator41.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Indicator41.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer))
        Indicator41.GradientEndColor = System.Drawing.Color.Blue
        Indicator41.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ABFromLeft
        Indicator41.Length = 75
        Indicator41.Name = "Indicator"
        Indicator41.ShadowOffset = 2
        Indicator41.Style = Steware.Wincontrol.Gauges.IndicatorStyle.Complex
        Indicator41.Width = 59
        StateGauge2.Indicators.Add(Indicator41)
        StateGauge2.Location = New Steware.Wincontrol.Gauges.GaugeLocation(39.5!, 69.0!)
        StateGauge2.Name = "StateGauge"
        StateGauge2.Size = New Steware.Wincontrol.Gauges.GaugeSize(20.0!, 20.0!)
        State2.Color = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer))
        State2.EndValue = 75
        State2.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(100, Byte), Integer))
        State2.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ABFromLeft
        State2.Name = "State0"
        State2.StartValue = 25
        State3.Color = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        State3.GradientEndColor = System.Drawing.Color.Red
        State3.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ABFromLeft
        State3.Name = "State1"
        State3.StartValue = 75
        StateGauge2.States.Add(State2)
        StateGauge2.States.Add(State3)
        StateGauge2.Value = 100
        Me.gauLiVolt.StateGauges.Add(StateGauge2)
        Me.gauLiVolt.TabIndex = 30
        '
        'gauAnMPH1
        '
        Annular7.Color = System.Drawing.Color.Cyan
        Annular7.EndWidth = 5
        Annular7.Name = "Annular"
        Annular7.ShadowOffset = 2
        Annular7.StartWidth = 5
        AnnularGauge3.Annulars.Add(Annular7)
        AnnularGauge3.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge3.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        AnnularGauge3.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularGauge3.BackFrame.FrameInWidth = 1.0!
        AnnularGauge3.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge3.BackFrame.FrameOutWidth = 4.0!
        AnnularGauge3.BackFrame.FrameShadow = System.Drawing.Color.Black
        AnnularGauge3.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circular1
        AnnularGauge3.Name = "AnnularGauge"
        AnnularPointer1.BorderColor = System.Drawing.Color.Black
        AnnularPointer1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularPointer1.CapStyle.Radius = 15
        AnnularPointer1.CapStyle.Visible = True
        AnnularPointer1.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer1.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BFromLeft
        AnnularPointer1.Length = 145
        AnnularPointer1.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Normal
        AnnularPointer1.Name = "AnnularPointer"
        AnnularPointer1.Position = 8
        AnnularPointer1.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.Arrow2
        AnnularPointer1.ShowCap = Steware.Wincontrol.Gauges.ShowCapStyle.Cap
        AnnularPointer1.Width = 14
        AnnularGauge3.Pointers.Add(AnnularPointer1)
        AnnularScale3.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularScale3.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale3.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BFromLeft
        AnnularScale3.MajorTick.Length = -15
        AnnularScale3.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Ellipse
        AnnularScale3.MajorTick.Width = 8
        AnnularScale3.MaxPin.Value = 100
        AnnularScale3.MaxPin.Visible = False
        AnnularScale3.MinorTick.Interval = 2
        AnnularScale3.MinorTick.Length = 8
        AnnularScale3.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle
        AnnularScale3.MinorTick.Width = 2
        AnnularScale3.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularScale3.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale3.MinPin.Length = 10
        AnnularScale3.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle
        AnnularScale3.MinPin.Visible = False
        AnnularScale3.MinPin.Width = 5
        AnnularScale3.Name = "AnnularScale"
        AnnularScale3.TickLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        AnnularScale3.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale3.TickLabel.Position = -15
        AnnularScale3.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Circular
        AnnularScale3.TickLabel.ShadowOffset = 1
        AnnularGauge3.Scales.Add(AnnularScale3)
        AnnularGauge3.Size = New Steware.Wincontrol.Gauges.GaugeSize(99.0!, 99.0!)
        Me.gauAnMPH1.AnnularGauges.Add(AnnularGauge3)
        Me.gauAnMPH1.AutoRedraw = False
        Me.gauAnMPH1.BackFrame.BackColor = System.Drawing.Color.White
        Me.gauAnMPH1.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.gauAnMPH1.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Me.gauAnMPH1.BackFrame.FrameLight = System.Drawing.Color.White
        Me.gauAnMPH1.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.gauAnMPH1.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Complex
        Me.gauAnMPH1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.CornerRevArc1
        GaugeLabel2.BackColor = System.Drawing.Color.Black
        GaugeLabel2.BorderColor = System.Drawing.Color.Yellow
        GaugeLabel2.Font = New System.Drawing.Font("Arial", 9.0!)
        GaugeLabel2.Location = New Steware.Wincontrol.Gauges.GaugeLocation(40.0!, 33.0!)
        GaugeLabel2.Name = "GaugeLabel"
        GaugeLabel2.Size = New Steware.Wincontrol.Gauges.GaugeSize(20.0!, 6.0!)
        GaugeLabel2.Text = "MPH"
        GaugeLabel2.TextColor = System.Drawing.Color.Yellow
        Me.gauAnMPH1.Labels.Add(GaugeLabel2)
        LinearGauge3.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circular1
        LinearGauge3.Name = "LinearGauge"
        LinearPointer3.BorderColor = System.Drawing.Color.Black
        LinearPointer3.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearPointer3.Color = System.Drawing.Color.Red
        LinearPointer3.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        LinearPointer3.MarkStyle.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LinearPointer3.MarkStyle.Length = 9
        LinearPointer3.MarkStyle.ShadowOffset = 2
        LinearPointer3.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Circle
        LinearPointer3.Name = "LinearPointer"
        LinearPointer3.Position = 3
        LinearPointer3.Width = 3
        LinearGauge3.Pointers.Add(LinearPointer3)
        LinearScale3.EndPosition = 70
        LinearScale3.MajorTick.Color = System.Drawing.Color.White
        LinearScale3.MajorTick.Interval = 20
        LinearScale3.MajorTick.Length = 4
        LinearScale3.MajorTick.Width = 1
        LinearScale3.MaxPin.Value = 100
        LinearScale3.MaxPin.Visible = False
        LinearScale3.MinorTick.Color = System.Drawing.Color.White
        LinearScale3.MinorTick.Interval = 4
        LinearScale3.MinorTick.Length = 2
        LinearScale3.MinorTick.Width = 0.5!
        LinearScale3.MinPin.Visible = False
        LinearScale3.Name = "LinearScale"
        LinearScale3.Position = 65
        LinearScale3.StartPosition = 30
        LinearScale3.TickLabel.Color = System.Drawing.Color.Yellow
        LinearScale3.TickLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold)
        LinearScale3.TickLabel.Interval = 20
        LinearScale3.TickLabel.Position = -5
        LinearGauge3.Scales.Add(LinearScale3)
        Me.gauAnMPH1.LinearGauges.Add(LinearGauge3)
        Me.gauAnMPH1.Location = New System.Drawing.Point(7, 300)
        Me.gauAnMPH1.Name = "gauAnMPH1"
        Me.gauAnMPH1.Size = New System.Drawing.Size(283, 272)
        Me.gauAnMPH1.TabIndex = 28
        '
        'gauAnMPH2
        '
        Annular8.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Annular8.Color = System.Drawing.Color.Blue
        Annular8.EndValue = 20
        Annular8.EndWidth = 5
        Annular8.Name = "Annular"
        Annular8.ShadowOffset = 3
        Annular8.StartWidth = 5
        Annular9.Color = System.Drawing.Color.Cyan
        Annular9.EndValue = 80
        Annular9.EndWidth = 5
        Annular9.Name = "Annular0"
        Annular9.ShadowOffset = 3
        Annular9.StartValue = 20
        Annular9.StartWidth = 5
        Annular10.EndWidth = 5
        Annular10.Name = "Annular1"
        Annular10.ShadowOffset = 3
        Annular10.StartValue = 80
        Annular10.StartWidth = 5
        AnnularGauge4.Annulars.Add(Annular8)
        AnnularGauge4.Annulars.Add(Annular9)
        AnnularGauge4.Annulars.Add(Annular10)
        AnnularGauge4.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge4.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        AnnularGauge4.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularGauge4.BackFrame.FrameInWidth = 1.0!
        AnnularGauge4.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge4.BackFrame.FrameOutWidth = 4.0!
        AnnularGauge4.BackFrame.FrameShadow = System.Drawing.Color.Black
        AnnularGauge4.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.CornerQuarter
        AnnularGauge4.Name = "AnnularGauge"
        AnnularPointer2.BorderColor = System.Drawing.Color.Black
        AnnularPointer2.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularPointer2.CapStyle.Radius = 15
        AnnularPointer2.CapStyle.Visible = True
        AnnularPointer2.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer2.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BFromLeft
        AnnularPointer2.Length = 135
        AnnularPointer2.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Normal
        AnnularPointer2.Name = "AnnularPointer"
        AnnularPointer2.Position = 8
        AnnularPointer2.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.Arrow2
        AnnularPointer2.ShowCap = Steware.Wincontrol.Gauges.ShowCapStyle.Cap
        AnnularPointer2.Width = 14
        AnnularGauge4.Pointers.Add(AnnularPointer2)
        CustomTickLabel1.Color = System.Drawing.Color.Red
        CustomTickLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        CustomTickLabel1.Name = "CustomTickLabel"
        CustomTickLabel1.Position = -21
        CustomTickLabel1.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Circular
        CustomTickLabel1.ShadowOffset = 3
        CustomTickLabel1.Text = "MAX"
        CustomTickLabel1.Value = 100
        AnnularScale4.CustomLabels.Add(CustomTickLabel1)
        AnnularScale4.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularScale4.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale4.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BFromLeft
        AnnularScale4.MajorTick.Length = -15
        AnnularScale4.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Ellipse
        AnnularScale4.MajorTick.Width = 8
        AnnularScale4.MaxPin.GradientEndColor = System.Drawing.Color.Yellow
        AnnularScale4.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ABFromLeft
        AnnularScale4.MaxPin.Length = 8
        AnnularScale4.MaxPin.Position = -12
        AnnularScale4.MaxPin.ShadowOffset = 2
        AnnularScale4.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle
        AnnularScale4.MaxPin.Value = 100
        AnnularScale4.MaxPin.Width = 8
        AnnularScale4.MinorTick.Interval = 2
        AnnularScale4.MinorTick.Length = 8
        AnnularScale4.MinorTick.Position = -2
        AnnularScale4.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle
        AnnularScale4.MinorTick.Width = 2
        AnnularScale4.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularScale4.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale4.MinPin.Length = 10
        AnnularScale4.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle
        AnnularScale4.MinPin.Visible = False
        AnnularScale4.MinPin.Width = 5
        AnnularScale4.Name = "AnnularScale"
        AnnularScale4.TickLabel.EndLabel = Steware.Wincontrol.Gauges.EndLabelStyle.No
        AnnularScale4.TickLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        AnnularScale4.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale4.TickLabel.Position = -20
        AnnularScale4.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Circular
        AnnularGauge4.Scales.Add(AnnularScale4)
        AnnularGauge4.Size = New Steware.Wincontrol.Gauges.GaugeSize(99.0!, 99.0!)
        Me.gauAnMPH2.AnnularGauges.Add(AnnularGauge4)
        Me.gauAnMPH2.AutoRedraw = False
        Me.gauAnMPH2.BackColor = System.Drawing.Color.White
        Me.gauAnMPH2.BackFrame.BackColor = System.Drawing.Color.White
        Me.gauAnMPH2.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.gauAnMPH2.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Me.gauAnMPH2.BackFrame.FrameLight = System.Drawing.Color.White
        Me.gauAnMPH2.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.gauAnMPH2.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circular1
        GaugeLabel3.BackColor = System.Drawing.Color.Black
        GaugeLabel3.BorderColor = System.Drawing.Color.Yellow
        GaugeLabel3.Font = New System.Drawing.Font("Arial", 9.0!)
        GaugeLabel3.Location = New Steware.Wincontrol.Gauges.GaugeLocation(40.0!, 33.0!)
        GaugeLabel3.Name = "GaugeLabel"
        GaugeLabel3.Size = New Steware.Wincontrol.Gauges.GaugeSize(20.0!, 6.0!)
        GaugeLabel3.Text = "MPH"
        GaugeLabel3.TextColor = System.Drawing.Color.Yellow
        Me.gauAnMPH2.Labels.Add(GaugeLabel3)
        Me.gauAnMPH2.Location = New System.Drawing.Point(308, 301)
        Me.gauAnMPH2.Name = "gauAnMPH2"
        NumberGauge1.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circular1
        NumberGauge1.DigitNumber = 4
        NumberGauge1.LeadingZeros = True
        NumberGauge1.Location = New Steware.Wincontrol.Gauges.GaugeLocation(39.5!, 50.0!)
        NumberGauge1.Name = "NumberGauge"
        NumberGauge1.Size = New Steware.Wincontrol.Gauges.GaugeSize(20.0!, 20.0!)
        NumberGauge1.Style = Steware.Wincontrol.Gauges.NumberGaugeStyle.Wheel
        NumberGauge1.Value = 3.55
        NumberGauge1.WheelDigital.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(227, Byte), Integer))
        NumberGauge1.WheelDigital.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        NumberGauge1.WheelDigital.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Regular
        NumberGauge1.WheelDigital.GradientEndColor = System.Drawing.Color.White
        NumberGauge1.WheelDigital.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.AFromCenter1
        NumberGauge1.WheelDigital.Width = 87
        Me.gauAnMPH2.NumberGauges.Add(NumberGauge1)
        Me.gauAnMPH2.Size = New System.Drawing.Size(269, 277)
        Me.gauAnMPH2.TabIndex = 27
        '
        'gauAnVolt
        '
        Annular11.Color = System.Drawing.Color.Blue
        Annular11.EndValue = 150
        Annular11.EndWidth = 5
        Annular11.Name = "Annular"
        Annular11.ShadowOffset = 2
        Annular11.StartWidth = 5
        Annular12.Color = System.Drawing.Color.Yellow
        Annular12.EndValue = 400
        Annular12.EndWidth = 5
        Annular12.Name = "Annular0"
        Annular12.ShadowOffset = 2
        Annular12.StartValue = 150
        Annular12.StartWidth = 5
        Annular13.EndValue = 500
        Annular13.EndWidth = 5
        Annular13.Name = "Annular1"
        Annular13.ShadowOffset = 2
        Annular13.StartValue = 400
        Annular13.StartWidth = 5
        AnnularGauge5.Annulars.Add(Annular11)
        AnnularGauge5.Annulars.Add(Annular12)
        AnnularGauge5.Annulars.Add(Annular13)
        AnnularGauge5.BackFrame.BackColor = System.Drawing.Color.White
        AnnularGauge5.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        AnnularGauge5.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularGauge5.BackFrame.FrameInWidth = 1.0!
        AnnularGauge5.BackFrame.FrameLight = System.Drawing.Color.White
        AnnularGauge5.BackFrame.FrameOutWidth = 4.0!
        AnnularGauge5.BackFrame.FrameShadow = System.Drawing.Color.Black
        AnnularGauge5.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circular1
        AnnularGauge5.Name = "AnnularGauge"
        AnnularPointer3.BorderColor = System.Drawing.Color.Black
        AnnularPointer3.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularPointer3.CapStyle.Radius = 15
        AnnularPointer3.CapStyle.Visible = True
        AnnularPointer3.Cursor = System.Windows.Forms.Cursors.Hand
        AnnularPointer3.GradientEndColor = System.Drawing.Color.Yellow
        AnnularPointer3.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BFromLeft
        AnnularPointer3.Length = 135
        AnnularPointer3.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Normal
        AnnularPointer3.Name = "AnnularPointer"
        AnnularPointer3.Position = 10
        AnnularPointer3.Shape = Steware.Wincontrol.Gauges.AnnularPointerShape.Arrow1
        AnnularPointer3.ShowCap = Steware.Wincontrol.Gauges.ShowCapStyle.Cap
        AnnularPointer3.Value = 200.0!
        AnnularPointer3.Width = 14
        AnnularGauge5.Pointers.Add(AnnularPointer3)
        AnnularScale5.Location = New Steware.Wincontrol.Gauges.GaugeLocation(50.0!, 150.0!)
        AnnularScale5.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularScale5.MajorTick.GradientEndColor = System.Drawing.Color.White
        AnnularScale5.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BFromLeft
        AnnularScale5.MajorTick.Interval = 50
        AnnularScale5.MajorTick.Length = -8
        AnnularScale5.MajorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Ellipse
        AnnularScale5.MajorTick.Width = 4
        AnnularScale5.Maximum = 500
        AnnularScale5.MaxPin.Value = 100
        AnnularScale5.MaxPin.Visible = False
        AnnularScale5.MinorTick.Interval = 2
        AnnularScale5.MinorTick.Length = 4
        AnnularScale5.MinorTick.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle
        AnnularScale5.MinorTick.Visible = False
        AnnularScale5.MinorTick.Width = 1.5!
        AnnularScale5.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        AnnularScale5.MinPin.Color = System.Drawing.Color.Yellow
        AnnularScale5.MinPin.Length = 10
        AnnularScale5.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle
        AnnularScale5.MinPin.Visible = False
        AnnularScale5.MinPin.Width = 5
        AnnularScale5.Name = "AnnularScale"
        AnnularScale5.Radius = 135
        AnnularScale5.StartAngle = 120.0!
        AnnularScale5.SweepAngle = 120.0!
        AnnularScale5.TickLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        AnnularScale5.TickLabel.FontStyle = Steware.Wincontrol.Gauges.GaugeFontStyle.Bold
        AnnularScale5.TickLabel.FormatString = "0"
        AnnularScale5.TickLabel.Interval = 100
        AnnularScale5.TickLabel.Position = -12
        AnnularScale5.TickLabel.RotateLabel = Steware.Wincontrol.Gauges.RotateLabel.Circular
        AnnularGauge5.Scales.Add(AnnularScale5)
        Me.gauAnVolt.AnnularGauges.Add(AnnularGauge5)
        Me.gauAnVolt.AutoRedraw = False
        Me.gauAnVolt.BackFrame.BackColor = System.Drawing.Color.White
        Me.gauAnVolt.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.gauAnVolt.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Vertical
        Me.gauAnVolt.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Me.gauAnVolt.BackFrame.BorderWidth = 0
        Me.gauAnVolt.BackFrame.FrameLight = System.Drawing.Color.White
        Me.gauAnVolt.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.gauAnVolt.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Complex
        GaugeLabel4.BackColor = System.Drawing.Color.Black
        GaugeLabel4.BackStyle = Steware.Wincontrol.Gauges.LabelBackStyle.No
        GaugeLabel4.BorderColor = System.Drawing.Color.Yellow
        GaugeLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        GaugeLabel4.Location = New Steware.Wincontrol.Gauges.GaugeLocation(42.5!, 57.0!)
        GaugeLabel4.Name = "GaugeLabel"
        GaugeLabel4.Size = New Steware.Wincontrol.Gauges.GaugeSize(15.0!, 21.0!)
        GaugeLabel4.Text = "Volt"
        GaugeLabel4.TextShadowOffset = 3
        Me.gauAnVolt.Labels.Add(GaugeLabel4)
        Me.gauAnVolt.Location = New System.Drawing.Point(10, 18)
        Me.gauAnVolt.Name = "gauAnVolt"
        Me.gauAnVolt.Size = New System.Drawing.Size(287, 115)
        StateGauge3.BackColor = System.Drawing.Color.Transparent
        StateGauge3.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator42.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Indicator42.Color = System.Drawing.Color.Blue
        Indicator42.GradientEndColor = System.Drawing.Color.White
        Indicator42.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ABFromLeft
        Indicator42.Maximum = 500
        Indicator42.Name = "Indicator"
        Indicator42.ShadowOffset = 1
        Indicator42.Style = Steware.Wincontrol.Gauges.IndicatorStyle.Complex
        StateGauge3.Indicators.Add(Indicator42)
        StateGauge3.Location = New Steware.Wincontrol.Gauges.GaugeLocation(41.0!, 40.0!)
        StateGauge3.Name = "StateGauge"
        StateGauge3.Size = New Steware.Wincontrol.Gauges.GaugeSize(16.0!, 14.0!)
        State4.Color = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        State4.EndValue = 400
        State4.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        State4.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ABFromLeft
        State4.Name = "State0"
        State4.StartValue = 150
        State5.EndValue = 500
        State5.GradientEndColor = System.Drawing.Color.White
        State5.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ABFromLeft
        State5.Name = "State1"
        State5.StartValue = 400
        StateGauge3.States.Add(State4)
        StateGauge3.States.Add(State5)
        StateGauge3.Value = 450
        Me.gauAnVolt.StateGauges.Add(StateGauge3)
        Me.gauAnVolt.TabIndex = 26
        '
        'gauNumTime
        '
        Me.gauNumTime.AutoRedraw = False
        Me.gauNumTime.BackFrame.BackColor = System.Drawing.Color.Black
        Me.gauNumTime.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        Me.gauNumTime.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Vertical
        Me.gauNumTime.BackFrame.FrameLight = System.Drawing.Color.White
        Me.gauNumTime.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.gauNumTime.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Complex
        GaugeLabel5.BackStyle = Steware.Wincontrol.Gauges.LabelBackStyle.No
        GaugeLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        GaugeLabel5.Location = New Steware.Wincontrol.Gauges.GaugeLocation(4.0!, 6.0!)
        GaugeLabel5.Name = "GaugeLabel"
        GaugeLabel5.Size = New Steware.Wincontrol.Gauges.GaugeSize(68.0!, 23.0!)
        GaugeLabel5.Text = "REMAINING   TIME"
        GaugeLabel5.TextAlignment = Steware.Wincontrol.Gauges.TextAlignment.Far
        GaugeLabel5.TextColor = System.Drawing.Color.Yellow
        GaugeLabel6.BackStyle = Steware.Wincontrol.Gauges.LabelBackStyle.No
        GaugeLabel6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        GaugeLabel6.Location = New Steware.Wincontrol.Gauges.GaugeLocation(76.0!, 27.0!)
        GaugeLabel6.Name = "GaugeLabel0"
        GaugeLabel6.Size = New Steware.Wincontrol.Gauges.GaugeSize(17.0!, 17.0!)
        GaugeLabel6.Text = "MIN"
        GaugeLabel6.TextColor = System.Drawing.Color.Brown
        GaugeLabel7.BackStyle = Steware.Wincontrol.Gauges.LabelBackStyle.No
        GaugeLabel7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        GaugeLabel7.Location = New Steware.Wincontrol.Gauges.GaugeLocation(76.0!, 44.0!)
        GaugeLabel7.Name = "GaugeLabel1"
        GaugeLabel7.Size = New Steware.Wincontrol.Gauges.GaugeSize(17.0!, 17.0!)
        GaugeLabel7.Text = "AHz"
        GaugeLabel7.TextColor = System.Drawing.Color.Brown
        GaugeLabel8.BackStyle = Steware.Wincontrol.Gauges.LabelBackStyle.No
        GaugeLabel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        GaugeLabel8.Location = New Steware.Wincontrol.Gauges.GaugeLocation(76.5!, 62.0!)
        GaugeLabel8.Name = "GaugeLabel2"
        GaugeLabel8.Size = New Steware.Wincontrol.Gauges.GaugeSize(17.0!, 17.0!)
        GaugeLabel8.Text = "VKw"
        GaugeLabel8.TextColor = System.Drawing.Color.Yellow
        Me.gauNumTime.Labels.Add(GaugeLabel5)
        Me.gauNumTime.Labels.Add(GaugeLabel6)
        Me.gauNumTime.Labels.Add(GaugeLabel7)
        Me.gauNumTime.Labels.Add(GaugeLabel8)
        Me.gauNumTime.Location = New System.Drawing.Point(316, 16)
        Me.gauNumTime.Name = "gauNumTime"
        NumberGauge2.BackFrame.BackColor = System.Drawing.Color.Black
        NumberGauge2.BackFrame.BackGradientEndColor = System.Drawing.Color.Black
        NumberGauge2.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.Vertical
        NumberGauge2.BackFrame.FrameLight = System.Drawing.Color.White
        NumberGauge2.BackFrame.FrameShadow = System.Drawing.Color.Black
        NumberGauge2.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.Circular1
        NumberGauge2.DecimalDigits = 0
        NumberGauge2.DigitalOffset = New Steware.Wincontrol.Gauges.GaugeLocation(4.0!, 0.0!)
        NumberGauge2.LedDigital.SegmentWidth = 18.0!
        NumberGauge2.LedDigital.Size = 85.0!
        NumberGauge2.LedDigital.Style = Steware.Wincontrol.Gauges.LedDigitalStyle.Square
        NumberGauge2.Location = New Steware.Wincontrol.Gauges.GaugeLocation(0.0!, 22.0!)
        NumberGauge2.Name = "NumberGauge"
        NumberGauge2.Size = New Steware.Wincontrol.Gauges.GaugeSize(77.0!, 73.0!)
        NumberGauge2.Style = Steware.Wincontrol.Gauges.NumberGaugeStyle.Ledigital
        NumberGauge2.Value = 100
        NumberGauge2.WheelDigital.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.gauNumTime.NumberGauges.Add(NumberGauge2)
        Me.gauNumTime.Size = New System.Drawing.Size(254, 122)
        StateGauge4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        StateGauge4.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator43.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator43.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Indicator43.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator43.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Indicator43.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ABFromLeft
        Indicator43.Maximum = 200
        Indicator43.Name = "Indicator"
        StateGauge4.Indicators.Add(Indicator43)
        StateGauge4.Location = New Steware.Wincontrol.Gauges.GaugeLocation(78.0!, 11.0!)
        StateGauge4.Name = "StateGauge"
        StateGauge4.Size = New Steware.Wincontrol.Gauges.GaugeSize(15.0!, 12.0!)
        State6.Color = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        State6.EndValue = 200
        State6.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        State6.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ABFromLeft
        State6.Name = "State"
        State6.StartValue = 150
        State7.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(200, Byte), Integer))
        State7.EndValue = 50
        State7.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        State7.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.ABFromLeft
        State7.Name = "State0"
        StateGauge4.States.Add(State6)
        StateGauge4.States.Add(State7)
        StateGauge4.Value = 200
        Me.gauNumTime.StateGauges.Add(StateGauge4)
        Me.gauNumTime.TabIndex = 25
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
        'ctrGeneral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.gauLiState)
        Me.Controls.Add(Me.gauKnob2)
        Me.Controls.Add(Me.gauKnob1)
        Me.Controls.Add(Me.gauLiVolt)
        Me.Controls.Add(Me.gauAnMPH1)
        Me.Controls.Add(Me.gauAnMPH2)
        Me.Controls.Add(Me.gauAnVolt)
        Me.Controls.Add(Me.gauNumTime)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ctrGeneral"
        Me.Size = New System.Drawing.Size(750, 614)
        CType(Me.gauLiState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gauKnob2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gauKnob1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gauLiVolt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gauAnMPH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gauAnMPH2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gauAnVolt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gauNumTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gauLiState As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents gauKnob2 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents gauKnob1 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents gauLiVolt As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents gauAnMPH1 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents gauAnMPH2 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents gauAnVolt As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents gauNumTime As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents timGeneral1 As System.Windows.Forms.Timer
    Friend WithEvents timGeneral2 As System.Windows.Forms.Timer

End Class
