Namespace Providers
    ''' <summary>
    ''' Holds the one instance of T that ApplicationServices2 keeps for each of its services.
    ''' </summary>
    Friend NotInheritable Class ThreadSafeProvider(Of T)
    End Class
End Namespace
