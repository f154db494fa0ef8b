Imports System.Threading
Imports System.Globalization
Imports System.Windows.Controls

Partial Public NotInheritable Class User_artists
    Inherits UserControl

    ''' <summary>
    ''' This runs on load and on a new artist, and each run clears and rebuilds both boxes from
    ''' the same 40 slots. The two boxes always end up with identical items in the same order.
    ''' </summary>
    Private Sub PopulateLabelBoxes()
        ' This culture drives the CDate parse at the end of InitializeComboBoxes, so it must
        ' be set before any date text is converted. Passing True lets the user's own regional
        ' overrides apply on top of the named culture.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.GetText(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.GetText(322118496), True)
        '--- Reset Lists ---

        Dim labelIndex As Integer = 0

        ' Any exception is swallowed, including an index past the end of TextList97. The boxes
        ' then keep whatever was added before the failure.
        Try
            ' Before the control has loaded, nothing is cleared or filled, and the boxes keep
            ' their current items.
            If (Me.IsLoaded) Then

                _normalLabelsComboBox.Items.Clear()
                _labels360ComboBox.Items.Clear()

                For labelIndex = 0 To 39
                    ' Empty slots are skipped, so a box index does not equal a slot index. For
                    ' example, if slot 2 is empty, slot 3 appears at box index 2. VB string
                    ' comparison treats Nothing as equal to String.Empty, so Nothing slots are
                    ' skipped too.
                    If (GlobalState.TextList97(labelIndex)) <> String.Empty Then
                        _normalLabelsComboBox.Items.Add(GlobalState.TextList97(labelIndex))
                        _labels360ComboBox.Items.Add(GlobalState.TextList97(labelIndex))
                    End If
                Next

            End If

        Catch ex As Exception
        Finally
            labelIndex = 0
        End Try
    End Sub

    Private Sub PopulateBandBox()
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.GetText(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.GetText(322118496), True)

        '--- reset list ---
        Dim bandIndex As Integer = 0

        Try
            If (Me.IsLoaded) Then

                _whatBandComboBox.Items.Clear()
                ' Reads slots 0 to 50 inclusive, which is 51 entries. Empty or Nothing entries are
                ' skipped, as in the label boxes.
                For bandIndex = 0 To 50
                    If GlobalState.TextList36(bandIndex) <> String.Empty Then
                        _whatBandComboBox.Items.Add(GlobalState.TextList36(bandIndex))

                    End If
                Next
            End If

        Catch ex As Exception

        Finally
            bandIndex = 0
        End Try

    End Sub

    ''' <summary>
    ''' The culture is not set here, so this runs under whatever culture the thread already has.
    ''' Nothing happens until _artistsList has a selection and the control has loaded.
    ''' </summary>
    Private Sub PopulateRelationshipBox()
        Dim slotIndex As Integer = 0

        Try
            If _artistsList.SelectedIndex > -1 And Me.IsLoaded Then

                _relationshipComboBox.Items.Clear()

                ' The four loops scan 2001 + 3001 + 501 + 501 = 6004 slots in all. Items appear in
                ' that order, joined pairs first, and the same text from two lists is added twice.
                For slotIndex = 0 To 2000
                    ' Each entry joins TextList10 and TextList11 at the same index with a
                    ' localized separator, so the two lists must stay parallel. Only the
                    ' TextList10 half is checked for empty, so an entry with an empty TextList11
                    ' still shows as the name plus the separator. The joined text equal to the
                    ' current _artistsList selection is left out. The check is Not (joined =
                    ' selection), because & binds tighter than =.
                    If GlobalState.TextList10(slotIndex) <> String.Empty And Not GlobalState.TextList10(slotIndex) & LocalizedStrings.GetText(322123214) & GlobalState.TextList11(slotIndex) = CStr(_artistsList.SelectedItem) Then
                        _relationshipComboBox.Items.Add(GlobalState.TextList10(slotIndex) & LocalizedStrings.GetText(322123214) & GlobalState.TextList11(slotIndex))
                    End If
                Next
                For slotIndex = 0 To 3000
                    If GlobalState.TextList153(slotIndex) <> String.Empty Then
                        _relationshipComboBox.Items.Add(GlobalState.TextList153(slotIndex))
                    End If
                Next

                For slotIndex = 0 To 500
                    If GlobalState.TextList73(slotIndex) <> String.Empty Then
                        _relationshipComboBox.Items.Add(GlobalState.TextList73(slotIndex))
                    End If
                Next

                For slotIndex = 0 To 500
                    If GlobalState.TextList57(slotIndex) <> String.Empty Then
                        _relationshipComboBox.Items.Add(GlobalState.TextList57(slotIndex))
                    End If
                Next
                ' Both boxes end with no selection, so no earlier choice survives the refill.
                ' _marriedComboBox is reset although its items are filled in
                ' InitializeComboBoxes.
                _relationshipComboBox.SelectedIndex = -1
                _marriedComboBox.SelectedIndex = -1
            End If


        Catch ex As Exception
        Finally
            slotIndex = 0
        End Try
    End Sub

    Private Sub InitializeComboBoxes()
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.GetText(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.GetText(322118496), True)
        Dim index As Integer = 0

        Try
            If Me.IsLoaded Then
                _filterAbility1ComboBox.Items.Clear()

                ' The leading empty entry makes index 0 mean no choice, so the first real option
                ' sits at index 1. _filterAbility1ComboBox and _filterAbility2ComboBox get the same 19 texts in the
                ' same order, 20 items each, and must be changed together.
                _filterAbility1ComboBox.Items.Add(String.Empty)
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919805))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919784))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919768))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919754))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919748))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919991))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919960))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919945))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919923))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919906))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919891))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919885))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919615))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919595))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919580))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919567))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919538))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919532))
                _filterAbility1ComboBox.Items.Add(LocalizedStrings.GetText(321919517))

                _filterAbility2ComboBox.Items.Clear()
                _filterAbility2ComboBox.Items.Add(String.Empty)
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919805))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919784))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919768))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919754))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919748))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919991))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919960))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919945))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919923))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919906))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919891))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919885))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919615))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919595))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919580))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919567))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919538))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919532))
                _filterAbility2ComboBox.Items.Add(LocalizedStrings.GetText(321919517))

                _filterGenreComboBox.Items.Clear()
                ' The blank entry is added before the theme names, so it sits at index 0.
                _filterGenreComboBox.Items.Add(String.Empty)
                TextUtilities.Themes_GetNames(_filterGenreComboBox)

                _filterGenderComboBox.Items.Clear()
                _filterGenderComboBox.Items.Add(String.Empty)
                _filterGenderComboBox.Items.Add(LocalizedStrings.GetText(321919728))
                _filterGenderComboBox.Items.Add(LocalizedStrings.GetText(321919727))

                _filterContinentComboBox.Items.Clear()
                ' _filterContinentComboBox holds a blank plus the same six texts that _continentComboBox and
                ' _xfactorContinentComboBox hold without one. Index i in those two boxes matches index i + 1
                ' here.
                _filterContinentComboBox.Items.Add(String.Empty)
                _filterContinentComboBox.Items.Add(LocalizedStrings.GetText(322121491))
                _filterContinentComboBox.Items.Add(LocalizedStrings.GetText(322119043))
                _filterContinentComboBox.Items.Add(LocalizedStrings.GetText(322118476))
                _filterContinentComboBox.Items.Add(LocalizedStrings.GetText(322118343))
                _filterContinentComboBox.Items.Add(LocalizedStrings.GetText(322122667))
                _filterContinentComboBox.Items.Add(LocalizedStrings.GetText(322121938))

                ' _countryComboBox and _xfactorCountryComboBox are only cleared here and stay empty
                ' after this method.
                _countryComboBox.Items.Clear()
                _xfactorCountryComboBox.Items.Clear()
                _continentComboBox.Items.Clear()

                _continentComboBox.Items.Add(LocalizedStrings.GetText(322121491))
                _continentComboBox.Items.Add(LocalizedStrings.GetText(322119043))
                _continentComboBox.Items.Add(LocalizedStrings.GetText(322118476))
                _continentComboBox.Items.Add(LocalizedStrings.GetText(322118343))
                _continentComboBox.Items.Add(LocalizedStrings.GetText(322122667))
                _continentComboBox.Items.Add(LocalizedStrings.GetText(322121938))

                _xfactorContinentComboBox.Items.Clear()
                _xfactorContinentComboBox.Items.Add(LocalizedStrings.GetText(322121491))
                _xfactorContinentComboBox.Items.Add(LocalizedStrings.GetText(322119043))
                _xfactorContinentComboBox.Items.Add(LocalizedStrings.GetText(322118476))
                _xfactorContinentComboBox.Items.Add(LocalizedStrings.GetText(322118343))
                _xfactorContinentComboBox.Items.Add(LocalizedStrings.GetText(322122667))
                _xfactorContinentComboBox.Items.Add(LocalizedStrings.GetText(322121938))

                _xfactorCurrentContractComboBox.Items.Clear()
                ' _xfactorCurrentContractComboBox and _xfactorRoleComboBox share the same first entry. Their remaining
                ' entries differ.
                _xfactorCurrentContractComboBox.Items.Add(LocalizedStrings.GetText(321919704))
                _xfactorCurrentContractComboBox.Items.Add(LocalizedStrings.GetText(321919703))

                Me._xfactorRoleComboBox.Items.Clear()
                Me._xfactorRoleComboBox.Items.Add(LocalizedStrings.GetText(321919704))
                Me._xfactorRoleComboBox.Items.Add(LocalizedStrings.GetText(321919681))
                Me._xfactorRoleComboBox.Items.Add(LocalizedStrings.GetText(321919676))

                _language1ComboBox.Items.Clear()
                _language2ComboBox.Items.Clear()
                _language3ComboBox.Items.Clear()

                ' _language1ComboBox gets a blank plus 113 texts, 114 items in all. Text 321919656 is
                ' added twice, at index 1 and index 32, so any match by text finds index 1.
                _language1ComboBox.Items.Add(String.Empty)
                TextUtilities.Languages_GetNames(_language1ComboBox)

                ' The copy must come after every _language1ComboBox add, so that _language2ComboBox and
                ' _language3ComboBox receive the same 114 items in the same order, blank included. An
                ' option added to _language1ComboBox after this loop would not reach the other two.
                For index = 0 To _language1ComboBox.Items.Count - 1
                    _language2ComboBox.Items.Add(_language1ComboBox.Items(index))
                    _language3ComboBox.Items.Add(_language1ComboBox.Items(index))
                Next index

                _genreComboBox.Items.Clear()
                ' Unlike _filterGenreComboBox, this box gets no leading blank, so its theme indexes
                ' start at 0.
                TextUtilities.Themes_GetNames(_genreComboBox)

                _genderComboBox.Items.Clear()
                ' These are the same two texts as _filterGenderComboBox, without the blank, so index i
                ' here is index i + 1 there. PopulateRelationshipBox compares the selected text
                ' against joined name pairs.
                _genderComboBox.Items.Add(LocalizedStrings.GetText(321919728))
                _genderComboBox.Items.Add(LocalizedStrings.GetText(321919727))

                _roleComboBox.Items.Clear()
                ' _roleComboBox, _role2ComboBox and _role3ComboBox each get a blank plus the same 15
                ' texts, 16 items each, and must stay in step.
                _roleComboBox.Items.Add(String.Empty)
                _roleComboBox.Items.Add(LocalizedStrings.GetText(321920131))
                _roleComboBox.Items.Add(LocalizedStrings.GetText(321938300))
                _roleComboBox.Items.Add(LocalizedStrings.GetText(321938286))
                _roleComboBox.Items.Add(LocalizedStrings.GetText(321938267))
                _roleComboBox.Items.Add(LocalizedStrings.GetText(321938256))
                _roleComboBox.Items.Add(LocalizedStrings.GetText(321938242))
                _roleComboBox.Items.Add(LocalizedStrings.GetText(321938226))
                _roleComboBox.Items.Add(LocalizedStrings.GetText(321938221))
                _roleComboBox.Items.Add(LocalizedStrings.GetText(321938201))
                _roleComboBox.Items.Add(LocalizedStrings.GetText(321938185))
                _roleComboBox.Items.Add(LocalizedStrings.GetText(321938427))
                _roleComboBox.Items.Add(LocalizedStrings.GetText(321938423))
                _roleComboBox.Items.Add(LocalizedStrings.GetText(321938403))
                _roleComboBox.Items.Add(LocalizedStrings.GetText(321938396))
                _roleComboBox.Items.Add(LocalizedStrings.GetText(321938370))

                _role2ComboBox.Items.Clear()
                _role2ComboBox.Items.Add(String.Empty)
                _role2ComboBox.Items.Add(LocalizedStrings.GetText(321920131))
                _role2ComboBox.Items.Add(LocalizedStrings.GetText(321938300))
                _role2ComboBox.Items.Add(LocalizedStrings.GetText(321938286))
                _role2ComboBox.Items.Add(LocalizedStrings.GetText(321938267))
                _role2ComboBox.Items.Add(LocalizedStrings.GetText(321938256))
                _role2ComboBox.Items.Add(LocalizedStrings.GetText(321938242))
                _role2ComboBox.Items.Add(LocalizedStrings.GetText(321938226))
                _role2ComboBox.Items.Add(LocalizedStrings.GetText(321938221))
                _role2ComboBox.Items.Add(LocalizedStrings.GetText(321938201))
                _role2ComboBox.Items.Add(LocalizedStrings.GetText(321938185))
                _role2ComboBox.Items.Add(LocalizedStrings.GetText(321938427))
                _role2ComboBox.Items.Add(LocalizedStrings.GetText(321938423))
                _role2ComboBox.Items.Add(LocalizedStrings.GetText(321938403))
                _role2ComboBox.Items.Add(LocalizedStrings.GetText(321938396))
                _role2ComboBox.Items.Add(LocalizedStrings.GetText(321938370))

                _role3ComboBox.Items.Clear()
                _role3ComboBox.Items.Add(String.Empty)
                _role3ComboBox.Items.Add(LocalizedStrings.GetText(321920131))
                _role3ComboBox.Items.Add(LocalizedStrings.GetText(321938300))
                _role3ComboBox.Items.Add(LocalizedStrings.GetText(321938286))
                _role3ComboBox.Items.Add(LocalizedStrings.GetText(321938267))
                _role3ComboBox.Items.Add(LocalizedStrings.GetText(321938256))
                _role3ComboBox.Items.Add(LocalizedStrings.GetText(321938242))
                _role3ComboBox.Items.Add(LocalizedStrings.GetText(321938226))
                _role3ComboBox.Items.Add(LocalizedStrings.GetText(321938221))
                _role3ComboBox.Items.Add(LocalizedStrings.GetText(321938201))
                _role3ComboBox.Items.Add(LocalizedStrings.GetText(321938185))
                _role3ComboBox.Items.Add(LocalizedStrings.GetText(321938427))
                _role3ComboBox.Items.Add(LocalizedStrings.GetText(321938423))
                _role3ComboBox.Items.Add(LocalizedStrings.GetText(321938403))
                _role3ComboBox.Items.Add(LocalizedStrings.GetText(321938396))
                _role3ComboBox.Items.Add(LocalizedStrings.GetText(321938370))

                _hiatusReasonComboBox.Items.Clear()
                ' Reads slots 0 to 20 inclusive, which is 21 entries. There is no leading blank,
                ' and empty slots are skipped, so box indexes shift past them.
                For index = 0 To 20
                    If GlobalState.TextList279(index) <> String.Empty Then
                        _hiatusReasonComboBox.Items.Add(GlobalState.TextList279(index))
                    End If
                Next

                _marriedComboBox.Items.Clear()
                _marriedComboBox.Items.Add(LocalizedStrings.GetText(321938355))
                _marriedComboBox.Items.Add(LocalizedStrings.GetText(321938344))

                _sexualityComboBox.Items.Clear()
                _sexualityComboBox.Items.Add(LocalizedStrings.GetText(321938342))
                _sexualityComboBox.Items.Add(LocalizedStrings.GetText(321938321))
                _sexualityComboBox.Items.Add(LocalizedStrings.GetText(321938319))

                ' CDate reads the date text in the culture set at the top of this method. If the
                ' text does not parse, the exception is swallowed, so DisplayDateStart keeps its
                ' earlier value. Every list above is already filled by then, because this step
                ' runs last.
                _relationshipDatePicker.DisplayDateStart = CDate(LocalizedStrings.GetText(321938046))
                _relationshipDatePicker.DisplayDateStart = CDate(LocalizedStrings.GetText(321938046))
            End If

        Catch ex As Exception
        Finally
            index = 0
        End Try
    End Sub
End Class
