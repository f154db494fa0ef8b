Partial Public NotInheritable Class User_artists
    Inherits System.Windows.Controls.UserControl


End Class
