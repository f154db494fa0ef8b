' Declares the per-instance state and the named control references for a WPF UserControl. Because
' the class is Partial, every other part of User_Bands shares these fields. Eight private fields
' hold integer positions and Boolean modes, and all of them start at 0 or False when the control
' is built. The Friend WithEvents fields reference a band ListBox and six buttons, a canvas of
' name, place, genre and rating inputs, and one spinner per country. The countries come in six
' continent groups, each with its own slider and Max/Min buttons, followed by two sets of contract
' inputs and a band-members canvas. The System.Data.SQLite import puts that library's types in
' scope for this file only.
Imports System.Data.SQLite

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class User_Bands
    Inherits System.Windows.Controls.UserControl

#Region "Declarations"

    ''' <summary>
    ''' Dim at class scope declares a Private field, so these eight are reachable from every part of
    ''' this partial class but not from other classes. Integers start at 0, whereas
    ''' ListBox.SelectedIndex reads -1 when nothing is selected, so a 0 stored here does not by
    ''' itself mean that an item was chosen.
    ''' </summary>
    Dim _selectedIndex As Integer
    ''' <summary>
    ''' _shownBandIndex and _selectedIndex are separate fields with nothing in their declarations
    ''' tying them together, so code that needs them to agree has to assign both.
    ''' </summary>
    Dim _shownBandIndex As Integer
    ''' <summary>
    ''' _filterIndex also starts at 0, which is the index of a first item rather than the -1 a
    ''' Selector reports for no selection.
    ''' </summary>
    Dim _filterIndex As Integer
    ''' <summary>
    ''' The four Boolean fields start False at construction and change only where code assigns them,
    ''' since no initializer here gives them another starting value.
    ''' </summary>
    Dim _isLoading As Boolean
    Dim _isFiltering As Boolean
    Dim _isEditMode As Boolean
    Dim _listAllBands As Boolean
    ''' <summary>
    ''' _bandRow is an Int32, so any row number kept here starts at 0 and is limited to
    ''' 2,147,483,647.
    ''' </summary>
    Dim _bandRow As Integer

