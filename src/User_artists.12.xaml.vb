Imports System.Windows.Controls

Partial Public NotInheritable Class User_artists
    Inherits UserControl



End Class
