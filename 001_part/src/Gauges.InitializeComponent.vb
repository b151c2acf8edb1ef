Partial Public Class Gauges
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Gauges))
        Dim LinearGauge7 As Steware.Wincontrol.Gauges.LinearGauge = New Steware.Wincontrol.Gauges.LinearGauge()
        Dim Band1 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band()
        Dim Band2 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band()
        Dim Band3 As Steware.Wincontrol.Gauges.Band = New Steware.Wincontrol.Gauges.Band()
        Dim LinearPointer1 As Steware.Wincontrol.Gauges.LinearPointer = New Steware.Wincontrol.Gauges.LinearPointer()
        Dim LinearScale1 As Steware.Wincontrol.Gauges.LinearScale = New Steware.Wincontrol.Gauges.LinearScale()
        Dim stg As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge()
        Dim Indicator1 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator2 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator3 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator4 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator5 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator6 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator7 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator8 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator9 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator10 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator11 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator12 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator13 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator14 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator15 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator16 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator17 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator18 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator19 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator20 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator21 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator22 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator23 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator24 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator25 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator26 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator27 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator28 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator29 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator30 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator31 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator32 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator33 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator34 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator35 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator36 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator37 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator38 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator39 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim Indicator40 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator()
        Dim State1 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State()
        Me.palTitle = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.rabImage = New System.Windows.Forms.RadioButton()
        Me.rabLabel = New System.Windows.Forms.RadioButton()
        Me.rabStateGauge = New System.Windows.Forms.RadioButton()
        Me.rabNumberGauge = New System.Windows.Forms.RadioButton()
        Me.rabAnnularGauge = New System.Windows.Forms.RadioButton()
        Me.rabLinearGauge = New System.Windows.Forms.RadioButton()
        Me.rabGeneral = New System.Windows.Forms.RadioButton()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.tabContainer = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.palGeneral = New System.Windows.Forms.Panel()
        Me.gauLiState = New Steware.Wincontrol.Gauges.Gauge()
        Me.gauKnob2 = New Steware.Wincontrol.Gauges.Gauge()
        Me.gauKnob1 = New Steware.Wincontrol.Gauges.Gauge()
        Me.gauLiVolt = New Steware.Wincontrol.Gauges.Gauge()
        Me.gauAnMPH1 = New Steware.Wincontrol.Gauges.Gauge()
        Me.gauAnMPH2 = New Steware.Wincontrol.Gauges.Gauge()
        Me.gauAnVolt = New Steware.Wincontrol.Gauges.Gauge()
        Me.gauNumTime = New Steware.Wincontrol.Gauges.Gauge()
        Me.timGeneral1 = New System.Windows.Forms.Timer(Me.components)
        Me.timGeneral2 = New System.Windows.Forms.Timer(Me.components)
        Me.timLiGauge1 = New System.Windows.Forms.Timer(Me.components)
        Me.palLinearGauge = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cobLiGauge2 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cobLiGauge1 = New System.Windows.Forms.ComboBox()
        Me.LinearGauge3 = New Steware.Wincontrol.Gauges.Gauge()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LinearGauge1 = New Steware.Wincontrol.Gauges.Gauge()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cobLiGauge3 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinearGauge6 = New Steware.Wincontrol.Gauges.Gauge()
        Me.LinearGauge5 = New Steware.Wincontrol.Gauges.Gauge()
        Me.LinearGauge4 = New Steware.Wincontrol.Gauges.Gauge()
        Me.LinearGauge2 = New Steware.Wincontrol.Gauges.Gauge()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.palAnnularGauge = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cobAnnGauge1 = New System.Windows.Forms.ComboBox()
        Me.AnnularGauge3 = New Steware.Wincontrol.Gauges.Gauge()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.hscAnnGauge3 = New System.Windows.Forms.HScrollBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.hscAnnGauge2 = New System.Windows.Forms.HScrollBar()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.hscAnnGauge4 = New System.Windows.Forms.HScrollBar()
        Me.AnnularGauge4 = New Steware.Wincontrol.Gauges.Gauge()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.hscAnnGauge1 = New System.Windows.Forms.HScrollBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cobAnnGauge2 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cobAnnGauge3 = New System.Windows.Forms.ComboBox()
        Me.AnnularGauge2 = New Steware.Wincontrol.Gauges.Gauge()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.AnnularGauge1 = New Steware.Wincontrol.Gauges.Gauge()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.palNumberGauge = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.txtNumGauge1 = New System.Windows.Forms.TextBox()
        Me.NumberGauge6 = New Steware.Wincontrol.Gauges.Gauge()
        Me.NumberGauge5 = New Steware.Wincontrol.Gauges.Gauge()
        Me.NumberGauge4 = New Steware.Wincontrol.Gauges.Gauge()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.hscNumGauge1 = New System.Windows.Forms.HScrollBar()
        Me.NumberGauge2 = New Steware.Wincontrol.Gauges.Gauge()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cobNumGauge1 = New System.Windows.Forms.ComboBox()
        Me.NumberGauge1 = New Steware.Wincontrol.Gauges.Gauge()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.txtNumGauge2 = New System.Windows.Forms.TextBox()
        Me.NumberGauge3 = New Steware.Wincontrol.Gauges.Gauge()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.palStateGauge = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.StateGauge3 = New Steware.Wincontrol.Gauges.Gauge()
        Me.cobStateGauge1 = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.StateGauge1 = New Steware.Wincontrol.Gauges.Gauge()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.StateGauge2 = New Steware.Wincontrol.Gauges.Gauge()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.StateGauge4 = New Steware.Wincontrol.Gauges.Gauge()
        Me.timLiGauge2 = New System.Windows.Forms.Timer(Me.components)
        Me.timAnnularGauge1 = New System.Windows.Forms.Timer(Me.components)
        Me.timNumGauge1 = New System.Windows.Forms.Timer(Me.components)
        Me.timNumGauge2 = New System.Windows.Forms.Timer(Me.components)
        Me.timStaGauge1 = New System.Windows.Forms.Timer(Me.components)
        Me.timStaGauge2 = New System.Windows.Forms.Timer(Me.components)
        Me.palLabel = New System.Windows.Forms.Panel()
        Me.txtLabelText = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.hscLabelAngle = New System.Windows.Forms.HScrollBar()
        Me.gauLabel = New Steware.Wincontrol.Gauges.Gauge()
        Me.palImage = New System.Windows.Forms.Panel()
        Me.chkImageTrans = New System.Windows.Forms.CheckBox()
        Me.hscImageAngle = New System.Windows.Forms.HScrollBar()
        Me.gauImage = New Steware.Wincontrol.Gauges.Gauge()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.palTitle.SuspendLayout()
        Me.tabContainer.SuspendLayout()
        Me.palGeneral.SuspendLayout()
        CType(Me.gauLiState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gauKnob2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gauKnob1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gauLiVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gauAnMPH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gauAnMPH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gauAnVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gauNumTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.palLinearGauge.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.LinearGauge3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.LinearGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.LinearGauge6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinearGauge5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinearGauge4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinearGauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.palAnnularGauge.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.AnnularGauge3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.AnnularGauge4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.AnnularGauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.AnnularGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.palNumberGauge.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.NumberGauge6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberGauge5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberGauge4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.NumberGauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.NumberGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.NumberGauge3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.palStateGauge.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.StateGauge3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.StateGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateGauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateGauge4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.palLabel.SuspendLayout()
        CType(Me.gauLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.palImage.SuspendLayout()
        CType(Me.gauImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'palTitle
        '
        Me.palTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.palTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.palTitle.Controls.Add(Me.lblTitle)
        Me.palTitle.Controls.Add(Me.rabImage)
        Me.palTitle.Controls.Add(Me.rabLabel)
        Me.palTitle.Controls.Add(Me.rabStateGauge)
        Me.palTitle.Controls.Add(Me.rabNumberGauge)
        Me.palTitle.Controls.Add(Me.rabAnnularGauge)
        Me.palTitle.Controls.Add(Me.rabLinearGauge)
        Me.palTitle.Controls.Add(Me.rabGeneral)
        Me.palTitle.Location = New System.Drawing.Point(2, 104)
        Me.palTitle.Name = "palTitle"
        Me.palTitle.Size = New System.Drawing.Size(150, 494)
        Me.palTitle.TabIndex = 42
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(2, 2)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(144, 24)
        Me.lblTitle.TabIndex = 47
        Me.lblTitle.Text = "Gauge Elements"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rabImage
        '
        Me.rabImage.Appearance = System.Windows.Forms.Appearance.Button
        Me.rabImage.BackColor = System.Drawing.SystemColors.Control
        Me.rabImage.BackgroundImage = CType(resources.GetObject("rabImage.BackgroundImage"), System.Drawing.Image)
        Me.rabImage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rabImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rabImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rabImage.ForeColor = System.Drawing.Color.Black
        Me.rabImage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rabImage.Location = New System.Drawing.Point(2, 292)
        Me.rabImage.Name = "rabImage"
        Me.rabImage.Size = New System.Drawing.Size(145, 40)
        Me.rabImage.TabIndex = 33
        Me.rabImage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rabLabel
        '
        Me.rabLabel.Appearance = System.Windows.Forms.Appearance.Button
        Me.rabLabel.BackColor = System.Drawing.SystemColors.Control
        Me.rabLabel.BackgroundImage = CType(resources.GetObject("rabLabel.BackgroundImage"), System.Drawing.Image)
        Me.rabLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rabLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rabLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rabLabel.ForeColor = System.Drawing.Color.Black
        Me.rabLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rabLabel.Location = New System.Drawing.Point(2, 250)
        Me.rabLabel.Name = "rabLabel"
        Me.rabLabel.Size = New System.Drawing.Size(145, 40)
        Me.rabLabel.TabIndex = 32
        Me.rabLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rabStateGauge
        '
        Me.rabStateGauge.Appearance = System.Windows.Forms.Appearance.Button
        Me.rabStateGauge.BackColor = System.Drawing.SystemColors.Control
        Me.rabStateGauge.BackgroundImage = CType(resources.GetObject("rabStateGauge.BackgroundImage"), System.Drawing.Image)
        Me.rabStateGauge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rabStateGauge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rabStateGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rabStateGauge.ForeColor = System.Drawing.Color.Black
        Me.rabStateGauge.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rabStateGauge.Location = New System.Drawing.Point(2, 208)
        Me.rabStateGauge.Name = "rabStateGauge"
        Me.rabStateGauge.Size = New System.Drawing.Size(145, 40)
        Me.rabStateGauge.TabIndex = 31
        Me.rabStateGauge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rabNumberGauge
        '
        Me.rabNumberGauge.Appearance = System.Windows.Forms.Appearance.Button
        Me.rabNumberGauge.BackColor = System.Drawing.SystemColors.Control
        Me.rabNumberGauge.BackgroundImage = CType(resources.GetObject("rabNumberGauge.BackgroundImage"), System.Drawing.Image)
        Me.rabNumberGauge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rabNumberGauge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rabNumberGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rabNumberGauge.ForeColor = System.Drawing.Color.Black
        Me.rabNumberGauge.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rabNumberGauge.Location = New System.Drawing.Point(2, 166)
        Me.rabNumberGauge.Name = "rabNumberGauge"
        Me.rabNumberGauge.Size = New System.Drawing.Size(145, 40)
        Me.rabNumberGauge.TabIndex = 30
        Me.rabNumberGauge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rabAnnularGauge
        '
        Me.rabAnnularGauge.Appearance = System.Windows.Forms.Appearance.Button
        Me.rabAnnularGauge.BackColor = System.Drawing.SystemColors.Control
        Me.rabAnnularGauge.BackgroundImage = CType(resources.GetObject("rabAnnularGauge.BackgroundImage"), System.Drawing.Image)
        Me.rabAnnularGauge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rabAnnularGauge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rabAnnularGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rabAnnularGauge.ForeColor = System.Drawing.Color.Black
        Me.rabAnnularGauge.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rabAnnularGauge.Location = New System.Drawing.Point(2, 124)
        Me.rabAnnularGauge.Name = "rabAnnularGauge"
        Me.rabAnnularGauge.Size = New System.Drawing.Size(145, 40)
        Me.rabAnnularGauge.TabIndex = 29
        Me.rabAnnularGauge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rabLinearGauge
        '
        Me.rabLinearGauge.Appearance = System.Windows.Forms.Appearance.Button
        Me.rabLinearGauge.BackColor = System.Drawing.SystemColors.Control
        Me.rabLinearGauge.BackgroundImage = CType(resources.GetObject("rabLinearGauge.BackgroundImage"), System.Drawing.Image)
        Me.rabLinearGauge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rabLinearGauge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rabLinearGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rabLinearGauge.ForeColor = System.Drawing.Color.Black
        Me.rabLinearGauge.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rabLinearGauge.Location = New System.Drawing.Point(2, 82)
        Me.rabLinearGauge.Name = "rabLinearGauge"
        Me.rabLinearGauge.Size = New System.Drawing.Size(145, 40)
        Me.rabLinearGauge.TabIndex = 28
        Me.rabLinearGauge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rabGeneral
        '
        Me.rabGeneral.Appearance = System.Windows.Forms.Appearance.Button
        Me.rabGeneral.BackColor = System.Drawing.SystemColors.Control
        Me.rabGeneral.BackgroundImage = CType(resources.GetObject("rabGeneral.BackgroundImage"), System.Drawing.Image)
        Me.rabGeneral.Checked = True
        Me.rabGeneral.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rabGeneral.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rabGeneral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rabGeneral.ForeColor = System.Drawing.Color.Black
        Me.rabGeneral.Location = New System.Drawing.Point(2, 40)
        Me.rabGeneral.Name = "rabGeneral"
        Me.rabGeneral.Size = New System.Drawing.Size(145, 40)
        Me.rabGeneral.TabIndex = 27
        Me.rabGeneral.TabStop = True
        Me.rabGeneral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picLogo
        '
        Me.picLogo.BackgroundImage = CType(resources.GetObject("picLogo.BackgroundImage"), System.Drawing.Image)
        Me.picLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picLogo.Location = New System.Drawing.Point(2, 2)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(835, 100)
        Me.picLogo.TabIndex = 44
        Me.picLogo.TabStop = False
        '
        'tabContainer
        '
        Me.tabContainer.Controls.Add(Me.TabPage1)
        Me.tabContainer.Controls.Add(Me.TabPage2)
        Me.tabContainer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabContainer.Location = New System.Drawing.Point(0, 0)
        Me.tabContainer.Name = "tabContainer"
        Me.tabContainer.SelectedIndex = 0
        Me.tabContainer.Size = New System.Drawing.Size(672, 492)
        Me.tabContainer.TabIndex = 48
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(664, 464)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Demo1"
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(664, 464)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Demo2"
        '
        'palGeneral
        '
        Me.palGeneral.BackColor = System.Drawing.SystemColors.Control
        Me.palGeneral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.palGeneral.Controls.Add(Me.gauLiState)
        Me.palGeneral.Controls.Add(Me.gauKnob2)
        Me.palGeneral.Controls.Add(Me.gauKnob1)
        Me.palGeneral.Controls.Add(Me.gauLiVolt)
        Me.palGeneral.Controls.Add(Me.gauAnMPH1)
        Me.palGeneral.Controls.Add(Me.gauAnMPH2)
        Me.palGeneral.Controls.Add(Me.gauAnVolt)
        Me.palGeneral.Controls.Add(Me.gauNumTime)
        Me.palGeneral.Location = New System.Drawing.Point(154, 104)
        Me.palGeneral.Name = "palGeneral"
        Me.palGeneral.Size = New System.Drawing.Size(683, 494)
        Me.palGeneral.TabIndex = 45
        '
        'gauLiState
        '
        Me.gauLiState.BackFrame.BackColor = System.Drawing.Color.Gray
        Me.gauLiState.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.gauLiState.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.RightHorizontal
        Me.gauLiState.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Thick
        Me.gauLiState.BackFrame.BorderWidth = 0
        Me.gauLiState.BackFrame.FrameLight = System.Drawing.Color.White
        Me.gauLiState.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.gauLiState.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Elliptic
        LinearGauge7.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.NULL
        Band1.Color = System.Drawing.Color.Blue
        Band1.EndValue = 25
        Band1.Name = "Band"
        Band2.Color = System.Drawing.Color.Cyan
        Band2.EndValue = 75
        Band2.Name = "Band0"
        Band2.StartValue = 25
        Band3.Name = "Band1"
        Band3.StartValue = 75
        LinearGauge7.Bands.Add(Band1)
        LinearGauge7.Bands.Add(Band2)
        LinearGauge7.Bands.Add(Band3)
        LinearGauge7.Name = "LinearGauge"
        LinearPointer1.BorderColor = System.Drawing.Color.Black
        LinearPointer1.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Thick
        LinearPointer1.Color = System.Drawing.Color.Red
        LinearPointer1.Cursor = System.Windows.Forms.Cursors.Hand
        LinearPointer1.GradientEndColor = System.Drawing.Color.Yellow
        LinearPointer1.MarkStyle.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Thick
        LinearPointer1.MarkStyle.Color = System.Drawing.Color.Red
        LinearPointer1.MarkStyle.Length = 25.0!
        LinearPointer1.MarkStyle.Position = 15.0!
        LinearPointer1.MarkStyle.ShadowOffset = 3
        LinearPointer1.MarkStyle.Style = Steware.Wincontrol.Gauges.MarkStyle.Rectangle
        LinearPointer1.MarkStyle.Width = 9.0!
        LinearPointer1.MouseControl = Steware.Wincontrol.Gauges.MouseControlStyle.Pointer
        LinearPointer1.Name = "LinearPointer"
        LinearPointer1.Position = 15.0!
        LinearPointer1.Width = 9.0!
        LinearGauge7.Pointers.Add(LinearPointer1)
        LinearScale1.EndPosition = 94.0!
        LinearScale1.MajorTick.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Thick
        LinearScale1.MajorTick.GradientEndColor = System.Drawing.Color.White
        LinearScale1.MajorTick.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.LeftHorizontal
        LinearScale1.MajorTick.Length = 17.0!
        LinearScale1.MajorTick.ShadowOffset = 2
        LinearScale1.MajorTick.Width = 5.0!
        LinearScale1.MaxPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Thick
        LinearScale1.MaxPin.Color = System.Drawing.Color.Red
        LinearScale1.MaxPin.GradientEndColor = System.Drawing.Color.White
        LinearScale1.MaxPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BackwardDiagonal
        LinearScale1.MaxPin.Length = 10.0!
        LinearScale1.MaxPin.ShadowOffset = 1
        LinearScale1.MaxPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle
        LinearScale1.MaxPin.Value = 100
        LinearScale1.MaxPin.Width = 10.0!
        LinearScale1.MinorTick.Interval = 2.0!
        LinearScale1.MinorTick.Length = 10.0!
        LinearScale1.MinorTick.Width = 1.0!
        LinearScale1.MinPin.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Thick
        LinearScale1.MinPin.Color = System.Drawing.Color.Blue
        LinearScale1.MinPin.GradientEndColor = System.Drawing.Color.White
        LinearScale1.MinPin.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.BackwardDiagonal
        LinearScale1.MinPin.Length = 10.0!
        LinearScale1.MinPin.ShadowOffset = 1
        LinearScale1.MinPin.Style = Steware.Wincontrol.Gauges.MarkStyle.Triangle
        LinearScale1.MinPin.Width = 10.0!
        LinearScale1.Name = "LinearScale"
        LinearScale1.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.RightVertical
        LinearScale1.Position = 38.0!
        LinearScale1.StartPosition = 6.0!
        LinearScale1.TickLabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        LinearScale1.TickLabel.Position = -20.0!
        LinearScale1.TickLabel.ShadowOffset = 2
        LinearGauge7.Scales.Add(LinearScale1)
        Me.gauLiState.LinearGauges.Add(LinearGauge7)
        Me.gauLiState.Location = New System.Drawing.Point(558, 6)
        Me.gauLiState.Name = "gauLiState"
        Me.gauLiState.Size = New System.Drawing.Size(112, 474)
        stg.BackColor = System.Drawing.Color.Transparent
        stg.IndicatorOffset = New System.Drawing.Point(1, 1)
        Indicator1.Color = System.Drawing.Color.DarkRed
        Indicator1.Name = "Indicator"
        Indicator1.ShadowOffset = 2
        Indicator2.Color = System.Drawing.Color.DarkRed
        Indicator2.Minimum = 2.5!
        Indicator2.Name = "Indicator0"
        Indicator2.ShadowOffset = 2
        Indicator3.Color = System.Drawing.Color.DarkRed
        Indicator3.Minimum = 5.0!
        Indicator3.Name = "Indicator1"
        Indicator3.ShadowOffset = 2
        Indicator4.Color = System.Drawing.Color.DarkRed
        Indicator4.Minimum = 7.5!
        Indicator4.Name = "Indicator2"
        Indicator4.ShadowOffset = 2
        Indicator5.Color = System.Drawing.Color.DarkRed
        Indicator5.Minimum = 10.0!
        Indicator5.Name = "Indicator3"
        Indicator5.ShadowOffset = 2
        Indicator6.Color = System.Drawing.Color.DarkRed
        Indicator6.Minimum = 12.5!
        Indicator6.Name = "Indicator4"
        Indicator6.ShadowOffset = 2
        Indicator7.Color = System.Drawing.Color.DarkRed
        Indicator7.Minimum = 15.0!
        Indicator7.Name = "Indicator5"
        Indicator7.ShadowOffset = 2
        Indicator8.Color = System.Drawing.Color.DarkRed
        Indicator8.Minimum = 17.5!
        Indicator8.Name = "Indicator6"
        Indicator8.ShadowOffset = 2
        Indicator9.Color = System.Drawing.Color.DarkRed
        Indicator9.Minimum = 20.0!
        Indicator9.Name = "Indicator7"
        Indicator9.ShadowOffset = 2
        Indicator10.Color = System.Drawing.Color.DarkRed
        Indicator10.Minimum = 22.5!
        Indicator10.Name = "Indicator8"
        Indicator10.ShadowOffset = 2
        Indicator11.Color = System.Drawing.Color.DarkRed
        Indicator11.Minimum = 25.0!
        Indicator11.Name = "Indicator9"
        Indicator11.ShadowOffset = 2
        Indicator12.Color = System.Drawing.Color.DarkRed
        Indicator12.Minimum = 27.5!
        Indicator12.Name = "Indicator10"
        Indicator12.ShadowOffset = 2
        Indicator13.Color = System.Drawing.Color.DarkRed
        Indicator13.Minimum = 30.0!
        Indicator13.Name = "Indicator11"
        Indicator13.ShadowOffset = 2
        Indicator14.Color = System.Drawing.Color.DarkRed
        Indicator14.Minimum = 32.5!
        Indicator14.Name = "Indicator12"
        Indicator14.ShadowOffset = 2
        Indicator15.Color = System.Drawing.Color.DarkRed
        Indicator15.Minimum = 35.0!
        Indicator15.Name = "Indicator13"
        Indicator15.ShadowOffset = 2
        Indicator16.Color = System.Drawing.Color.DarkRed
        Indicator16.Minimum = 37.5!
        Indicator16.Name = "Indicator14"
        Indicator16.ShadowOffset = 2
        Indicator17.Color = System.Drawing.Color.DarkRed
        Indicator17.Minimum = 40.0!
        Indicator17.Name = "Indicator15"
        Indicator17.ShadowOffset = 2
        Indicator18.Color = System.Drawing.Color.DarkRed
        Indicator18.Minimum = 42.5!
        Indicator18.Name = "Indicator16"
        Indicator18.ShadowOffset = 2
        Indicator19.Color = System.Drawing.Color.DarkRed
        Indicator19.Minimum = 45.0!
        Indicator19.Name = "Indicator17"
        Indicator19.ShadowOffset = 2
        Indicator20.Color = System.Drawing.Color.DarkRed
        Indicator20.Minimum = 47.5!
        Indicator20.Name = "Indicator18"
        Indicator20.ShadowOffset = 2
        Indicator21.Color = System.Drawing.Color.DarkRed
        Indicator21.Minimum = 50.0!
        Indicator21.Name = "Indicator19"
        Indicator21.ShadowOffset = 2
        Indicator22.Color = System.Drawing.Color.DarkRed
        Indicator22.Minimum = 52.5!
        Indicator22.Name = "Indicator20"
        Indicator22.ShadowOffset = 2
        Indicator23.Color = System.Drawing.Color.DarkRed
        Indicator23.Minimum = 55.0!
        Indicator23.Name = "Indicator21"
        Indicator23.ShadowOffset = 2
        Indicator24.Color = System.Drawing.Color.DarkRed
        Indicator24.Minimum = 57.5!
        Indicator24.Name = "Indicator22"
        Indicator24.ShadowOffset = 2
        Indicator25.Color = System.Drawing.Color.DarkRed
        Indicator25.Minimum = 60.0!
        Indicator25.Name = "Indicator23"
        Indicator25.ShadowOffset = 2
        Indicator26.Color = System.Drawing.Color.DarkRed
        Indicator26.Minimum = 62.5!
        Indicator26.Name = "Indicator24"
        Indicator26.ShadowOffset = 2
        Indicator27.Color = System.Drawing.Color.DarkRed
        Indicator27.Minimum = 65.0!
        Indicator27.Name = "Indicator25"
        Indicator27.ShadowOffset = 2
        Indicator28.Color = System.Drawing.Color.DarkRed
        Indicator28.Minimum = 67.5!
        Indicator28.Name = "Indicator26"
        Indicator28.ShadowOffset = 2
        Indicator29.Color = System.Drawing.Color.DarkRed
        Indicator29.Minimum = 70.0!
        Indicator29.Name = "Indicator27"
        Indicator29.ShadowOffset = 2
        Indicator30.Color = System.Drawing.Color.DarkRed
        Indicator30.Minimum = 72.5!
        Indicator30.Name = "Indicator28"
        Indicator30.ShadowOffset = 2
        Indicator31.Color = System.Drawing.Color.DarkRed
        Indicator31.Minimum = 75.0!
        Indicator31.Name = "Indicator29"
        Indicator31.ShadowOffset = 2
        Indicator32.Color = System.Drawing.Color.DarkRed
        Indicator32.Minimum = 77.5!
        Indicator32.Name = "Indicator30"
        Indicator32.ShadowOffset = 2
        Indicator33.Color = System.Drawing.Color.DarkRed
        Indicator33.Minimum = 80.0!
        Indicator33.Name = "Indicator31"
        Indicator33.ShadowOffset = 2
        Indicator34.Color = System.Drawing.Color.DarkRed
        Indicator34.Minimum = 82.5!
        Indicator34.Name = "Indicator32"
        Indicator34.ShadowOffset = 2
        Indicator35.Color = System.Drawing.Color.DarkRed
        Indicator35.Minimum = 85.0!
        Indicator35.Name = "Indicator33"
        Indicator35.ShadowOffset = 2
        Indicator36.Color = System.Drawing.Color.DarkRed
        Indicator36.Minimum = 87.5!
        Indicator36.Name = "Indicator34"
        Indicator36.ShadowOffset = 2
        Indicator37.Color = System.Drawing.Color.DarkRed
        Indicator37.Minimum = 90.0!
        Indicator37.Name = "Indicator35"
        Indicator37.ShadowOffset = 2
        Indicator38.Color = System.Drawing.Color.DarkRed
        Indicator38.Minimum = 92.5!
        Indicator38.Name = "Indicator36"
        Indicator38.ShadowOffset = 2
        Indicator39.Color = System.Drawing.Color.DarkRed
        Indicator39.Minimum = 95.0!
        Indicator39.Name = "Indicator37"
        Indicator39.ShadowOffset = 2
        Indicator40.Color = System.Drawing.Color.DarkRed
        Indicator40.Minimum = 97.5!
        Indicator40.Name = "Indicator38"
        Indicator40.ShadowOffset = 2
        stg.Indicators.Add(Indicator1)
        stg.Indicators.Add(Indicator2)
        stg.Indicators.Add(Indicator3)
        stg.Indicators.Add(Indicator4)
        stg.Indicators.Add(Indicator5)
        stg.Indicators.Add(Indicator6)
        stg.Indicators.Add(Indicator7)
        stg.Indicators.Add(Indicator8)
        stg.Indicators.Add(Indicator9)
        stg.Indicators.Add(Indicator10)
        stg.Indicators.Add(Indicator11)
        stg.Indicators.Add(Indicator12)
        stg.Indicators.Add(Indicator13)
        stg.Indicators.Add(Indicator14)
        stg.Indicators.Add(Indicator15)
        stg.Indicators.Add(Indicator16)
        stg.Indicators.Add(Indicator17)
        stg.Indicators.Add(Indicator18)
        stg.Indicators.Add(Indicator19)
        stg.Indicators.Add(Indicator20)
        stg.Indicators.Add(Indicator21)
        stg.Indicators.Add(Indicator22)
        stg.Indicators.Add(Indicator23)
        stg.Indicators.Add(Indicator24)
        stg.Indicators.Add(Indicator25)
        stg.Indicators.Add(Indicator26)
        stg.Indicators.Add(Indicator27)
        stg.Indicators.Add(Indicator28)
        stg.Indicators.Add(Indicator29)
        stg.Indicators.Add(Indicator30)
        stg.Indicators.Add(Indicator31)
        stg.Indicators.Add(Indicator32)
        stg.Indicators.Add(Indicator33)
        stg.Indicators.Add(Indicator34)
        stg.Indicators.Add(Indicator35)
        stg.Indicators.Add(Indicator36)
        stg.Indicators.Add(Indicator37)
        stg.Indicators.Add(Indicator38)
        stg.Indicators.Add(Indicator39)
        stg.Indicators.Add(Indicator40)
        stg.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.RoundOnly
        stg.Location = New Steware.Wincontrol.Gauges.GaugeLocation(68.0!, 6.0!)
        stg.Name = "StateGauge"
        stg.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.RightVertical
        stg.Size = New Steware.Wincontrol.Gauges.GaugeSize(18.0!, 89.0!)
        State1.Color = System.Drawing.Color.Yellow
        State1.Name = "State"
        stg.States.Add(State1)
        stg.Value = 20
        Me.gauLiState.StateGauges.Add(stg)
        Me.gauLiState.TabIndex = 21
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

End Class
