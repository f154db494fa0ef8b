Imports System.Threading
Imports System.Windows
Imports System.Windows.Controls

Partial Public NotInheritable Class User_artists
    Inherits UserControl

#Region "Events"

    ''' <summary>
    ''' Puts the artist form into a blank new-artist state. It shows only the personal panel, sets
    ''' fixed defaults, empties the reputation and contract fields, refills the import box from the
    ''' name lists, then adds one placeholder entry to _artistsList and selects it.
    ''' PopulateLabelBoxes runs near the end, so it can still change the label boxes after the
    ''' selections set here.
    ''' </summary>
    Private Sub NewArtist_Click(sender As Object, e As RoutedEventArgs) Handles _newArtistButton.Click
        ' Both the culture and the UI culture of the current thread are set, so the Date-to-text
        ' conversion for _artistDatePicker below is formatted with this culture.
        Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(LocalizedStrings.GetString(322118496), True)
        ' The same localized culture name is read twice. PopulateLabelBoxes sets this culture
        ' again later in this click.
        Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(LocalizedStrings.GetString(322118496), True)

        ' Assigning Nothing to an Integer gives 0. The For loop below sets its own start value
        ' anyway.
        Dim artistIndex As Integer = Nothing

        ' An exception at any step, such as an index past the end of TextList10 or TextList11 in
        ' the loop, jumps to the Catch. The steps after the failing one are skipped, which leaves
        ' the form only partly reset.
        Try
            ' The reset keeps one new entry in _artistsList, so it refuses once the list reaches
            ' 2000 items and shows a message instead.
            If _artistsList.Items.Count < 2000 Then
                '----------------------------------------CLEAR ALL FIELDS IN ARTISTS TAB--------------------------------------------------
                cPersonal.Visibility = Windows.Visibility.Visible
                ' With all continent canvases collapsed, the user has to click one of the
                ' continent buttons again before any country block shows (see ShowContinent).
                _reputationCanvas.Visibility = Windows.Visibility.Collapsed
                _contractsCanvas.Visibility = Windows.Visibility.Collapsed
                _artAfricaCanvas.Visibility = Windows.Visibility.Collapsed
                _artAsiaCanvas.Visibility = Windows.Visibility.Collapsed
                _artAustralasiaCanvas.Visibility = Windows.Visibility.Collapsed
                _artEuropeCanvas.Visibility = Windows.Visibility.Collapsed
                _artNAmericaCanvas.Visibility = Windows.Visibility.Collapsed
                _artSAmericaCanvas.Visibility = Windows.Visibility.Collapsed

                _artistDatePicker.Text = String.Empty
                ' The hiatus return date is left empty. Only _artistDatePicker gets a new value on
                ' the next line.
                _hiatusReturnDatePicker.Text = String.Empty
                ' The Date is converted implicitly to text in the thread culture set above; the
                ' result is the current date less 20 years.
                _artistDatePicker.Text = Now.AddYears(-20)
                ' Index 0 is the first real text in the gender, continent, genre and sexuality
                ' boxes, because InitializeComboBoxes gives them no leading blank entry.
                _genderComboBox.SelectedIndex = 0
                _continentComboBox.SelectedIndex = 0
                _countryComboBox.SelectedIndex = 0
                ' The language and role boxes start with a blank at index 0, so index 1 is the
                ' first real option. Index -1 leaves the second and third boxes with no selection.
                _language1ComboBox.SelectedIndex = 1
                _language2ComboBox.SelectedIndex = -1
                _language3ComboBox.SelectedIndex = -1
                _genreComboBox.SelectedIndex = 0
                ' The same pattern applies here. The main role gets the first real role at index
                ' 1, and role 2 and role 3 stay unselected.
                _roleComboBox.SelectedIndex = 1
                _role2ComboBox.SelectedIndex = -1
                _role3ComboBox.SelectedIndex = -1
                _sexualityComboBox.SelectedIndex = 0

                ' Each attribute up-down gets the same localized text, the one the six reputation
                ' resets also use. Changing that ID here means changing it in those handlers too,
                ' so the two defaults stay the same.
                _liveUpDown.Text = LocalizedStrings.GetString(321938021)
                _recordingUpDown.Text = LocalizedStrings.GetString(321938021)
                _abilityUpDown.Text = LocalizedStrings.GetString(321938021)
                _dancingUpDown.Text = LocalizedStrings.GetString(321938021)
                _learningUpDown.Text = LocalizedStrings.GetString(321938021)
                _responsibilityUpDown.Text = LocalizedStrings.GetString(321938021)
                _confidenceUpDown.Text = LocalizedStrings.GetString(321938021)
                _professionalismUpDown.Text = LocalizedStrings.GetString(321938021)
                _patienceUpDown.Text = LocalizedStrings.GetString(321938021)
                _creativityUpDown.Text = LocalizedStrings.GetString(321938021)
                _fashionUpDown.Text = LocalizedStrings.GetString(321938021)
                _egotismUpDown.Text = LocalizedStrings.GetString(321938021)
                _greedUpDown.Text = LocalizedStrings.GetString(321938021)
                _rebelliousnessUpDown.Text = LocalizedStrings.GetString(321938021)
                _charismaUpDown.Text = LocalizedStrings.GetString(321938021)
                _adaptabilityUpDown.Text = LocalizedStrings.GetString(321938021)
                _visualUpDown.Text = LocalizedStrings.GetString(321938021)

                _canWriteCheckBox.IsChecked = False
                _writingUpDown.Text = LocalizedStrings.GetString(321938021)
                ' Writing stays disabled while _canWriteCheckBox is unchecked, so the reset value
                ' cannot be edited until the box is ticked.
                _writingUpDown.IsEnabled = False

                _canProduceCheckBox.IsChecked = False
                _productionUpDown.Text = LocalizedStrings.GetString(321938021)
                ' Production follows the same rule, tied to _canProduceCheckBox.
                _productionUpDown.IsEnabled = False

                _currentRatingUpDown.Text = LocalizedStrings.GetString(321938021)
                _potentialRatingUpDown.Text = LocalizedStrings.GetString(321938021)
                _superstarCheckBox.IsChecked = False
                _oneHitWonderCheckBox.IsChecked = False

                ' The six continent reset handlers are called directly and receive this click's
                ' sender and e. None of them reads either argument, so the result is the same as
                ' clicking each continent's own reset button.
                ResetAfricaReputation(sender, e)
                ResetAsiaReputation(sender, e)
                ResetOceaniaReputation(sender, e)
                ResetEuropeReputation(sender, e)
                ResetNorthAmericaReputation(sender, e)
                ResetSouthAmericaReputation(sender, e)

                _i360AlbumsUpDown.Text = LocalizedStrings.GetString(321937994)
                _i360AlbumsRemainingUpDown.Text = LocalizedStrings.GetString(321937994)
                _i360RoyaltyUpDown.Text = LocalizedStrings.GetString(321937994)
                _i360LumpsumUpDown.Text = LocalizedStrings.GetString(321937994)
                _i360TourRateUpDown.Text = LocalizedStrings.GetString(321937994)

                ' Index -1 clears the selection. PopulateLabelBoxes at the end then clears and
                ' refills the items of both label boxes when the control is loaded.
                _labels360ComboBox.SelectedIndex = -1
                _normalLabelsComboBox.SelectedIndex = -1
                _bandMemberCheckBox.IsChecked = False
                _whatBandComboBox.SelectedIndex = -1
                ' Unlike the boxes around it, _aiAssignedComboBox is set to its second item, not
                ' to -1.
                _aiAssignedComboBox.SelectedIndex = 1
                _xfactorCurrentContractComboBox.SelectedIndex = -1
                _xfactorRoleComboBox.SelectedIndex = -1

                ' iXfactor_Length is named differently from its neighbours but is reset with them.
                ' It uses the same text as the i360 block.
                iXfactor_Length.Text = LocalizedStrings.GetString(321937994)
                _xfactorSalaryUpDown.Text = LocalizedStrings.GetString(321937994)
                _xfactorContinentComboBox.SelectedIndex = -1
                _xfactorCountryComboBox.SelectedIndex = -1

                ' _albumsUpDown is reset through Value, while every other up-down here is reset
                ' through Text.
                _albumsUpDown.Value = 0
                _albumsRemainingUpDown.Text = LocalizedStrings.GetString(321937994)
                ' Royalty, sign-on, tour rate and advance each use their own localized default
                ' text, so the contract defaults need not match.
                _royaltyUpDown.Text = LocalizedStrings.GetString(321937979)
                _signonUpDown.Text = LocalizedStrings.GetString(321938021)
                _tourRateUpDown.Text = LocalizedStrings.GetString(321937971)
                _advanceUpDown.Text = LocalizedStrings.GetString(321938021)

                ' These run after the values set above for the same controls, so these up-downs
                ' end with empty text. Moving the earlier block after this one would change the
                ' final state.
                _i360AlbumsUpDown.Text = String.Empty
                _i360AlbumsRemainingUpDown.Text = String.Empty
                _i360RoyaltyUpDown.Text = String.Empty
                _i360LumpsumUpDown.Text = String.Empty
                _i360TourRateUpDown.Text = String.Empty
                ' The Facebook and Twitter up-downs get the same text as the i360 block at first.
                ' Unlike those, they are not emptied afterwards.
                _facebookUpDown.Text = LocalizedStrings.GetString(321937994)
                _twitterUpDown.Text = LocalizedStrings.GetString(321937994)

                ' The import box is emptied first, so repeated clicks do not pile up duplicate
                ' entries.
                _importStatsComboBox.Items.Clear()

                'Populate the list of artist
                For artistIndex = 0 To 2000
                    ' Blank names are skipped. TextList11 is read at the same index as TextList10,
                    ' so the two lists must stay parallel.
                    If GlobalState.TextList10(artistIndex) <> String.Empty Then
                        ' Each entry is name & separator & second text, built the same way as the
                        ' key in IsLoadedArtistSelected and PopulateRelationshipBox. Items are
                        ' matched by this text, so all three must build it identically. The loop
                        ' reads slots 0 to 2000, which is 2001 slots.
                        _importStatsComboBox.Items.Add(GlobalState.TextList10(artistIndex) & LocalizedStrings.GetString(322123214) & GlobalState.TextList11(artistIndex))
                    End If
                Next

                ' An entry left by an earlier click is dropped, so only one is listed. The new entry
                ' is selected after the SelectedIndex = 0 set earlier, so it ends up as the final
                ' selection.
                _artistsList.Items.Remove(LocalizedStrings.GetString(321937960))
                _artistsList.Items.Add(LocalizedStrings.GetString(321937960))
                ' Count - 1 is the entry just added. For example, with five items after the Add,
                ' index 4 is selected and scrolled into view.
                _artistsList.SelectedIndex = _artistsList.Items.Count - 1
                _artistsList.ScrollIntoView(_artistsList.Items(_artistsList.Items.Count - 1))

                ' This runs after the placeholder entry is selected. It refills the normal and 360
                ' label boxes from the TextList97 slots.
                PopulateLabelBoxes()
                _artistsList.Focus()
                _artistsList.Focus()
            Else
                ' At the limit, no field is touched and only the message is shown.
                MsgBox(LocalizedStrings.GetString(321937944))
            End If
        Catch ex As Exception
            ' The error text is shown and not rethrown, so the click ends normally with whatever
            ' state was reached.
            MsgBox(ex.Message)
        Finally
            ' Only the local loop counter is reset. Nothing outside this method sees it.
            artistIndex = 0
        End Try
    End Sub

    ''' <summary>
    ''' Fills the combo boxes, shows the personal panel, lists every artist and builds the
    ''' relationship box, in that order. The order matters: PopulateRelationshipBox needs a selected
    ''' artist, so it runs after PopulateArtistList.
    ''' </summary>
    Private Sub User_artists_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        ' The filter controls are initialised before the filter box and the artist lists are
        ' filled from them.
        InitializeComboBoxes()
        ' The band box is filled from TextList36 slots 0 to 50, with empty slots skipped.
        PopulateBandBox()
        PopulateLabelBoxes()
        ' This is the same panel state that NewArtist_Click sets: only cPersonal is visible.
        ' Keep the two lists of panels in step.
        cPersonal.Visibility = Windows.Visibility.Visible
        _reputationCanvas.Visibility = Windows.Visibility.Collapsed
        _contractsCanvas.Visibility = Windows.Visibility.Collapsed
        _artAfricaCanvas.Visibility = Windows.Visibility.Collapsed
        _artAsiaCanvas.Visibility = Windows.Visibility.Collapsed
        _artAustralasiaCanvas.Visibility = Windows.Visibility.Collapsed
        _artEuropeCanvas.Visibility = Windows.Visibility.Collapsed
        _artNAmericaCanvas.Visibility = Windows.Visibility.Collapsed
        _artSAmericaCanvas.Visibility = Windows.Visibility.Collapsed
        ' Focus is given before the list is filled. PopulateArtistList fills it next.
        _artistsList.Focus()
        ' The flag is set before the call so that PopulateArtistList builds the full list on
        ' load.
        _listAllArtists = True
        ' The current sort flags are passed unchanged, so the order chosen with ABC or ZYX also
        ' applies on load.
        PopulateArtistList(_listAllArtists, String.Empty, _sortAscending, _sortDescending)
        ' This does nothing unless _artistsList has a selected item at this point. Its result
        ' therefore depends on the selection PopulateArtistList leaves.
        PopulateRelationshipBox()
        ' _isLoading becomes False only after the artist list and the search results have been
        ' refreshed.
        _isLoading = False
    End Sub

    ''' <summary>
    ''' Sets the 29 African country up-downs to the shared default reputation text. The handler is
    ''' also called from NewArtist_Click, so changing its text changes the new-artist defaults.
    ''' </summary>
    Private Sub ResetAfricaReputation(sender As Object, e As RoutedEventArgs) Handles _africaMinButton.Click
        _nigeriaUpDown.Text = LocalizedStrings.GetString(321938021)
        _ethiopiaUpDown.Text = LocalizedStrings.GetString(321938021)
        _egyptUpDown.Text = LocalizedStrings.GetString(321938021)
        _congoUpDown.Text = LocalizedStrings.GetString(321938021)
        _southAfricaUpDown.Text = LocalizedStrings.GetString(321938021)
        _tanzaniaUpDown.Text = LocalizedStrings.GetString(321938021)
        _kenyaUpDown.Text = LocalizedStrings.GetString(321938021)
        _algeriaUpDown.Text = LocalizedStrings.GetString(321938021)
        _ugandaUpDown.Text = LocalizedStrings.GetString(321938021)
        _sudanUpDown.Text = LocalizedStrings.GetString(321938021)
        _moroccoUpDown.Text = LocalizedStrings.GetString(321938021)
        _ghanaUpDown.Text = LocalizedStrings.GetString(321938021)
        _mozambiqueUpDown.Text = LocalizedStrings.GetString(321938021)
        _ivoryCoastUpDown.Text = LocalizedStrings.GetString(321938021)
        _madagascarUpDown.Text = LocalizedStrings.GetString(321938021)
        _angolaUpDown.Text = LocalizedStrings.GetString(321938021)
        _cameroonUpDown.Text = LocalizedStrings.GetString(321938021)
        _nigerUpDown.Text = LocalizedStrings.GetString(321938021)
        _burkinaFasoUpDown.Text = LocalizedStrings.GetString(321938021)
        _maliUpDown.Text = LocalizedStrings.GetString(321938021)
        _malawiUpDown.Text = LocalizedStrings.GetString(321938021)
        _zambiaUpDown.Text = LocalizedStrings.GetString(321938021)
        _senegalUpDown.Text = LocalizedStrings.GetString(321938021)
        _zimbabweUpDown.Text = LocalizedStrings.GetString(321938021)
        _chadUpDown.Text = LocalizedStrings.GetString(321938021)
        _guineaUpDown.Text = LocalizedStrings.GetString(321938021)
        _tunisiaUpDown.Text = LocalizedStrings.GetString(321938021)
        _rwandaUpDown.Text = LocalizedStrings.GetString(321938021)
        _southSudanUpDown.Text = LocalizedStrings.GetString(321938021)
    End Sub

    ''' <summary>
    ''' Resets the 35 Asian country up-downs to the same default text, both for its button and from
    ''' NewArtist_Click.
    ''' </summary>
    Private Sub ResetAsiaReputation(sender As Object, e As RoutedEventArgs) Handles _asiaMinButton.Click
        _chinaUpDown.Text = LocalizedStrings.GetString(321938021)
        _indiaUpDown.Text = LocalizedStrings.GetString(321938021)
        _indonesiaUpDown.Text = LocalizedStrings.GetString(321938021)
        _pakistanUpDown.Text = LocalizedStrings.GetString(321938021)
        _bangladeshUpDown.Text = LocalizedStrings.GetString(321938021)
        _japanUpDown.Text = LocalizedStrings.GetString(321938021)
        _philippinesUpDown.Text = LocalizedStrings.GetString(321938021)
        _vietnamUpDown.Text = LocalizedStrings.GetString(321938021)
        _iranUpDown.Text = LocalizedStrings.GetString(321938021)
        _thailandUpDown.Text = LocalizedStrings.GetString(321938021)
        _turkeyUpDown.Text = LocalizedStrings.GetString(321938021)
        _burmaUpDown.Text = LocalizedStrings.GetString(321938021)
        _southKoreaUpDown.Text = LocalizedStrings.GetString(321938021)
        _russiaUpDown.Text = LocalizedStrings.GetString(321938021)
        _iraqUpDown.Text = LocalizedStrings.GetString(321938021)
        _malaysiaUpDown.Text = LocalizedStrings.GetString(321938021)
        _uzbekistanUpDown.Text = LocalizedStrings.GetString(321938021)
        _saudiArabiaUpDown.Text = LocalizedStrings.GetString(321938021)
        _nepalUpDown.Text = LocalizedStrings.GetString(321938021)
        _afghanistanUpDown.Text = LocalizedStrings.GetString(321938021)
        _yemenUpDown.Text = LocalizedStrings.GetString(321938021)
        _taiwanUpDown.Text = LocalizedStrings.GetString(321938021)
        _sriLankaUpDown.Text = LocalizedStrings.GetString(321938021)
        _kazakhstanUpDown.Text = LocalizedStrings.GetString(321938021)
        _cambodiaUpDown.Text = LocalizedStrings.GetString(321938021)
        _uaeUpDown.Text = LocalizedStrings.GetString(321938021)
        _israelUpDown.Text = LocalizedStrings.GetString(321938021)
        _tajikistanUpDown.Text = LocalizedStrings.GetString(321938021)
        _laosUpDown.Text = LocalizedStrings.GetString(321938021)
        _jordanUpDown.Text = LocalizedStrings.GetString(321938021)
        _kyrgyzstanUpDown.Text = LocalizedStrings.GetString(321938021)
        _turkmenistanUpDown.Text = LocalizedStrings.GetString(321938021)
        _singaporeUpDown.Text = LocalizedStrings.GetString(321938021)
        _lebanonUpDown.Text = LocalizedStrings.GetString(321938021)
        _omanUpDown.Text = LocalizedStrings.GetString(321938021)
    End Sub

    ''' <summary>
    ''' Resets the nine Oceania country up-downs. This handler serves the Oceania button, while the
    ''' panel it belongs to is shown through _artAustralasiaButton.
    ''' </summary>
    Private Sub ResetOceaniaReputation(sender As Object, e As RoutedEventArgs) Handles _oceaniaMinButton.Click
        _australiaUpDown.Text = LocalizedStrings.GetString(321938021)
        _papuaNewGuineaUpDown.Text = LocalizedStrings.GetString(321938021)
        _newZealandUpDown.Text = LocalizedStrings.GetString(321938021)
        _fijiUpDown.Text = LocalizedStrings.GetString(321938021)
        _solomonIslandsUpDown.Text = LocalizedStrings.GetString(321938021)
        _vanuatuUpDown.Text = LocalizedStrings.GetString(321938021)
        _samoaUpDown.Text = LocalizedStrings.GetString(321938021)
        _kiribatiUpDown.Text = LocalizedStrings.GetString(321938021)
        _tongaUpDown.Text = LocalizedStrings.GetString(321938021)
    End Sub

    ''' <summary>
    ''' Resets the 39 European country up-downs to the shared default text.
    ''' </summary>
    Private Sub ResetEuropeReputation(sender As Object, e As RoutedEventArgs) Handles _europeMinButton.Click
        _germanyUpDown.Text = LocalizedStrings.GetString(321938021)
        _franceUpDown.Text = LocalizedStrings.GetString(321938021)
        _unitedKingdomUpDown.Text = LocalizedStrings.GetString(321938021)
        _italyUpDown.Text = LocalizedStrings.GetString(321938021)
        _spainUpDown.Text = LocalizedStrings.GetString(321938021)
        _ukraineUpDown.Text = LocalizedStrings.GetString(321938021)
        _polandUpDown.Text = LocalizedStrings.GetString(321938021)
        _romaniaUpDown.Text = LocalizedStrings.GetString(321938021)
        _netherlandsUpDown.Text = LocalizedStrings.GetString(321938021)
        _belgiumUpDown.Text = LocalizedStrings.GetString(321938021)
        _greeceUpDown.Text = LocalizedStrings.GetString(321938021)
        _portugalUpDown.Text = LocalizedStrings.GetString(321938021)
        _czechRepublicUpDown.Text = LocalizedStrings.GetString(321938021)
        _hungaryUpDown.Text = LocalizedStrings.GetString(321938021)
        _swedenUpDown.Text = LocalizedStrings.GetString(321938021)
        _belarusUpDown.Text = LocalizedStrings.GetString(321938021)
        _austriaUpDown.Text = LocalizedStrings.GetString(321938021)
        _switzerlandUpDown.Text = LocalizedStrings.GetString(321938021)
        _bulgariaUpDown.Text = LocalizedStrings.GetString(321938021)
        _serbiaUpDown.Text = LocalizedStrings.GetString(321938021)
        _denmarkUpDown.Text = LocalizedStrings.GetString(321938021)
        _finlandUpDown.Text = LocalizedStrings.GetString(321938021)
        _slovakiaUpDown.Text = LocalizedStrings.GetString(321938021)
        _norwayUpDown.Text = LocalizedStrings.GetString(321938021)
        _georgiaUpDown.Text = LocalizedStrings.GetString(321938021)
        _irelandUpDown.Text = LocalizedStrings.GetString(321938021)
        _croatiaUpDown.Text = LocalizedStrings.GetString(321938021)
        _bosniaHerzegovinaUpDown.Text = LocalizedStrings.GetString(321938021)
        _moldovaUpDown.Text = LocalizedStrings.GetString(321938021)
        _armeniaUpDown.Text = LocalizedStrings.GetString(321938021)
        _lithuaniaUpDown.Text = LocalizedStrings.GetString(321938021)
        _albaniaUpDown.Text = LocalizedStrings.GetString(321938021)
        _macedoniaUpDown.Text = LocalizedStrings.GetString(321938021)
        ' iSlovenia keeps its own naming but belongs to this reset list. If it is renamed, this
        ' line has to change with it.
        iSlovenia.Text = LocalizedStrings.GetString(321938021)
        _latviaUpDown.Text = LocalizedStrings.GetString(321938021)
        _kosovoUpDown.Text = LocalizedStrings.GetString(321938021)
        _estoniaUpDown.Text = LocalizedStrings.GetString(321938021)
        _cyprusUpDown.Text = LocalizedStrings.GetString(321938021)
        _montenegroUpDown.Text = LocalizedStrings.GetString(321938021)
    End Sub

    ''' <summary>
    ''' Resets the 17 North American country up-downs to the shared default text.
    ''' </summary>
    Private Sub ResetNorthAmericaReputation(sender As Object, e As RoutedEventArgs) Handles _northAmericaMinButton.Click
        _unitedStatesUpDown.Text = LocalizedStrings.GetString(321938021)
        _mexicoUpDown.Text = LocalizedStrings.GetString(321938021)
        _canadaUpDown.Text = LocalizedStrings.GetString(321938021)
        _guatemalaUpDown.Text = LocalizedStrings.GetString(321938021)
        _cubaUpDown.Text = LocalizedStrings.GetString(321938021)
        _haitiUpDown.Text = LocalizedStrings.GetString(321938021)
        _dominicanRepublicUpDown.Text = LocalizedStrings.GetString(321938021)
        _hondurasUpDown.Text = LocalizedStrings.GetString(321938021)
        _elSalvadorUpDown.Text = LocalizedStrings.GetString(321938021)
        _nicaraguaUpDown.Text = LocalizedStrings.GetString(321938021)
        _costaRicaUpDown.Text = LocalizedStrings.GetString(321938021)
        _panamaUpDown.Text = LocalizedStrings.GetString(321938021)
        _jamaicaUpDown.Text = LocalizedStrings.GetString(321938021)
        _trinidadTobagoUpDown.Text = LocalizedStrings.GetString(321938021)
        _bahamasUpDown.Text = LocalizedStrings.GetString(321938021)
        _belizeUpDown.Text = LocalizedStrings.GetString(321938021)
        _barbadosUpDown.Text = LocalizedStrings.GetString(321938021)
    End Sub

    ''' <summary>
    ''' Resets the nine South American country up-downs to the shared default text.
    ''' </summary>
    Private Sub ResetSouthAmericaReputation(sender As Object, e As RoutedEventArgs) Handles _southAmericaMinButton.Click
        _brazilUpDown.Text = LocalizedStrings.GetString(321938021)
        _colombiaUpDown.Text = LocalizedStrings.GetString(321938021)
        _argentinaUpDown.Text = LocalizedStrings.GetString(321938021)
        _peruUpDown.Text = LocalizedStrings.GetString(321938021)
        _venezuelaUpDown.Text = LocalizedStrings.GetString(321938021)
        _chileUpDown.Text = LocalizedStrings.GetString(321938021)
        _ecuadorUpDown.Text = LocalizedStrings.GetString(321938021)
        _boliviaUpDown.Text = LocalizedStrings.GetString(321938021)
        _paraguayUpDown.Text = LocalizedStrings.GetString(321938021)
    End Sub

    ''' <summary>
    ''' One handler serves all three panel buttons. Each panel is compared by reference with the
    ''' sender, so exactly the clicked button's panel becomes Visible and the other two are
    ''' collapsed. The continent canvases are not changed here.
    ''' </summary>
    Private Sub ShowPanel(sender As Object, e As RoutedEventArgs) Handles _personalButton.Click, _reputationButton.Click, _contractsButton.Click
        cPersonal.Visibility = If(sender Is _personalButton, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
        _reputationCanvas.Visibility = If(sender Is _reputationButton, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
        _contractsCanvas.Visibility = If(sender Is _contractsButton, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
    End Sub

    ''' <summary>
    ''' Works the same way for the six continent canvases. For example, a click on _artAsiaButton
    ''' leaves only _artAsiaCanvas visible. A sender that matches none of the buttons would collapse
    ''' all six.
    ''' </summary>
    Private Sub ShowContinent(sender As Object, e As RoutedEventArgs) Handles _artAfricaButton.Click, _artAsiaButton.Click, _artAustralasiaButton.Click, _artEuropeButton.Click, _artNAmericaButton.Click, _artSAmericaButton.Click
        _artAfricaCanvas.Visibility = If(sender Is _artAfricaButton, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
        _artAsiaCanvas.Visibility = If(sender Is _artAsiaButton, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
        _artAustralasiaCanvas.Visibility = If(sender Is _artAustralasiaButton, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
        _artEuropeCanvas.Visibility = If(sender Is _artEuropeButton, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
        _artNAmericaCanvas.Visibility = If(sender Is _artNAmericaButton, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
        _artSAmericaCanvas.Visibility = If(sender Is _artSAmericaButton, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
    End Sub

    ''' <summary>
    ''' Clearing _listAllArtists means a later ABC or ZYX click re-runs this name search with the
    ''' box text, instead of listing everyone.
    ''' </summary>
    Private Sub NameSearch_Click(sender As Object, e As RoutedEventArgs) Handles bNameSearch.Click
        _listAllArtists = False
        PopulateArtistList(False, _nameSearchTextBox.Text, _sortAscending, _sortDescending)
    End Sub

    Private Sub ApplyFilter_Click(sender As Object, e As RoutedEventArgs) Handles _applyFilterButton.Click
        ' An empty search text makes PopulateArtistList run the combo and range filters; the box is
        ' emptied too, so that ABC and ZYX keep the filter.
        _nameSearchTextBox.Text = String.Empty
        _listAllArtists = False
        PopulateArtistList(False, String.Empty, _sortAscending, _sortDescending)
    End Sub

    ''' <summary>
    ''' Index 0 in each filter box is the blank entry InitializeComboBoxes adds first, so this means
    ''' no filter choice. Together with the empty search text and the all-artists flag, the full
    ''' list comes back.
    ''' </summary>
    Private Sub FilterReset_Click(sender As Object, e As RoutedEventArgs) Handles _filterResetButton.Click
        _filterGenderComboBox.SelectedIndex = 0
        _filterGenreComboBox.SelectedIndex = 0
        _filterContinentComboBox.SelectedIndex = 0
        _filterAbility1ComboBox.SelectedIndex = 0
        _filterAbility2ComboBox.SelectedIndex = 0
        _nameSearchTextBox.Text = String.Empty
        _listAllArtists = True
        PopulateArtistList(_listAllArtists, String.Empty, _sortAscending, _sortDescending)
    End Sub

    ' The two order flags are never both True: PopulateArtistList lists nothing then.
    Private Sub Abc_Click(sender As Object, e As RoutedEventArgs) Handles _abcButton.Click
        ' Only the order flags change. The current all-or-filtered mode and the search box text
        ' are passed again, so the list keeps its current search and changes only its order.
        _sortAscending = True
        _sortDescending = False
        PopulateArtistList(_listAllArtists, _nameSearchTextBox.Text, _sortAscending, _sortDescending)
    End Sub

    Private Sub Zyx_Click(sender As Object, e As RoutedEventArgs) Handles _zyxButton.Click
        _sortAscending = False
        _sortDescending = True
        PopulateArtistList(_listAllArtists, _nameSearchTextBox.Text, _sortAscending, _sortDescending)
    End Sub

    ' True when the selected list item is the artist at _loadedArtistIndex, by LoadSelectedArtist's key.
    Private Function IsLoadedArtistSelected() As Boolean
        ' Builds the same name & separator & second-text key used to fill the list and compares it
        ' with the selected item's text. An empty name gives False even if the texts would match,
        ' and AndAlso skips building the key in that case.
        Return GlobalState.TextList10(_loadedArtistIndex) <> String.Empty AndAlso GlobalState.TextList10(_loadedArtistIndex) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(_loadedArtistIndex) = CStr(_artistsList.SelectedItem)
    End Function

    ''' <summary>
    ''' Ends the loaded artist's relationship only while that artist is the one selected in the
    ''' list. ClearPartnerRelationship is called before TextList35 is emptied, so it still receives
    ''' the old partner's name.
    ''' </summary>
    Private Sub EndRelationship_Click(sender As Object, e As RoutedEventArgs) Handles _endRelationshipButton.Click
        If Not IsLoadedArtistSelected() Then Return
        ClearPartnerRelationship(_loadedArtistIndex, GlobalState.TextList35(_loadedArtistIndex))
        GlobalState.TextList35(_loadedArtistIndex) = String.Empty
        ' Save_Click stores SelectedDate.GetValueOrDefault() in this same slot, which is the
        ' default Date when no date is picked.
        GlobalState.StampList11(_loadedArtistIndex) = Nothing
        GlobalState.FlagList36(_loadedArtistIndex) = False
        ' The relationship, date and married controls are cleared to match the emptied stored
        ' values.
        _relationshipComboBox.SelectedIndex = -1
        _relationshipDatePicker.SelectedDate = Nothing
        _marriedComboBox.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Writes the relationship controls into the loaded artist's slots, again only while that
    ''' artist is selected.
    ''' </summary>
    Private Sub Save_Click(sender As Object, e As RoutedEventArgs) Handles _saveButton.Click
        If Not IsLoadedArtistSelected() Then Return
        ' The old partner is released first when the partner changed.
        If GlobalState.TextList35(_loadedArtistIndex) <> CStr(_relationshipComboBox.SelectedItem) Then
            ClearPartnerRelationship(_loadedArtistIndex, GlobalState.TextList35(_loadedArtistIndex))
        End If
        ' The new partner name, the date and the married flag are all stored before
        ' SetPartnerRelationship runs.
        GlobalState.TextList35(_loadedArtistIndex) = CStr(_relationshipComboBox.SelectedItem)
        GlobalState.StampList11(_loadedArtistIndex) = _relationshipDatePicker.SelectedDate.GetValueOrDefault()
        ' Married is True only for the second item, index 1. Index 0 or no selection (-1) gives
        ' False.
        GlobalState.FlagList36(_loadedArtistIndex) = (_marriedComboBox.SelectedIndex = 1)
        SetPartnerRelationship(_loadedArtistIndex, CStr(_relationshipComboBox.SelectedItem))
    End Sub

#End Region
End Class