#End Region

    ''' <summary>
    ''' Friend lets any code in the same assembly read or replace this reference. Under WithEvents,
    ''' assigning a different ListBox detaches Handles-bound handlers from the old instance and
    ''' attaches them to the new one. The field is Nothing until assigned, so a member access before
    ''' that throws NullReferenceException.
    ''' </summary>
    Friend WithEvents lBands As System.Windows.Controls.ListBox
    ''' <summary>
    ''' bDeleteBand, bNewBand, bPersonal, bReputation, bContract and bMembers are six independent
    ''' Button fields. Each raises its own Click event, which any part of the class can bind with a
    ''' Handles clause.
    ''' </summary>
    Friend WithEvents bDeleteBand As System.Windows.Controls.Button
    Friend WithEvents bNewBand As System.Windows.Controls.Button
    Friend WithEvents bPersonal As System.Windows.Controls.Button
    Friend WithEvents bReputation As System.Windows.Controls.Button
    Friend WithEvents bContract As System.Windows.Controls.Button
    Friend WithEvents bMembers As System.Windows.Controls.Button
    ''' <summary>
    ''' CPersonal is typed as Canvas, which places each child at its attached Canvas.Left and
    ''' Canvas.Top offsets rather than by layout flow. Repositioning a control inside it therefore
    ''' means editing that control's coordinates.
    ''' </summary>
    Friend WithEvents CPersonal As System.Windows.Controls.Canvas
    Friend WithEvents Label3 As System.Windows.Controls.Label
    ''' <summary>
    ''' A WPF TextBox gives a zero-length string, not Nothing, when it is empty. A blank-name check
    ''' on txtBandName.Text must therefore test length or whitespace.
    ''' </summary>
    Friend WithEvents txtBandName As System.Windows.Controls.TextBox
    Friend WithEvents Label7 As System.Windows.Controls.Label
    ''' <summary>
    ''' cboContinent and cboCountry are separate fields. A ComboBox reports SelectedIndex -1 and
    ''' SelectedItem Nothing while nothing is picked, so code reading either one must handle that
    ''' case.
    ''' </summary>
    Friend WithEvents cboContinent As System.Windows.Controls.ComboBox
    Friend WithEvents Label8 As System.Windows.Controls.Label
    Friend WithEvents cboCountry As System.Windows.Controls.ComboBox
    Friend WithEvents Label20 As System.Windows.Controls.Label
    Friend WithEvents cboGenre As System.Windows.Controls.ComboBox
    Friend WithEvents Label18 As System.Windows.Controls.Label
    Friend WithEvents Separator3 As System.Windows.Controls.Separator
    Friend WithEvents Label11 As System.Windows.Controls.Label
    ''' <summary>
    ''' Xceed IntegerUpDown exposes Value as Nullable(Of Integer), and a cleared box yields Nothing.
    ''' Arithmetic on ILive, iCurrentRating, iPotentialRating or any other spinner here therefore
    ''' needs GetValueOrDefault or a HasValue check. Minimum and Maximum clamp what the user can
    ''' enter.
    ''' </summary>
    Friend WithEvents ILive As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label35 As System.Windows.Controls.Label
    Friend WithEvents iCurrentRating As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label36 As System.Windows.Controls.Label
    Friend WithEvents iPotentialRating As Xceed.Wpf.Toolkit.IntegerUpDown
    ''' <summary>
    ''' WPF CheckBox.IsChecked is Nullable(Of Boolean). A VB If on a Nothing value takes the Else
    ''' branch, so an unset chkSuperstar or chk1HitWonder behaves like an unchecked one in such
    ''' tests.
    ''' </summary>
    Friend WithEvents chkSuperstar As System.Windows.Controls.CheckBox
    Friend WithEvents chk1HitWonder As System.Windows.Controls.CheckBox
    Friend WithEvents Separator5 As System.Windows.Controls.Separator
    Friend WithEvents Label9 As System.Windows.Controls.Label
    ''' <summary>
    ''' IRecording, iAbility and iDancing are IntegerUpDowns like the rating spinners above, so the
    ''' same Nothing-on-empty rule applies to their Value.
    ''' </summary>
    Friend WithEvents IRecording As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label4 As System.Windows.Controls.Label
    Friend WithEvents iAbility As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label15 As System.Windows.Controls.Label
    Friend WithEvents iDancing As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label16 As System.Windows.Controls.Label
    Friend WithEvents Label41 As System.Windows.Controls.Label
    ''' <summary>
    ''' The Africa group is 13 Label and IntegerUpDown pairs, from iCameroon through iSouthSudan.
    ''' They are separate named fields rather than an array or collection, so code that touches the
    ''' whole group has to name each control. Adding a country means declaring another pair.
    ''' </summary>
    Friend WithEvents iCameroon As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label42 As System.Windows.Controls.Label
    Friend WithEvents iNiger As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label43 As System.Windows.Controls.Label
    Friend WithEvents iBurkinaFaso As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label44 As System.Windows.Controls.Label
    Friend WithEvents iMali As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label77 As System.Windows.Controls.Label
    Friend WithEvents iMalawi As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label78 As System.Windows.Controls.Label
    Friend WithEvents iZambia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label79 As System.Windows.Controls.Label
    Friend WithEvents iSenegal As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label80 As System.Windows.Controls.Label
    Friend WithEvents iZimbabwe As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label81 As System.Windows.Controls.Label
    Friend WithEvents iChad As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label82 As System.Windows.Controls.Label
    Friend WithEvents iGuinea As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label83 As System.Windows.Controls.Label
    Friend WithEvents iTunisia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label84 As System.Windows.Controls.Label
    Friend WithEvents iRwanda As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label85 As System.Windows.Controls.Label
    Friend WithEvents iSouthSudan As Xceed.Wpf.Toolkit.IntegerUpDown
    ''' <summary>
    ''' Slider.Value is a Double, and a WPF Slider runs from 0 to 10 unless Minimum and Maximum are
    ''' set. Moving a slider value into an Integer spinner needs a conversion, and VB CInt rounds
    ''' halves to even: 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Friend WithEvents sAfricaSlider As System.Windows.Controls.Slider
    Friend WithEvents Label204 As System.Windows.Controls.Label
    ''' <summary>
    ''' bAfricaMax and bAfricaMin are declared after the Africa slider. In every other group, the
    ''' Max/Min pair comes right after the group's canvas.
    ''' </summary>
    Friend WithEvents bAfricaMax As System.Windows.Controls.Button
    Friend WithEvents bAfricaMin As System.Windows.Controls.Button
    ''' <summary>
    ''' cArt_Asia is declared as a Canvas. The Asia group that follows is 35 spinners from iChina
    ''' through iOman, together with bAsiaMax, bAsiaMin and SAsiaSlider.
    ''' </summary>
    Friend WithEvents cArt_Asia As System.Windows.Controls.Canvas
    Friend WithEvents bAsiaMax As System.Windows.Controls.Button
    Friend WithEvents bAsiaMin As System.Windows.Controls.Button
    Friend WithEvents Label86 As System.Windows.Controls.Label
    Friend WithEvents iChina As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label87 As System.Windows.Controls.Label
    Friend WithEvents iIndia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label88 As System.Windows.Controls.Label
    Friend WithEvents iIndonesia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label89 As System.Windows.Controls.Label
    Friend WithEvents iPakistan As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label90 As System.Windows.Controls.Label
    Friend WithEvents iBangladesh As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label91 As System.Windows.Controls.Label
    Friend WithEvents iJapan As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label92 As System.Windows.Controls.Label
    Friend WithEvents iPhilippines As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label93 As System.Windows.Controls.Label
    Friend WithEvents iVietnam As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label94 As System.Windows.Controls.Label
    Friend WithEvents iIran As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label95 As System.Windows.Controls.Label
    Friend WithEvents iThailand As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label96 As System.Windows.Controls.Label
    Friend WithEvents iTurkey As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label97 As System.Windows.Controls.Label
    Friend WithEvents iBurma As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label98 As System.Windows.Controls.Label
    Friend WithEvents iSouthKorea As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label99 As System.Windows.Controls.Label
    Friend WithEvents iRussia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label100 As System.Windows.Controls.Label
    Friend WithEvents iIraq As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label101 As System.Windows.Controls.Label
    Friend WithEvents iMalaysia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label102 As System.Windows.Controls.Label
    Friend WithEvents iUzbekistan As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label103 As System.Windows.Controls.Label
    Friend WithEvents iSaudiArabia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label104 As System.Windows.Controls.Label
    Friend WithEvents iNepal As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label105 As System.Windows.Controls.Label
    Friend WithEvents iAfghanistan As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label106 As System.Windows.Controls.Label
    Friend WithEvents iYemen As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label107 As System.Windows.Controls.Label
    Friend WithEvents iTaiwan As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label108 As System.Windows.Controls.Label
    Friend WithEvents iSriLanka As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label109 As System.Windows.Controls.Label
    Friend WithEvents iKazakhstan As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label110 As System.Windows.Controls.Label
    Friend WithEvents iCambodia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label111 As System.Windows.Controls.Label
    Friend WithEvents iUAE As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label112 As System.Windows.Controls.Label
    Friend WithEvents iIsrael As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label113 As System.Windows.Controls.Label
    Friend WithEvents iTajikistan As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label114 As System.Windows.Controls.Label
    Friend WithEvents iLaos As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label115 As System.Windows.Controls.Label
    Friend WithEvents iJordan As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label116 As System.Windows.Controls.Label
    Friend WithEvents iKyrgyzstan As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label117 As System.Windows.Controls.Label
    Friend WithEvents iTurkmenistan As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label118 As System.Windows.Controls.Label
    Friend WithEvents iSingapore As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label119 As System.Windows.Controls.Label
    Friend WithEvents iLebanon As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label120 As System.Windows.Controls.Label
    Friend WithEvents iOman As Xceed.Wpf.Toolkit.IntegerUpDown
    ''' <summary>
    ''' SAsiaSlider starts with a capital S, while sAfricaSlider starts with a lower-case s. VB
    ''' identifiers are case-insensitive, so a reference spelled in either case reaches the same
    ''' field.
    ''' </summary>
    Friend WithEvents SAsiaSlider As System.Windows.Controls.Slider
    Friend WithEvents Label205 As System.Windows.Controls.Label
    ''' <summary>
    ''' The cArt_Australasia group holds nine spinners from iAustralia through iTonga. Its buttons
    ''' are spelled bOceaniaMax and bOceaniaMin, but its slider is sOceanaSlider, and each name must
    ''' be used with exactly those letters because only case is ignored.
    ''' </summary>
    Friend WithEvents cArt_Australasia As System.Windows.Controls.Canvas
    Friend WithEvents bOceaniaMax As System.Windows.Controls.Button
    Friend WithEvents bOceaniaMin As System.Windows.Controls.Button
    Friend WithEvents Label160 As System.Windows.Controls.Label
    Friend WithEvents iAustralia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label161 As System.Windows.Controls.Label
    Friend WithEvents iPapuaNewGuinea As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label162 As System.Windows.Controls.Label
    Friend WithEvents iNewZealand As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label163 As System.Windows.Controls.Label
    Friend WithEvents iFiji As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label164 As System.Windows.Controls.Label
    Friend WithEvents iSolomonIslands As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label165 As System.Windows.Controls.Label
    Friend WithEvents iVanuatu As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label166 As System.Windows.Controls.Label
    Friend WithEvents iSamoa As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label167 As System.Windows.Controls.Label
    Friend WithEvents iKiribati As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label168 As System.Windows.Controls.Label
    Friend WithEvents iTonga As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents sOceanaSlider As System.Windows.Controls.Slider
    Friend WithEvents Label207 As System.Windows.Controls.Label
    ''' <summary>
    ''' cArt_Europe begins the largest group: 39 spinners from iGermany through iMontenegro, with
    ''' bEuropeMax, bEuropeMin and SEuropeSlider.
    ''' </summary>
    Friend WithEvents cArt_Europe As System.Windows.Controls.Canvas
    Friend WithEvents bEuropeMax As System.Windows.Controls.Button
    Friend WithEvents bEuropeMin As System.Windows.Controls.Button
    Friend WithEvents Label121 As System.Windows.Controls.Label
    Friend WithEvents iGermany As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label122 As System.Windows.Controls.Label
    Friend WithEvents iFrance As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label123 As System.Windows.Controls.Label
    Friend WithEvents iUnitedKingdom As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label124 As System.Windows.Controls.Label
    Friend WithEvents iItaly As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label125 As System.Windows.Controls.Label
    Friend WithEvents iSpain As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label126 As System.Windows.Controls.Label
    Friend WithEvents iUkraine As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label127 As System.Windows.Controls.Label
    Friend WithEvents iPoland As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label128 As System.Windows.Controls.Label
    Friend WithEvents iRomania As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label129 As System.Windows.Controls.Label
    Friend WithEvents iNetherlands As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label130 As System.Windows.Controls.Label
    Friend WithEvents iBelgium As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label131 As System.Windows.Controls.Label
    Friend WithEvents iGreece As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label132 As System.Windows.Controls.Label
    Friend WithEvents iPortugal As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label133 As System.Windows.Controls.Label
    Friend WithEvents iCzechRepublic As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label134 As System.Windows.Controls.Label
    Friend WithEvents iHungary As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label135 As System.Windows.Controls.Label
    Friend WithEvents iSweden As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label136 As System.Windows.Controls.Label
    Friend WithEvents iBelarus As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label137 As System.Windows.Controls.Label
    Friend WithEvents iAustria As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label138 As System.Windows.Controls.Label
    Friend WithEvents iSwitzerland As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label139 As System.Windows.Controls.Label
    Friend WithEvents iBulgaria As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label140 As System.Windows.Controls.Label
    Friend WithEvents iSerbia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label141 As System.Windows.Controls.Label
    Friend WithEvents iDenmark As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label142 As System.Windows.Controls.Label
    Friend WithEvents iFinland As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label143 As System.Windows.Controls.Label
    Friend WithEvents iSlovakia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label144 As System.Windows.Controls.Label
    Friend WithEvents iNorway As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label145 As System.Windows.Controls.Label
    Friend WithEvents iGeorgia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label146 As System.Windows.Controls.Label
    Friend WithEvents iIreland As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label147 As System.Windows.Controls.Label
    Friend WithEvents iCroatia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label148 As System.Windows.Controls.Label
    Friend WithEvents iBosniaandHerzegovina As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label149 As System.Windows.Controls.Label
    Friend WithEvents iMoldova As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label150 As System.Windows.Controls.Label
    Friend WithEvents iArmenia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label151 As System.Windows.Controls.Label
    Friend WithEvents iLithuania As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label152 As System.Windows.Controls.Label
    Friend WithEvents iAlbania As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label153 As System.Windows.Controls.Label
    Friend WithEvents iMacedonia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label154 As System.Windows.Controls.Label
    Friend WithEvents iSlovenia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label155 As System.Windows.Controls.Label
    Friend WithEvents iLatvia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label156 As System.Windows.Controls.Label
    Friend WithEvents iKosovo As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label157 As System.Windows.Controls.Label
    Friend WithEvents iEstonia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label158 As System.Windows.Controls.Label
    Friend WithEvents iCyprus As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label159 As System.Windows.Controls.Label
    Friend WithEvents iMontenegro As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents SEuropeSlider As System.Windows.Controls.Slider
    Friend WithEvents Label206 As System.Windows.Controls.Label
    ''' <summary>
    ''' cArt_NAmerica groups 17 spinners from iUnitedStates through iBarbados with bNAmericaMax,
    ''' bNAmericaMin and sNAmericaSlider.
    ''' </summary>
    Friend WithEvents cArt_NAmerica As System.Windows.Controls.Canvas
    Friend WithEvents bNAmericaMax As System.Windows.Controls.Button
    Friend WithEvents bNAmericaMin As System.Windows.Controls.Button
    Friend WithEvents Label169 As System.Windows.Controls.Label
    Friend WithEvents iUnitedStates As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label170 As System.Windows.Controls.Label
    Friend WithEvents iMexico As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label171 As System.Windows.Controls.Label
    Friend WithEvents iCanada As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label172 As System.Windows.Controls.Label
    Friend WithEvents iGuatemala As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label173 As System.Windows.Controls.Label
    Friend WithEvents iCuba As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label174 As System.Windows.Controls.Label
    Friend WithEvents iHaiti As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label175 As System.Windows.Controls.Label
    Friend WithEvents iDominicanRepublic As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label176 As System.Windows.Controls.Label
    Friend WithEvents iHonduras As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label177 As System.Windows.Controls.Label
    Friend WithEvents iElSalvador As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label178 As System.Windows.Controls.Label
    Friend WithEvents iNicaragua As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label179 As System.Windows.Controls.Label
    Friend WithEvents iCostaRica As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label180 As System.Windows.Controls.Label
    Friend WithEvents iPanama As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label181 As System.Windows.Controls.Label
    Friend WithEvents iJamaica As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label182 As System.Windows.Controls.Label
    Friend WithEvents iTrinidadandTobago As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label183 As System.Windows.Controls.Label
    Friend WithEvents iBahamas As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label184 As System.Windows.Controls.Label
    Friend WithEvents iBelize As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label185 As System.Windows.Controls.Label
    Friend WithEvents iBarbados As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents sNAmericaSlider As System.Windows.Controls.Slider
    Friend WithEvents Label208 As System.Windows.Controls.Label
    ''' <summary>
    ''' cArt_SAmerica groups nine spinners from iBrazil through iParaguay with bSAmericaMax,
    ''' bSAmericaMin and sSAmericaSlider.
    ''' </summary>
    Friend WithEvents cArt_SAmerica As System.Windows.Controls.Canvas
    Friend WithEvents bSAmericaMax As System.Windows.Controls.Button
    Friend WithEvents bSAmericaMin As System.Windows.Controls.Button
    Friend WithEvents Label186 As System.Windows.Controls.Label
    Friend WithEvents iBrazil As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label187 As System.Windows.Controls.Label
    Friend WithEvents iColombia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label188 As System.Windows.Controls.Label
    Friend WithEvents iArgentina As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label189 As System.Windows.Controls.Label
    Friend WithEvents iPeru As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label190 As System.Windows.Controls.Label
    Friend WithEvents iVenezuela As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label191 As System.Windows.Controls.Label
    Friend WithEvents iChile As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label192 As System.Windows.Controls.Label
    Friend WithEvents iEcuador As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label193 As System.Windows.Controls.Label
    Friend WithEvents iBolivia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label194 As System.Windows.Controls.Label
    Friend WithEvents iParaguay As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents sSAmericaSlider As System.Windows.Controls.Slider
    Friend WithEvents Label209 As System.Windows.Controls.Label
    ''' <summary>
    ''' cContracts is followed by two parallel sets of contract inputs: a normal set ending with
    ''' cboNormal_Labels and bClearlabels1, and a 360 set ending with cbo360Labels, bClearlabels2
    ''' and chkEnable360.
    ''' </summary>
    Friend WithEvents cContracts As System.Windows.Controls.Canvas
    Friend WithEvents Label61 As System.Windows.Controls.Label
    Friend WithEvents iAlbums As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label62 As System.Windows.Controls.Label
    Friend WithEvents iAlbumsRemaining As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label63 As System.Windows.Controls.Label
    ''' <summary>
    ''' iAdvance and iSignon are LongUpDowns whose Value is Nullable(Of Long), while the album
    ''' counts, royalty and tour rate use Integer spinners. For example, 3,000,000,000 fits in
    ''' iAdvance, but converting it to Integer with CInt throws OverflowException because it exceeds
    ''' 2,147,483,647.
    ''' </summary>
    Friend WithEvents iAdvance As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents Label64 As System.Windows.Controls.Label
    Friend WithEvents iSignon As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents Label65 As System.Windows.Controls.Label
    Friend WithEvents iRoyalty As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label66 As System.Windows.Controls.Label
    Friend WithEvents iTourRate As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label67 As System.Windows.Controls.Label
    ''' <summary>
    ''' cboNormal_Labels is a ComboBox, so its SelectedItem is Nothing and its SelectedIndex is -1
    ''' until a label is picked.
    ''' </summary>
    Friend WithEvents cboNormal_Labels As System.Windows.Controls.ComboBox
    Friend WithEvents Separator7 As System.Windows.Controls.Separator
    ''' <summary>
    ''' bClearlabels1 is declared next to cboNormal_Labels, just as bClearlabels2 sits next to
    ''' cbo360Labels. Each is a separate Button with its own Click event.
    ''' </summary>
    Friend WithEvents bClearlabels1 As System.Windows.Controls.Button
    Friend WithEvents Label58 As System.Windows.Controls.Label
    Friend WithEvents Label59 As System.Windows.Controls.Label
    ''' <summary>
    ''' The 360 set mirrors the normal one. i360_Albums, i360_AlbumsRemaining, i360_Royalty and
    ''' i360_TourRate are Integer spinners, while i360_Lumpsum, i360_AlbumMarketing and
    ''' i360_TourMarketing are Long spinners, so the same Integer-versus-Long overflow limit applies
    ''' between them.
    ''' </summary>
    Friend WithEvents i360_Albums As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label60 As System.Windows.Controls.Label
    Friend WithEvents i360_AlbumsRemaining As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label196 As System.Windows.Controls.Label
    ''' <summary>
    ''' i360_Lumpsum is a LongUpDown, so its Value is Nullable(Of Long) and needs the same HasValue
    ''' handling before it is summed or compared.
    ''' </summary>
    Friend WithEvents i360_Lumpsum As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents i360_Royalty As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label197 As System.Windows.Controls.Label
    Friend WithEvents i360_TourRate As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents Label198 As System.Windows.Controls.Label
    Friend WithEvents i360_AlbumMarketing As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents Label199 As System.Windows.Controls.Label
    Friend WithEvents Label200 As System.Windows.Controls.Label
    Friend WithEvents i360_TourMarketing As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents Label201 As System.Windows.Controls.Label
    ''' <summary>
    ''' cbo360Labels is a ComboBox separate from cboNormal_Labels, and selecting in one does not
    ''' change the other.
    ''' </summary>
    Friend WithEvents cbo360Labels As System.Windows.Controls.ComboBox
    Friend WithEvents bClearlabels2 As System.Windows.Controls.Button
    ''' <summary>
    ''' chkEnable360.IsChecked is Nullable(Of Boolean) like the other check boxes, so an unset state
    ''' reads as Nothing rather than False.
    ''' </summary>
    Friend WithEvents chkEnable360 As System.Windows.Controls.CheckBox
    Friend WithEvents Label57 As System.Windows.Controls.Label
    ''' <summary>
    ''' CBandMembers is another Canvas, declared with cboBandType and lMembertype. Like the other
    ''' canvases, it positions children by attached Left and Top offsets.
    ''' </summary>
    Friend WithEvents CBandMembers As System.Windows.Controls.Canvas
    Friend WithEvents Label5 As System.Windows.Controls.Label
    Friend WithEvents cboBandType As System.Windows.Controls.ComboBox
    ''' <summary>
    ''' lMembertype is a second ListBox whose SelectedIndex is independent of lBands. A selection in
    ''' one leaves the other unchanged, and each reads -1 when empty.
    ''' </summary>
    Friend WithEvents lMembertype As System.Windows.Controls.ListBox
    ''' <summary>
    ''' Label2 is the last field. The labels are declared WithEvents like the inputs, so their
    ''' events can also be bound with Handles clauses.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Controls.Label

End Class
