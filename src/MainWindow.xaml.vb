''' <summary>
''' Declares the window that Application_Startup creates and shows, adding no members here.
''' </summary>
Class MainWindow
End Class
