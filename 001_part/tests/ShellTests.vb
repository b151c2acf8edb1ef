Imports System.Collections.Generic
Imports System.Reflection

''' <summary>Start, page switching and closing of both programs, and GaugeDemo's own buttons.</summary>
Public Class ShellTests
    Inherits PageTest

    ''' <summary>
    ''' Runs a start inside its own message loop. Once the form is up, a timer presses every page
    ''' button, notes what the form shows, and closes the form; the start must then return.
    ''' </summary>
    Private Shared Function RunAndSwitch(ByVal start As Action, ByVal shows As Func(Of Form, String)) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Dim f As Form = Application.OpenForms(0)
                               Try
                                   seen.Add(shows(f))
                                   For Each page As String In Pages
                                       CType(Ctl(f, "rab" & page), RadioButton).PerformClick()
                                       seen.Add(shows(f))
                                   Next
                               Catch ex As Exception
                                   seen.Add(ex.ToString())
                               End Try
                               f.Close()
                               seen.Add("closed " & f.IsDisposed)
                           End Sub
        t.Start()
        start()
        t.Dispose()
        Return seen
    End Function

    ''' <summary>Old copy: one panel and title per page, and only that page's timers run.</summary>
    <Fact>
    Public Sub Gauges_StartsOnGeneral_SwitchesPages_Closes()
        Dim timers As String() = {"timGeneral1", "timGeneral2", "timLiGauge1", "timLiGauge2", "timAnnularGauge1", "timNumGauge1", "timNumGauge2", "timStaGauge1", "timStaGauge2"}
        Dim seen = RunAndSwitch(AddressOf Gauges.Main,
            Function(f)
                Dim s As String = CType(Ctl(f, "lblTitle"), Label).Text & ":"
                For Each page As String In Pages
                    If CType(Ctl(f, "pal" & page), Panel).Visible Then s &= " " & page
                Next
                s &= " |"
                For Each t As String In timers
                    If CType(Ctl(f, t), Timer).Enabled Then s &= " " & t
                Next
                Return s
            End Function)
        Assert.Equal(New String() {
            "Gauge Elements: General | timGeneral1 timGeneral2",
            "Gauge Elements: General | timGeneral1 timGeneral2",
            "LinearGauges: LinearGauge | timLiGauge1 timLiGauge2",
            "AnnularGauges: AnnularGauge | timAnnularGauge1",
            "NumberGauges: NumberGauge | timNumGauge1 timNumGauge2",
            "StateGauges: StateGauge | timStaGauge1 timStaGauge2",
            "GaugeLabel: Label |",
            "GaugeImage: Image |",
            "closed True"}, seen)
    End Sub

    ''' <summary>New copy: each page button swaps in a new page control and disposes the old one.</summary>
    <Fact>
    Public Sub GaugeDemo_StartsOnGeneral_SwitchesPages_Closes()
        Dim before As Control = Nothing
        Dim seen = RunAndSwitch(Sub() Application.Run(New GaugeDemo),
            Function(f)
                Dim pal As Panel = Ctl(f, "palDemo")
                Dim s As String = pal.Controls.Count & " " & pal.Controls(0).GetType().Name
                If before IsNot Nothing AndAlso before IsNot pal.Controls(0) Then s &= ", old disposed " & before.IsDisposed
                before = pal.Controls(0)
                Return s
            End Function)
        Assert.Equal(New String() {
            "1 ctrGeneral",
            "1 ctrGeneral",
            "1 ctrLinearGauge, old disposed True",
            "1 ctrAnnularGauge, old disposed True",
            "1 ctrNumberGauge, old disposed True",
            "1 ctrStateGauge, old disposed True",
            "1 ctrLabel, old disposed True",
            "1 ctrImage, old disposed True",
            "closed True"}, seen)
    End Sub

    ''' <summary>
    ''' Home and Order go straight to Process.Start, so without a browser its error reaches the
    ''' user; Help swallows its failure. The three buttons carry their tooltips once the form loads.
    ''' </summary>
    <Fact>
    Public Sub GaugeDemo_HomeOrderHelp_AndTooltips()
        Opened = New GaugeDemo
        Opened.Show()
        For Each btn As String In {"btnHome", "btnOrder"}
            Dim ex As Exception = Record.Exception(Sub() CType(Ctl(Opened, btn), Button).PerformClick())
            If ex IsNot Nothing Then Assert.Contains("Process.Start", ex.StackTrace)
        Next
        CType(Ctl(Opened, "btnHelp"), Button).PerformClick()

        Dim tips As New List(Of String)
        For Each btn As String In {"btnHome", "btnHelp", "btnOrder"}
            Dim b As Control = Ctl(Opened, btn)
            tips.Add(ToolTipOf(b).GetToolTip(b))
        Next
        Assert.Equal(New String() {"Home Page", "Help Files", "Order Online"}, tips)
    End Sub

    ''' <summary>
    ''' The form keeps no reference to its ToolTip; the tooltip is found as the target of a handler
    ''' it hooked on the button.
    ''' </summary>
    Private Shared Function ToolTipOf(ByVal c As Control) As ToolTip
        Dim events As Object = GetType(System.ComponentModel.Component).GetProperty("Events", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(c, Nothing)
        Dim entry As Object = Field(events, "head")
        While entry IsNot Nothing
            Dim handler As [Delegate] = Field(entry, "handler")
            If handler IsNot Nothing Then
                For Each d As [Delegate] In handler.GetInvocationList()
                    If TypeOf d.Target Is ToolTip Then Return d.Target
                Next
            End If
            entry = Field(entry, "next")
        End While
        Return Nothing
    End Function

    Private Shared Function Field(ByVal o As Object, ByVal name As String) As Object
        For Each f As FieldInfo In o.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            If f.Name.TrimStart("_"c).Equals(name, StringComparison.OrdinalIgnoreCase) Then Return f.GetValue(o)
        Next
        Throw New MissingFieldException(o.GetType().Name, name)
    End Function

End Class
