Imports System.Threading
Imports System.Globalization
Imports System.Windows.Controls

Partial Public NotInheritable Class User_artists
    Inherits UserControl

    ''' <summary>
    ''' This runs on every KeyDown in the control, and each run clears and rebuilds both boxes from
    ''' the same 40 slots. The two boxes always end up with identical items in the same order.
    ''' </summary>
    Private Sub PopulateArtistBoxes() Handles Me.KeyDown
        ' This culture drives the CDate parse at the end of InitializeFilterControls, so it must
        ' be set before any date text is converted. Passing True lets the user's own regional
        ' overrides apply on top of the named culture.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.GetText(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.GetText(322118496), True)
        '--- Reset Lists ---

        Dim iLoop As Integer = 0

        ' Any exception is swallowed, including an index past the end of TextList97. The boxes
        ' then keep whatever was added before the failure.
        Try
            ' Before the control has loaded, nothing is cleared or filled, and the boxes keep
            ' their current items.
            If (Me.IsLoaded) Then

                ChoiceComboBox68.Items.Clear()
                ComboBoxPart06.Items.Clear()

                For iLoop = 0 To 39
                    ' Empty slots are skipped, so a box index does not equal a slot index. For
                    ' example, if slot 2 is empty, slot 3 appears at box index 2. VB string
                    ' comparison treats Nothing as equal to String.Empty, so Nothing slots are
                    ' skipped too.
                    If (GlobalState.TextList97(iLoop)) <> String.Empty Then
                        ChoiceComboBox68.Items.Add(GlobalState.TextList97(iLoop))
                        ComboBoxPart06.Items.Add(GlobalState.TextList97(iLoop))
                    End If
                Next

            End If

        Catch ex As Exception
        Finally
            iLoop = 0
        End Try
    End Sub

    Private Sub PopulateFilterBox()
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.GetText(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.GetText(322118496), True)

        '--- reset list ---
        Dim iLoop1 As Integer = 0

        Try
            If (Me.IsLoaded) Then

                ChoiceComboBox72.Items.Clear()
                ' Reads slots 0 to 50 inclusive, which is 51 entries. Empty or Nothing entries are
                ' skipped, as in the artist boxes.
                For iLoop1 = 0 To 50
                    If GlobalState.TextList36(iLoop1) <> String.Empty Then
                        ChoiceComboBox72.Items.Add(GlobalState.TextList36(iLoop1))

                    End If
                Next
            End If

        Catch ex As Exception

        Finally
            iLoop1 = 0
        End Try

    End Sub

    ''' <summary>
    ''' The culture is not set here, so this runs under whatever culture the thread already has.
    ''' Nothing happens until GetSlider13 has a selection and the control has loaded.
    ''' </summary>
    Private Sub RefreshSearchResults()
        Dim iLoop1 As Integer = 0

        Try
            If GetSlider13.SelectedIndex > -1 And Me.IsLoaded Then

                ComboBoxSlot07.Items.Clear()

                ' The four loops scan 2001 + 3001 + 501 + 501 = 6004 slots in all. Items appear in
                ' that order, joined pairs first, and the same text from two lists is added twice.
                For iLoop1 = 0 To 2000
                    ' Each entry joins TextList10 and TextList11 at the same index with a
                    ' localized separator, so the two lists must stay parallel. Only the
                    ' TextList10 half is checked for empty, so an entry with an empty TextList11
                    ' still shows as the name plus the separator. The joined text equal to the
                    ' current GetSlider13 selection is left out. The check is Not (joined =
                    ' selection), because & binds tighter than =.
                    If GlobalState.TextList10(iLoop1) <> String.Empty And Not GlobalState.TextList10(iLoop1) & LocalizedStrings.GetText(322123214) & GlobalState.TextList11(iLoop1) = CStr(GetSlider13.SelectedItem) Then
                        ComboBoxSlot07.Items.Add(GlobalState.TextList10(iLoop1) & LocalizedStrings.GetText(322123214) & GlobalState.TextList11(iLoop1))
                    End If
                Next
                For iLoop1 = 0 To 3000
                    If GlobalState.TextList153(iLoop1) <> String.Empty Then
                        ComboBoxSlot07.Items.Add(GlobalState.TextList153(iLoop1))
                    End If
                Next

                For iLoop1 = 0 To 500
                    If GlobalState.TextList73(iLoop1) <> String.Empty Then
                        ComboBoxSlot07.Items.Add(GlobalState.TextList73(iLoop1))
                    End If
                Next

                For iLoop1 = 0 To 500
                    If GlobalState.TextList57(iLoop1) <> String.Empty Then
                        ComboBoxSlot07.Items.Add(GlobalState.TextList57(iLoop1))
                    End If
                Next
                ' Both boxes end with no selection, so no earlier choice survives the refill.
                ' ComboBoxSlot11 is reset although its items are filled in
                ' InitializeFilterControls.
                ComboBoxSlot07.SelectedIndex = -1
                ComboBoxSlot11.SelectedIndex = -1
            End If


        Catch ex As Exception
        Finally
            iLoop1 = 0
        End Try
    End Sub

    Private Sub InitializeFilterControls()
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.GetText(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.GetText(322118496), True)
        Dim iLoop As Integer = 0

        Try
            If Me.IsLoaded Then
                ComboBoxPart10.Items.Clear()

                ' The leading empty entry makes index 0 mean no choice, so the first real option
                ' sits at index 1. ComboBoxPart10 and ComboBoxPart11 get the same 19 texts in the
                ' same order, 20 items each, and must be changed together.
                ComboBoxPart10.Items.Add(String.Empty)
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919805))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919784))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919768))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919754))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919748))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919991))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919960))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919945))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919923))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919906))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919891))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919885))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919615))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919595))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919580))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919567))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919538))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919532))
                ComboBoxPart10.Items.Add(LocalizedStrings.GetText(321919517))

                ComboBoxPart11.Items.Clear()
                ComboBoxPart11.Items.Add(String.Empty)
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919805))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919784))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919768))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919754))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919748))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919991))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919960))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919945))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919923))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919906))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919891))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919885))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919615))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919595))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919580))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919567))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919538))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919532))
                ComboBoxPart11.Items.Add(LocalizedStrings.GetText(321919517))

                ComboBoxPart08.Items.Clear()
                ' The blank entry is added before the theme names, so it sits at index 0.
                ComboBoxPart08.Items.Add(String.Empty)
                TextUtilities.Themes_GetNames(ComboBoxPart08)

                ComboBoxPart07.Items.Clear()
                ComboBoxPart07.Items.Add(String.Empty)
                ComboBoxPart07.Items.Add(LocalizedStrings.GetText(321919728))
                ComboBoxPart07.Items.Add(LocalizedStrings.GetText(321919727))

                ComboBoxPart09.Items.Clear()
                ' ComboBoxPart09 holds a blank plus the same six texts that movement_box and
                ' ComboBoxPart04 hold without one. Index i in those two boxes matches index i + 1
                ' here.
                ComboBoxPart09.Items.Add(String.Empty)
                ComboBoxPart09.Items.Add(LocalizedStrings.GetText(322121491))
                ComboBoxPart09.Items.Add(LocalizedStrings.GetText(322119043))
                ComboBoxPart09.Items.Add(LocalizedStrings.GetText(322118476))
                ComboBoxPart09.Items.Add(LocalizedStrings.GetText(322118343))
                ComboBoxPart09.Items.Add(LocalizedStrings.GetText(322122667))
                ComboBoxPart09.Items.Add(LocalizedStrings.GetText(322121938))

                ' BindSelectionChanged and ComboBoxPart05 are only cleared here and stay empty
                ' after this method.
                BindSelectionChanged.Items.Clear()
                ComboBoxPart05.Items.Clear()
                movement_box.Items.Clear()

                movement_box.Items.Add(LocalizedStrings.GetText(322121491))
                movement_box.Items.Add(LocalizedStrings.GetText(322119043))
                movement_box.Items.Add(LocalizedStrings.GetText(322118476))
                movement_box.Items.Add(LocalizedStrings.GetText(322118343))
                movement_box.Items.Add(LocalizedStrings.GetText(322122667))
                movement_box.Items.Add(LocalizedStrings.GetText(322121938))

                ComboBoxPart04.Items.Clear()
                ComboBoxPart04.Items.Add(LocalizedStrings.GetText(322121491))
                ComboBoxPart04.Items.Add(LocalizedStrings.GetText(322119043))
                ComboBoxPart04.Items.Add(LocalizedStrings.GetText(322118476))
                ComboBoxPart04.Items.Add(LocalizedStrings.GetText(322118343))
                ComboBoxPart04.Items.Add(LocalizedStrings.GetText(322122667))
                ComboBoxPart04.Items.Add(LocalizedStrings.GetText(322121938))

                ComboBoxPart02.Items.Clear()
                ' ComboBoxPart02 and xmllanguage_box share the same first entry. Their remaining
                ' entries differ.
                ComboBoxPart02.Items.Add(LocalizedStrings.GetText(321919704))
                ComboBoxPart02.Items.Add(LocalizedStrings.GetText(321919703))

                Me.xmllanguage_box.Items.Clear()
                Me.xmllanguage_box.Items.Add(LocalizedStrings.GetText(321919704))
                Me.xmllanguage_box.Items.Add(LocalizedStrings.GetText(321919681))
                Me.xmllanguage_box.Items.Add(LocalizedStrings.GetText(321919676))

                SetControl16.Items.Clear()
                SetControl18.Items.Clear()
                SetControl20.Items.Clear()

                ' SetControl16 gets a blank plus 113 texts, 114 items in all. Text 321919656 is
                ' added twice, at index 1 and index 32, so any match by text finds index 1.
                SetControl16.Items.Add(String.Empty)
                SetControl16.Items.Add(LocalizedStrings.GetText(321919656))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919642))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919626))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919621))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919351))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919328))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919315))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919308))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919288))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919267))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919243))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919485))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919468))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919454))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919435))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919428))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919408))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919405))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919391))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919375))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919097))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919081))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919067))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919050))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919044))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919031))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919011))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919004))
                SetControl16.Items.Add(LocalizedStrings.GetText(321918987))
                SetControl16.Items.Add(LocalizedStrings.GetText(321918980))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919216))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919656))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919203))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919186))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919180))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919161))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919146))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919141))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919126))
                SetControl16.Items.Add(LocalizedStrings.GetText(321919106))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920892))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920873))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920869))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920853))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920837))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920817))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920803))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920786))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920781))
                SetControl16.Items.Add(LocalizedStrings.GetText(321921022))
                SetControl16.Items.Add(LocalizedStrings.GetText(321921002))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920996))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920970))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920964))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920945))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920941))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920927))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920904))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920902))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920624))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920615))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920593))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920582))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920560))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920545))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920528))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920515))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920767))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920745))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920730))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920727))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920709))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920695))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920672))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920656))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920653))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920382))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920363))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920357))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920342))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920327))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920305))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920291))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920274))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920268))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920510))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920488))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920484))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920468))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920449))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920433))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920418))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920412))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920396))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920126))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920106))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920100))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920086))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920066))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920062))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920042))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920033))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920016))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920013))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920255))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920239))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920218))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920214))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920199))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920179))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920175))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920155))
                SetControl16.Items.Add(LocalizedStrings.GetText(321920148))

                ' The copy must come after every SetControl16 add, so that SetControl18 and
                ' SetControl20 receive the same 114 items in the same order, blank included. An
                ' option added to SetControl16 after this loop would not reach the other two.
                For iLoop = 0 To SetControl16.Items.Count - 1
                    SetControl18.Items.Add(SetControl16.Items(iLoop))
                    SetControl20.Items.Add(SetControl16.Items(iLoop))
                Next iLoop

                SetControl05.Items.Clear()
                ' Unlike ComboBoxPart08, this box gets no leading blank, so its theme indexes
                ' start at 0.
                TextUtilities.Themes_GetNames(SetControl05)

                GetSlider13.Items.Clear()
                ' These are the same two texts as ComboBoxPart07, without the blank, so index i
                ' here is index i + 1 there. RefreshSearchResults compares the selected text
                ' against joined name pairs.
                GetSlider13.Items.Add(LocalizedStrings.GetText(321919728))
                GetSlider13.Items.Add(LocalizedStrings.GetText(321919727))

                SetControl07.Items.Clear()
                ' SetControl07, SetControl62 and SetControl64 each get a blank plus the same 15
                ' texts, 16 items each, and must stay in step.
                SetControl07.Items.Add(String.Empty)
                SetControl07.Items.Add(LocalizedStrings.GetText(321920131))
                SetControl07.Items.Add(LocalizedStrings.GetText(321938300))
                SetControl07.Items.Add(LocalizedStrings.GetText(321938286))
                SetControl07.Items.Add(LocalizedStrings.GetText(321938267))
                SetControl07.Items.Add(LocalizedStrings.GetText(321938256))
                SetControl07.Items.Add(LocalizedStrings.GetText(321938242))
                SetControl07.Items.Add(LocalizedStrings.GetText(321938226))
                SetControl07.Items.Add(LocalizedStrings.GetText(321938221))
                SetControl07.Items.Add(LocalizedStrings.GetText(321938201))
                SetControl07.Items.Add(LocalizedStrings.GetText(321938185))
                SetControl07.Items.Add(LocalizedStrings.GetText(321938427))
                SetControl07.Items.Add(LocalizedStrings.GetText(321938423))
                SetControl07.Items.Add(LocalizedStrings.GetText(321938403))
                SetControl07.Items.Add(LocalizedStrings.GetText(321938396))
                SetControl07.Items.Add(LocalizedStrings.GetText(321938370))

                SetControl62.Items.Clear()
                SetControl62.Items.Add(String.Empty)
                SetControl62.Items.Add(LocalizedStrings.GetText(321920131))
                SetControl62.Items.Add(LocalizedStrings.GetText(321938300))
                SetControl62.Items.Add(LocalizedStrings.GetText(321938286))
                SetControl62.Items.Add(LocalizedStrings.GetText(321938267))
                SetControl62.Items.Add(LocalizedStrings.GetText(321938256))
                SetControl62.Items.Add(LocalizedStrings.GetText(321938242))
                SetControl62.Items.Add(LocalizedStrings.GetText(321938226))
                SetControl62.Items.Add(LocalizedStrings.GetText(321938221))
                SetControl62.Items.Add(LocalizedStrings.GetText(321938201))
                SetControl62.Items.Add(LocalizedStrings.GetText(321938185))
                SetControl62.Items.Add(LocalizedStrings.GetText(321938427))
                SetControl62.Items.Add(LocalizedStrings.GetText(321938423))
                SetControl62.Items.Add(LocalizedStrings.GetText(321938403))
                SetControl62.Items.Add(LocalizedStrings.GetText(321938396))
                SetControl62.Items.Add(LocalizedStrings.GetText(321938370))

                SetControl64.Items.Clear()
                SetControl64.Items.Add(String.Empty)
                SetControl64.Items.Add(LocalizedStrings.GetText(321920131))
                SetControl64.Items.Add(LocalizedStrings.GetText(321938300))
                SetControl64.Items.Add(LocalizedStrings.GetText(321938286))
                SetControl64.Items.Add(LocalizedStrings.GetText(321938267))
                SetControl64.Items.Add(LocalizedStrings.GetText(321938256))
                SetControl64.Items.Add(LocalizedStrings.GetText(321938242))
                SetControl64.Items.Add(LocalizedStrings.GetText(321938226))
                SetControl64.Items.Add(LocalizedStrings.GetText(321938221))
                SetControl64.Items.Add(LocalizedStrings.GetText(321938201))
                SetControl64.Items.Add(LocalizedStrings.GetText(321938185))
                SetControl64.Items.Add(LocalizedStrings.GetText(321938427))
                SetControl64.Items.Add(LocalizedStrings.GetText(321938423))
                SetControl64.Items.Add(LocalizedStrings.GetText(321938403))
                SetControl64.Items.Add(LocalizedStrings.GetText(321938396))
                SetControl64.Items.Add(LocalizedStrings.GetText(321938370))

                ComboBoxSlot01.Items.Clear()
                ' Reads slots 0 to 20 inclusive, which is 21 entries. There is no leading blank,
                ' and empty slots are skipped, so box indexes shift past them.
                For iLoop = 0 To 20
                    If GlobalState.TextList279(iLoop) <> String.Empty Then
                        ComboBoxSlot01.Items.Add(GlobalState.TextList279(iLoop))
                    End If
                Next

                ComboBoxSlot11.Items.Clear()
                ComboBoxSlot11.Items.Add(LocalizedStrings.GetText(321938355))
                ComboBoxSlot11.Items.Add(LocalizedStrings.GetText(321938344))

                ComboBoxSlot20.Items.Clear()
                ComboBoxSlot20.Items.Add(LocalizedStrings.GetText(321938342))
                ComboBoxSlot20.Items.Add(LocalizedStrings.GetText(321938321))
                ComboBoxSlot20.Items.Add(LocalizedStrings.GetText(321938319))

                ' CDate reads the date text in the culture set at the top of this method. If the
                ' text does not parse, the exception is swallowed, so DisplayDateStart keeps its
                ' earlier value. Every list above is already filled by then, because this step
                ' runs last.
                DatePickerSlot09.DisplayDateStart = CDate(LocalizedStrings.GetText(321938046))
                DatePickerSlot09.DisplayDateStart = CDate(LocalizedStrings.GetText(321938046))
            End If

        Catch ex As Exception
        Finally
            iLoop = 0
        End Try
    End Sub
End Class
