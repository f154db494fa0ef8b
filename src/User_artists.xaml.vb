' Declares a sealed WPF UserControl whose fields are four Boolean flags, one String key and a long
' run of WithEvents references to list, button, text, date, combo, up-down, slider, image and
' canvas controls. The control fields fall into groups: a list with its buttons, a personal canvas
' of details and stats, a reputation canvas with one sub-canvas per region, a contracts canvas and
' a filters canvas. Because every control field is WithEvents, a method of this class can
' subscribe to a control's events with a Handles clause that names the field. Assigning a
' different control to one of these fields detaches those handlers from the old control and
' attaches them to the new one. No field is initialized here, so every control reference is
' Nothing and every flag is False until something assigns it.
Imports System.Data.SQLite
Imports System.Windows.Controls
Imports Xceed.Wpf.Toolkit

Partial Public NotInheritable Class User_artists
    Inherits UserControl

    ''' <summary>
    ''' Like every Boolean field it starts False; nothing in this declaration ties it to the other
    ''' flags, so each flag has to be set and cleared on its own.
    ''' </summary>
    Private _isLoading As Boolean
    ''' <summary>
    ''' Starts as Nothing, not an empty string. In VB, comparing it with = "" is True while it is
    ''' still Nothing, but calling a member such as Length on it throws a NullReferenceException.
    ''' </summary>
    Private _selectedArtistKey As String
    ''' <summary>
    ''' Both sort flags start False and are separate fields, so nothing here keeps them exclusive:
    ''' both False is the starting state, and both True happens if both get set.
    ''' </summary>
    Private _sortAscending As Boolean
    Private _sortDescending As Boolean
    ''' <summary>
    ''' Defaults to False until assigned.
    ''' </summary>
    Private _listAllArtists As Boolean

    ''' <summary>
    ''' When nothing is selected, SelectedItem is Nothing and SelectedIndex is -1, so code that
    ''' reads the selection has to handle that case first. WithEvents allows a method to declare
    ''' Handles _artistsList.SelectionChanged.
    ''' </summary>
    Friend WithEvents _artistsList As ListBox
    ''' <summary>
    ''' Each Button field here raises Click, which a Handles clause on this class can take; a field
    ''' that is still Nothing raises nothing.
    ''' </summary>
    Friend WithEvents _deleteArtistButton As Button
    Friend WithEvents _newArtistButton As Button
    Friend WithEvents _personalButton As Button
    Friend WithEvents _reputationButton As Button
    Friend WithEvents _contractsButton As Button
    ''' <summary>
    ''' A Canvas places each child at its Canvas.Left and Canvas.Top values and does not arrange
    ''' children on its own, so controls laid on it keep fixed positions.
    ''' </summary>
    Friend WithEvents cPersonal As Canvas
    Friend WithEvents _label3 As Label
    ''' <summary>
    ''' A WPF TextBox reports an empty String, not Nothing, when its text is cleared, so an empty
    ''' check works here without a Nothing check.
    ''' </summary>
    Friend WithEvents txtFirstname As TextBox
    Friend WithEvents _label4 As Label
    Friend WithEvents _surnameTextBox As TextBox
    Friend WithEvents _label5 As Label
    ''' <summary>
    ''' SelectedDate is a Nullable(Of Date) and is Nothing when no date has been picked; reading
    ''' .Value at that point throws an InvalidOperationException, while GetValueOrDefault returns
    ''' Date.MinValue.
    ''' </summary>
    Friend WithEvents _artistDatePicker As DatePicker
    Friend WithEvents _label6 As Label
    ''' <summary>
    ''' A ComboBox with no selection has SelectedIndex -1 and SelectedItem Nothing; indexing a list
    ''' with -1 throws, so the index must be checked first.
    ''' </summary>
    Friend WithEvents _genderComboBox As ComboBox
    Friend WithEvents _label7 As Label
    Friend WithEvents _continentComboBox As ComboBox
    Friend WithEvents _label8 As Label
    Friend WithEvents _countryComboBox As ComboBox
    Friend WithEvents _separator1 As Separator
    Friend WithEvents _label11 As Label
    ''' <summary>
    ''' An IntegerUpDown keeps its Value as a Nullable(Of Integer) that becomes Nothing when the box
    ''' is emptied; GetValueOrDefault returns 0 for an empty box, while reading .Value throws.
    ''' </summary>
    Friend WithEvents _liveUpDown As IntegerUpDown
    Friend WithEvents _label20 As Label
    Friend WithEvents _genreComboBox As ComboBox
    Friend WithEvents _label21 As Label
    Friend WithEvents _roleComboBox As ComboBox
    Friend WithEvents _label35 As Label
    ''' <summary>
    ''' The two rating up-downs are independent controls, so nothing in these declarations keeps one
    ''' rating at or below the other.
    ''' </summary>
    Friend WithEvents _currentRatingUpDown As IntegerUpDown
    Friend WithEvents _label36 As Label
    Friend WithEvents _potentialRatingUpDown As IntegerUpDown
    ''' <summary>
    ''' CheckBox.IsChecked is a Nullable(Of Boolean). If the box is three-state it can be Nothing,
    ''' and a VB If on a Nothing Boolean? takes the False branch.
    ''' </summary>
    Friend WithEvents _superstarCheckBox As CheckBox
    Friend WithEvents _oneHitWonderCheckBox As CheckBox
    Friend WithEvents _separator5 As Separator
    Friend WithEvents _label10 As Label
    ''' <summary>
    ''' Three separate language combo boxes; nothing here stops two of them from holding the same
    ''' selection.
    ''' </summary>
    Friend WithEvents _language1ComboBox As ComboBox
    Friend WithEvents _label12 As Label
    Friend WithEvents _language2ComboBox As ComboBox
    Friend WithEvents _label13 As Label
    Friend WithEvents _language3ComboBox As ComboBox
    Friend WithEvents _label9 As Label
    ''' <summary>
    ''' From here to the production controls, each stat has its own label and IntegerUpDown field,
    ''' so each value is read and written by name; a new stat needs its own pair of fields.
    ''' </summary>
    Friend WithEvents _recordingUpDown As IntegerUpDown
    Friend WithEvents _label14 As Label
    Friend WithEvents _abilityUpDown As IntegerUpDown
    Friend WithEvents _label15 As Label
    Friend WithEvents _dancingUpDown As IntegerUpDown
    Friend WithEvents _label16 As Label
    Friend WithEvents _professionalismUpDown As IntegerUpDown
    Friend WithEvents _label17 As Label
    Friend WithEvents _patienceUpDown As IntegerUpDown
    Friend WithEvents _label18 As Label
    Friend WithEvents _creativityUpDown As IntegerUpDown
    Friend WithEvents _label19 As Label
    Friend WithEvents _fashionUpDown As IntegerUpDown
    Friend WithEvents _label37 As Label
    Friend WithEvents _charismaUpDown As IntegerUpDown
    Friend WithEvents _label45 As Label
    Friend WithEvents _adaptabilityUpDown As IntegerUpDown
    Friend WithEvents _label46 As Label
    Friend WithEvents _visualUpDown As IntegerUpDown
    Friend WithEvents _label47 As Label
    Friend WithEvents _label48 As Label
    Friend WithEvents _learningUpDown As IntegerUpDown
    Friend WithEvents _label49 As Label
    Friend WithEvents _responsibilityUpDown As IntegerUpDown
    Friend WithEvents _label50 As Label
    Friend WithEvents _confidenceUpDown As IntegerUpDown
    Friend WithEvents _label51 As Label
    Friend WithEvents _egotismUpDown As IntegerUpDown
    Friend WithEvents _label52 As Label
    Friend WithEvents _greedUpDown As IntegerUpDown
    Friend WithEvents _label53 As Label
    Friend WithEvents _rebelliousnessUpDown As IntegerUpDown
    Friend WithEvents _label54 As Label
    Friend WithEvents _writingUpDown As IntegerUpDown
    Friend WithEvents _label55 As Label
    Friend WithEvents _label56 As Label
    Friend WithEvents _productionUpDown As IntegerUpDown
    ''' <summary>
    ''' These two check boxes sit apart from the writing and production up-downs, so their checked
    ''' state and those values can differ.
    ''' </summary>
    Friend WithEvents _canWriteCheckBox As CheckBox
    Friend WithEvents _canProduceCheckBox As CheckBox
    Friend WithEvents _label202 As Label
    ''' <summary>
    ''' The role combo boxes and their up-downs are separate fields, so each role selection and its
    ''' value are tracked on their own.
    ''' </summary>
    Friend WithEvents _role2ComboBox As ComboBox
    Friend WithEvents _label203 As Label
    Friend WithEvents _role3ComboBox As ComboBox
    Friend WithEvents _label2 As Label
    Friend WithEvents _secondRoleUpDown As IntegerUpDown
    Friend WithEvents _label213 As Label
    Friend WithEvents _thirdRoleUpDown As IntegerUpDown
    ''' <summary>
    ''' An Image shows whatever ImageSource its Source holds and shows nothing while Source is
    ''' Nothing.
    ''' </summary>
    Friend WithEvents _countryImage As Image
    ''' <summary>
    ''' A Border holds exactly one Child, so any frame drawn around the image wraps a single
    ''' element.
    ''' </summary>
    Friend WithEvents _flag1Border As Border
    Friend WithEvents _label220 As Label
    Friend WithEvents _productionMelodyUpDown As IntegerUpDown
    Friend WithEvents _label221 As Label
    Friend WithEvents _productionCommercialUpDown As IntegerUpDown
    Friend WithEvents _label222 As Label
    ''' <summary>
    ''' The hiatus check box, its return date picker and its reason combo box are separate controls;
    ''' these declarations do not link them.
    ''' </summary>
    Friend WithEvents _hiatusCheckBox As CheckBox
    Friend WithEvents _label223 As Label
    Friend WithEvents _label224 As Label
    Friend WithEvents _hiatusReturnDatePicker As DatePicker
    Friend WithEvents _separator2 As Separator
    Friend WithEvents _hiatusReasonComboBox As ComboBox
    ''' <summary>
    ''' The import button and its combo box are separate fields; a Click handler reads the combo
    ''' box's selection at click time, when SelectedIndex may still be -1.
    ''' </summary>
    Friend WithEvents _importStatsButton As Button
    Friend WithEvents _label225 As Label
    Friend WithEvents _importStatsComboBox As ComboBox
    Friend WithEvents _label226 As Label
    Friend WithEvents _label227 As Label
    ''' <summary>
    ''' The relationship combo box, date picker, married combo box and end button are separate
    ''' fields; a relationship date stays Nothing until a date is picked.
    ''' </summary>
    Friend WithEvents _relationshipComboBox As ComboBox
    Friend WithEvents _label228 As Label
    Friend WithEvents _relationshipDatePicker As DatePicker
    Friend WithEvents _label229 As Label
    Friend WithEvents _marriedComboBox As ComboBox
    Friend WithEvents _endRelationshipButton As Button
    Friend WithEvents _label230 As Label
    Friend WithEvents _separator3 As Separator
    Friend WithEvents _label195 As Label
    Friend WithEvents _legendCheckBox As CheckBox
    Friend WithEvents _label231 As Label
    ''' <summary>
    ''' IntegerUpDown tops out at Int32.MaxValue, 2,147,483,647, so a count larger than that cannot
    ''' be held here.
    ''' </summary>
    Friend WithEvents _facebookUpDown As IntegerUpDown
    Friend WithEvents _label232 As Label
    Friend WithEvents _twitterUpDown As IntegerUpDown
    Friend WithEvents _sexualityComboBox As ComboBox
    ''' <summary>
    ''' WithEvents lets a save routine declare Handles _saveButton.Click.
    ''' </summary>
    Friend WithEvents _saveButton As Button
    ''' <summary>
    ''' The reputation canvas is followed by one button per region and one canvas per region below;
    ''' each button and canvas is its own field.
    ''' </summary>
    Friend WithEvents _reputationCanvas As Canvas
    Friend WithEvents _artAfricaButton As Button
    Friend WithEvents _label1 As Label
    Friend WithEvents _artAsiaButton As Button
    Friend WithEvents _artAustralasiaButton As Button
    Friend WithEvents _artEuropeButton As Button
    Friend WithEvents _artNAmericaButton As Button
    Friend WithEvents _artSAmericaButton As Button
    Friend WithEvents _artAfricaCanvas As Canvas
    Friend WithEvents _label22 As Label
    ''' <summary>
    ''' Each country in the Africa group has its own IntegerUpDown field, so code that sets every
    ''' country in the group must name each field, and a new country needs a new field plus an entry
    ''' wherever the group is listed.
    ''' </summary>
    Friend WithEvents _nigeriaUpDown As IntegerUpDown
    Friend WithEvents _label23 As Label
    Friend WithEvents _ethiopiaUpDown As IntegerUpDown
    Friend WithEvents _label24 As Label
    Friend WithEvents _egyptUpDown As IntegerUpDown
    Friend WithEvents _label25 As Label
    Friend WithEvents _congoUpDown As IntegerUpDown
    Friend WithEvents _label26 As Label
    Friend WithEvents _southAfricaUpDown As IntegerUpDown
    Friend WithEvents _label27 As Label
    Friend WithEvents _tanzaniaUpDown As IntegerUpDown
    Friend WithEvents _label28 As Label
    Friend WithEvents _kenyaUpDown As IntegerUpDown
    Friend WithEvents _label29 As Label
    Friend WithEvents _algeriaUpDown As IntegerUpDown
    Friend WithEvents _label30 As Label
    Friend WithEvents _ugandaUpDown As IntegerUpDown
    Friend WithEvents _label31 As Label
    Friend WithEvents _sudanUpDown As IntegerUpDown
    Friend WithEvents _label32 As Label
    Friend WithEvents _moroccoUpDown As IntegerUpDown
    Friend WithEvents _label33 As Label
    Friend WithEvents _ghanaUpDown As IntegerUpDown
    Friend WithEvents _label34 As Label
    Friend WithEvents _mozambiqueUpDown As IntegerUpDown
    Friend WithEvents _label38 As Label
    Friend WithEvents _ivoryCoastUpDown As IntegerUpDown
    Friend WithEvents _label39 As Label
    Friend WithEvents _madagascarUpDown As IntegerUpDown
    Friend WithEvents _label40 As Label
    Friend WithEvents _angolaUpDown As IntegerUpDown
    Friend WithEvents _label41 As Label
    Friend WithEvents _cameroonUpDown As IntegerUpDown
    Friend WithEvents _label42 As Label
    Friend WithEvents _nigerUpDown As IntegerUpDown
    Friend WithEvents _label43 As Label
    Friend WithEvents _burkinaFasoUpDown As IntegerUpDown
    Friend WithEvents _label44 As Label
    Friend WithEvents _maliUpDown As IntegerUpDown
    Friend WithEvents _label77 As Label
    Friend WithEvents _malawiUpDown As IntegerUpDown
    Friend WithEvents _label78 As Label
    Friend WithEvents _zambiaUpDown As IntegerUpDown
    Friend WithEvents _label79 As Label
    Friend WithEvents _senegalUpDown As IntegerUpDown
    Friend WithEvents _label80 As Label
    Friend WithEvents _zimbabweUpDown As IntegerUpDown
    Friend WithEvents _label81 As Label
    Friend WithEvents _chadUpDown As IntegerUpDown
    Friend WithEvents _label82 As Label
    Friend WithEvents _guineaUpDown As IntegerUpDown
    Friend WithEvents _label83 As Label
    Friend WithEvents _tunisiaUpDown As IntegerUpDown
    Friend WithEvents _label84 As Label
    Friend WithEvents _rwandaUpDown As IntegerUpDown
    Friend WithEvents _label85 As Label
    Friend WithEvents _southSudanUpDown As IntegerUpDown
    ''' <summary>
    ''' Slider.Value is a Double. VB's CInt rounds halves to the even number, so 2.5 becomes 2 and
    ''' 3.5 becomes 4 when a slider value is turned into an Integer.
    ''' </summary>
    Friend WithEvents _africaSlider As Slider
    Friend WithEvents _label204 As Label
    ''' <summary>
    ''' The max and min buttons are plain Click sources; what they set depends on whatever handler
    ''' names them.
    ''' </summary>
    Friend WithEvents _africaMaxButton As Button
    Friend WithEvents _africaMinButton As Button
    Friend WithEvents _label233 As Label
    ''' <summary>
    ''' From and to are independent up-downs, so a from value of 80 with a to value of 20 is a pair
    ''' the controls allow.
    ''' </summary>
    Friend WithEvents _fromAfricaUpDown As IntegerUpDown
    Friend WithEvents _label234 As Label
    Friend WithEvents _toAfricaUpDown As IntegerUpDown
    ''' <summary>
    ''' In this group the random button is named _randomAfricaButton, while the other regions put
    ''' the region first, as in _asiaRandomButton; handlers must use each exact name.
    ''' </summary>
    Friend WithEvents _randomAfricaButton As Button
    Friend WithEvents _artAsiaCanvas As Canvas
    Friend WithEvents _asiaMaxButton As Button
    Friend WithEvents _asiaMinButton As Button
    Friend WithEvents _label86 As Label
    ''' <summary>
    ''' Asia repeats the Africa pattern of one labelled IntegerUpDown per country, up to
    ''' _omanUpDown.
    ''' </summary>
    Friend WithEvents _chinaUpDown As IntegerUpDown
    Friend WithEvents _label87 As Label
    Friend WithEvents _indiaUpDown As IntegerUpDown
    Friend WithEvents _label88 As Label
    Friend WithEvents _indonesiaUpDown As IntegerUpDown
    Friend WithEvents _label89 As Label
    Friend WithEvents _pakistanUpDown As IntegerUpDown
    Friend WithEvents _label90 As Label
    Friend WithEvents _bangladeshUpDown As IntegerUpDown
    Friend WithEvents _label91 As Label
    Friend WithEvents _japanUpDown As IntegerUpDown
    Friend WithEvents _label92 As Label
    Friend WithEvents _philippinesUpDown As IntegerUpDown
    Friend WithEvents _label93 As Label
    Friend WithEvents _vietnamUpDown As IntegerUpDown
    Friend WithEvents _label94 As Label
    Friend WithEvents _iranUpDown As IntegerUpDown
    Friend WithEvents _label95 As Label
    Friend WithEvents _thailandUpDown As IntegerUpDown
    Friend WithEvents _label96 As Label
    Friend WithEvents _turkeyUpDown As IntegerUpDown
    Friend WithEvents _label97 As Label
    Friend WithEvents _burmaUpDown As IntegerUpDown
    Friend WithEvents _label98 As Label
    Friend WithEvents _southKoreaUpDown As IntegerUpDown
    Friend WithEvents _label99 As Label
    Friend WithEvents _russiaUpDown As IntegerUpDown
    Friend WithEvents _label100 As Label
    Friend WithEvents _iraqUpDown As IntegerUpDown
    Friend WithEvents _label101 As Label
    Friend WithEvents _malaysiaUpDown As IntegerUpDown
    Friend WithEvents _label102 As Label
    Friend WithEvents _uzbekistanUpDown As IntegerUpDown
    Friend WithEvents _label103 As Label
    Friend WithEvents _saudiArabiaUpDown As IntegerUpDown
    Friend WithEvents _label104 As Label
    Friend WithEvents _nepalUpDown As IntegerUpDown
    Friend WithEvents _label105 As Label
    Friend WithEvents _afghanistanUpDown As IntegerUpDown
    Friend WithEvents _label106 As Label
    Friend WithEvents _yemenUpDown As IntegerUpDown
    Friend WithEvents _label107 As Label
    Friend WithEvents _taiwanUpDown As IntegerUpDown
    Friend WithEvents _label108 As Label
    Friend WithEvents _sriLankaUpDown As IntegerUpDown
    Friend WithEvents _label109 As Label
    Friend WithEvents _kazakhstanUpDown As IntegerUpDown
    Friend WithEvents _label110 As Label
    Friend WithEvents _cambodiaUpDown As IntegerUpDown
    Friend WithEvents _label111 As Label
    Friend WithEvents _uaeUpDown As IntegerUpDown
    Friend WithEvents _label112 As Label
    Friend WithEvents _israelUpDown As IntegerUpDown
    Friend WithEvents _label113 As Label
    Friend WithEvents _tajikistanUpDown As IntegerUpDown
    Friend WithEvents _label114 As Label
    Friend WithEvents _laosUpDown As IntegerUpDown
    Friend WithEvents _label115 As Label
    Friend WithEvents _jordanUpDown As IntegerUpDown
    Friend WithEvents _label116 As Label
    Friend WithEvents _kyrgyzstanUpDown As IntegerUpDown
    Friend WithEvents _label117 As Label
    Friend WithEvents _turkmenistanUpDown As IntegerUpDown
    Friend WithEvents _label118 As Label
    Friend WithEvents _singaporeUpDown As IntegerUpDown
    Friend WithEvents _label119 As Label
    Friend WithEvents _lebanonUpDown As IntegerUpDown
    Friend WithEvents _label120 As Label
    Friend WithEvents _omanUpDown As IntegerUpDown
    ''' <summary>
    ''' The Asia group's slider is named _southAsiaSlider; Handles clauses must use that exact name.
    ''' </summary>
    Friend WithEvents _southAsiaSlider As Slider
    Friend WithEvents _label205 As Label
    Friend WithEvents _label235 As Label
    Friend WithEvents _fromAsiaUpDown As IntegerUpDown
    Friend WithEvents _label236 As Label
    Friend WithEvents _toAsiaUpDown As IntegerUpDown
    Friend WithEvents _asiaRandomButton As Button
    ''' <summary>
    ''' This canvas carries the Australasia name, while the controls declared inside its group use
    ''' an Oceania prefix; code must use each exact field name.
    ''' </summary>
    Friend WithEvents _artAustralasiaCanvas As Canvas
    Friend WithEvents _oceaniaMaxButton As Button
    Friend WithEvents _oceaniaMinButton As Button
    Friend WithEvents _label160 As Label
    ''' <summary>
    ''' One IntegerUpDown per country, from _australiaUpDown to _tongaUpDown.
    ''' </summary>
    Friend WithEvents _australiaUpDown As IntegerUpDown
    Friend WithEvents _label161 As Label
    Friend WithEvents _papuaNewGuineaUpDown As IntegerUpDown
    Friend WithEvents _label162 As Label
    Friend WithEvents _newZealandUpDown As IntegerUpDown
    Friend WithEvents _label163 As Label
    Friend WithEvents _fijiUpDown As IntegerUpDown
    Friend WithEvents _label164 As Label
    Friend WithEvents _solomonIslandsUpDown As IntegerUpDown
    Friend WithEvents _label165 As Label
    Friend WithEvents _vanuatuUpDown As IntegerUpDown
    Friend WithEvents _label166 As Label
    Friend WithEvents _samoaUpDown As IntegerUpDown
    Friend WithEvents _label167 As Label
    Friend WithEvents _kiribatiUpDown As IntegerUpDown
    Friend WithEvents _label168 As Label
    Friend WithEvents _tongaUpDown As IntegerUpDown
    Friend WithEvents _oceaniaSlider As Slider
    Friend WithEvents _label207 As Label
    Friend WithEvents _label237 As Label
    Friend WithEvents _fromOceaniaUpDown As IntegerUpDown
    Friend WithEvents _label238 As Label
    Friend WithEvents _toOceaniaUpDown As IntegerUpDown
    Friend WithEvents _oceaniaRandomButton As Button
    ''' <summary>
    ''' The Europe group repeats the same layout of max, min, country up-downs, slider, from, to and
    ''' random controls.
    ''' </summary>
    Friend WithEvents _artEuropeCanvas As Canvas
    Friend WithEvents _europeMaxButton As Button
    Friend WithEvents _europeMinButton As Button
    ''' <summary>
    ''' Label121, Label142, Label151 and Label172 have no leading underscore, and the Slovenia
    ''' up-down is named iSlovenia; references must match these names as they stand.
    ''' </summary>
    Friend WithEvents Label121 As Label
    Friend WithEvents _germanyUpDown As IntegerUpDown
    Friend WithEvents _label122 As Label
    Friend WithEvents _franceUpDown As IntegerUpDown
    Friend WithEvents _label123 As Label
    Friend WithEvents _unitedKingdomUpDown As IntegerUpDown
    Friend WithEvents _label124 As Label
    Friend WithEvents _italyUpDown As IntegerUpDown
    Friend WithEvents _label125 As Label
    Friend WithEvents _spainUpDown As IntegerUpDown
    Friend WithEvents _label126 As Label
    Friend WithEvents _ukraineUpDown As IntegerUpDown
    Friend WithEvents _label127 As Label
    Friend WithEvents _polandUpDown As IntegerUpDown
    Friend WithEvents _label128 As Label
    Friend WithEvents _romaniaUpDown As IntegerUpDown
    Friend WithEvents _label129 As Label
    Friend WithEvents _netherlandsUpDown As IntegerUpDown
    Friend WithEvents _label130 As Label
    Friend WithEvents _belgiumUpDown As IntegerUpDown
    Friend WithEvents _label131 As Label
    Friend WithEvents _greeceUpDown As IntegerUpDown
    Friend WithEvents _label132 As Label
    Friend WithEvents _portugalUpDown As IntegerUpDown
    Friend WithEvents _label133 As Label
    Friend WithEvents _czechRepublicUpDown As IntegerUpDown
    Friend WithEvents _label134 As Label
    Friend WithEvents _hungaryUpDown As IntegerUpDown
    Friend WithEvents _label135 As Label
    Friend WithEvents _swedenUpDown As IntegerUpDown
    Friend WithEvents _label136 As Label
    Friend WithEvents _belarusUpDown As IntegerUpDown
    Friend WithEvents _label137 As Label
    Friend WithEvents _austriaUpDown As IntegerUpDown
    Friend WithEvents _label138 As Label
    Friend WithEvents _switzerlandUpDown As IntegerUpDown
    Friend WithEvents _label139 As Label
    Friend WithEvents _bulgariaUpDown As IntegerUpDown
    Friend WithEvents _label140 As Label
    Friend WithEvents _serbiaUpDown As IntegerUpDown
    Friend WithEvents _label141 As Label
    Friend WithEvents _denmarkUpDown As IntegerUpDown
    Friend WithEvents Label142 As Label
    Friend WithEvents _finlandUpDown As IntegerUpDown
    Friend WithEvents _label143 As Label
    Friend WithEvents _slovakiaUpDown As IntegerUpDown
    Friend WithEvents _label144 As Label
    Friend WithEvents _norwayUpDown As IntegerUpDown
    Friend WithEvents _label145 As Label
    Friend WithEvents _georgiaUpDown As IntegerUpDown
    Friend WithEvents _label146 As Label
    Friend WithEvents _irelandUpDown As IntegerUpDown
    Friend WithEvents _label147 As Label
    Friend WithEvents _croatiaUpDown As IntegerUpDown
    Friend WithEvents _label148 As Label
    Friend WithEvents _bosniaHerzegovinaUpDown As IntegerUpDown
    Friend WithEvents _label149 As Label
    Friend WithEvents _moldovaUpDown As IntegerUpDown
    Friend WithEvents _label150 As Label
    Friend WithEvents _armeniaUpDown As IntegerUpDown
    Friend WithEvents Label151 As Label
    Friend WithEvents _lithuaniaUpDown As IntegerUpDown
    Friend WithEvents _label152 As Label
    Friend WithEvents _albaniaUpDown As IntegerUpDown
    Friend WithEvents _label153 As Label
    Friend WithEvents _macedoniaUpDown As IntegerUpDown
    Friend WithEvents _label154 As Label
    Friend WithEvents iSlovenia As IntegerUpDown
    Friend WithEvents _label155 As Label
    Friend WithEvents _latviaUpDown As IntegerUpDown
    Friend WithEvents _label156 As Label
    Friend WithEvents _kosovoUpDown As IntegerUpDown
    Friend WithEvents _label157 As Label
    Friend WithEvents _estoniaUpDown As IntegerUpDown
    Friend WithEvents _label158 As Label
    Friend WithEvents _cyprusUpDown As IntegerUpDown
    Friend WithEvents _label159 As Label
    Friend WithEvents _montenegroUpDown As IntegerUpDown
    ''' <summary>
    ''' The Europe slider is named _southEuropeSlider; renaming any WithEvents field breaks each
    ''' Handles clause that names it.
    ''' </summary>
    Friend WithEvents _southEuropeSlider As Slider
    Friend WithEvents _label206 As Label
    Friend WithEvents _label239 As Label
    Friend WithEvents _fromEuropeUpDown As IntegerUpDown
    Friend WithEvents _label240 As Label
    Friend WithEvents _toEuropeUpDown As IntegerUpDown
    Friend WithEvents _europeRandomButton As Button
    ''' <summary>
    ''' _random2Button is declared after the Europe random button as a separate field with its own
    ''' Click event.
    ''' </summary>
    Friend WithEvents _random2Button As Button
    Friend WithEvents _artNAmericaCanvas As Canvas
    Friend WithEvents _northAmericaMaxButton As Button
    Friend WithEvents _northAmericaMinButton As Button
    Friend WithEvents _label169 As Label
    ''' <summary>
    ''' North America follows the same pattern, with _fromNAUpDown and _toNAUpDown as its range pair
    ''' and _naRandomButton as its random button.
    ''' </summary>
    Friend WithEvents _unitedStatesUpDown As IntegerUpDown
    Friend WithEvents _label170 As Label
    Friend WithEvents _mexicoUpDown As IntegerUpDown
    Friend WithEvents _label171 As Label
    Friend WithEvents _canadaUpDown As IntegerUpDown
    Friend WithEvents Label172 As Label
    Friend WithEvents _guatemalaUpDown As IntegerUpDown
    Friend WithEvents _label173 As Label
    Friend WithEvents _cubaUpDown As IntegerUpDown
    Friend WithEvents _label174 As Label
    Friend WithEvents _haitiUpDown As IntegerUpDown
    Friend WithEvents _label175 As Label
    Friend WithEvents _dominicanRepublicUpDown As IntegerUpDown
    Friend WithEvents _label176 As Label
    Friend WithEvents _hondurasUpDown As IntegerUpDown
    Friend WithEvents _label177 As Label
    Friend WithEvents _elSalvadorUpDown As IntegerUpDown
    Friend WithEvents _label178 As Label
    Friend WithEvents _nicaraguaUpDown As IntegerUpDown
    Friend WithEvents _label179 As Label
    Friend WithEvents _costaRicaUpDown As IntegerUpDown
    Friend WithEvents _label180 As Label
    Friend WithEvents _panamaUpDown As IntegerUpDown
    Friend WithEvents _label181 As Label
    Friend WithEvents _jamaicaUpDown As IntegerUpDown
    Friend WithEvents _label182 As Label
    Friend WithEvents _trinidadTobagoUpDown As IntegerUpDown
    Friend WithEvents _label183 As Label
    Friend WithEvents _bahamasUpDown As IntegerUpDown
    Friend WithEvents _label184 As Label
    Friend WithEvents _belizeUpDown As IntegerUpDown
    Friend WithEvents _label185 As Label
    Friend WithEvents _barbadosUpDown As IntegerUpDown
    Friend WithEvents _northAmericaSlider As Slider
    Friend WithEvents _label208 As Label
    Friend WithEvents _label241 As Label
    Friend WithEvents _fromNAUpDown As IntegerUpDown
    Friend WithEvents _label242 As Label
    Friend WithEvents _toNAUpDown As IntegerUpDown
    Friend WithEvents _naRandomButton As Button
    Friend WithEvents _artSAmericaCanvas As Canvas
    Friend WithEvents _southAmericaMaxButton As Button
    Friend WithEvents _southAmericaMinButton As Button
    Friend WithEvents _label186 As Label
    ''' <summary>
    ''' South America uses _fromSAUpDown, _toSAUpDown and _saRandomButton in the same roles as the
    ''' other regions.
    ''' </summary>
    Friend WithEvents _brazilUpDown As IntegerUpDown
    Friend WithEvents _label187 As Label
    Friend WithEvents _colombiaUpDown As IntegerUpDown
    Friend WithEvents _label188 As Label
    Friend WithEvents _argentinaUpDown As IntegerUpDown
    Friend WithEvents _label189 As Label
    Friend WithEvents _peruUpDown As IntegerUpDown
    Friend WithEvents _label190 As Label
    Friend WithEvents _venezuelaUpDown As IntegerUpDown
    Friend WithEvents _label191 As Label
    Friend WithEvents _chileUpDown As IntegerUpDown
    Friend WithEvents _label192 As Label
    Friend WithEvents _ecuadorUpDown As IntegerUpDown
    Friend WithEvents _label193 As Label
    Friend WithEvents _boliviaUpDown As IntegerUpDown
    Friend WithEvents _label194 As Label
    Friend WithEvents _paraguayUpDown As IntegerUpDown
    Friend WithEvents _southAmericaSlider As Slider
    Friend WithEvents _label209 As Label
    Friend WithEvents _label243 As Label
    Friend WithEvents _fromSAUpDown As IntegerUpDown
    Friend WithEvents _label244 As Label
    Friend WithEvents _toSAUpDown As IntegerUpDown
    Friend WithEvents _saRandomButton As Button
    ''' <summary>
    ''' The contracts canvas groups the label, band, X factor, 360 and standard contract controls
    ''' that follow.
    ''' </summary>
    Friend WithEvents _contractsCanvas As Canvas
    Friend WithEvents _label67 As Label
    Friend WithEvents _normalLabelsComboBox As ComboBox
    Friend WithEvents _separator7 As Separator
    ''' <summary>
    ''' The band check box and the band combo box are separate controls; this declaration does not
    ''' make the combo box depend on the check box.
    ''' </summary>
    Friend WithEvents _bandMemberCheckBox As CheckBox
    Friend WithEvents _label68 As Label
    Friend WithEvents _whatBandComboBox As ComboBox
    Friend WithEvents _label69 As Label
    Friend WithEvents _clearLabels1Button As Button
    Friend WithEvents _aiAssignedComboBox As ComboBox
    Friend WithEvents _separator8 As Separator
    Friend WithEvents _label70 As Label
    Friend WithEvents _xfactorCurrentContractComboBox As ComboBox
    Friend WithEvents Label71 As Label
    Friend WithEvents _xfactorRoleComboBox As ComboBox
    Friend WithEvents _label72 As Label
    Friend WithEvents iXfactor_Length As IntegerUpDown
    Friend WithEvents _label73 As Label
    ''' <summary>
    ''' LongUpDown holds a Nullable(Of Long) with a maximum of 9,223,372,036,854,775,807; assigning
    ''' a value above 2,147,483,647 to an Integer throws an OverflowException.
    ''' </summary>
    Friend WithEvents _xfactorSalaryUpDown As LongUpDown
    Friend WithEvents _label74 As Label
    Friend WithEvents _label75 As Label
    Friend WithEvents _xfactorContinentComboBox As ComboBox
    Friend WithEvents _label76 As Label
    Friend WithEvents _xfactorCountryComboBox As ComboBox
    Friend WithEvents _label58 As Label
    Friend WithEvents _label59 As Label
    ''' <summary>
    ''' The 360 album counts are IntegerUpDowns, while the lump sum and marketing amounts are
    ''' LongUpDowns.
    ''' </summary>
    Friend WithEvents _i360AlbumsUpDown As IntegerUpDown
    Friend WithEvents _label60 As Label
    Friend WithEvents _i360AlbumsRemainingUpDown As IntegerUpDown
    Friend WithEvents _label196 As Label
    Friend WithEvents _i360LumpsumUpDown As LongUpDown
    ''' <summary>
    ''' Royalty and tour rate are Integer while the money amounts beside them are Long. In VB,
    ''' Integer plus Long widens to Long, so 2,000,000,000 plus 500,000,000 yields 2,500,000,000
    ''' instead of overflowing.
    ''' </summary>
    Friend WithEvents _i360RoyaltyUpDown As IntegerUpDown
    Friend WithEvents _label197 As Label
    Friend WithEvents _i360TourRateUpDown As IntegerUpDown
    Friend WithEvents _label198 As Label
    Friend WithEvents _i360AlbumMarketingUpDown As LongUpDown
    Friend WithEvents _label199 As Label
    Friend WithEvents _label200 As Label
    Friend WithEvents _i360TourMarketingUpDown As LongUpDown
    Friend WithEvents _label201 As Label
    Friend WithEvents _labels360ComboBox As ComboBox
    Friend WithEvents _clearLabels2Button As Button
    ''' <summary>
    ''' The enable check box is a separate field; nothing in these declarations turns the 360
    ''' controls on or off when it changes.
    ''' </summary>
    Friend WithEvents _enable360CheckBox As CheckBox
    Friend WithEvents _label57 As Label
    ''' <summary>
    ''' bAutoCreate keeps its name as it stands, without the underscore prefix that most fields here
    ''' use.
    ''' </summary>
    Friend WithEvents bAutoCreate As Button
    Friend WithEvents _label61 As Label
    ''' <summary>
    ''' The standard contract uses Integer up-downs for album counts and rates and Long up-downs for
    ''' advance and sign-on amounts, the same split as the 360 controls.
    ''' </summary>
    Friend WithEvents _albumsUpDown As IntegerUpDown
    Friend WithEvents _label62 As Label
    Friend WithEvents _albumsRemainingUpDown As IntegerUpDown
    Friend WithEvents _label63 As Label
    Friend WithEvents _advanceUpDown As LongUpDown
    Friend WithEvents _label64 As Label
    Friend WithEvents _signonUpDown As LongUpDown
    Friend WithEvents _label65 As Label
    Friend WithEvents _royaltyUpDown As IntegerUpDown
    Friend WithEvents _label66 As Label
    Friend WithEvents _tourRateUpDown As IntegerUpDown
    Friend WithEvents _deleteAllButton As Button
    Friend WithEvents _filtersButton As Button
    ''' <summary>
    ''' The filters button, border and canvas are three fields; showing or hiding the filter panel
    ''' means changing whichever of them the handler targets.
    ''' </summary>
    Friend WithEvents _filtersBorder As Border
    Friend WithEvents _filtersCanvas As Canvas
    Friend WithEvents _label210 As Label
    Friend WithEvents _label211 As Label
    ''' <summary>
    ''' Its Text is an empty String when cleared, so a search with no text has to be handled on
    ''' purpose.
    ''' </summary>
    Friend WithEvents _nameSearchTextBox As TextBox
    Friend WithEvents bNameSearch As Button
    Friend WithEvents _label212 As Label
    Friend WithEvents _filterGenderComboBox As ComboBox
    Friend WithEvents _label214 As Label
    Friend WithEvents _filterGenreComboBox As ComboBox
    Friend WithEvents _label215 As Label
    Friend WithEvents _filterContinentComboBox As ComboBox
    Friend WithEvents _label216 As Label
    ''' <summary>
    ''' Each ability filter has an A and a B up-down with no link between them, so A may be set
    ''' above B; either may also be Nothing when emptied.
    ''' </summary>
    Friend WithEvents _filterAbility1AUpDown As IntegerUpDown
    Friend WithEvents _filterAbility1BUpDown As IntegerUpDown
    Friend WithEvents _label217 As Label
    Friend WithEvents _filterAbility1ComboBox As ComboBox
    Friend WithEvents _label218 As Label
    Friend WithEvents _filterAbility2AUpDown As IntegerUpDown
    Friend WithEvents _filterAbility2BUpDown As IntegerUpDown
    Friend WithEvents _label219 As Label
    Friend WithEvents _filterAbility2ComboBox As ComboBox
    ''' <summary>
    ''' Apply, reset and the two sort buttons are separate Click sources.
    ''' </summary>
    Friend WithEvents _applyFilterButton As Button
    Friend WithEvents _filterResetButton As Button
    Friend WithEvents _abcButton As Button
    Friend WithEvents _zyxButton As Button
    ''' <summary>
    ''' Label.Content is an Object, so assigning an Integer count shows its ToString form.
    ''' </summary>
    Friend WithEvents _totalArtistsLabel As Label

End Class
