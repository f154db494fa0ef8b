Namespace Providers
    ''' <summary>
    ''' Holds the one instance of T that ApplicationServices2 keeps for each of its services.
    ''' </summary>
    Friend NotInheritable Class ThreadSafeProvider(Of T As New)
    End Class
End Namespace
