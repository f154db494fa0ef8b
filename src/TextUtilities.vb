Imports System.Data.SQLite


Module TextUtilities
    Public PrimaryText As String
    Public IsActive As Boolean
    Public SecondaryText As String
    Public FirstIndex, SecondIndex As Integer
    ''' <summary>
    ''' Ticks Mod Integer.MaxValue lies between 0 and Integer.MaxValue - 1, so CInt cannot overflow.
    ''' </summary>
    Private MyRandomNumberGenerator As New Random(CInt(DateTime.Now.Ticks Mod Integer.MaxValue))
    '==============================================================================
    '=========================SCENARIO OBJECT====================================
    '==============================================================================
    Public NotInheritable Class ReverseCaseInsensitiveComparer
        Implements IComparer
        ''' <summary>
        ''' Arguments are passed swapped, so order is descending with case ignored: "b" sorts before
        ''' "A".
        ''' </summary>
        Public Overloads Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
            Dim CompareType As IComparer
            CompareType = New System.Collections.CaseInsensitiveComparer()
            Return CompareType.Compare(y, x)
        End Function
    End Class
#Region "Functions & Subs related to Reading and Writing From and To the Database"
#End Region
#Region "Functions & Subs Related to Data Synchronization"
#End Region
End Module
