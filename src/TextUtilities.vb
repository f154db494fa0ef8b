Imports System.Data.SQLite


Module TextUtilities
    ''' <summary>
    ''' Module members are shared, so each of these four fields holds one value for the whole
    ''' program; a caller that sets one changes what every other reader sees.
    ''' </summary>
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
            Dim comparer As IComparer
            ' A new comparer is built on every call, and its parameterless constructor takes the
            ' thread's current culture at that moment, so case folding follows whatever culture is
            ' active when the sort runs.
            comparer = New System.Collections.CaseInsensitiveComparer()
            ' Passing y before x flips the sign. Compare("a", "B") asks the inner comparer about
            ' ("B", "a"), which is positive, so "a" is placed after "B". Strings equal apart from
            ' case, such as "a" and "A", still give 0.
            Return comparer.Compare(y, x)
        End Function
    End Class
    ''' <summary>
    ''' A random whole number from lowest to highest, both included, in either order.
    ''' </summary>
    Public Function RandomBetween(lowest As Integer, highest As Integer) As Integer
        ' Random.Next excludes its upper bound, hence the + 1. Swapped arguments such as (5, 2)
        ' become Next(2, 6), which yields 2 through 5. The larger bound must stay below
        ' Integer.MaxValue, because adding 1 to it is an Integer sum.
        If lowest > highest Then Return MyRandomNumberGenerator.Next(highest, lowest + 1)
        ' With equal bounds, such as (3, 3), the call is Next(3, 4), which can only return 3.
        Return MyRandomNumberGenerator.Next(lowest, highest + 1)
    End Function

    ''' <summary>
    ''' The continents' text ids, in the order the views use, and each continent's countries in the
    ''' order of its reputation boxes.
    ''' </summary>
    Private ReadOnly ContinentIds As Integer() = {322121491, 322119043, 322118476, 322118343, 322122667, 322121938}
    ''' <summary>
    ''' Row i of this jagged array belongs to ContinentIds(i), so the two arrays must keep six
    ''' entries each in the same order. Adding a continent means adding to both at the same
    ''' position.
    ''' </summary>
    Private ReadOnly Countries As String()() = {
        New String() {"Nigeria", "Ethiopia", "Egypt", "Congo", "South Africa", "Tanzania", "Kenya", "Algeria", "Uganda", "Sudan", "Morocco", "Ghana", "Mozambique", "Ivory Coast", "Madagascar", "Angola", "Cameroon", "Niger", "Burkina Faso", "Mali", "Malawi", "Zambia", "Senegal", "Zimbabwe", "Chad", "Guinea", "Tunisia", "Rwanda", "South Sudan"},
        New String() {"China", "India", "Indonesia", "Pakistan", "Bangladesh", "Japan", "Philippines", "Vietnam", "Iran", "Thailand", "Turkey", "Burma", "South Korea", "Russia", "Iraq", "Malaysia", "Uzbekistan", "Saudi Arabia", "Nepal", "Afghanistan", "Yemen", "Taiwan", "Sri Lanka", "Kazakhstan", "Cambodia", "UAE", "Israel", "Tajikistan", "Laos", "Jordan", "Kyrgyzstan", "Turkmenistan", "Singapore", "Lebanon", "Oman"},
        New String() {"Australia", "Papua New Guinea", "New Zealand", "Fiji", "Solomon Islands", "Vanuatu", "Samoa", "Kiribati", "Tonga"},
        New String() {"Germany", "France", "United Kingdom", "Italy", "Spain", "Ukraine", "Poland", "Romania", "Netherlands", "Belgium", "Greece", "Portugal", "Czech Republic", "Hungary", "Sweden", "Belarus", "Austria", "Switzerland", "Bulgaria", "Serbia", "Denmark", "Finland", "Slovakia", "Norway", "Georgia", "Ireland", "Croatia", "Bosnia and Herzegovina", "Moldova", "Armenia", "Lithuania", "Albania", "Macedonia", "Slovenia", "Latvia", "Kosovo", "Estonia", "Cyprus", "Montenegro"},
        New String() {"United States", "Mexico", "Canada", "Guatemala", "Cuba", "Haiti", "Dominican Republic", "Honduras", "El Salvador", "Nicaragua", "Costa Rica", "Panama", "Jamaica", "Trinidad and Tobago", "Bahamas", "Belize", "Barbados"},
        New String() {"Brazil", "Colombia", "Argentina", "Peru", "Venezuela", "Chile", "Ecuador", "Bolivia", "Paraguay"}}

    ''' <summary>
    ''' Replaces the target's items with the countries of the named continent.
    ''' </summary>
    Public Sub FillItems(target As ItemsControl, continent As String)
        ' The list is cleared before the search, so a continent name that matches no id leaves the
        ' control empty rather than keeping its old items.
        target.Items.Clear()
        ' The loop runs over the ids rather than over Countries, so a row in Countries without an
        ' id at the same index can never be shown.
        For index As Integer = 0 To ContinentIds.Length - 1
            ' Each id's text is looked up through LocalizedStrings at call time, so the caller
            ' must pass the continent's name as the current language renders it, not the id.
            If continent = LocalizedStrings.GetText(ContinentIds(index)) Then
                ' Country names are added as written above, with no lookup, so they appear in
                ' these spellings whatever the language.
                For Each country As String In Countries(index)
                    target.Items.Add(country)
                Next
                ' The search stops at the first matching id, and no later id is checked.
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' Appends the genre names to the target's items.
    ''' </summary>
    Public Sub Themes_GetNames(target As ComboBox)
        ' Items are appended without clearing first, so calling this twice on the same control
        ' lists every genre twice. Unlike the language list, these names are literal strings and
        ' are not looked up.
        For Each genre As String In {"Pop", "Rock", "Metal", "Punk", "Hip Hop", "R&B", "Electronic", "Jazz", "Blues", "Country", "Folk", "Classical"}
            target.Items.Add(genre)
        Next
    End Sub

    ''' <summary>
    ''' Appends the language names to the target's items; both views' language lists come from here.
    ''' </summary>
    Public Sub Languages_GetNames(target As ComboBox)
        ' Nothing is cleared first, and the texts are fetched in this fixed order at call time, so
        ' 113 entries are appended in the current language. An entry's position in the control
        ' follows its place in this sequence. The id on this line is requested again further down,
        ' so its text is added at two positions.
        target.Items.Add(LocalizedStrings.GetText(321919656))
        target.Items.Add(LocalizedStrings.GetText(321919642))
        target.Items.Add(LocalizedStrings.GetText(321919626))
        target.Items.Add(LocalizedStrings.GetText(321919621))
        target.Items.Add(LocalizedStrings.GetText(321919351))
        target.Items.Add(LocalizedStrings.GetText(321919328))
        target.Items.Add(LocalizedStrings.GetText(321919315))
        target.Items.Add(LocalizedStrings.GetText(321919308))
        target.Items.Add(LocalizedStrings.GetText(321919288))
        target.Items.Add(LocalizedStrings.GetText(321919267))
        target.Items.Add(LocalizedStrings.GetText(321919243))
        target.Items.Add(LocalizedStrings.GetText(321919485))
        target.Items.Add(LocalizedStrings.GetText(321919468))
        target.Items.Add(LocalizedStrings.GetText(321919454))
        target.Items.Add(LocalizedStrings.GetText(321919435))
        target.Items.Add(LocalizedStrings.GetText(321919428))
        target.Items.Add(LocalizedStrings.GetText(321919408))
        target.Items.Add(LocalizedStrings.GetText(321919405))
        target.Items.Add(LocalizedStrings.GetText(321919391))
        target.Items.Add(LocalizedStrings.GetText(321919375))
        target.Items.Add(LocalizedStrings.GetText(321919097))
        target.Items.Add(LocalizedStrings.GetText(321919081))
        target.Items.Add(LocalizedStrings.GetText(321919067))
        target.Items.Add(LocalizedStrings.GetText(321919050))
        target.Items.Add(LocalizedStrings.GetText(321919044))
        target.Items.Add(LocalizedStrings.GetText(321919031))
        target.Items.Add(LocalizedStrings.GetText(321919011))
        target.Items.Add(LocalizedStrings.GetText(321919004))
        target.Items.Add(LocalizedStrings.GetText(321918987))
        target.Items.Add(LocalizedStrings.GetText(321918980))
        target.Items.Add(LocalizedStrings.GetText(321919216))
        target.Items.Add(LocalizedStrings.GetText(321919656))
        target.Items.Add(LocalizedStrings.GetText(321919203))
        target.Items.Add(LocalizedStrings.GetText(321919186))
        target.Items.Add(LocalizedStrings.GetText(321919180))
        target.Items.Add(LocalizedStrings.GetText(321919161))
        target.Items.Add(LocalizedStrings.GetText(321919146))
        target.Items.Add(LocalizedStrings.GetText(321919141))
        target.Items.Add(LocalizedStrings.GetText(321919126))
        target.Items.Add(LocalizedStrings.GetText(321919106))
        target.Items.Add(LocalizedStrings.GetText(321920892))
        target.Items.Add(LocalizedStrings.GetText(321920873))
        target.Items.Add(LocalizedStrings.GetText(321920869))
        target.Items.Add(LocalizedStrings.GetText(321920853))
        target.Items.Add(LocalizedStrings.GetText(321920837))
        target.Items.Add(LocalizedStrings.GetText(321920817))
        target.Items.Add(LocalizedStrings.GetText(321920803))
        target.Items.Add(LocalizedStrings.GetText(321920786))
        target.Items.Add(LocalizedStrings.GetText(321920781))
        target.Items.Add(LocalizedStrings.GetText(321921022))
        target.Items.Add(LocalizedStrings.GetText(321921002))
        target.Items.Add(LocalizedStrings.GetText(321920996))
        target.Items.Add(LocalizedStrings.GetText(321920970))
        target.Items.Add(LocalizedStrings.GetText(321920964))
        target.Items.Add(LocalizedStrings.GetText(321920945))
        target.Items.Add(LocalizedStrings.GetText(321920941))
        target.Items.Add(LocalizedStrings.GetText(321920927))
        target.Items.Add(LocalizedStrings.GetText(321920904))
        target.Items.Add(LocalizedStrings.GetText(321920902))
        target.Items.Add(LocalizedStrings.GetText(321920624))
        target.Items.Add(LocalizedStrings.GetText(321920615))
        target.Items.Add(LocalizedStrings.GetText(321920593))
        target.Items.Add(LocalizedStrings.GetText(321920582))
        target.Items.Add(LocalizedStrings.GetText(321920560))
        target.Items.Add(LocalizedStrings.GetText(321920545))
        target.Items.Add(LocalizedStrings.GetText(321920528))
        target.Items.Add(LocalizedStrings.GetText(321920515))
        target.Items.Add(LocalizedStrings.GetText(321920767))
        target.Items.Add(LocalizedStrings.GetText(321920745))
        target.Items.Add(LocalizedStrings.GetText(321920730))
        target.Items.Add(LocalizedStrings.GetText(321920727))
        target.Items.Add(LocalizedStrings.GetText(321920709))
        target.Items.Add(LocalizedStrings.GetText(321920695))
        target.Items.Add(LocalizedStrings.GetText(321920672))
        target.Items.Add(LocalizedStrings.GetText(321920656))
        target.Items.Add(LocalizedStrings.GetText(321920653))
        target.Items.Add(LocalizedStrings.GetText(321920382))
        target.Items.Add(LocalizedStrings.GetText(321920363))
        target.Items.Add(LocalizedStrings.GetText(321920357))
        target.Items.Add(LocalizedStrings.GetText(321920342))
        target.Items.Add(LocalizedStrings.GetText(321920327))
        target.Items.Add(LocalizedStrings.GetText(321920305))
        target.Items.Add(LocalizedStrings.GetText(321920291))
        target.Items.Add(LocalizedStrings.GetText(321920274))
        target.Items.Add(LocalizedStrings.GetText(321920268))
        target.Items.Add(LocalizedStrings.GetText(321920510))
        target.Items.Add(LocalizedStrings.GetText(321920488))
        target.Items.Add(LocalizedStrings.GetText(321920484))
        target.Items.Add(LocalizedStrings.GetText(321920468))
        target.Items.Add(LocalizedStrings.GetText(321920449))
        target.Items.Add(LocalizedStrings.GetText(321920433))
        target.Items.Add(LocalizedStrings.GetText(321920418))
        target.Items.Add(LocalizedStrings.GetText(321920412))
        target.Items.Add(LocalizedStrings.GetText(321920396))
        target.Items.Add(LocalizedStrings.GetText(321920126))
        target.Items.Add(LocalizedStrings.GetText(321920106))
        target.Items.Add(LocalizedStrings.GetText(321920100))
        target.Items.Add(LocalizedStrings.GetText(321920086))
        target.Items.Add(LocalizedStrings.GetText(321920066))
        target.Items.Add(LocalizedStrings.GetText(321920062))
        target.Items.Add(LocalizedStrings.GetText(321920042))
        target.Items.Add(LocalizedStrings.GetText(321920033))
        target.Items.Add(LocalizedStrings.GetText(321920016))
        target.Items.Add(LocalizedStrings.GetText(321920013))
        target.Items.Add(LocalizedStrings.GetText(321920255))
        target.Items.Add(LocalizedStrings.GetText(321920239))
        target.Items.Add(LocalizedStrings.GetText(321920218))
        target.Items.Add(LocalizedStrings.GetText(321920214))
        target.Items.Add(LocalizedStrings.GetText(321920199))
        target.Items.Add(LocalizedStrings.GetText(321920179))
        target.Items.Add(LocalizedStrings.GetText(321920175))
        target.Items.Add(LocalizedStrings.GetText(321920155))
        target.Items.Add(LocalizedStrings.GetText(321920148))
    End Sub
#Region "Functions & Subs related to Reading and Writing From and To the Database"
    ''' <summary>
    ''' The database file that LoadDatabase read, for later reads of single stored values.
    ''' </summary>
    Private DatabasePath As String

    ''' <summary>
    ''' Fills the GlobalState arrays from the Records table: each row's Value goes to the array
    ''' named by Field, at Row (and Col for two-dimensional arrays), converted to its element type.
    ''' </summary>
    Public Sub LoadDatabase(path As String)
        ' The path is stored before anything else so that ReadRecordValue opens the same file.
        ' ReadRecordValue therefore depends on LoadDatabase having been called first.
        DatabasePath = path
        ' The nested Using blocks close the reader, command and connection in reverse order. They
        ' do so even when a row fails to convert and an exception leaves the loop.
        Using connection As New SQLiteConnection("Data Source=" & path)
            connection.Open()
            ' Every row is read, whatever its Record column holds, whereas ReadRecordValue filters
            ' on Record. Rows from different record sets that share Field, Row and Col overwrite
            ' one another, and the one read last wins.
            Using command As New SQLiteCommand("SELECT Field, Row, Col, Value FROM Records", connection)
                Using reader As SQLiteDataReader = command.ExecuteReader()
                    While reader.Read()
                        ' Field names a Shared array on GlobalState, found by reflection;
                        ' GetValue(Nothing) reads it because a Shared field has no instance. A
                        ' name with no matching field makes GetField return Nothing, so the
                        ' GetValue call throws, and a field that is not an array fails the cast.
                        ' Writes go into that same array object, so it must already be allocated
                        ' large enough.
                        Dim target As Array = CType(GetType(GlobalState).GetField(reader.GetString(0)).GetValue(Nothing), Array)
                        ' The stored value is converted to the array's element type using the
                        ' invariant culture. For a Double array, the text "1.5" therefore parses
                        ' the same under every machine locale. A value that cannot be converted
                        ' throws and ends the load.
                        Dim value As Object = Convert.ChangeType(reader.GetValue(3), target.GetType().GetElementType(), Globalization.CultureInfo.InvariantCulture)
                        ' Only ranks one and two are handled. A one-dimensional array takes Row
                        ' alone and ignores Col, and any other rank gets both Row and Col.
                        If target.Rank = 1 Then
                            target.SetValue(value, reader.GetInt32(1))
                        Else
                            ' For example, Row 3 and Col 1 write target(3, 1). Indexes outside the
                            ' array's bounds throw.
                            target.SetValue(value, reader.GetInt32(1), reader.GetInt32(2))
                        End If
                    End While
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The value stored for field at row and col of record set record (1 = artists), or Nothing
    ''' where none is stored. The callers pass three more zeros whose meaning is not known.
    ''' </summary>
    Public Function ReadRecordValue(record As Integer, row As Integer, field As String, col As Integer, ParamArray unusedKeys() As Integer) As Object
        ' Each call opens its own connection and closes it on return, so reading many values this
        ' way opens the file once per value.
        Using connection As New SQLiteConnection("Data Source=" & DatabasePath)
            connection.Open()
            ' The values travel as parameters rather than being joined into the SQL text, so a
            ' field name containing quotes cannot change the query.
            Using command As New SQLiteCommand("SELECT Value FROM Records WHERE Record = @record AND Field = @field AND Row = @row AND Col = @col", connection)
                command.Parameters.AddWithValue("@record", record)
                command.Parameters.AddWithValue("@field", field)
                command.Parameters.AddWithValue("@row", row)
                command.Parameters.AddWithValue("@col", col)
                ' ExecuteScalar gives the first column of one matching row, Nothing when no row
                ' matches, and DBNull.Value when the stored Value is NULL. The result keeps
                ' whatever type the provider returns, unlike LoadDatabase, which converts it.
                ' Returning from inside the Using blocks still disposes the command and the
                ' connection.
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function
#End Region
#Region "Functions & Subs Related to Data Synchronization"
#End Region
End Module
