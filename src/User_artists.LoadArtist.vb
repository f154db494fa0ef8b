Imports System.Data.SQLite
Imports System.Data.Sql
Imports System.Globalization
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media
Imports System.Windows.Media.Imaging
Imports System.Threading

Partial Public NotInheritable Class User_artists
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Runs when the performer list selection changes. It resets every field, finds the GlobalState
    ''' index whose name pair equals the selected item and fills the form from it. It also loads the
    ''' picture and lists every other performer.
    ''' </summary>
    Private Sub LoadSelectedArtist(sender As Object, e As SelectionChangedEventArgs) Handles _artistsList.SelectionChanged 'artist selection
        ' emptyDate is declared but never assigned, so it holds no value. Giving it to
        ' SelectedDate is how the relationship date is blanked before each load. The same empty
        ' state is what remains when the matched record's StampList11 is DateTime.MinValue.
        Dim emptyDate As Nullable(Of DateTime)
        ' The culture is set on every selection, before any CDate call or implicit number-to-text
        ' conversion below, so those conversions all use this culture. It stays set on the UI
        ' thread after the handler returns.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.bye(322118496), True)
        ' The UI culture is built from the same name as the formatting culture. The True argument
        ' lets CultureInfo apply the user's own Windows settings when that culture is the user's
        ' current one, so number and date text may differ between machines that share the culture
        ' name.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.bye(322118496), True)
        ' image is initialised at most once, inside the picture loop, and only when a TextList3
        ' name matches a non-empty TextList13 value. In every other case it is never initialised
        ' and never shown.
        Dim image As BitmapImage
        ' artistIndex is the loop variable of the performer scan. Inside the match block it is the
        ' GlobalState slot of the selected performer and is used for every list read there.
        ' _loadedArtistIndex is used only for the NumberTable1 to NumberTable6 reads.
        Dim artistIndex As Integer = 0
        ' itemIndex is shared by every inner loop: the picture scan, each combo search and the
        ' rebuild of _importStatsComboBox. Each For statement sets it again from its start value,
        ' so no loop depends on where the previous one stopped.
        Dim itemIndex As Integer = 0
        ' One BitmapImage is created per call. BeginInit and EndInit can run only once on an
        ' instance, and the picture loop exits after its first use, so a single instance is
        ' enough.
        image = New BitmapImage
        ' Everything from the reset to the final relationship selection runs inside this Try. If a
        ' step throws, for example on a GlobalState index out of range or a Uri that cannot be
        ' built, the handler stops at that step. Controls already written keep their new values,
        ' and controls not yet reached keep the reset or earlier values.
        Try
            ' A SelectedIndex of -1 means nothing is selected, so the form is left untouched.
            If _artistsList.SelectedIndex > -1 Then
                ' SelectedDate is cleared before anything else, including the performer search. A
                ' failed search, or a record without a relationship date, therefore never shows
                ' the date of the previously selected performer.
                _relationshipDatePicker.SelectedDate = emptyDate
                ' All fields are reset before the search. Any field that the matched record does
                ' not assign, and the whole form when no record matches, then shows these values
                ' instead of the previous performer's.
                _royaltyUpDown.Text = LocalizedStrings.bye(321938013)
                ' _signonUpDown and _advanceUpDown take the same reset text. That text is also
                ' used for _secondRoleUpDown, _thirdRoleUpDown and the empty-TextList25 defaults
                ' of iXfactor_Length and _xfactorSalaryUpDown. _royaltyUpDown and _tourRateUpDown
                ' each use a text of their own. When FlagList14 is True for the matched record,
                ' all four of these fields are blanked to String.Empty instead of keeping this
                ' text.
                _signonUpDown.Text = LocalizedStrings.bye(321937994)
                _tourRateUpDown.Text = LocalizedStrings.bye(321937986)
                _advanceUpDown.Text = LocalizedStrings.bye(321937994)

                ' The four X-factor combo boxes start with no selection. On a match, an empty
                ' TextList25 sets both the contract and role combos to index 0. A non-empty
                ' TextList25 leaves the role combo at -1 unless it equals one of the three
                ' recognised strings. The continent and country combos keep -1 unless TextList26
                ' and TextList27 match an item.
                _xfactorCurrentContractComboBox.SelectedIndex = -1
                _xfactorRoleComboBox.SelectedIndex = -1
                _xfactorContinentComboBox.SelectedIndex = -1
                _xfactorCountryComboBox.SelectedIndex = -1
                ' All per-country fields, from _nigeriaUpDown down to _paraguayUpDown, are reset
                ' to one shared text. A match overwrites every one of them from NumberTable1 to
                ' NumberTable6, so this text remains only when no record matches or the load stops
                ' early. _nigeriaUpDown to _southSudanUpDown are NumberTable1 columns 0 to 28. The
                ' same text also blanks _productionUpDown and _writingUpDown when their flags are
                ' False.
                _nigeriaUpDown.Text = LocalizedStrings.bye(321938021)
                _ethiopiaUpDown.Text = LocalizedStrings.bye(321938021)
                _egyptUpDown.Text = LocalizedStrings.bye(321938021)
                _congoUpDown.Text = LocalizedStrings.bye(321938021)
                _southAfricaUpDown.Text = LocalizedStrings.bye(321938021)
                _tanzaniaUpDown.Text = LocalizedStrings.bye(321938021)
                _kenyaUpDown.Text = LocalizedStrings.bye(321938021)
                _algeriaUpDown.Text = LocalizedStrings.bye(321938021)
                _ugandaUpDown.Text = LocalizedStrings.bye(321938021)
                _sudanUpDown.Text = LocalizedStrings.bye(321938021)
                _moroccoUpDown.Text = LocalizedStrings.bye(321938021)
                _ghanaUpDown.Text = LocalizedStrings.bye(321938021)
                _mozambiqueUpDown.Text = LocalizedStrings.bye(321938021)
                _ivoryCoastUpDown.Text = LocalizedStrings.bye(321938021)
                _madagascarUpDown.Text = LocalizedStrings.bye(321938021)
                _angolaUpDown.Text = LocalizedStrings.bye(321938021)
                _cameroonUpDown.Text = LocalizedStrings.bye(321938021)
                _nigerUpDown.Text = LocalizedStrings.bye(321938021)
                _burkinaFasoUpDown.Text = LocalizedStrings.bye(321938021)
                _maliUpDown.Text = LocalizedStrings.bye(321938021)
                _malawiUpDown.Text = LocalizedStrings.bye(321938021)
                _zambiaUpDown.Text = LocalizedStrings.bye(321938021)
                _senegalUpDown.Text = LocalizedStrings.bye(321938021)
                _zimbabweUpDown.Text = LocalizedStrings.bye(321938021)
                _chadUpDown.Text = LocalizedStrings.bye(321938021)
                _guineaUpDown.Text = LocalizedStrings.bye(321938021)
                _tunisiaUpDown.Text = LocalizedStrings.bye(321938021)
                _rwandaUpDown.Text = LocalizedStrings.bye(321938021)
                _southSudanUpDown.Text = LocalizedStrings.bye(321938021)
                ' The fields from _chinaUpDown to _omanUpDown are read from NumberTable2 columns 0
                ' to 34, in the same order as they are reset here.
                _chinaUpDown.Text = LocalizedStrings.bye(321938021)
                _indiaUpDown.Text = LocalizedStrings.bye(321938021)
                _indonesiaUpDown.Text = LocalizedStrings.bye(321938021)
                _pakistanUpDown.Text = LocalizedStrings.bye(321938021)
                _bangladeshUpDown.Text = LocalizedStrings.bye(321938021)
                _japanUpDown.Text = LocalizedStrings.bye(321938021)
                _philippinesUpDown.Text = LocalizedStrings.bye(321938021)
                _vietnamUpDown.Text = LocalizedStrings.bye(321938021)
                _iranUpDown.Text = LocalizedStrings.bye(321938021)
                _thailandUpDown.Text = LocalizedStrings.bye(321938021)
                _turkeyUpDown.Text = LocalizedStrings.bye(321938021)
                _burmaUpDown.Text = LocalizedStrings.bye(321938021)
                _southKoreaUpDown.Text = LocalizedStrings.bye(321938021)
                _russiaUpDown.Text = LocalizedStrings.bye(321938021)
                _iraqUpDown.Text = LocalizedStrings.bye(321938021)
                _malaysiaUpDown.Text = LocalizedStrings.bye(321938021)
                _uzbekistanUpDown.Text = LocalizedStrings.bye(321938021)
                _saudiArabiaUpDown.Text = LocalizedStrings.bye(321938021)
                _nepalUpDown.Text = LocalizedStrings.bye(321938021)
                _afghanistanUpDown.Text = LocalizedStrings.bye(321938021)
                _yemenUpDown.Text = LocalizedStrings.bye(321938021)
                _taiwanUpDown.Text = LocalizedStrings.bye(321938021)
                _sriLankaUpDown.Text = LocalizedStrings.bye(321938021)
                _kazakhstanUpDown.Text = LocalizedStrings.bye(321938021)
                _cambodiaUpDown.Text = LocalizedStrings.bye(321938021)
                _uaeUpDown.Text = LocalizedStrings.bye(321938021)
                _israelUpDown.Text = LocalizedStrings.bye(321938021)
                _tajikistanUpDown.Text = LocalizedStrings.bye(321938021)
                _laosUpDown.Text = LocalizedStrings.bye(321938021)
                _jordanUpDown.Text = LocalizedStrings.bye(321938021)
                _kyrgyzstanUpDown.Text = LocalizedStrings.bye(321938021)
                _turkmenistanUpDown.Text = LocalizedStrings.bye(321938021)
                _singaporeUpDown.Text = LocalizedStrings.bye(321938021)
                _lebanonUpDown.Text = LocalizedStrings.bye(321938021)
                _omanUpDown.Text = LocalizedStrings.bye(321938021)
                ' _australiaUpDown to _tongaUpDown correspond to NumberTable3 columns 0 to 8.
                _australiaUpDown.Text = LocalizedStrings.bye(321938021)
                _papuaNewGuineaUpDown.Text = LocalizedStrings.bye(321938021)
                _newZealandUpDown.Text = LocalizedStrings.bye(321938021)
                _fijiUpDown.Text = LocalizedStrings.bye(321938021)
                _solomonIslandsUpDown.Text = LocalizedStrings.bye(321938021)
                _vanuatuUpDown.Text = LocalizedStrings.bye(321938021)
                _samoaUpDown.Text = LocalizedStrings.bye(321938021)
                _kiribatiUpDown.Text = LocalizedStrings.bye(321938021)
                _tongaUpDown.Text = LocalizedStrings.bye(321938021)
                ' _germanyUpDown to _montenegroUpDown correspond to NumberTable4 columns 0 to 38,
                ' the longest of the six groups.
                _germanyUpDown.Text = LocalizedStrings.bye(321938021)
                _franceUpDown.Text = LocalizedStrings.bye(321938021)
                _unitedKingdomUpDown.Text = LocalizedStrings.bye(321938021)
                _italyUpDown.Text = LocalizedStrings.bye(321938021)
                _spainUpDown.Text = LocalizedStrings.bye(321938021)
                _ukraineUpDown.Text = LocalizedStrings.bye(321938021)
                _polandUpDown.Text = LocalizedStrings.bye(321938021)
                _romaniaUpDown.Text = LocalizedStrings.bye(321938021)
                _netherlandsUpDown.Text = LocalizedStrings.bye(321938021)
                _belgiumUpDown.Text = LocalizedStrings.bye(321938021)
                _greeceUpDown.Text = LocalizedStrings.bye(321938021)
                _portugalUpDown.Text = LocalizedStrings.bye(321938021)
                _czechRepublicUpDown.Text = LocalizedStrings.bye(321938021)
                _hungaryUpDown.Text = LocalizedStrings.bye(321938021)
                _swedenUpDown.Text = LocalizedStrings.bye(321938021)
                _belarusUpDown.Text = LocalizedStrings.bye(321938021)
                _austriaUpDown.Text = LocalizedStrings.bye(321938021)
                _switzerlandUpDown.Text = LocalizedStrings.bye(321938021)
                _bulgariaUpDown.Text = LocalizedStrings.bye(321938021)
                _serbiaUpDown.Text = LocalizedStrings.bye(321938021)
                _denmarkUpDown.Text = LocalizedStrings.bye(321938021)
                _finlandUpDown.Text = LocalizedStrings.bye(321938021)
                _slovakiaUpDown.Text = LocalizedStrings.bye(321938021)
                _norwayUpDown.Text = LocalizedStrings.bye(321938021)
                _georgiaUpDown.Text = LocalizedStrings.bye(321938021)
                _irelandUpDown.Text = LocalizedStrings.bye(321938021)
                _croatiaUpDown.Text = LocalizedStrings.bye(321938021)
                _bosniaHerzegovinaUpDown.Text = LocalizedStrings.bye(321938021)
                _moldovaUpDown.Text = LocalizedStrings.bye(321938021)
                _armeniaUpDown.Text = LocalizedStrings.bye(321938021)
                _lithuaniaUpDown.Text = LocalizedStrings.bye(321938021)
                _albaniaUpDown.Text = LocalizedStrings.bye(321938021)
                _macedoniaUpDown.Text = LocalizedStrings.bye(321938021)
                ' iSlovenia breaks the naming pattern of the fields around it. It is still the
                ' field for NumberTable4 column 33, between _macedoniaUpDown and _latviaUpDown, so
                ' a rename has to cover both this reset and that read.
                iSlovenia.Text = LocalizedStrings.bye(321938021)
                _latviaUpDown.Text = LocalizedStrings.bye(321938021)
                _kosovoUpDown.Text = LocalizedStrings.bye(321938021)
                _estoniaUpDown.Text = LocalizedStrings.bye(321938021)
                _cyprusUpDown.Text = LocalizedStrings.bye(321938021)
                _montenegroUpDown.Text = LocalizedStrings.bye(321938021)
                ' _unitedStatesUpDown to _barbadosUpDown correspond to NumberTable5 columns 0 to
                ' 16. The load reads the groups in a different order from this reset
                ' (NumberTable5, 6, 4, 3, 2, then 1). This does not matter, because each field is
                ' written from exactly one column.
                _unitedStatesUpDown.Text = LocalizedStrings.bye(321938021)
                _mexicoUpDown.Text = LocalizedStrings.bye(321938021)
                _canadaUpDown.Text = LocalizedStrings.bye(321938021)
                _guatemalaUpDown.Text = LocalizedStrings.bye(321938021)
                _cubaUpDown.Text = LocalizedStrings.bye(321938021)
                _haitiUpDown.Text = LocalizedStrings.bye(321938021)
                _dominicanRepublicUpDown.Text = LocalizedStrings.bye(321938021)
                _hondurasUpDown.Text = LocalizedStrings.bye(321938021)
                _elSalvadorUpDown.Text = LocalizedStrings.bye(321938021)
                _nicaraguaUpDown.Text = LocalizedStrings.bye(321938021)
                _costaRicaUpDown.Text = LocalizedStrings.bye(321938021)
                _panamaUpDown.Text = LocalizedStrings.bye(321938021)
                _jamaicaUpDown.Text = LocalizedStrings.bye(321938021)
                _trinidadTobagoUpDown.Text = LocalizedStrings.bye(321938021)
                _bahamasUpDown.Text = LocalizedStrings.bye(321938021)
                _belizeUpDown.Text = LocalizedStrings.bye(321938021)
                _barbadosUpDown.Text = LocalizedStrings.bye(321938021)
                ' _brazilUpDown to _paraguayUpDown correspond to NumberTable6 columns 0 to 8.
                _brazilUpDown.Text = LocalizedStrings.bye(321938021)
                _colombiaUpDown.Text = LocalizedStrings.bye(321938021)
                _argentinaUpDown.Text = LocalizedStrings.bye(321938021)
                _peruUpDown.Text = LocalizedStrings.bye(321938021)
                _venezuelaUpDown.Text = LocalizedStrings.bye(321938021)
                _chileUpDown.Text = LocalizedStrings.bye(321938021)
                _ecuadorUpDown.Text = LocalizedStrings.bye(321938021)
                _boliviaUpDown.Text = LocalizedStrings.bye(321938021)
                _paraguayUpDown.Text = LocalizedStrings.bye(321938021)

                ' On a match, both role fields are overwritten with the Str output of
                ' NumberTable13 columns 0 and 1. The reset text survives only when no record
                ' matches or the load stops before that point.
                _secondRoleUpDown.Text = LocalizedStrings.bye(321937994)
                _thirdRoleUpDown.Text = LocalizedStrings.bye(321937994)

                ' The three hiatus fields are reset together. On a match, FlagList25 sets all
                ' three again, so these values matter only when no record matches or the load
                ' stops early.
                _hiatusCheckBox.IsChecked = False
                _hiatusReasonComboBox.SelectedIndex = -1
                _hiatusReturnDatePicker.Text = String.Empty
                ' _relationshipComboBox and _marriedComboBox lose their selection here. On a
                ' match, both are chosen again at the very end, after PopulateRelationshipBox has
                ' run.
                _relationshipComboBox.SelectedIndex = -1
                _marriedComboBox.SelectedIndex = -1
                _sexualityComboBox.SelectedIndex = 0 'this needs to always be normal
                ' _legendCheckBox is unchecked here and then set straight from FlagList39 as the
                ' first step of a match.
                _legendCheckBox.IsChecked = False
                ' The picture starts hidden for every selection. Only the picture loop can make it
                ' visible again, and only when it finds a TextList3 entry whose name matches the
                ' performer's TextList13 value.
                _countryImage.Source = Nothing
                _countryImage.Visibility = Visibility.Collapsed
                ' CDate parses this text with the thread culture set at the top of the handler.
                _relationshipDatePicker.DisplayDateStart = CDate(LocalizedStrings.bye(321938046))
                ' DisplayDateStart limits the calendar of _relationshipDatePicker to dates on or
                ' after the parsed value. If the text cannot be parsed as a date under the current
                ' culture, CDate throws InvalidCastException. The Catch then shows the message,
                ' and the performer search never runs.
                _relationshipDatePicker.DisplayDateStart = CDate(LocalizedStrings.bye(321938046))
                ' The scan covers the fixed indexes 0 to 2000 inclusive, so every GlobalState list
                ' read here needs at least 2001 entries. Slots with an empty first name are
                ' skipped. The first matching index wins, so when two performers share both names,
                ' the lower index is loaded. If nothing matches, the form keeps the reset values
                ' above.
                For artistIndex = 0 To 2000
                    ' The match key is first name, separator and surname joined together. It must
                    ' be built the same way as the _artistsList items and the _importStatsComboBox
                    ' items below, or no record will match.
                    If GlobalState.TextList10(artistIndex) <> String.Empty AndAlso GlobalState.TextList10(artistIndex) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(artistIndex) = CStr(_artistsList.SelectedItem) Then
                        ' The NumberTable reads below go through _loadedArtistIndex, which equals
                        ' artistIndex at this point.
                        _loadedArtistIndex = artistIndex
                        ' FlagList39 is applied before _isLoading is raised. This check box
                        ' therefore changes state while _isLoading is still False, unlike the
                        ' name, date and combo fields further down.
                        _legendCheckBox.IsChecked = GlobalState.FlagList39(artistIndex)

                        ' Each NumberTable column is tied to one fixed control. Changing the
                        ' column numbers or the order of these lines moves values into the wrong
                        ' fields. The numbers become text through an implicit conversion that uses
                        ' the current culture.
                        _unitedStatesUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 0)
                        _mexicoUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 1)
                        _canadaUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 2)
                        _guatemalaUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 3)
                        _cubaUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 4)
                        _haitiUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 5)
                        _dominicanRepublicUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 6)
                        _hondurasUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 7)
                        _elSalvadorUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 8)
                        _nicaraguaUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 9)
                        _costaRicaUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 10)
                        _panamaUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 11)
                        _jamaicaUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 12)
                        _trinidadTobagoUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 13)
                        _bahamasUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 14)
                        _belizeUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 15)
                        _barbadosUpDown.Text = GlobalState.NumberTable5(_loadedArtistIndex, 16)

                        ' NumberTable6 is read through _loadedArtistIndex in the same way as
                        ' NumberTable5. A change to how _loadedArtistIndex is set affects every
                        ' NumberTable1 to NumberTable6 read, but none of the list reads, which use
                        ' artistIndex.
                        _brazilUpDown.Text = GlobalState.NumberTable6(_loadedArtistIndex, 0)
                        _colombiaUpDown.Text = GlobalState.NumberTable6(_loadedArtistIndex, 1)
                        _argentinaUpDown.Text = GlobalState.NumberTable6(_loadedArtistIndex, 2)
                        _peruUpDown.Text = GlobalState.NumberTable6(_loadedArtistIndex, 3)
                        _venezuelaUpDown.Text = GlobalState.NumberTable6(_loadedArtistIndex, 4)
                        _chileUpDown.Text = GlobalState.NumberTable6(_loadedArtistIndex, 5)
                        _ecuadorUpDown.Text = GlobalState.NumberTable6(_loadedArtistIndex, 6)
                        _boliviaUpDown.Text = GlobalState.NumberTable6(_loadedArtistIndex, 7)
                        _paraguayUpDown.Text = GlobalState.NumberTable6(_loadedArtistIndex, 8)

                        ' NumberTable4 columns run in the same order as the _germanyUpDown reset
                        ' group, with iSlovenia at column 33.
                        _germanyUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 0)
                        _franceUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 1)
                        _unitedKingdomUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 2)
                        _italyUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 3)
                        _spainUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 4)
                        _ukraineUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 5)
                        _polandUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 6)
                        _romaniaUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 7)
                        _netherlandsUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 8)
                        _belgiumUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 9)
                        _greeceUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 10)
                        _portugalUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 11)
                        _czechRepublicUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 12)
                        _hungaryUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 13)
                        _swedenUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 14)
                        _belarusUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 15)
                        _austriaUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 16)
                        _switzerlandUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 17)
                        _bulgariaUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 18)
                        _serbiaUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 19)
                        _denmarkUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 20)
                        _finlandUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 21)
                        _slovakiaUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 22)
                        _norwayUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 23)
                        _georgiaUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 24)
                        _irelandUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 25)
                        _croatiaUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 26)
                        _bosniaHerzegovinaUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 27)
                        _moldovaUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 28)
                        _armeniaUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 29)
                        _lithuaniaUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 30)
                        _albaniaUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 31)
                        _macedoniaUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 32)
                        iSlovenia.Text = GlobalState.NumberTable4(_loadedArtistIndex, 33)
                        _latviaUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 34)
                        _kosovoUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 35)
                        _estoniaUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 36)
                        _cyprusUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 37)
                        _montenegroUpDown.Text = GlobalState.NumberTable4(_loadedArtistIndex, 38)

                        ' NumberTable3 fills nine fields, columns 0 to 8.
                        _australiaUpDown.Text = GlobalState.NumberTable3(_loadedArtistIndex, 0)
                        _papuaNewGuineaUpDown.Text = GlobalState.NumberTable3(_loadedArtistIndex, 1)
                        _newZealandUpDown.Text = GlobalState.NumberTable3(_loadedArtistIndex, 2)
                        _fijiUpDown.Text = GlobalState.NumberTable3(_loadedArtistIndex, 3)
                        _solomonIslandsUpDown.Text = GlobalState.NumberTable3(_loadedArtistIndex, 4)
                        _vanuatuUpDown.Text = GlobalState.NumberTable3(_loadedArtistIndex, 5)
                        _samoaUpDown.Text = GlobalState.NumberTable3(_loadedArtistIndex, 6)
                        _kiribatiUpDown.Text = GlobalState.NumberTable3(_loadedArtistIndex, 7)
                        _tongaUpDown.Text = GlobalState.NumberTable3(_loadedArtistIndex, 8)

                        ' NumberTable2 fills 35 fields, columns 0 to 34.
                        _chinaUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 0)
                        _indiaUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 1)
                        _indonesiaUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 2)
                        _pakistanUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 3)
                        _bangladeshUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 4)
                        _japanUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 5)
                        _philippinesUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 6)
                        _vietnamUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 7)
                        _iranUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 8)
                        _thailandUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 9)
                        _turkeyUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 10)
                        _burmaUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 11)
                        _southKoreaUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 12)
                        _russiaUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 13)
                        _iraqUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 14)
                        _malaysiaUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 15)
                        _uzbekistanUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 16)
                        _saudiArabiaUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 17)
                        _nepalUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 18)
                        _afghanistanUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 19)
                        _yemenUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 20)
                        _taiwanUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 21)
                        _sriLankaUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 22)
                        _kazakhstanUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 23)
                        _cambodiaUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 24)
                        _uaeUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 25)
                        _israelUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 26)
                        _tajikistanUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 27)
                        _laosUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 28)
                        _jordanUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 29)
                        _kyrgyzstanUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 30)
                        _turkmenistanUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 31)
                        _singaporeUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 32)
                        _lebanonUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 33)
                        _omanUpDown.Text = GlobalState.NumberTable2(_loadedArtistIndex, 34)

                        ' NumberTable1 is read last and fills 29 fields, columns 0 to 28.
                        _nigeriaUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 0)
                        _ethiopiaUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 1)
                        _egyptUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 2)
                        _congoUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 3)
                        _southAfricaUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 4)
                        _tanzaniaUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 5)
                        _kenyaUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 6)
                        _algeriaUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 7)
                        _ugandaUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 8)
                        _sudanUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 9)
                        _moroccoUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 10)
                        _ghanaUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 11)
                        _mozambiqueUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 12)
                        _ivoryCoastUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 13)
                        _madagascarUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 14)
                        _angolaUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 15)
                        _cameroonUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 16)
                        _nigerUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 17)
                        _burkinaFasoUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 18)
                        _maliUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 19)
                        _malawiUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 20)
                        _zambiaUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 21)
                        _senegalUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 22)
                        _zimbabweUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 23)
                        _chadUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 24)
                        _guineaUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 25)
                        _tunisiaUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 26)
                        _rwandaUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 27)
                        _southSudanUpDown.Text = GlobalState.NumberTable1(_loadedArtistIndex, 28)

                        ' The picture scan runs after the table reads and before _isLoading is
                        ' raised. A slot is considered only when TextList3 has text there. If all
                        ' 301 slots from 0 to 300 are empty, nothing changes and the picture stays
                        ' hidden from the reset. For example, stored names "aBC dEF" and "ABC DEF"
                        ' both become "Abc Def" before the comparison, so they match.
                        For itemIndex = 0 To 300
                            ' Both sides are upper-cased and then proper-cased, so picture names
                            ' match regardless of letter case. The picture path is read from
                            ' TextList4 at the same index as the matching name in TextList3. The
                            ' scan is limited to indexes 0 to 300.
                            If GlobalState.TextList3(itemIndex) <> String.Empty AndAlso (GlobalState.TextList13(artistIndex) = Nothing OrElse StrConv(GlobalState.TextList3(itemIndex).ToUpper, VbStrConv.ProperCase) = StrConv(GlobalState.TextList13(artistIndex).ToUpper, VbStrConv.ProperCase)) Then
                                ' With no stored name, the picture is hidden and its source
                                ' dropped.
                                If GlobalState.TextList13(artistIndex) = Nothing Then
                                    ' In VB, comparing a String with Nothing using = is also True
                                    ' when the string is empty. An empty TextList13 therefore
                                    ' takes this branch too. It fires at the first non-empty
                                    ' TextList3 slot, whatever name that slot holds.
                                    _countryImage.Source = Nothing
                                    _countryImage.Visibility = Visibility.Collapsed
                                    Exit For
                                End If
                                ' The image is set up only after the empty-name case has exited,
                                ' so a BitmapImage is never initialised for a performer without a
                                ' stored name.
                                image.BeginInit()
                                ' With UriKind.Absolute, the stored path must be absolute. A
                                ' relative path makes the Uri constructor throw before the image
                                ' is assigned.
                                image.UriSource = New Uri(GlobalState.TextList4(itemIndex), UriKind.Absolute)
                                image.EndInit()
                                ' Stretch.Fill scales the picture to the full size of
                                ' _countryImage without keeping its aspect ratio.
                                _countryImage.Stretch = Stretch.Fill
                                _countryImage.Source = image
                                ' The tooltip shows TextList13 as stored, not the proper-cased
                                ' form used for the comparison.
                                _countryImage.ToolTip = GlobalState.TextList13(artistIndex)
                                _countryImage.Visibility = Visibility.Visible
                                ' Exit For keeps the first matching TextList3 slot, so a later
                                ' slot with the same name is never used.
                                Exit For
                            End If
                        Next

                        ' Only the assignments between here and the reset further down run with
                        ' _isLoading True. The NumberTable fields above, the list of other
                        ' performers and PopulateRelationshipBox below all run with it False.
                        _isLoading = True
                        ' The name fields are written from the same TextList10 and TextList11
                        ' slots that formed the match key, so they show exactly the two parts of
                        ' the selected list item.
                        txtFirstname.Text = GlobalState.TextList10(artistIndex)
                        _surnameTextBox.Text = GlobalState.TextList11(artistIndex)
                        ' StampList2 reaches the DatePicker as text through an implicit
                        ' conversion, not through SelectedDate.
                        _artistDatePicker.Text = GlobalState.StampList2(artistIndex)
                        ' Only the values 0, 1 and 2 change the selection. Any other value leaves
                        ' _sexualityComboBox at index 0 from the reset.
                        Select Case GlobalState.NumberList91(artistIndex)
                            Case 0
                                _sexualityComboBox.SelectedIndex = 0
                            Case 1
                                _sexualityComboBox.SelectedIndex = 1
                            Case 2
                                _sexualityComboBox.SelectedIndex = 2
                        End Select
                        ' TextList14 is compared with two fixed strings. _genderComboBox is not
                        ' part of the reset, so any other value leaves the selection the previous
                        ' performer had.
                        Select Case GlobalState.TextList14(artistIndex)
                            Case LocalizedStrings.bye(321919728)
                                _genderComboBox.SelectedIndex = 0
                            Case LocalizedStrings.bye(321919727)
                                _genderComboBox.SelectedIndex = 1
                        End Select
                        ' These six strings and their order must stay in step with the
                        ' _xfactorContinentComboBox mapping below, which uses the same strings for the same
                        ' indexes.
                        Select Case GlobalState.TextList12(artistIndex)
                            ' _continentComboBox is not reset either, so a TextList12 value
                            ' outside the six strings keeps the earlier selection. This happens
                            ' even though _countryComboBox below is rebuilt from that same value.
                            Case LocalizedStrings.bye(322121491)
                                _continentComboBox.SelectedIndex = 0
                            Case LocalizedStrings.bye(322119043)
                                _continentComboBox.SelectedIndex = 1
                            Case LocalizedStrings.bye(322118476)
                                _continentComboBox.SelectedIndex = 2
                            Case LocalizedStrings.bye(322118343)
                                _continentComboBox.SelectedIndex = 3
                            Case LocalizedStrings.bye(322122667)
                                _continentComboBox.SelectedIndex = 4
                            Case LocalizedStrings.bye(322121938)
                                _continentComboBox.SelectedIndex = 5
                        End Select

                        ' The items are cleared and rebuilt from the performer's TextList12 value
                        ' before the search. The stored TextList13 text can only be selected once
                        ' it is present in the rebuilt list.
                        _countryComboBox.Items.Clear()
                        ' FillItems receives the control and the performer's TextList12 value. The
                        ' search that follows walks whatever items it added and compares each
                        ' item's text with TextList13 using the plain = operator, without the case
                        ' folding used by the picture lookup.
                        TextUtilities.FillItems(_countryComboBox, GlobalState.TextList12(artistIndex))
                        For itemIndex = 0 To _countryComboBox.Items.Count - 1
                            If CStr(_countryComboBox.Items(itemIndex)) = GlobalState.TextList13(artistIndex) Then
                                _countryComboBox.SelectedIndex = itemIndex
                                Exit For
                            End If
                        Next
                        ' An empty stored value selects the first item. A non-empty value that is
                        ' not found in the list leaves the current selection unchanged. The blocks
                        ' that follow use the same rule.
                        If GlobalState.TextTable1(artistIndex, 0) <> String.Empty Then
                            ' The language, genre and role combo boxes are not reset, so
                            ' "unchanged" here means the previous performer's selection. That
                            ' selection is what shows when a non-empty stored value matches no
                            ' item.
                            For itemIndex = 0 To _language1ComboBox.Items.Count - 1
                                If CStr(_language1ComboBox.Items(itemIndex)) = GlobalState.TextTable1(artistIndex, 0) Then
                                    _language1ComboBox.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        Else
                            _language1ComboBox.SelectedIndex = 0
                        End If
                        ' _language2ComboBox reads column 1 of TextTable1 and _language3ComboBox
                        ' reads column 2. The three columns are handled independently, so an empty
                        ' column 1 selects index 0 in the second box whatever column 2 holds.
                        If GlobalState.TextTable1(artistIndex, 1) <> String.Empty Then
                            For itemIndex = 0 To _language2ComboBox.Items.Count - 1
                                If CStr(_language2ComboBox.Items(itemIndex)) = GlobalState.TextTable1(artistIndex, 1) Then
                                    _language2ComboBox.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        Else
                            _language2ComboBox.SelectedIndex = 0
                        End If
                        If GlobalState.TextTable1(artistIndex, 2) <> String.Empty Then
                            For itemIndex = 0 To _language3ComboBox.Items.Count - 1
                                If CStr(_language3ComboBox.Items(itemIndex)) = GlobalState.TextTable1(artistIndex, 2) Then
                                    _language3ComboBox.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        Else
                            _language3ComboBox.SelectedIndex = 0
                        End If
                        ' TextList16 and TextList18 follow the same pattern for _genreComboBox and
                        ' _roleComboBox.
                        If GlobalState.TextList16(artistIndex) <> String.Empty Then
                            For itemIndex = 0 To _genreComboBox.Items.Count - 1
                                If CStr(_genreComboBox.Items(itemIndex)) = GlobalState.TextList16(artistIndex) Then
                                    _genreComboBox.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        Else
                            _genreComboBox.SelectedIndex = 0
                        End If
                        If GlobalState.TextList18(artistIndex) <> String.Empty Then
                            For itemIndex = 0 To _roleComboBox.Items.Count - 1
                                If CStr(_roleComboBox.Items(itemIndex)) = GlobalState.TextList18(artistIndex) Then
                                    _roleComboBox.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        Else
                            _roleComboBox.SelectedIndex = 0
                        End If
                        ' The condition is written the other way round but applies the same rule:
                        ' empty selects index 0, and a match selects its index.
                        If GlobalState.TextTable5(artistIndex, 0) = String.Empty Then
                            _role2ComboBox.SelectedIndex = 0
                        Else
                            ' TextTable5 column 0 feeds _role2ComboBox and column 1 feeds
                            ' _role3ComboBox. Further down, NumberTable13 columns 0 and 1 fill
                            ' _secondRoleUpDown and _thirdRoleUpDown.
                            For itemIndex = 0 To _role2ComboBox.Items.Count - 1
                                If CStr(_role2ComboBox.Items(itemIndex)) = GlobalState.TextTable5(artistIndex, 0) Then
                                    _role2ComboBox.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        End If
                        If GlobalState.TextTable5(artistIndex, 1) = String.Empty Then
                            _role3ComboBox.SelectedIndex = 0
                        Else
                            For itemIndex = 0 To _role3ComboBox.Items.Count - 1
                                If CStr(_role3ComboBox.Items(itemIndex)) = GlobalState.TextTable5(artistIndex, 1) Then
                                    _role3ComboBox.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        End If
                        ' Each number is converted to text through the current culture when it is
                        ' assigned.
                        _liveUpDown.Text = GlobalState.NumberList6(artistIndex)
                        _recordingUpDown.Text = GlobalState.NumberList7(artistIndex)
                        _abilityUpDown.Text = GlobalState.NumberList8(artistIndex)
                        _dancingUpDown.Text = GlobalState.NumberList9(artistIndex)
                        _learningUpDown.Text = GlobalState.NumberList10(artistIndex)
                        _responsibilityUpDown.Text = GlobalState.NumberList11(artistIndex)
                        _confidenceUpDown.Text = GlobalState.NumberList12(artistIndex)
                        _professionalismUpDown.Text = GlobalState.NumberList13(artistIndex)
                        _patienceUpDown.Text = GlobalState.NumberList14(artistIndex)
                        _creativityUpDown.Text = GlobalState.NumberList15(artistIndex)
                        _fashionUpDown.Text = GlobalState.NumberList16(artistIndex)
                        _egotismUpDown.Text = GlobalState.NumberList17(artistIndex)
                        _greedUpDown.Text = GlobalState.NumberList18(artistIndex)
                        _rebelliousnessUpDown.Text = GlobalState.NumberList19(artistIndex)
                        _charismaUpDown.Text = GlobalState.NumberList20(artistIndex)
                        _adaptabilityUpDown.Text = GlobalState.NumberList21(artistIndex)
                        ' NumberList24 is read for _visualUpDown. NumberList22 and NumberList23
                        ' are read only below, for _writingUpDown and _productionUpDown, and only
                        ' when their flags allow it.
                        _visualUpDown.Text = GlobalState.NumberList24(artistIndex)
                        _productionMelodyUpDown.Text = GlobalState.NumberList87(artistIndex)
                        _productionCommercialUpDown.Text = GlobalState.NumberList88(artistIndex)
                        ' The two WideList values are assigned to Text in the same way as the
                        ' number lists above.
                        _facebookUpDown.Text = GlobalState.WideList50(artistIndex)
                        _twitterUpDown.Text = GlobalState.WideList52(artistIndex)
                        ' These two check boxes show FlagList6 and FlagList7 directly. The same
                        ' flags decide just below whether _productionUpDown and _writingUpDown are
                        ' filled and enabled.
                        _canProduceCheckBox.IsChecked = GlobalState.FlagList6(artistIndex)
                        _canWriteCheckBox.IsChecked = GlobalState.FlagList7(artistIndex)

                        ' _productionUpDown is editable only when FlagList6 is set. Otherwise it is
                        ' blanked to the reset value and NumberList23 is not shown.
                        If GlobalState.FlagList6(artistIndex) = True Then
                            _productionUpDown.Text = GlobalState.NumberList23(artistIndex)
                            _productionUpDown.IsEnabled = True
                        ElseIf GlobalState.FlagList6(artistIndex) = False Then
                            _productionUpDown.Text = LocalizedStrings.bye(321938021)
                            _productionUpDown.IsEnabled = False
                        End If

                        ' FlagList7 governs _writingUpDown and NumberList22 in the same
                        ' way.
                        If GlobalState.FlagList7(artistIndex) = True Then
                            _writingUpDown.Text = GlobalState.NumberList22(artistIndex)
                            _writingUpDown.IsEnabled = True
                        ElseIf GlobalState.FlagList7(artistIndex) = False Then
                            _writingUpDown.Text = LocalizedStrings.bye(321938021)
                            _writingUpDown.IsEnabled = False
                        End If

                        ' The two rating fields are filled without any flag check.
                        _currentRatingUpDown.Text = GlobalState.NumberList78(artistIndex)
                        _potentialRatingUpDown.Text = GlobalState.NumberList79(artistIndex)
                        ' The If/ElseIf pairs for FlagList17 and FlagList18 amount to copying each
                        ' flag into its check box.
                        If GlobalState.FlagList17(artistIndex) = True Then
                            _superstarCheckBox.IsChecked = True
                        ElseIf GlobalState.FlagList17(artistIndex) = False Then
                            _superstarCheckBox.IsChecked = False
                        End If
                        If GlobalState.FlagList18(artistIndex) = True Then
                            _oneHitWonderCheckBox.IsChecked = True
                        ElseIf GlobalState.FlagList18(artistIndex) = False Then
                            _oneHitWonderCheckBox.IsChecked = False
                        End If
                        ' _enable360CheckBox shows FlagList14, the flag that then picks which
                        ' contract group below receives the values.
                        If GlobalState.FlagList14(artistIndex) = True Then
                            _enable360CheckBox.IsChecked = True
                        ElseIf GlobalState.FlagList14(artistIndex) = False Then
                            _enable360CheckBox.IsChecked = False
                        End If
                        ' FlagList14 chooses which group of controls holds NumberList56 and
                        ' NumberList57. When it is False, the _i360AlbumsUpDown to _i360TourRateUpDown controls
                        ' are disabled and blanked, and the values go to _albumsUpDown,
                        ' _albumsRemainingUpDown and the related fields. When it is True, it is the
                        ' other way round.
                        If GlobalState.FlagList14(artistIndex) = False Then
                            _i360AlbumsUpDown.IsEnabled = False
                            _i360AlbumsRemainingUpDown.IsEnabled = False
                            _i360RoyaltyUpDown.IsEnabled = False
                            _i360LumpsumUpDown.IsEnabled = False
                            _i360TourRateUpDown.IsEnabled = False

                            ' _labels360ComboBox and _clearLabels2Button share the enabled state
                            ' of the 360 number fields in every branch. They are off when
                            ' FlagList14 is False. When FlagList14 is True, they are on only if
                            ' FlagList3 is False.
                            _labels360ComboBox.IsEnabled = False
                            _clearLabels2Button.IsEnabled = False

                            ' The 360 fields are blanked with String.Empty here, not with the
                            ' reset text used for the other fields.
                            _i360AlbumsUpDown.Text = String.Empty
                            _i360AlbumsRemainingUpDown.Text = String.Empty
                            _i360RoyaltyUpDown.Text = String.Empty
                            _i360LumpsumUpDown.Text = String.Empty
                            _i360TourRateUpDown.Text = String.Empty

                            ' Inside the FlagList14 False case, FlagList3 only controls whether
                            ' the zero defaults are written back. The same fields are filled
                            ' either way.
                            If GlobalState.FlagList3(artistIndex) = True Then
                                ' _albumsUpDown is the only field in this group set through Value
                                ' rather than Text, so it receives the number directly.
                                _albumsUpDown.Value = GlobalState.NumberList56(artistIndex)
                                _albumsRemainingUpDown.Text = GlobalState.NumberList57(artistIndex)
                                ' When FlagList3 is set and FlagList14 is not, a stored 0 is
                                ' replaced by 8 and written back into GlobalState, so the default
                                ' is kept even if the user edits nothing. For example,
                                ' NumberList59 = 0 shows 8 and GlobalState now holds 8.
                                If GlobalState.NumberList59(artistIndex) = 0 Then GlobalState.NumberList59(artistIndex) = 8
                                _royaltyUpDown.Text = GlobalState.NumberList59(artistIndex)
                                ' WideList7 and NumberList60 are shown as stored, with no default
                                ' applied, even on this branch.
                                _signonUpDown.Text = GlobalState.WideList7(artistIndex)
                                _tourRateUpDown.Text = GlobalState.NumberList60(artistIndex)
                                ' The same write-back rule applies here with 100000. A stored
                                ' WideList6 of 0 becomes 100000 in both the control and
                                ' GlobalState. Any other value, including a negative one, is shown
                                ' unchanged.
                                If GlobalState.WideList6(artistIndex) = 0 Then GlobalState.WideList6(artistIndex) = 100000
                                _advanceUpDown.Text = GlobalState.WideList6(artistIndex)
                            ElseIf GlobalState.FlagList3(artistIndex) = False Then
                                ' Without FlagList3, nothing is written back, so a stored 0 in
                                ' NumberList59 or WideList6 is shown as 0.
                                _albumsUpDown.Value = GlobalState.NumberList56(artistIndex)
                                _albumsRemainingUpDown.Text = GlobalState.NumberList57(artistIndex)
                                _royaltyUpDown.Text = GlobalState.NumberList59(artistIndex)
                                _signonUpDown.Text = GlobalState.WideList7(artistIndex)
                                _tourRateUpDown.Text = GlobalState.NumberList60(artistIndex)
                                _advanceUpDown.Text = GlobalState.WideList6(artistIndex)
                            End If
                        ElseIf GlobalState.FlagList14(artistIndex) = True Then
                            ' These are the controls filled when FlagList14 is False, cleared here
                            ' so that only one group shows the values.
                            _albumsUpDown.Value = 0
                            _albumsRemainingUpDown.Text = String.Empty
                            _royaltyUpDown.Text = String.Empty
                            _signonUpDown.Text = String.Empty
                            _tourRateUpDown.Text = String.Empty
                            _advanceUpDown.Text = String.Empty

                            ' Only the album counts, NumberList56 and NumberList57, are shared
                            ' with the other group. Royalty and tour rate come from NumberList68
                            ' and NumberList67 here, and the lump sum from WideList12.
                            _i360AlbumsUpDown.Text = GlobalState.NumberList56(artistIndex)
                            _i360AlbumsRemainingUpDown.Text = GlobalState.NumberList57(artistIndex)
                            _i360RoyaltyUpDown.Text = GlobalState.NumberList68(artistIndex)
                            _i360LumpsumUpDown.Text = GlobalState.WideList12(artistIndex)
                            _i360TourRateUpDown.Text = GlobalState.NumberList67(artistIndex)
                            ' The two marketing fields are written only in this branch. Neither
                            ' the reset nor the FlagList14 False branch touches them, so in that
                            ' case they keep whatever an earlier load put in them.
                            _i360AlbumMarketingUpDown.Text = GlobalState.WideList13(artistIndex)
                            _i360TourMarketingUpDown.Text = GlobalState.WideList14(artistIndex)
                            ' With FlagList14 True, FlagList3 decides whether the group that now
                            ' holds the values is locked. The values are shown either way, but
                            ' only FlagList3 False leaves them editable.
                            If GlobalState.FlagList3(artistIndex) = True Then
                                ' The marketing fields are not part of this lock. Only the five
                                ' 360 fields and the two label controls change enabled state.
                                _i360AlbumsUpDown.IsEnabled = False
                                _i360AlbumsRemainingUpDown.IsEnabled = False
                                _i360RoyaltyUpDown.IsEnabled = False
                                _i360LumpsumUpDown.IsEnabled = False
                                _i360TourRateUpDown.IsEnabled = False

                                _labels360ComboBox.IsEnabled = False
                                _clearLabels2Button.IsEnabled = False
                            ElseIf GlobalState.FlagList3(artistIndex) = False Then
                                _i360AlbumsUpDown.IsEnabled = True
                                _i360AlbumsRemainingUpDown.IsEnabled = True
                                _i360RoyaltyUpDown.IsEnabled = True
                                _i360LumpsumUpDown.IsEnabled = True
                                _i360TourRateUpDown.IsEnabled = True

                                _labels360ComboBox.IsEnabled = True
                                _clearLabels2Button.IsEnabled = True
                            End If
                        End If
                        ' FlagList4 decides whether TextList19 is shown at all. FlagList14 then
                        ' decides whether it goes into _labels360ComboBox or _normalLabelsComboBox, and the
                        ' other box is cleared so only one shows a value.
                        If GlobalState.FlagList4(artistIndex) = True Then
                            ' Only the combo chosen by FlagList14 is searched. If TextList19
                            ' matches none of its items, that combo's selection stays as it was,
                            ' while the other combo is still cleared.
                            If GlobalState.FlagList14(artistIndex) = True Then
                                For itemIndex = 0 To _labels360ComboBox.Items.Count - 1
                                    If CStr(_labels360ComboBox.Items(itemIndex)) = GlobalState.TextList19(artistIndex) Then
                                        _labels360ComboBox.SelectedIndex = itemIndex
                                        Exit For
                                    End If
                                Next
                                _normalLabelsComboBox.SelectedIndex = -1

                            ElseIf GlobalState.FlagList14(artistIndex) = False Then
                                For itemIndex = 0 To _normalLabelsComboBox.Items.Count - 1
                                    If CStr(_normalLabelsComboBox.Items(itemIndex)) = GlobalState.TextList19(artistIndex) Then
                                        _normalLabelsComboBox.SelectedIndex = itemIndex
                                        Exit For
                                    End If
                                Next
                                _labels360ComboBox.SelectedIndex = -1
                            End If

                        ElseIf GlobalState.FlagList4(artistIndex) = False Then

                            ' With FlagList4 False, neither label combo shows a value, whatever
                            ' TextList19 holds.
                            _labels360ComboBox.SelectedIndex = -1
                            _normalLabelsComboBox.SelectedIndex = -1
                        End If
                        ' FlagList3 drives both _bandMemberCheckBox and the TextList17 selection.
                        ' When it is False, the selection is cleared.
                        If GlobalState.FlagList3(artistIndex) = True Then

                            ' A band is looked up only when FlagList3 is True. If TextList17
                            ' matches no item, _whatBandComboBox keeps its previous selection.
                            _bandMemberCheckBox.IsChecked = True
                            For itemIndex = 0 To _whatBandComboBox.Items.Count - 1
                                If CStr(_whatBandComboBox.Items(itemIndex)) = GlobalState.TextList17(artistIndex) Then
                                    _whatBandComboBox.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        ElseIf GlobalState.FlagList3(artistIndex) = False Then

                            _bandMemberCheckBox.IsChecked = False
                            _whatBandComboBox.SelectedIndex = -1
                        End If

                        ' The index is the reverse of the flag: True selects index 0 and False
                        ' selects index 1.
                        If GlobalState.FlagList5(artistIndex) = True Then
                            ' _aiAssignedComboBox is not reset, but both branches here assign it,
                            ' so every match sets it.
                            _aiAssignedComboBox.SelectedIndex = 0
                        ElseIf GlobalState.FlagList5(artistIndex) = False Then
                            _aiAssignedComboBox.SelectedIndex = 1
                        End If

                        ' An empty TextList25 gives fixed defaults for both combos and both number
                        ' fields, regardless of FlagList19.
                        If GlobalState.TextList25(artistIndex) <> String.Empty Then
                            ' FlagList19 maps to the contract combo as True to index 1 and False
                            ' to index 0, the reverse of the FlagList5 mapping above.
                            If GlobalState.FlagList19(artistIndex) = True Then
                                _xfactorCurrentContractComboBox.SelectedIndex = 1
                            ElseIf GlobalState.FlagList19(artistIndex) = False Then
                                _xfactorCurrentContractComboBox.SelectedIndex = 0
                            End If
                            Select Case GlobalState.TextList25(artistIndex)
                                Case String.Empty, LocalizedStrings.bye(321919704)
                                    _xfactorRoleComboBox.SelectedIndex = 0
                                Case LocalizedStrings.bye(321919681)
                                    _xfactorRoleComboBox.SelectedIndex = 1
                                Case LocalizedStrings.bye(321919676)
                                    _xfactorRoleComboBox.SelectedIndex = 2
                            End Select
                            ' iXfactor_Length and _xfactorSalaryUpDown take NumberList80 and
                            ' WideList46 only when TextList25 is set. Otherwise, the Else branch
                            ' gives both the shared reset text.
                            iXfactor_Length.Text = GlobalState.NumberList80(artistIndex)
                            _xfactorSalaryUpDown.Text = GlobalState.WideList46(artistIndex)
                        Else
                            ' With no TextList25, the contract and role combos both go to index 0,
                            ' so in this case they never stay at the -1 from the reset.
                            _xfactorCurrentContractComboBox.SelectedIndex = 0
                            _xfactorRoleComboBox.SelectedIndex = 0
                            iXfactor_Length.Text = LocalizedStrings.bye(321937994)
                            _xfactorSalaryUpDown.Text = LocalizedStrings.bye(321937994)
                        End If

                        ' These strings and indexes mirror the _continentComboBox mapping above.
                        Select Case GlobalState.TextList26(artistIndex)
                            ' Unlike _continentComboBox, this combo was reset to -1, so a
                            ' TextList26 value outside the six strings leaves it with no
                            ' selection.
                            Case LocalizedStrings.bye(322121491)
                                _xfactorContinentComboBox.SelectedIndex = 0
                            Case LocalizedStrings.bye(322119043)
                                _xfactorContinentComboBox.SelectedIndex = 1
                            Case LocalizedStrings.bye(322118476)
                                _xfactorContinentComboBox.SelectedIndex = 2
                            Case LocalizedStrings.bye(322118343)
                                _xfactorContinentComboBox.SelectedIndex = 3
                            Case LocalizedStrings.bye(322122667)
                                _xfactorContinentComboBox.SelectedIndex = 4
                            Case LocalizedStrings.bye(322121938)
                                _xfactorContinentComboBox.SelectedIndex = 5
                        End Select

                        ' _xfactorCountryComboBox is filled from TextList26 first, so the TextList27 lookup
                        ' below searches the list that belongs to this category.
                        TextUtilities.FillItems(_xfactorCountryComboBox, GlobalState.TextList26(artistIndex))
                        ' An empty TextList27 forces no selection. A non-empty value that matches
                        ' no item leaves whatever selection the combo has after FillItems.
                        If GlobalState.TextList27(artistIndex) <> String.Empty Then
                            For itemIndex = 0 To _xfactorCountryComboBox.Items.Count - 1
                                If CStr(_xfactorCountryComboBox.Items(itemIndex)) = GlobalState.TextList27(artistIndex) Then
                                    _xfactorCountryComboBox.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        Else
                            _xfactorCountryComboBox.SelectedIndex = -1
                        End If
                        ' Str ignores the thread culture and always writes '.' as the decimal
                        ' sign. It puts a leading space before non-negative numbers, so 5 becomes
                        ' " 5" and -5 becomes "-5".
                        _secondRoleUpDown.Text = Str(GlobalState.NumberTable13(artistIndex, 0))
                        _thirdRoleUpDown.Text = Str(GlobalState.NumberTable13(artistIndex, 1))

                        ' FlagList25 controls _hiatusCheckBox, _hiatusReasonComboBox and _hiatusReturnDatePicker
                        ' together. When it is False, all three are cleared.
                        If GlobalState.FlagList25(artistIndex) = True Then
                            _hiatusCheckBox.IsChecked = True

                            For itemIndex = 0 To _hiatusReasonComboBox.Items.Count - 1
                                If CStr(_hiatusReasonComboBox.Items(itemIndex)) = GlobalState.TextList28(artistIndex) Then
                                    _hiatusReasonComboBox.SelectedIndex = itemIndex
                                    Exit For
                                End If

                            Next
                            ' The return date reaches the DatePicker as text, like StampList2
                            ' above.
                            _hiatusReturnDatePicker.Text = GlobalState.StampList8(artistIndex)
                        ElseIf GlobalState.FlagList25(artistIndex) = False Then
                            _hiatusCheckBox.IsChecked = False
                            _hiatusReasonComboBox.SelectedIndex = -1
                            _hiatusReturnDatePicker.Text = String.Empty

                        End If

                        _isLoading = False
                        ' Stores the same name-pair key that was used to find this record.
                        _selectedArtistKey = CStr(_artistsList.SelectedItem)
                        ' Lists every performer except the current one, leaving out empty slots
                        ' and using the same name format as the key. It scans the same 0 to 2000
                        ' range as the search above.
                        _importStatsComboBox.Items.Clear()
                        ' The filter compares positions, not names. Another performer stored with
                        ' the same first name and surname still appears in the list.
                        For itemIndex = 0 To 2000
                            If itemIndex <> artistIndex AndAlso GlobalState.TextList10(itemIndex) <> String.Empty Then
                                ' Items are added in slot order, which is also the order of the
                                ' performer scan.
                                _importStatsComboBox.Items.Add(GlobalState.TextList10(itemIndex) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(itemIndex))
                            End If
                        Next
                        ' Runs after _importStatsComboBox has been rebuilt and with _isLoading already
                        ' False.
                        PopulateRelationshipBox()
                        ' _marriedComboBox is set before the _relationshipComboBox lookup and may be
                        ' overwritten by it. With FlagList36 False, the final index is 0 if
                        ' TextList35 matches an item and -1 if it does not. With FlagList36 True,
                        ' it is 1 either way.
                        If GlobalState.FlagList36(artistIndex) = True Then
                            _marriedComboBox.SelectedIndex = 1
                        Else
                            _marriedComboBox.SelectedIndex = -1
                        End If
                        ' The search runs over the items that _relationshipComboBox holds after
                        ' PopulateRelationshipBox. If none equals TextList35, the combo keeps
                        ' whatever selection it has at that point.
                        For itemIndex = 0 To _relationshipComboBox.Items.Count - 1
                            If CStr(_relationshipComboBox.Items(itemIndex)) = GlobalState.TextList35(artistIndex) Then
                                _relationshipComboBox.SelectedIndex = itemIndex
                                If GlobalState.FlagList36(artistIndex) = True Then
                                    _marriedComboBox.SelectedIndex = 1
                                Else
                                    _marriedComboBox.SelectedIndex = 0
                                End If
                                Exit For
                            End If
                        Next
                        ' DateTime.MinValue marks a stored date that is absent, so
                        ' _relationshipDatePicker keeps the empty date set at the start. Both Exit For
                        ' statements end the performer scan, because all loading for the match is
                        ' finished by this point.
                        If GlobalState.StampList11(artistIndex) = DateTime.MinValue Then
                            Exit For
                        End If
                        ' SelectedDate takes the stored DateTime directly, unlike the other date
                        ' fields, which are filled through Text.
                        _relationshipDatePicker.SelectedDate = GlobalState.StampList11(artistIndex)
                        ' Stops at the first match, so later indexes are never read.
                        Exit For
                    End If
                Next
            End If

        Catch ex As Exception
            ' MsgBox shows only the exception's message. The handler then returns normally, so the
            ' new list selection stays in place with a partly loaded form.
            MsgBox(ex.Message)
        Finally

        End Try
    End Sub
End Class
