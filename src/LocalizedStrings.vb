''' <summary>
''' Stand-in for the program's hidden texts: every id gives String.Empty. The texts themselves are
''' not part of this source, so lists filled from these ids show blank entries.
''' It stands outside the root namespace, where User_Bands' Imports LocalizedStrings looks for it.
''' </summary>
Namespace Global
    Public Module LocalizedStrings
        Public Function GetString(id As Integer) As String
            Return String.Empty
        End Function

        Public Function GetText(id As Integer) As String
            Return GetString(id)
        End Function

        Public Function bye(id As Integer) As String
            Return GetString(id)
        End Function
    End Module
End Namespace
