' Defines a Windows Forms window that holds many Steware.Wincontrol.Gauges Gauge controls
' alongside panels, labels, radio buttons, combo boxes, scroll bars, text boxes and timers. Main
' runs the application message loop on one instance of this form. The constructor builds the
' controls through InitializeComponent and only afterwards sets ValueFlag, so the flag is False
' for the whole build. Dispose releases the component container before the base form tears down
' its own controls and window.
Imports System.Windows.Forms
Imports Steware.Wincontrol.Gauges
Imports System.Drawing
Imports System.Drawing.Drawing2D


Partial Public Class Gauges

#Region "Windows-Generierter Code "

     Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on its UI thread for OLE features such as
    ''' the clipboard, drag and drop and common dialogs, which can fail without this attribute.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Run shows the form and pumps messages on this thread until the form closes; only then
        ' does Main return and the process end.
        System.Windows.Forms.Application.Run(New Gauges)
    End Sub 'Main

    Public Sub New()
        ' The Form must be constructed before any control is created on it.
        MyBase.New()
        InitializeComponent()
        ' VB runs field initializers right after MyBase.New, so ValueFlag is False throughout
        ' InitializeComponent. Any event raised while the designer code sets control properties
        ' sees False; from this line on the flag reads True.
        ValueFlag = True
    End Sub 'New

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call, not during finalization, and
        ' managed objects may be touched only then. components stays Nothing when nothing was
        ' placed in the container, hence the null check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases; it disposes the child controls and releases the window
        ' handle.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Each field keeps its control's design name. A Handles clause refers to these names, so
    ''' renaming a field means renaming it there too.
    ''' </summary>
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents AnnularGauge3 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents cobAnnGauge1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AnnularGauge4 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cobAnnGauge2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cobAnnGauge3 As System.Windows.Forms.ComboBox
    Friend WithEvents AnnularGauge2 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents gauKnob2 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents gauNumTime As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents AnnularGauge1 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread through the message loop. Their handlers
    ''' may therefore update gauges directly, but a slow handler freezes the whole window.
    ''' </summary>
    Friend WithEvents timGeneral1 As System.Windows.Forms.Timer
    Friend WithEvents timGeneral2 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Radio buttons that share one parent container clear each other automatically when one is
    ''' checked.
    ''' </summary>
    Friend WithEvents rabGeneral As System.Windows.Forms.RadioButton
    Friend WithEvents palTitle As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents rabImage As System.Windows.Forms.RadioButton
    Friend WithEvents rabLabel As System.Windows.Forms.RadioButton
    Friend WithEvents rabStateGauge As System.Windows.Forms.RadioButton
    Friend WithEvents rabNumberGauge As System.Windows.Forms.RadioButton
    Friend WithEvents rabAnnularGauge As System.Windows.Forms.RadioButton
    Friend WithEvents rabLinearGauge As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Two separate TabControl fields exist; their TabPages are hosted independently.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabContainer As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents gauKnob1 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents gauLiVolt As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents gauLiState As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents gauAnMPH1 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents gauAnMPH2 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents gauAnVolt As Steware.Wincontrol.Gauges.Gauge
    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer


#End Region

    ''' <summary>
    ''' These panels are declared with the same WithEvents modifier as the designer block above, so
    ''' they take part in Handles clauses in the same way.
    ''' </summary>
    Friend WithEvents palGeneral As System.Windows.Forms.Panel
    Friend WithEvents palLinearGauge As System.Windows.Forms.Panel
    Friend WithEvents palAnnularGauge As System.Windows.Forms.Panel
    Friend WithEvents palNumberGauge As System.Windows.Forms.Panel
    Friend WithEvents palStateGauge As System.Windows.Forms.Panel
    Friend WithEvents timLiGauge1 As System.Windows.Forms.Timer
    Friend WithEvents cobLiGauge2 As System.Windows.Forms.ComboBox
    Friend WithEvents cobLiGauge1 As System.Windows.Forms.ComboBox
    Friend WithEvents LinearGauge3 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents LinearGauge1 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents cobLiGauge3 As System.Windows.Forms.ComboBox
    Friend WithEvents LinearGauge6 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents LinearGauge5 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents LinearGauge4 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents LinearGauge2 As Steware.Wincontrol.Gauges.Gauge
    ''' <summary>
    ''' The type is written as the short name Timer, which binds through the file's Imports rather
    ''' than an explicit namespace. An added import that also exposes a Timer type would make this
    ''' name ambiguous.
    ''' </summary>
    Friend WithEvents timLiGauge2 As Timer

    ''' <summary>
    ''' False until the constructor finishes; see the constructor for when it turns True.
    ''' </summary>
    Private ValueFlag As Boolean = False
    Friend WithEvents timAnnularGauge1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' When the user drags or clicks it, an HScrollBar can only reach Maximum minus LargeChange
    ''' plus one. For example, Maximum 100 with LargeChange 10 tops out at 91 unless code sets Value
    ''' directly.
    ''' </summary>
    Friend WithEvents hscAnnGauge3 As System.Windows.Forms.HScrollBar
    Friend WithEvents hscAnnGauge2 As System.Windows.Forms.HScrollBar
    Friend WithEvents hscAnnGauge4 As System.Windows.Forms.HScrollBar
    Friend WithEvents hscAnnGauge1 As System.Windows.Forms.HScrollBar
    Friend WithEvents txtNumGauge1 As System.Windows.Forms.TextBox
    Friend WithEvents NumberGauge6 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents NumberGauge5 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents NumberGauge4 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents hscNumGauge1 As System.Windows.Forms.HScrollBar
    Friend WithEvents NumberGauge2 As Steware.Wincontrol.Gauges.Gauge
    ''' <summary>
    ''' A ComboBox reports SelectedIndex as -1 while nothing is selected.
    ''' </summary>
    Friend WithEvents cobNumGauge1 As System.Windows.Forms.ComboBox
    Friend WithEvents NumberGauge1 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents txtNumGauge2 As System.Windows.Forms.TextBox
    Friend WithEvents NumberGauge3 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents timNumGauge1 As System.Windows.Forms.Timer
    Friend WithEvents timNumGauge2 As System.Windows.Forms.Timer
    ''' <summary>
    ''' The state gauge fields are declared out of numeric order; declaration order has no effect on
    ''' their layout or behaviour.
    ''' </summary>
    Friend WithEvents StateGauge2 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents StateGauge1 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents StateGauge4 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents timStaGauge2 As System.Windows.Forms.Timer
    Friend WithEvents timStaGauge1 As System.Windows.Forms.Timer
    Friend WithEvents cobStateGauge1 As System.Windows.Forms.ComboBox
    Friend WithEvents StateGauge3 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtLabelText As System.Windows.Forms.TextBox
    Friend WithEvents hscLabelAngle As System.Windows.Forms.HScrollBar
    ''' <summary>
    ''' Checked is a plain Boolean here; ThreeState, if enabled, is read through CheckState instead.
    ''' </summary>
    Friend WithEvents chkImageTrans As System.Windows.Forms.CheckBox
    Friend WithEvents hscImageAngle As System.Windows.Forms.HScrollBar
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents palLabel As System.Windows.Forms.Panel
    Friend WithEvents palImage As System.Windows.Forms.Panel
    ''' <summary>
    ''' gauLabel and gauImage use the same Gauge type as every other gauge field in this class.
    ''' </summary>
    Friend WithEvents gauLabel As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents gauImage As Steware.Wincontrol.Gauges.Gauge
    ''' <summary>
    ''' Label14 sits apart from the other labels. A control's position on the form comes from its
    ''' properties, not from where its field is declared.
    ''' </summary>
    Friend WithEvents Label14 As System.Windows.Forms.Label

End Class
