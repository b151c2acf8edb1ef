Public Class GaugeDemo

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' One handler serves all seven category buttons. Each switch raises it twice: once for the
    ''' button losing its check, which empties the panel, and once for the button gaining it, which
    ''' adds the matching sample.
    ''' </summary>
    Private Sub rabGeneral_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rabNumberGauge.CheckedChanged, rabStateGauge.CheckedChanged, rabLabel.CheckedChanged, rabLinearGauge.CheckedChanged, rabImage.CheckedChanged, rabGeneral.CheckedChanged, rabAnnularGauge.CheckedChanged
        'Add the controls to the panel

        Dim rabThis As RadioButton = CType(sender, RadioButton)

        ' The designer sets rabGeneral.Checked to True after this handler is wired, so the General
        ' sample is already shown when the form opens.
        If rabThis.Checked Then

            Dim Ctr As Control = Nothing

            If rabThis Is rabGeneral Then
                Ctr = New ctrGeneral

            ElseIf sender Is rabLinearGauge Then
                Ctr = New ctrLinearGauge

            ElseIf sender Is rabAnnularGauge Then
                Ctr = New ctrAnnularGauge

            ElseIf sender Is rabNumberGauge Then
                Ctr = New ctrNumberGauge

            ElseIf sender Is rabStateGauge Then
                Ctr = New ctrStateGauge

            ElseIf sender Is rabLabel Then
                Ctr = New ctrLabel

            ElseIf sender Is rabImage Then
                Ctr = New ctrImage

            End If

            Me.palDemo.Controls.Add(Ctr)
        Else
            Dim Ctrl As Control
            ' Dispose each sample so its resources are released, not only detached from the panel.
            For Each Ctrl In Me.palDemo.Controls
                Ctrl.Dispose()
            Next
            Me.palDemo.Controls.Clear()

        End If

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click

        ' The relative path resolves against the current working directory. Any failure to open
        ' the help file is ignored.
        Try

            System.Diagnostics.Process.Start("Help\ValvivanWinGauge.chm")

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrder.Click
        ' Unlike Help, a failure to open this page is not caught.
        System.Diagnostics.Process.Start("https://secure.avangate.com/order/cart.php?PRODS=767326,871372&QTY=1,1")
    End Sub

    Private Sub btnHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHome.Click
        System.Diagnostics.Process.Start("http://www.gauge-vendor.example")
    End Sub

    Private Sub GaugeDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim toolTip1 As New ToolTip()

        ' Set up the delays for the ToolTip.
        toolTip1.AutoPopDelay = 5000
        ' Delays are in milliseconds, so tips stay up for 5 seconds.
        toolTip1.InitialDelay = 1000
        toolTip1.ReshowDelay = 500

        ' Force the ToolTip text to be displayed whether or not the form is active.
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the buttons.
        toolTip1.SetToolTip(Me.btnHome, "Home Page")
        toolTip1.SetToolTip(Me.btnHelp, "Help Files")
        toolTip1.SetToolTip(Me.btnOrder, "Order Online")

    End Sub

    ''' <summary>
    ''' Closing this form ends the whole application. The base OnClosing is not called, so Closing
    ''' handlers are not raised.
    ''' </summary>
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        ' Mono's Application.Exit raises OnClosing on this form again, which looped until the stack
        ' overflowed; the flag ends that loop.
        Static Exiting As Boolean
        If Exiting Then Exit Sub
        Exiting = True
        Application.Exit()
    End Sub
End Class

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' Created on first use and then reused.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

    End Module

End Namespace
