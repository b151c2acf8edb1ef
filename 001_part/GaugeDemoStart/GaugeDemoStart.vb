Module GaugeDemoStart

    ''' <summary>
    ''' Runs GaugeDemo until it closes; its OnClosing ends the application.
    ''' </summary>
    <STAThread()> _
    Public Sub Main()
        Application.Run(New GaugeDemo)
    End Sub

End Module
