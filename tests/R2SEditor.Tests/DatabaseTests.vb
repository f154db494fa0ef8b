Imports System.Data.SQLite
Imports System.IO
Imports Xunit

''' <summary>
''' Checks that loading a SQLite database fills the arrays in GlobalState and that ReadRecordValue
''' reads values back from them. xUnit builds a new instance for each test, so the constructor
''' rebuilds and reloads the database before every test. The expected values come from the rows in
''' the sample script.
''' </summary>
Public Class DatabaseTests
    ''' <summary>
    ''' Builds a database from data/sample.sql and loads it into GlobalState as the program does.
    ''' </summary>
    Public Sub New()
        ' GetTempFileName creates an empty file, which SQLite opens as a new database.
        Dim path As String = IO.Path.GetTempFileName()
        Using connection As New SQLiteConnection("Data Source=" & path)
            connection.Open()
            Using command As New SQLiteCommand(File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sample.sql")), connection)
                command.ExecuteNonQuery()
            End Using
        End Using
        TextUtilities.LoadDatabase(path)
    End Sub

    <Fact>
    Public Sub LoadDatabaseFillsArraysOfEachElementType()
        Assert.Equal("Marco", GlobalState.TextList10(1))
        Assert.Equal("Night Owls", GlobalState.TextList36(1))
        Assert.Equal(12, GlobalState.NumberList59(1))
        Assert.Equal(250000L, GlobalState.WideList6(1))
        Assert.True(GlobalState.FlagList3(1))
        ' Index 0 checks that a flag stored as false reads False.
        Assert.False(GlobalState.FlagList3(0))
        Assert.Equal(New Date(2024, 5, 1), GlobalState.StampList11(2))
        Assert.Equal(35, GlobalState.NumberTable4(0, 1))
        Assert.Equal(70, GlobalState.NumberTable4(1, 3))
        Assert.Equal(0, GlobalState.NumberTable4(1, 0))
    End Sub

    <Fact>
    Public Sub ReadRecordValueGivesTheStoredValueOrNothing()
        Assert.Equal(100000L, CLng(TextUtilities.ReadRecordValue(1, 0, "WideList6", 0, 0, 0, 0)))
        Assert.Equal(12, CInt(TextUtilities.ReadRecordValue(1, 1, "NumberList59", 0, 0, 0, 0)))
        ' Arguments that point at no stored value give Nothing rather than zero.
        Assert.Null(TextUtilities.ReadRecordValue(1, 7, "WideList6", 0, 0, 0, 0))
        Assert.Null(TextUtilities.ReadRecordValue(2, 0, "WideList6", 0, 0, 0, 0))
    End Sub
End Class
