' Compiled only when the project's _MyType constant is not "Empty", it backs the My namespace for
' a WPF app: per-thread providers hand out Computer, User, Log and MainWindowHolder objects, and
' the holder carries a reference to the app's MainWindow.
#If _MyType <> "Empty" Then

<Global.Microsoft.VisualBasic.HideModuleName()> _
Module MyWpfExtension
    ''' <summary>
    ''' Each provider builds its object on first access from a thread, so different threads get
    ''' separate instances.
    ''' </summary>
    Private s_computer As New My.ThreadSafeObjectProvider(Of Global.Microsoft.VisualBasic.Devices.Computer)
    Private s_user As New My.ThreadSafeObjectProvider(Of Global.Microsoft.VisualBasic.ApplicationServices.User)
    Private s_windows As New My.ThreadSafeObjectProvider(Of MainWindowHolder)
    Private s_log As New My.ThreadSafeObjectProvider(Of Global.Microsoft.VisualBasic.Logging.Log)

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Friend NotInheritable Class MainWindowHolder
        Public Window As Global.R2S_Editor.MainWindow
        ''' <summary>
        ''' ThreadStatic gives each thread its own copy, which starts as Nothing; nothing in this
        ''' file assigns it.
        ''' </summary>
        <Global.System.ThreadStatic()> Private Shared m_WindowBeingCreated As Global.System.Collections.Hashtable

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
        <Global.System.Diagnostics.DebuggerHidden()> _
        Public Sub New()
        End Sub

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
        Public Overrides Function Equals(ByVal o As Object) As Boolean
            Return MyBase.Equals(o)
        End Function

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
        Public Overrides Function GetHashCode() As Integer
            Return MyBase.GetHashCode
        End Function

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
        Public Overrides Function ToString() As String
            Return MyBase.ToString
        End Function
    End Class
End Module

#End If
