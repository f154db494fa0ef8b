Imports System.Threading
Imports System.Windows
Imports System.Windows.Controls

Partial Public NotInheritable Class User_artists
    Inherits UserControl

    ' ---------------------------------------------------------------------------
    ' FLAGS AND COUNTERS
    ' ---------------------------------------------------------------------------

#Region "REGION 81 - EVENTS"

    Private Sub ResetSearchForm(e As Object, s As RoutedEventArgs)
        ' Both the culture and the UI culture of the current thread are set, so the Date-to-text
        ' conversion for AddedDatePicker below is formatted with this culture.
        Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(LocalizedStrings.GetString(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(LocalizedStrings.GetString(322118496), True)

        Dim counter As Integer = Nothing
        Dim counter2 As Integer = Nothing
        Dim plitem() As String = Nothing

        Try
            ' The reset appends one entry to ArtistListBox on every call, so it refuses once the
            ' list reaches 2000 items and shows a message instead.
            If ArtistListBox.Items.Count < 2000 Then
                '----------------------------------------CLEAR ALL FIELDS IN ARTISTS TAB--------------------------------------------------
                PanelCanvas1.Visibility = Windows.Visibility.Visible
                PanelCanvas2.Visibility = Windows.Visibility.Collapsed
                PreviewCanvas66.Visibility = Windows.Visibility.Collapsed
                PanelCanvas3.Visibility = Windows.Visibility.Collapsed
                SetCanvas22.Visibility = Windows.Visibility.Collapsed
                DrawingCanvas1.Visibility = Windows.Visibility.Collapsed
                DrawingCanvas2.Visibility = Windows.Visibility.Collapsed
                SettingCanvas71.Visibility = Windows.Visibility.Collapsed
                PreviewCanvas38.Visibility = Windows.Visibility.Collapsed

                AddedDatePicker.Text = String.Empty
                AddedOldDatePicker.Text = String.Empty
                ' The Date is converted implicitly to text in the thread culture set above; the
                ' result is the current date less 20 years.
                AddedDatePicker.Text = Now.AddYears(-20)
                ArtistListBox.SelectedIndex = 0
                SelectorComboBox.SelectedIndex = 0
                BindSelectionChanged.SelectedIndex = 0
                SetControl16.SelectedIndex = 1
                SetControl18.SelectedIndex = -1
                SetControl20.SelectedIndex = -1
                SetControl05.SelectedIndex = 0
                SetControl07.SelectedIndex = 1
                SetControl62.SelectedIndex = -1
                SetControl64.SelectedIndex = -1
                ComboBoxSlot20.SelectedIndex = 0

                SetControl03.Text = LocalizedStrings.GetString(321938021)
                SetControl22.Text = LocalizedStrings.GetString(321938021)
                SetControl24.Text = LocalizedStrings.GetString(321938021)
                SetControl26.Text = LocalizedStrings.GetString(321938021)
                SetControl43.Text = LocalizedStrings.GetString(321938021)
                SetControl45.Text = LocalizedStrings.GetString(321938021)
                SetControl47.Text = LocalizedStrings.GetString(321938021)
                SetControl28.Text = LocalizedStrings.GetString(321938021)
                SetControl30.Text = LocalizedStrings.GetString(321938021)
                SetControl32.Text = LocalizedStrings.GetString(321938021)
                SetControl34.Text = LocalizedStrings.GetString(321938021)
                SetControl49.Text = LocalizedStrings.GetString(321938021)
                SetControl51.Text = LocalizedStrings.GetString(321938021)
                SetControl53.Text = LocalizedStrings.GetString(321938021)
                SetControl36.Text = LocalizedStrings.GetString(321938021)
                SetControl38.Text = LocalizedStrings.GetString(321938021)
                SetControl40.Text = LocalizedStrings.GetString(321938021)

                SetCheckHandlers59.IsChecked = False
                NoteUpDown.Text = LocalizedStrings.GetString(321938021)
                NoteUpDown.IsEnabled = False

                SetCheckHandlers60.IsChecked = False
                SetControl58.Text = LocalizedStrings.GetString(321938021)
                SetControl58.IsEnabled = False

                EntryUpDown.Text = LocalizedStrings.GetString(321938021)
                SetControl11.Text = LocalizedStrings.GetString(321938021)
                SetControl12.IsChecked = False
                ArchiveCheckBox.IsChecked = False

                ResetSocialIcons(e, s)
                ResetSocialThumbnails(e, s)
                ClearSocialUrlBoxes(e, s)
                ClearSocialSiteCheckboxes(e, s)
                ClearSocialFeedCheckboxes(e, s)
                ClearSocialExtras(e, s)

                IntegerUpDownPart02.Text = LocalizedStrings.GetString(321937994)
                IntegerUpDownPart03.Text = LocalizedStrings.GetString(321937994)
                IntegerUpDownPart04.Text = LocalizedStrings.GetString(321937994)
                EntryUpDown.Text = LocalizedStrings.GetString(321937994)
                EntryUpDown2.Text = LocalizedStrings.GetString(321937994)

                ComboBoxPart06.SelectedIndex = -1
                ChoiceComboBox68.SelectedIndex = -1
                OptionCheckBox70.IsChecked = False
                ChoiceComboBox72.SelectedIndex = -1
                ComboBoxPart01.SelectedIndex = 1
                ComboBoxPart02.SelectedIndex = -1
                NoteComboBox.SelectedIndex = -1

                IntegerUpDownPart01.Text = LocalizedStrings.GetString(321937994)
                SetControl03.Text = LocalizedStrings.GetString(321937994)
                ComboBoxPart04.SelectedIndex = -1
                ComboBoxPart05.SelectedIndex = -1

                IntegerUpDownPart06.Value = 0
                EntryUpDown3.Text = LocalizedStrings.GetString(321937994)
                IntegerUpDownPart08.Text = LocalizedStrings.GetString(321937979)
                SetControl26.Text = LocalizedStrings.GetString(321938021)
                EntryUpDown4.Text = LocalizedStrings.GetString(321937971)
                SetControl24.Text = LocalizedStrings.GetString(321938021)

                ' These run after the values set above for the same controls, so these up-downs
                ' end with empty text. Moving the earlier block after this one would change the
                ' final state.
                IntegerUpDownPart02.Text = String.Empty
                IntegerUpDownPart03.Text = String.Empty
                IntegerUpDownPart04.Text = String.Empty
                EntryUpDown.Text = String.Empty
                EntryUpDown2.Text = String.Empty
                IntegerUpDownSlot17.Text = LocalizedStrings.GetString(321937994)
                IntegerUpDownSlot19.Text = LocalizedStrings.GetString(321937994)

                ComboBoxSlot04.Items.Clear()

                'Populate the list of artist
                For counter2 = 0 To 2000
                    ' Blank names are skipped. TextList11 is read at the same index as TextList10,
                    ' so the two lists must stay parallel.
                    If GlobalState.TextList10(counter2) <> String.Empty Then
                        ComboBoxSlot04.Items.Add(GlobalState.TextList10(counter2) & LocalizedStrings.GetString(322123214) & GlobalState.TextList11(counter2))
                    End If
                Next

                ' The new entry is selected after the SelectedIndex = 0 set earlier, so it ends up
                ' as the final selection.
                ArtistListBox.Items.Add(LocalizedStrings.GetString(321937960))
                ArtistListBox.SelectedIndex = ArtistListBox.Items.Count - 1
                ArtistListBox.ScrollIntoView(ArtistListBox.Items(ArtistListBox.Items.Count - 1))

                PopulateArtistBoxes()
                ArtistListBox.Focus()
                ArtistListBox.Focus()
            Else
                MsgBox(LocalizedStrings.GetString(321937944))
            End If
        Catch ex As Exception
        Finally
            counter = 0
            counter2 = 0
        End Try
    End Sub

    Private Sub ApplyFilters(e As Object, s As RoutedEventArgs) Handles Me.Loaded
        ' The filter controls are initialised before the filter box and the artist lists are
        ' filled from them.
        InitializeFilterControls()
        PopulateFilterBox()
        PopulateArtistBoxes()
        ' This is the same panel state that ResetSearchForm sets: only PanelCanvas1 is visible.
        ' Keep the two lists of panels in step.
        PanelCanvas1.Visibility = Windows.Visibility.Visible
        PanelCanvas2.Visibility = Windows.Visibility.Collapsed
        PreviewCanvas66.Visibility = Windows.Visibility.Collapsed
        PanelCanvas3.Visibility = Windows.Visibility.Collapsed
        SetCanvas22.Visibility = Windows.Visibility.Collapsed
        DrawingCanvas1.Visibility = Windows.Visibility.Collapsed
        DrawingCanvas2.Visibility = Windows.Visibility.Collapsed
        SettingCanvas71.Visibility = Windows.Visibility.Collapsed
        PreviewCanvas38.Visibility = Windows.Visibility.Collapsed
        ArtistListBox.Focus()
        ' The flag is set before the call so that PopulateArtistList builds the filtered list on
        ' load.
        _isFilterApplied = True
        PopulateArtistList(_isFilterApplied, String.Empty, _isDirty, _isLocationFilterSet)
        RefreshSearchResults()
        ' _isLoading becomes False only after the artist list and the search results have been
        ' refreshed.
        _isLoading = False
    End Sub

#End Region
End Class
