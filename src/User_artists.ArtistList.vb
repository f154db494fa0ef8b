Imports System.Globalization
Imports System.Threading
Imports System.Windows.Controls

Partial Public NotInheritable Class User_artists
    Inherits UserControl

    ''' <summary>
    ''' Rebuilds _artistsList from the catalogue in GlobalState and updates _totalArtistsLabel. With
    ''' listAll set, every artist is listed. Otherwise either the name search or the group, state,
    ''' country and mood range filters narrow the rows, and then the same ordering rules apply.
    ''' </summary>
    Private Sub PopulateArtistList(listAll As Boolean, searchText As String, unusedFlag1 As Boolean, unusedFlag2 As Boolean)
        ' The culture is set on the thread and never restored, so it stays in force for all later
        ' code on this thread. It must be set before any other work, because ToUpper, the CInt
        ' parsing of the bound labels and the sort comparisons all read it.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.bye(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.bye(322118496), True)

        Dim x As Integer = 0
        Dim y As Integer = 0
        ' A bound of 2000 gives 2001 slots, indices 0 to 2000, which matches the catalogue range
        ' read below. Every slot starts as Nothing.
        Dim artistNames(2000), artistGroups(2000), artistStates(2000), artistCountries(2000) As String

        Dim mood01(2000), mood02(2000), mood03(2000), mood04(2000), mood05(2000), mood06(2000),
            mood07(2000), mood08(2000), mood09(2000), mood10(2000), mood11(2000), mood12(2000),
            mood13(2000), mood14(2000), mood15(2000), mood16(2000), mood17(2000), mood18(2000), mood19(2000) As Integer
        Dim artistCount As Integer = 0
        Dim searchKey As String = String.Empty

        Try

            ' Before the control is loaded, the list is left untouched. The count label still
            ' updates, and it shows zero.
            If IsLoaded = True Then
                ' The list is rebuilt from scratch on every call, so items from an earlier refresh
                ' never carry over.
                _artistsList.Items.Clear()

                ' This reads catalogue indices 0 through 2000, so every GlobalState list used here
                ' must hold at least 2001 entries. A shorter list throws, and the Catch then ends
                ' the refresh without updating the count label.
                For x = 0 To 2000
                    If GlobalState.TextList10(x) <> String.Empty Then
                        y = 0
                        Do
                            ' In Visual Basic, = and <> on strings treat Nothing as equal to
                            ' String.Empty, so a slot that was never assigned counts as empty here
                            ' and in every later test. Rows are only ever appended, so the first
                            ' empty slot is always the next free one. Slot y therefore counts the
                            ' names stored so far and is not the catalogue index x. For example,
                            ' if catalogue rows 0 and 2 are filled and row 1 is blank, they land
                            ' in slots 0 and 1.
                            If artistNames(y) = String.Empty Then
                                ' The shown name is TextList10, a separator and TextList11. The
                                ' search pass rebuilds this same string in upper case to find a
                                ' slot, so both places must compose it the same way.
                                artistNames(y) = GlobalState.TextList10(x) + LocalizedStrings.bye(322123214) + GlobalState.TextList11(x)
                                artistGroups(y) = GlobalState.TextList14(x)
                                artistStates(y) = GlobalState.TextList16(x)
                                artistCountries(y) = GlobalState.TextList12(x)
                                ' mood01 through mood19 take NumberList6 through NumberList24 in
                                ' order, and the mood range Case blocks rely on that mapping.
                                mood01(y) = GlobalState.NumberList6(x)
                                mood02(y) = GlobalState.NumberList7(x)
                                mood03(y) = GlobalState.NumberList8(x)
                                mood04(y) = GlobalState.NumberList9(x)
                                mood05(y) = GlobalState.NumberList10(x)
                                mood06(y) = GlobalState.NumberList11(x)
                                mood07(y) = GlobalState.NumberList12(x)
                                mood08(y) = GlobalState.NumberList13(x)
                                mood09(y) = GlobalState.NumberList14(x)
                                mood10(y) = GlobalState.NumberList15(x)
                                mood11(y) = GlobalState.NumberList16(x)
                                mood12(y) = GlobalState.NumberList17(x)
                                mood13(y) = GlobalState.NumberList18(x)
                                mood14(y) = GlobalState.NumberList19(x)
                                mood15(y) = GlobalState.NumberList20(x)
                                mood16(y) = GlobalState.NumberList21(x)
                                mood17(y) = GlobalState.NumberList22(x)
                                mood18(y) = GlobalState.NumberList23(x)
                                mood19(y) = GlobalState.NumberList24(x)
                                Exit Do
                            End If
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
                        ' Array.Sort reorders only artistNames. The group, state, country and mood
                        ' arrays keep their old positions, so no step that reads them by index can
                        ' run after this sort. Nothing sorts before every string, so the
                        ' unassigned slots collect at the front and the empty test skips them.
                        ' String comparisons use the thread culture set at the top of the method.
                        Array.Sort(artistNames)
                        artistCount = 0
                        For x = 0 To 2000
                            If artistNames(x) <> String.Empty Then
                                _artistsList.Items.Add(artistNames(x))
                                artistCount += 1
                            End If
                        Next

                    ElseIf Not _sortAscending And _sortDescending Then
                        Array.Sort(artistNames)
                        ' Reading the ascending result from 2000 down gives descending order, and
                        ' the blank slots fall at the tail, where they are skipped. For example,
                        ' "B" and "A" plus 1999 blanks sort as 1999 blanks, then "A", then "B";
                        ' reading backwards adds "B" and then "A".
                        For x = 2000 To 0 Step -1
                            If artistNames(x) <> String.Empty Then
                                _artistsList.Items.Add(artistNames(x))
                                artistCount += 1
                            End If
                        Next

                    ElseIf Not _sortAscending And Not _sortDescending Then
                        ' No sort happens here, so the order is the catalogue order with blank
                        ' rows skipped.
                        For x = 0 To 2000
                            If artistNames(x) <> String.Empty Then
                                _artistsList.Items.Add(artistNames(x))
                                artistCount += 1
                            End If
                        Next

                    End If

                    'order by Band Search
                ElseIf listAll = False Then
                    ' A non-empty search takes the place of every dropdown filter. The group,
                    ' state, country and mood range filters apply only when searchText is empty.
                    If searchText <> String.Empty Then
                        artistCount = 0
                        For x = 0 To 2000
                            If GlobalState.TextList10(x) <> String.Empty Then
                                searchKey = GlobalState.TextList10(x).ToUpper + LocalizedStrings.bye(322123214) + GlobalState.TextList11(x).ToUpper
                                ' searchText only decides whether this pass runs; the text that is
                                ' matched comes from _nameSearchTextBox. Both sides are uppercased,
                                ' so the match ignores case and can occur anywhere in the name.
                                ' For example, "ab" keeps "Abba".
                                If Not searchKey.Contains(_nameSearchTextBox.Text.ToUpper) Then
                                    For y = 0 To 2000
                                        ' This rebuilds the same uppercase name as the key, then
                                        ' clears the first slot that matches. With a duplicate
                                        ' name, each failing catalogue row clears one copy, so
                                        ' both copies are gone after two rows. Filled slots run
                                        ' contiguously from 0 and hold every catalogue name, so
                                        ' the match is always found among assigned slots before
                                        ' the loop reaches an unassigned one.
                                        If artistNames(y).ToUpper = GlobalState.TextList10(x).ToUpper + LocalizedStrings.bye(322123214) + GlobalState.TextList11(x).ToUpper Then
                                            artistNames(y) = String.Empty
                                            Exit For
                                        End If
                                    Next
                                End If
                            End If
                        Next

                    Else
                        'order by Group
                        If CStr(_filterGenderComboBox.SelectedItem) <> String.Empty Then
                            ' This branch is reached only with a group selected; with no
                            ' selection, CStr gives a value that compares equal to String.Empty
                            ' and the pass is skipped. The group, state and country passes are
                            ' cumulative and only ever remove rows. Blanking the name is what
                            ' drops the row; the other fields are cleared with it.
                            For y = 0 To 2000
                                If Not artistNames(y) = String.Empty And Not artistGroups(y) = CStr(_filterGenderComboBox.SelectedItem) Then
                                    artistNames(y) = String.Empty
                                    artistGroups(y) = String.Empty
                                    artistStates(y) = String.Empty
                                    artistCountries(y) = String.Empty
                                    mood01(y) = 0
                                    mood02(y) = 0
                                    mood03(y) = 0
                                    mood04(y) = 0
                                    mood05(y) = 0
                                    mood06(y) = 0
                                    mood07(y) = 0
                                    mood08(y) = 0
                                    mood09(y) = 0
                                    mood10(y) = 0
                                    mood11(y) = 0
                                    mood12(y) = 0
                                    mood13(y) = 0
                                    mood14(y) = 0
                                    mood15(y) = 0
                                    mood16(y) = 0
                                    mood17(y) = 0
                                    mood18(y) = 0
                                    mood19(y) = 0
                                End If
                            Next
                        End If

                        If CStr(_filterGenreComboBox.SelectedItem) <> String.Empty Then
                            ' The state filter follows the same rule as the group filter and
                            ' narrows whatever the group pass left.
                            For y = 0 To 2000
                                If Not artistNames(y) = String.Empty And Not artistStates(y) = CStr(_filterGenreComboBox.SelectedItem) Then
                                    artistNames(y) = String.Empty
                                    artistGroups(y) = String.Empty
                                    artistStates(y) = String.Empty
                                    artistCountries(y) = String.Empty
                                    mood01(y) = 0
                                    mood02(y) = 0
                                    mood03(y) = 0
                                    mood04(y) = 0
                                    mood05(y) = 0
                                    mood06(y) = 0
                                    mood07(y) = 0
                                    mood08(y) = 0
                                    mood09(y) = 0
                                    mood10(y) = 0
                                    mood11(y) = 0
                                    mood12(y) = 0
                                    mood13(y) = 0
                                    mood14(y) = 0
                                    mood15(y) = 0
                                    mood16(y) = 0
                                    mood17(y) = 0
                                    mood18(y) = 0
                                    mood19(y) = 0
                                End If
                            Next
                        End If

                        If CStr(_filterContinentComboBox.SelectedItem) <> String.Empty Then
                            ' The country filter follows the same rule and narrows whatever the
                            ' group and state passes left.
                            For y = 0 To 2000
                                If Not artistNames(y) = String.Empty And Not artistCountries(y) = CStr(_filterContinentComboBox.SelectedItem) Then
                                    artistNames(y) = String.Empty
                                    artistGroups(y) = String.Empty
                                    artistStates(y) = String.Empty
                                    artistCountries(y) = String.Empty
                                    mood01(y) = 0
                                    mood02(y) = 0
                                    mood03(y) = 0
                                    mood04(y) = 0
                                    mood05(y) = 0
                                    mood06(y) = 0
                                    mood07(y) = 0
                                    mood08(y) = 0
                                    mood09(y) = 0
                                    mood10(y) = 0
                                    mood11(y) = 0
                                    mood12(y) = 0
                                    mood13(y) = 0
                                    mood14(y) = 0
                                    mood15(y) = 0
                                    mood16(y) = 0
                                    mood17(y) = 0
                                    mood18(y) = 0
                                    mood19(y) = 0
                                End If
                            Next
                        End If

                        If CStr(_filterAbility1ComboBox.SelectedItem) <> String.Empty Then
                            ' The selected mood name chooses one of the 19 score columns. A name
                            ' that matches no Case leaves the list unfiltered. The low bound is
                            ' read from _filterAbility1AUpDown and the high bound from _filterAbility1BUpDown.
                            Select Case CStr(_filterAbility1ComboBox.SelectedItem)
                                Case LocalizedStrings.bye(321919805)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            ' The range is inclusive on both ends. With a low
                                            ' bound of 20 and a high bound of 60, scores of 20 and
                                            ' 60 stay, while 19 and 61 are dropped. Only the name
                                            ' is blanked, which is enough, because every later
                                            ' step tests the name first. CInt parses the label
                                            ' text with the thread culture. Text that is not a
                                            ' number throws and jumps to the Catch, which leaves
                                            ' the list empty, because it was cleared at the start
                                            ' and nothing has been added yet, and leaves the count
                                            ' label unchanged.
                                            If mood01(y) >= CInt(_filterAbility1AUpDown.Text) And mood01(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919784)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood02(y) >= CInt(_filterAbility1AUpDown.Text) And mood02(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919768)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood03(y) >= CInt(_filterAbility1AUpDown.Text) And mood03(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919754)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood04(y) >= CInt(_filterAbility1AUpDown.Text) And mood04(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919748)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood05(y) >= CInt(_filterAbility1AUpDown.Text) And mood05(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919991)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood06(y) >= CInt(_filterAbility1AUpDown.Text) And mood06(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919960)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood07(y) >= CInt(_filterAbility1AUpDown.Text) And mood07(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919945)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood08(y) >= CInt(_filterAbility1AUpDown.Text) And mood08(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919923)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood09(y) >= CInt(_filterAbility1AUpDown.Text) And mood09(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919906)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood10(y) >= CInt(_filterAbility1AUpDown.Text) And mood10(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919891)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood11(y) >= CInt(_filterAbility1AUpDown.Text) And mood11(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919885)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood12(y) >= CInt(_filterAbility1AUpDown.Text) And mood12(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919615)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood13(y) >= CInt(_filterAbility1AUpDown.Text) And mood13(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919595)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood14(y) >= CInt(_filterAbility1AUpDown.Text) And mood14(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919580)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood15(y) >= CInt(_filterAbility1AUpDown.Text) And mood15(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919567)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood16(y) >= CInt(_filterAbility1AUpDown.Text) And mood16(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919538)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood17(y) >= CInt(_filterAbility1AUpDown.Text) And mood17(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919532)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood18(y) >= CInt(_filterAbility1AUpDown.Text) And mood18(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919517)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood19(y) >= CInt(_filterAbility1AUpDown.Text) And mood19(y) <= CInt(_filterAbility1BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next
                            End Select
                        End If

                        If CStr(_filterAbility2ComboBox.SelectedItem) <> String.Empty Then
                            ' This second range uses _filterAbility2AUpDown as the low bound and
                            ' _filterAbility2BUpDown as the high bound. It runs on what the first range
                            ' left, so a name stays only if it passes both ranges.
                            Select Case CStr(_filterAbility2ComboBox.SelectedItem)
                                Case LocalizedStrings.bye(321919805)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood01(y) >= CInt(_filterAbility2AUpDown.Text) And mood01(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919784)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood02(y) >= CInt(_filterAbility2AUpDown.Text) And mood02(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919768)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood03(y) >= CInt(_filterAbility2AUpDown.Text) And mood03(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919754)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood04(y) >= CInt(_filterAbility2AUpDown.Text) And mood04(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919748)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood05(y) >= CInt(_filterAbility2AUpDown.Text) And mood05(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919991)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood06(y) >= CInt(_filterAbility2AUpDown.Text) And mood06(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919960)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood07(y) >= CInt(_filterAbility2AUpDown.Text) And mood07(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919945)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood08(y) >= CInt(_filterAbility2AUpDown.Text) And mood08(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919923)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood09(y) >= CInt(_filterAbility2AUpDown.Text) And mood09(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919906)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood10(y) >= CInt(_filterAbility2AUpDown.Text) And mood10(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919891)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood11(y) >= CInt(_filterAbility2AUpDown.Text) And mood11(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919885)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood12(y) >= CInt(_filterAbility2AUpDown.Text) And mood12(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919615)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood13(y) >= CInt(_filterAbility2AUpDown.Text) And mood13(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919595)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood14(y) >= CInt(_filterAbility2AUpDown.Text) And mood14(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919580)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood15(y) >= CInt(_filterAbility2AUpDown.Text) And mood15(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919567)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood16(y) >= CInt(_filterAbility2AUpDown.Text) And mood16(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919538)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood17(y) >= CInt(_filterAbility2AUpDown.Text) And mood17(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919532)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood18(y) >= CInt(_filterAbility2AUpDown.Text) And mood18(y) <= CInt(_filterAbility2BUpDown.Text) Then
                                                Continue For
                                            Else
                                                artistNames(y) = String.Empty
                                            End If
                                        End If
                                    Next

                                Case LocalizedStrings.bye(321919517)
                                    For y = 0 To 2000
                                        If artistNames(y) <> String.Empty Then
                                            If mood19(y) >= CInt(_filterAbility2AUpDown.Text) And mood19(y) <= CInt(_filterAbility2BUpDown.Text) Then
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
                        ' In the filtered path, sorting comes only after every filter, because the
                        ' sort moves names alone and would break the index link to the other
                        ' arrays.
                        Array.Sort(artistNames)
                        artistCount = 0
                        For x = 0 To 2000
                            If artistNames(x) <> String.Empty Then
                                _artistsList.Items.Add(artistNames(x))
                                artistCount += 1
                            End If
                        Next

                    ElseIf Not _sortAscending And _sortDescending Then
                        Array.Sort(artistNames)
                        For x = 2000 To 0 Step -1
                            If artistNames(x) <> String.Empty Then
                                _artistsList.Items.Add(artistNames(x))
                                artistCount += 1
                            End If
                        Next

                    ElseIf Not _sortAscending And Not _sortDescending Then
                        For x = 0 To 2000
                            If artistNames(x) <> String.Empty Then
                                _artistsList.Items.Add(artistNames(x))
                                artistCount += 1
                            End If
                        Next

                    End If
                End If
            End If

            ' The label shows a fixed prefix followed by artistCount. That count includes only the
            ' items actually added to the list.
            _totalArtistsLabel.Content = LocalizedStrings.bye(321919502) & artistCount

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            x = 0
            y = 0
            artistNames = Nothing
            artistGroups = Nothing
            artistStates = Nothing
            artistCountries = Nothing
            mood01 = Nothing
            mood02 = Nothing
            mood03 = Nothing
            mood04 = Nothing
            mood05 = Nothing
            mood06 = Nothing
            mood07 = Nothing
            mood08 = Nothing
            mood09 = Nothing
            mood10 = Nothing
            mood11 = Nothing
            mood12 = Nothing
            mood13 = Nothing
            mood14 = Nothing
            mood15 = Nothing
            mood16 = Nothing
            mood17 = Nothing
            mood18 = Nothing
            mood19 = Nothing
        End Try

    End Sub

End Class
