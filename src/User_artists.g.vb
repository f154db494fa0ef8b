Imports System.Windows
Imports System.Windows.Controls

Partial Public NotInheritable Class User_artists
    Inherits System.Windows.Controls.UserControl
    Implements System.Windows.Markup.IComponentConnector

    Friend WithEvents bApplyFilter As System.Windows.Controls.Button

    Friend WithEvents bFilter_Reset As System.Windows.Controls.Button

    Friend WithEvents bABC As System.Windows.Controls.Button

    Friend WithEvents bZYX As System.Windows.Controls.Button

    Friend WithEvents lblTotalArtists As System.Windows.Controls.Label

    Private _initialized As Boolean

    '''<summary>
    '''InitializeComponent
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "4.0.0.0")>  _
    Public Sub InitializeComponent() Implements System.Windows.Markup.IComponentConnector.InitializeComponent
        If _initialized Then
            Return
        End If
        _initialized = true
        Dim resourceLocater As System.Uri = New System.Uri("/R2S_Editor;component/user_controls/user_artists.xaml", System.UriKind.Relative)
        System.Windows.Application.LoadComponent(Me, resourceLocater)
    End Sub

End Class
