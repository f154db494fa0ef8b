' Rebuilds this control's artist list from the parallel catalogue lists in GlobalState.
' PopulateArtistList copies each catalogue entry with a non-empty TextList10 value into local
' parallel arrays of 2001 slots, packed from slot 0 in catalogue order, and afterwards removes
' rows only by blanking their name slot. Rows are removed either by the name search or by
' cumulative gender, genre, continent and two score range filters read from the control's combo
' boxes and up-down fields. Surviving names go to _artistsList in the order set by _sortAscending
' and _sortDescending, and their count goes to _totalArtistsLabel. Any failure is reported in a
' message box instead of being thrown.
Imports System.Globalization
Imports System.Threading
Imports System.Windows.Controls

Partial Public NotInheritable Class User_artists
    Inherits UserControl

    ''' <summary>
    ''' Rebuilds _artistsList from the catalogue in GlobalState and updates _totalArtistsLabel. With
    ''' listAll set, every artist is listed. Otherwise either the name search or the gender, genre,
    ''' continent and score range filters narrow the rows, and then the same ordering rules apply.
    ''' </summary>
    Private Sub PopulateArtistList(listAll As Boolean, searchText As String, unusedFlag1 As Boolean, unusedFlag2 As Boolean)
        ' The culture is set on the running thread, so it stays in force after this method returns
        ' and later code on the same thread uses it too. The second argument asks for the user's
        ' own overrides of that culture's settings. Array.Sort on strings and the parameterless
        ' ToUpper calls below both follow the current culture, so the order of names and the case
        ' folding in the search depend on this line.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.bye(322118496), True)
        ' The UI culture gets the same culture name, so anything on this thread that looks up
        ' resources by UI culture follows it as well.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.bye(322118496), True)

        ' x and y are shared by every loop in the method, and each loop sets its own starting
        ' value, so no loop depends on where an earlier one left them.
        Dim x As Integer = 0
        Dim y As Integer = 0
        ' An array declared with upper bound 2000 has 2001 slots, indexes 0 through 2000, matching
        ' the catalogue range read below. String slots start as Nothing, and VB's = and <> treat
        ' Nothing as equal to String.Empty, so an untouched slot counts as free and is never
        ' listed.
        Dim artistNames(2000), artistGenders(2000), artistGenres(2000), artistContinents(2000) As String

        ' Integer slots start at 0. All nineteen score arrays use the same slot index as
        ' artistNames, so slot y across every array describes one artist until the name array is
        ' sorted.
        Dim score01(2000), score02(2000), score03(2000), score04(2000), score05(2000), score06(2000),
            score07(2000), score08(2000), score09(2000), score10(2000), score11(2000), score12(2000),
            score13(2000), score14(2000), score15(2000), score16(2000), score17(2000), score18(2000), score19(2000) As Integer
        ' Stays 0 when the control is not loaded, and also when both sort flags are set, because
        ' then no listing branch runs; the label then shows 0.
        Dim artistCount As Integer = 0
        ' Holds the uppercased full name of the catalogue entry currently tested by the name
        ' search.
        Dim searchKey As String = String.Empty

        ' An exception anywhere below jumps to the Catch. Rows already added to _artistsList stay
        ' there, and the total label is not updated, because its assignment sits at the end of
        ' this Try.
        Try

            ' Before the control is loaded nothing is read, cleared or added; only the label
            ' assignment after this If runs, and it shows a count of 0.
            If IsLoaded = True Then
                ' Clearing first makes each call a full rebuild, so calling it again after a
                ' filter change never duplicates rows.
                _artistsList.Items.Clear()

                ' Scans every catalogue index. An entry whose TextList10 value is empty is a gap
                ' and is skipped, so the local arrays hold only real entries.
                For x = 0 To 2000
                    If GlobalState.TextList10(x) <> String.Empty Then
                        ' Restarting y at 0 and taking the first free slot packs the entries in
                        ' catalogue order. For example, entries at catalogue indexes 0, 3 and 5
                        ' land in slots 0, 1 and 2, since every earlier slot is already filled
                        ' when each search starts.
                        y = 0
                        Do
                            ' A slot is free while its name is empty. Each slot filled here gets a
                            ' non-empty name, because TextList10 was just checked, so a filled
                            ' slot is never taken again.
                            If artistNames(y) = String.Empty Then
                                ' The listed text joins TextList10, a separator string and
                                ' TextList11. The search pass rebuilds this exact form when it
                                ' needs to find a row again.
                                artistNames(y) = GlobalState.TextList10(x) + LocalizedStrings.bye(322123214) + GlobalState.TextList11(x)
                                ' Gender, genre and continent come from TextList14, TextList16 and
                                ' TextList12; only the dropdown filters read them.
                                artistGenders(y) = GlobalState.TextList14(x)
                                artistGenres(y) = GlobalState.TextList16(x)
                                artistContinents(y) = GlobalState.TextList12(x)
                                ' score01 through score19 take NumberList6 through NumberList24 in
                                ' order, and the score range Case blocks rely on that mapping.
                                score01(y) = GlobalState.NumberList6(x)
                                score02(y) = GlobalState.NumberList7(x)
                                score03(y) = GlobalState.NumberList8(x)
                                score04(y) = GlobalState.NumberList9(x)
                                score05(y) = GlobalState.NumberList10(x)
                                score06(y) = GlobalState.NumberList11(x)
                                score07(y) = GlobalState.NumberList12(x)
                                score08(y) = GlobalState.NumberList13(x)
                                score09(y) = GlobalState.NumberList14(x)
                                score10(y) = GlobalState.NumberList15(x)
                                score11(y) = GlobalState.NumberList16(x)
                                score12(y) = GlobalState.NumberList17(x)
                                score13(y) = GlobalState.NumberList18(x)
                                score14(y) = GlobalState.NumberList19(x)
                                score15(y) = GlobalState.NumberList20(x)
                                score16(y) = GlobalState.NumberList21(x)
                                score17(y) = GlobalState.NumberList22(x)
                                score18(y) = GlobalState.NumberList23(x)
                                score19(y) = GlobalState.NumberList24(x)
                                ' Exit Do stops after one slot is filled, so each catalogue entry
                                ' is copied once. If all 2001 slots were already full, the loop
                                ' would end without copying, but the catalogue also has only 2001
                                ' indexes.
                                Exit Do
                            End If
                            ' y moves on only while the current slot is taken.
                            y += 1
                        Loop Until y > 2000

                    End If
                Next

                'Order by Artist Choice
                If listAll = True Then
                    ' When listAll is set, every stored name is shown: ascending when _sortAscending is
                    ' set, descending when _sortDescending is set, and in catalogue order
                    ' when neither is set.
                    If _sortAscending And Not _sortDescending Then
                        ' Array.Sort reorders only artistNames. The gender, genre, continent and score
                        ' arrays keep their old positions, so no step that reads them by index can
                        ' run after this sort. Nothing sorts before every string, so the
                        ' unassigned slots collect at the front and the empty test skips them.
                        ' String comparisons use the thread culture set at the top of the method.
                        Array.Sort(artistNames)
                        ' The count restarts at 0 and rises once per added name, so the label
                        ' matches the number of rows in the list.
                        artistCount = 0
                        For x = 0 To 2000
                            ' Skips the empty slots, which after the sort are gathered at the
                            ' front of the array.
                            If artistNames(x) <> String.Empty Then
                                ' The joined name string itself becomes the list item.
                                _artistsList.Items.Add(artistNames(x))
                                artistCount += 1
                            End If
                        Next

                    ElseIf Not _sortAscending And _sortDescending Then
                        ' Sorting ascending and then walking the array from the top gives
                        ' descending order. The empty slots sit at the front after the sort, so
                        ' the backward walk meets them last and skips them.
                        Array.Sort(artistNames)
                        ' For example, sorted slots Nothing, Nothing, "Alpha", "Beta" are read
                        ' from the top as "Beta" then "Alpha", and the two empty slots are
                        ' skipped.
                        For x = 2000 To 0 Step -1
                            If artistNames(x) <> String.Empty Then
                                _artistsList.Items.Add(artistNames(x))
                                artistCount += 1
                            End If
                        Next

                    ElseIf Not _sortAscending And Not _sortDescending Then
                        ' With no sort, the packed slots are read in order, which is catalogue
                        ' order because the fill loop kept it. With both sort flags set, none of
                        ' these three branches runs and the list stays empty.
                        For x = 0 To 2000
                            If artistNames(x) <> String.Empty Then
                                _artistsList.Items.Add(artistNames(x))
                                artistCount += 1
                            End If
                        Next

                    End If

                    'order by Name Search
                ElseIf listAll = False Then
                    ' A non-empty search takes the place of every dropdown filter. The gender,
                    ' genre, continent and score range filters apply only when searchText is empty.
                    If searchText <> String.Empty Then
                        artistCount = 0
                        ' x is a catalogue index here, not a slot index, so the row to remove has
                        ' to be found by its name below.
                        For x = 0 To 2000
                            ' Catalogue gaps are skipped as in the fill loop, since they have no
                            ' row to remove.
                            If GlobalState.TextList10(x) <> String.Empty Then
                                ' The key uses the same parts and separator as the listed name,
                                ' uppercased so it can be compared with the uppercased search
                                ' text.
                                searchKey = GlobalState.TextList10(x).ToUpper + LocalizedStrings.bye(322123214) + GlobalState.TextList11(x).ToUpper
                                ' searchText only decides whether this pass runs; the text that is
                                ' matched comes from _nameSearchTextBox. Both sides are uppercased,
                                ' so the match ignores case and can occur anywhere in the name.
                                ' For example, "ab" keeps "Abba".
                                If Not searchKey.Contains(_nameSearchTextBox.Text.ToUpper) Then
                                    ' Finds the first row whose uppercased name equals this
                                    ' entry's key and blanks it. With duplicate names, each
                                    ' non-matching catalogue entry blanks one more row, because
                                    ' rows already blanked no longer compare equal. An empty text
                                    ' box is contained in every key, so then nothing is removed.
                                    For y = 0 To 2000
                                        ' This comparison is exact on the whole uppercased name,
                                        ' unlike the substring test that chose this entry.
                                        If artistNames(y).ToUpper = GlobalState.TextList10(x).ToUpper + LocalizedStrings.bye(322123214) + GlobalState.TextList11(x).ToUpper Then
                                            ' Only the name is blanked; the other arrays keep
                                            ' their values, and no later step in this branch reads
                                            ' them.
                                            artistNames(y) = String.Empty
                                            Exit For
                                        End If
                                    Next
                                End If
                            End If
                        Next

                    Else
                        'order by Gender
                        If CStr(_filterGenderComboBox.SelectedItem) <> String.Empty Then
                            ' This branch is reached only with a gender selected; with no
                            ' selection, CStr gives a value that compares equal to String.Empty
                            ' and the pass is skipped. The gender, genre and continent passes are
                            ' cumulative and only ever remove rows. Blanking the name is what
                            ' drops the row; the other fields are cleared with it.
                            For y = 0 To 2000
                                ' A row is dropped when it is still listed and its gender differs
                                ' from the selected text. The test is exact and case sensitive,
                                ' since VB's string = compares in binary unless Option Compare
                                ' Text is in force.
                                If Not artistNames(y) = String.Empty And Not artistGenders(y) = CStr(_filterGenderComboBox.SelectedItem) Then
                                    ' Clearing the gender too does not let a later pass reconsider
                                    ' the row, because every pass first requires a non-empty name.
                                    artistNames(y) = String.Empty
                                    artistGenders(y) = String.Empty
                                    artistGenres(y) = String.Empty
                                    artistContinents(y) = String.Empty
                                    ' The scores are zeroed along with the row. The score range
                                    ' passes test only rows that still have a name, so these zeros
                                    ' are never compared.
                                    score01(y) = 0
                                    score02(y) = 0
                                    score03(y) = 0
                                    score04(y) = 0
                                    score05(y) = 0
                                    score06(y) = 0
                                    score07(y) = 0
                                    score08(y) = 0
                                    score09(y) = 0
                                    score10(y) = 0
                                    score11(y) = 0
                                    score12(y) = 0
                                    score13(y) = 0
                                    score14(y) = 0
                                    score15(y) = 0
                                    score16(y) = 0
                                    score17(y) = 0
                                    score18(y) = 0
                                    score19(y) = 0
                                End If
                            Next
                        End If

                        ' With no genre selected this pass is skipped, as with gender.
                        If CStr(_filterGenreComboBox.SelectedItem) <> String.Empty Then
                            ' The genre filter follows the same rule as the gender filter and
                            ' narrows whatever the gender pass left.
                            For y = 0 To 2000
                                ' With gender and genre both selected, a row must match both
                                ' values to stay; failing either blanks it.
                                If Not artistNames(y) = String.Empty And Not artistGenres(y) = CStr(_filterGenreComboBox.SelectedItem) Then
                                    artistNames(y) = String.Empty
                                    artistGenders(y) = String.Empty
                                    artistGenres(y) = String.Empty
                                    artistContinents(y) = String.Empty
                                    score01(y) = 0
                                    score02(y) = 0
                                    score03(y) = 0
                                    score04(y) = 0
                                    score05(y) = 0
                                    score06(y) = 0
                                    score07(y) = 0
                                    score08(y) = 0
                                    score09(y) = 0
                                    score10(y) = 0
                                    score11(y) = 0
                                    score12(y) = 0
                                    score13(y) = 0
                                    score14(y) = 0
                                    score15(y) = 0
                                    score16(y) = 0
                                    score17(y) = 0
                                    score18(y) = 0
                                    score19(y) = 0
                                End If
                            Next
                        End If

                        ' The continent choice is the last text filter before the score ranges.
                        If CStr(_filterContinentComboBox.SelectedItem) <> String.Empty Then
                            ' The continent filter follows the same rule and narrows whatever the
                            ' gender and genre passes left.
                            For y = 0 To 2000
                                ' A row that reaches the score ranges has matched every selected
                                ' text filter.
                                If Not artistNames(y) = String.Empty And Not artistContinents(y) = CStr(_filterContinentComboBox.SelectedItem) Then
                                    artistNames(y) = String.Empty
                                    artistGenders(y) = String.Empty
                                    artistGenres(y) = String.Empty
                                    artistContinents(y) = String.Empty
                                    score01(y) = 0
                                    score02(y) = 0
                                    score03(y) = 0
                                    score04(y) = 0
                                    score05(y) = 0
                                    score06(y) = 0
                                    score07(y) = 0
                                    score08(y) = 0
                                    score09(y) = 0
                                    score10(y) = 0
                                    score11(y) = 0
                                    score12(y) = 0
                                    score13(y) = 0
                                    score14(y) = 0
                                    score15(y) = 0
                                    score16(y) = 0
                                    score17(y) = 0
                                    score18(y) = 0
                                    score19(y) = 0
                                End If
                            Next
                        End If

                        ' A score range runs only when a score name is chosen; its up-down fields
                        ' are not read otherwise.
                        If CStr(_filterAbility1ComboBox.SelectedItem) <> String.Empty Then
                            ' The selected score name chooses one of the 19 score columns. A name
                            ' that matches no Case leaves the list unfiltered. The low bound is
                            ' read from _filterAbility1AUpDown and the high bound from _filterAbility1BUpDown.
                            Select Case CStr(_filterAbility1ComboBox.SelectedItem)
                                ' Tests score01, filled from NumberList6. Both bounds are
                                ' inclusive: with a low bound of 40 and a high bound of 60, scores
                                ' 40 and 60 stay while 39 and 61 are dropped. A low bound above
                                ' the high bound drops every listed row. Select Case runs only the
                                ' first Case whose text equals the selection.
                                Case LocalizedStrings.bye(321919805)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            ' Both up-down texts are converted with CInt for each
                                            ' listed row, so text CInt cannot convert, such as an
                                            ' empty field, raises an exception and the rebuild
                                            ' stops in the Catch before any row is added. And
                                            ' evaluates both sides every time.
                                            If score01(y) >= CInt(_filterAbility1AUpDown.Text) And score01(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                ' Continue For keeps the row; only the Else branch
                                                ' removes it.
                                                Continue For
                                            Else
                                                ' Only the name is blanked here, unlike the text
                                                ' filters. That is enough, because the name alone
                                                ' decides whether a row is listed.
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score02, filled from NumberList7, with the same inclusive
                                ' range.
                                Case LocalizedStrings.bye(321919784)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score02(y) >= CInt(_filterAbility1AUpDown.Text) And score02(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score03, from NumberList8.
                                Case LocalizedStrings.bye(321919768)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score03(y) >= CInt(_filterAbility1AUpDown.Text) And score03(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score04, from NumberList9.
                                Case LocalizedStrings.bye(321919754)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score04(y) >= CInt(_filterAbility1AUpDown.Text) And score04(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score05, from NumberList10. With both bounds at 0, for
                                ' example, only rows whose score is exactly 0 stay.
                                Case LocalizedStrings.bye(321919748)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score05(y) >= CInt(_filterAbility1AUpDown.Text) And score05(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score06, from NumberList11.
                                Case LocalizedStrings.bye(321919991)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score06(y) >= CInt(_filterAbility1AUpDown.Text) And score06(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score07, from NumberList12.
                                Case LocalizedStrings.bye(321919960)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score07(y) >= CInt(_filterAbility1AUpDown.Text) And score07(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score08, from NumberList13.
                                Case LocalizedStrings.bye(321919945)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score08(y) >= CInt(_filterAbility1AUpDown.Text) And score08(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score09, from NumberList14.
                                Case LocalizedStrings.bye(321919923)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score09(y) >= CInt(_filterAbility1AUpDown.Text) And score09(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score10, from NumberList15.
                                Case LocalizedStrings.bye(321919906)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score10(y) >= CInt(_filterAbility1AUpDown.Text) And score10(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score11, from NumberList16.
                                Case LocalizedStrings.bye(321919891)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score11(y) >= CInt(_filterAbility1AUpDown.Text) And score11(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score12, from NumberList17.
                                Case LocalizedStrings.bye(321919885)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score12(y) >= CInt(_filterAbility1AUpDown.Text) And score12(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score13, from NumberList18.
                                Case LocalizedStrings.bye(321919615)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score13(y) >= CInt(_filterAbility1AUpDown.Text) And score13(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score14, from NumberList19.
                                Case LocalizedStrings.bye(321919595)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score14(y) >= CInt(_filterAbility1AUpDown.Text) And score14(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score15, from NumberList20.
                                Case LocalizedStrings.bye(321919580)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score15(y) >= CInt(_filterAbility1AUpDown.Text) And score15(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score16, from NumberList21.
                                Case LocalizedStrings.bye(321919567)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score16(y) >= CInt(_filterAbility1AUpDown.Text) And score16(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score17, from NumberList22.
                                Case LocalizedStrings.bye(321919538)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score17(y) >= CInt(_filterAbility1AUpDown.Text) And score17(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score18, from NumberList23.
                                Case LocalizedStrings.bye(321919532)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score18(y) >= CInt(_filterAbility1AUpDown.Text) And score18(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Tests score19, from NumberList24, the last of the nineteen
                                ' columns.
                                Case LocalizedStrings.bye(321919517)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score19(y) >= CInt(_filterAbility1AUpDown.Text) And score19(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next
                            End Select
                        End If

                        ' The second range is chosen on its own. Choosing the same score name in
                        ' both ranges tests one column twice and keeps only scores inside the
                        ' overlap: for example, 30 to 70 and 50 to 90 keep 50 through 70, and
                        ' ranges that do not overlap keep nothing.
                        If CStr(_filterAbility2ComboBox.SelectedItem) <> String.Empty Then
                            ' This second range uses _filterAbility2AUpDown as the low bound and
                            ' _filterAbility2BUpDown as the high bound. It runs on what the first range
                            ' left, so a name stays only if it passes both ranges.
                            Select Case CStr(_filterAbility2ComboBox.SelectedItem)
                                ' The Case texts and their columns are the same as in the first
                                ' range, so a given score name picks the same column in both.
                                Case LocalizedStrings.bye(321919805)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            ' A row already blanked by the first range is skipped
                                            ' by the name test, so its score is not compared
                                            ' again.
                                            If score01(y) >= CInt(_filterAbility2AUpDown.Text) And score01(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                ' As in the first range, only the name is blanked.
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Second range on score02, from NumberList7.
                                Case LocalizedStrings.bye(321919784)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score02(y) >= CInt(_filterAbility2AUpDown.Text) And score02(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919768)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score03(y) >= CInt(_filterAbility2AUpDown.Text) And score03(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919754)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score04(y) >= CInt(_filterAbility2AUpDown.Text) And score04(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Second range on score05, from NumberList10.
                                Case LocalizedStrings.bye(321919748)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score05(y) >= CInt(_filterAbility2AUpDown.Text) And score05(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919991)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score06(y) >= CInt(_filterAbility2AUpDown.Text) And score06(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919960)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score07(y) >= CInt(_filterAbility2AUpDown.Text) And score07(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919945)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score08(y) >= CInt(_filterAbility2AUpDown.Text) And score08(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919923)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score09(y) >= CInt(_filterAbility2AUpDown.Text) And score09(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Second range on score10, from NumberList15.
                                Case LocalizedStrings.bye(321919906)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score10(y) >= CInt(_filterAbility2AUpDown.Text) And score10(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919891)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score11(y) >= CInt(_filterAbility2AUpDown.Text) And score11(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919885)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score12(y) >= CInt(_filterAbility2AUpDown.Text) And score12(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919615)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score13(y) >= CInt(_filterAbility2AUpDown.Text) And score13(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919595)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score14(y) >= CInt(_filterAbility2AUpDown.Text) And score14(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919580)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score15(y) >= CInt(_filterAbility2AUpDown.Text) And score15(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919567)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score16(y) >= CInt(_filterAbility2AUpDown.Text) And score16(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919538)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score17(y) >= CInt(_filterAbility2AUpDown.Text) And score17(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919532)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score18(y) >= CInt(_filterAbility2AUpDown.Text) And score18(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                ' Second range on score19, from NumberList24.
                                Case LocalizedStrings.bye(321919517)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If score19(y) >= CInt(_filterAbility2AUpDown.Text) And score19(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next
                            End Select
                        End If

                    End If

                    'Order by Artist Choice
                    If _sortAscending And Not _sortDescending Then
                        ' This sort step serves both the search path and the filter path. Blanked
                        ' names are now empty strings and untouched slots are Nothing, and both
                        ' sort before any non-empty name, so every removed or unused slot gathers
                        ' at the front.
                        Array.Sort(artistNames)
                        ' Restarts the count, so only rows added below are counted.
                        artistCount = 0
                        For x = 0 To 2000
                            If artistNames(x) <> String.Empty Then
                                _artistsList.Items.Add(artistNames(x))
                                artistCount += 1
                            End If
                        Next

                    ElseIf Not _sortAscending And _sortDescending Then
                        ' Descending works as in the list-all case: an ascending sort, then a
                        ' backward walk that meets the empty slots last.
                        Array.Sort(artistNames)
                        For x = 2000 To 0 Step -1
                            If artistNames(x) <> String.Empty Then
                                _artistsList.Items.Add(artistNames(x))
                                artistCount += 1
                            End If
                        Next

                    ElseIf Not _sortAscending And Not _sortDescending Then
                        ' With no sort, rows appear in catalogue order, minus those removed by the
                        ' search or the filters.
                        For x = 0 To 2000
                            If artistNames(x) <> String.Empty Then
                                _artistsList.Items.Add(artistNames(x))
                                artistCount += 1
                            End If
                        Next

                    End If
                End If
            End If

            ' The label shows a text from LocalizedStrings followed by the count, which & converts
            ' to text. This line also runs when the control is not loaded, and then shows 0.
            _totalArtistsLabel.Content = LocalizedStrings.bye(321919502) & artistCount

        Catch ex As Exception
            ' The exception is reported only by its message in a modal box, and the method then
            ' returns normally, so a caller cannot tell that the rebuild failed.
            MsgBox(ex.Message)
        Finally
            ' The Finally block runs after success and after failure alike. The arrays are local
            ' to this method, so setting them to Nothing only drops the method's own references
            ' and affects nothing outside it.
            x = 0
            y = 0
            artistNames = Nothing
            artistGenders = Nothing
            artistGenres = Nothing
            artistContinents = Nothing
            ' Each score array is released the same way; none of them is returned or stored
            ' anywhere.
            score01 = Nothing
            score02 = Nothing
            score03 = Nothing
            score04 = Nothing
            score05 = Nothing
            score06 = Nothing
            score07 = Nothing
            score08 = Nothing
            score09 = Nothing
            score10 = Nothing
            score11 = Nothing
            score12 = Nothing
            score13 = Nothing
            score14 = Nothing
            score15 = Nothing
            score16 = Nothing
            score17 = Nothing
            score18 = Nothing
            score19 = Nothing
        End Try

    End Sub

End Class
