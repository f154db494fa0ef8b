Partial Public NotInheritable Class User_artists
    Inherits System.Windows.Controls.UserControl

    Friend WithEvents _label121 As System.Windows.Controls.Label

End Class
