Imports Xunit

''' <summary>
''' Checks that RandomBetween takes its ends in either order and, over 500 draws, yields exactly the
''' whole numbers between them, with both ends included.
''' </summary>
Public Class TextUtilitiesTests
    <Theory>
    <InlineData(3, 5)>
    <InlineData(5, 3)>
    Public Sub RandomBetweenStaysWithinBothEnds(first As Integer, second As Integer)
        Dim seen As New HashSet(Of Integer)
        For draw As Integer = 1 To 500
            seen.Add(TextUtilities.RandomBetween(first, second))
        Next
        Assert.Equal(New Integer() {3, 4, 5}, seen.OrderBy(Function(n) n).ToArray())
    End Sub
End Class
