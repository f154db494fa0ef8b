Imports System.Windows.Controls

Partial Public NotInheritable Class User_artists
    Inherits UserControl


    Friend WithEvents _label142 As Label
    Friend WithEvents _label151 As Label
    Friend WithEvents _upDown154 As Xceed.Wpf.Toolkit.IntegerUpDown

End Class
