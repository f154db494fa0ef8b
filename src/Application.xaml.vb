Class Application

    ''' <summary>
    ''' Loads the database named on the command line into GlobalState, then shows the main window.
    ''' </summary>
    Private Sub Application_Startup(sender As Object, e As StartupEventArgs) Handles Me.Startup
        TextUtilities.LoadDatabase(e.Args(0))
        Dim window As New MainWindow()
        window.Show()
    End Sub

End Class
