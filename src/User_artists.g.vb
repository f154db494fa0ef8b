Imports System.Windows
Imports System.Windows.Controls

Partial Public NotInheritable Class User_artists
    Inherits System.Windows.Controls.UserControl
    Implements System.Windows.Markup.IComponentConnector

    Private _initialized As Boolean

    '''<summary>
    '''InitializeComponent
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "4.0.0.0")>  _
    Public Sub InitializeComponent() Implements System.Windows.Markup.IComponentConnector.InitializeComponent
        If _initialized Then
            Return
        End If
        _initialized = true
        Dim resourceLocater As System.Uri = New System.Uri("/R2S_Editor;component/user_controls/user_artists.xaml", System.UriKind.Relative)
        System.Windows.Application.LoadComponent(Me, resourceLocater)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "10.0.12.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Maintainability", "CA1502:AvoidExcessiveComplexity"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1800:DoNotCastUnnecessarily")>  _
    Sub System_Windows_Markup_IComponentConnector_Connect(ByVal connectionId As Integer, ByVal target As Object) Implements System.Windows.Markup.IComponentConnector.Connect
        If (connectionId = 1) Then
            Me._artistsList = CType(target,System.Windows.Controls.ListBox)
            Return
        End If
        If (connectionId = 2) Then
            Me._newArtistButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 3) Then
            Me._label211 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 4) Then
            Me._nameSearchTextBox = CType(target,System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 5) Then
            Me.bNameSearch = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 6) Then
            Me._label212 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 7) Then
            Me._filterGenderComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 8) Then
            Me._label214 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 9) Then
            Me._filterGenreComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 10) Then
            Me._label215 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 11) Then
            Me._filterContinentComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 12) Then
            Me._label216 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 13) Then
            Me._filterAbility1AUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 14) Then
            Me._filterAbility1BUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 15) Then
            Me._label217 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 16) Then
            Me._filterAbility1ComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 17) Then
            Me._label218 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 18) Then
            Me._filterAbility2AUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 19) Then
            Me._filterAbility2BUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 20) Then
            Me._label219 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 21) Then
            Me._filterAbility2ComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 22) Then
            Me._applyFilterButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 23) Then
            Me._filterResetButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 24) Then
            Me._abcButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 25) Then
            Me._zyxButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 26) Then
            Me._totalArtistsLabel = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 27) Then
            Me._personalButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 28) Then
            Me._reputationButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 29) Then
            Me._contractsButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 30) Then
            Me.cPersonal = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 31) Then
            Me._label3 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 32) Then
            Me.txtFirstname = CType(target,System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 33) Then
            Me._label4 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 34) Then
            Me._surnameTextBox = CType(target,System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 35) Then
            Me._label5 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 36) Then
            Me._artistDatePicker = CType(target,System.Windows.Controls.DatePicker)
            Return
        End If
        If (connectionId = 37) Then
            Me._label6 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 38) Then
            Me._genderComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 39) Then
            Me._label7 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 40) Then
            Me._continentComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 41) Then
            Me._label8 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 42) Then
            Me._countryComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 43) Then
            Me._label11 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 44) Then
            Me._liveUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 45) Then
            Me._label20 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 46) Then
            Me._genreComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 47) Then
            Me._label21 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 48) Then
            Me._roleComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 49) Then
            Me._label35 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 50) Then
            Me._currentRatingUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 51) Then
            Me._label36 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 52) Then
            Me._potentialRatingUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 53) Then
            Me._superstarCheckBox = CType(target,System.Windows.Controls.CheckBox)
            Return
        End If
        If (connectionId = 54) Then
            Me._oneHitWonderCheckBox = CType(target,System.Windows.Controls.CheckBox)
            Return
        End If
        If (connectionId = 55) Then
            Me._label10 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 56) Then
            Me._language1ComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 57) Then
            Me._label12 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 58) Then
            Me._language2ComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 59) Then
            Me._label13 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 60) Then
            Me._language3ComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 61) Then
            Me._label9 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 62) Then
            Me._recordingUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 63) Then
            Me._label14 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 64) Then
            Me._abilityUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 65) Then
            Me._label15 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 66) Then
            Me._dancingUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 67) Then
            Me._label16 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 68) Then
            Me._professionalismUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 69) Then
            Me._label17 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 70) Then
            Me._patienceUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 71) Then
            Me._label18 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 72) Then
            Me._creativityUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 73) Then
            Me._label19 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 74) Then
            Me._fashionUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 75) Then
            Me._label37 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 76) Then
            Me._charismaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 77) Then
            Me._label45 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 78) Then
            Me._adaptabilityUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 79) Then
            Me._label46 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 80) Then
            Me._visualUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 81) Then
            Me._label48 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 82) Then
            Me._learningUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 83) Then
            Me._label49 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 84) Then
            Me._responsibilityUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 85) Then
            Me._label50 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 86) Then
            Me._confidenceUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 87) Then
            Me._label51 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 88) Then
            Me._egotismUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 89) Then
            Me._label52 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 90) Then
            Me._greedUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 91) Then
            Me._label53 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 92) Then
            Me._rebelliousnessUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 93) Then
            Me._label54 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 94) Then
            Me._writingUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 95) Then
            Me._label56 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 96) Then
            Me._productionUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 97) Then
            Me._canWriteCheckBox = CType(target,System.Windows.Controls.CheckBox)
            Return
        End If
        If (connectionId = 98) Then
            Me._canProduceCheckBox = CType(target,System.Windows.Controls.CheckBox)
            Return
        End If
        If (connectionId = 99) Then
            Me._label202 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 100) Then
            Me._role2ComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 101) Then
            Me._label203 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 102) Then
            Me._role3ComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 103) Then
            Me._label2 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 104) Then
            Me._secondRoleUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 105) Then
            Me._label213 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 106) Then
            Me._thirdRoleUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 107) Then
            Me._countryImage = CType(target,System.Windows.Controls.Image)
            Return
        End If
        If (connectionId = 108) Then
            Me._label220 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 109) Then
            Me._productionMelodyUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 110) Then
            Me._label221 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 111) Then
            Me._productionCommercialUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 112) Then
            Me._label222 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 113) Then
            Me._hiatusCheckBox = CType(target,System.Windows.Controls.CheckBox)
            Return
        End If
        If (connectionId = 114) Then
            Me._label224 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 115) Then
            Me._hiatusReturnDatePicker = CType(target,System.Windows.Controls.DatePicker)
            Return
        End If
        If (connectionId = 116) Then
            Me._hiatusReasonComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 117) Then
            Me._label225 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 118) Then
            Me._importStatsComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 119) Then
            Me._label227 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 120) Then
            Me._relationshipComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 121) Then
            Me._label228 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 122) Then
            Me._relationshipDatePicker = CType(target,System.Windows.Controls.DatePicker)
            Return
        End If
        If (connectionId = 123) Then
            Me._label229 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 124) Then
            Me._marriedComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 125) Then
            Me._endRelationshipButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 126) Then
            Me._label195 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 127) Then
            Me._legendCheckBox = CType(target,System.Windows.Controls.CheckBox)
            Return
        End If
        If (connectionId = 128) Then
            Me._label231 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 129) Then
            Me._facebookUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 130) Then
            Me._label232 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 131) Then
            Me._twitterUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 132) Then
            Me._sexualityComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 133) Then
            Me._saveButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 134) Then
            Me._reputationCanvas = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 135) Then
            Me._artAfricaButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 136) Then
            Me._artAsiaButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 137) Then
            Me._artAustralasiaButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 138) Then
            Me._artEuropeButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 139) Then
            Me._artNAmericaButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 140) Then
            Me._artSAmericaButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 141) Then
            Me._artAfricaCanvas = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 142) Then
            Me._africaMinButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 143) Then
            Me._label22 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 144) Then
            Me._nigeriaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 145) Then
            Me._label23 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 146) Then
            Me._ethiopiaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 147) Then
            Me._label24 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 148) Then
            Me._egyptUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 149) Then
            Me._label25 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 150) Then
            Me._congoUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 151) Then
            Me._label26 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 152) Then
            Me._southAfricaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 153) Then
            Me._label27 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 154) Then
            Me._tanzaniaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 155) Then
            Me._label28 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 156) Then
            Me._kenyaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 157) Then
            Me._label29 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 158) Then
            Me._algeriaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 159) Then
            Me._label30 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 160) Then
            Me._ugandaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 161) Then
            Me._label31 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 162) Then
            Me._sudanUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 163) Then
            Me._label32 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 164) Then
            Me._moroccoUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 165) Then
            Me._label33 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 166) Then
            Me._ghanaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 167) Then
            Me._label34 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 168) Then
            Me._mozambiqueUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 169) Then
            Me._label38 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 170) Then
            Me._ivoryCoastUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 171) Then
            Me._label39 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 172) Then
            Me._madagascarUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 173) Then
            Me._label40 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 174) Then
            Me._angolaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 175) Then
            Me._label41 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 176) Then
            Me._cameroonUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 177) Then
            Me._label42 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 178) Then
            Me._nigerUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 179) Then
            Me._label43 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 180) Then
            Me._burkinaFasoUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 181) Then
            Me._label44 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 182) Then
            Me._maliUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 183) Then
            Me._label77 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 184) Then
            Me._malawiUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 185) Then
            Me._label78 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 186) Then
            Me._zambiaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 187) Then
            Me._label79 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 188) Then
            Me._senegalUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 189) Then
            Me._label80 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 190) Then
            Me._zimbabweUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 191) Then
            Me._label81 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 192) Then
            Me._chadUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 193) Then
            Me._label82 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 194) Then
            Me._guineaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 195) Then
            Me._label83 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 196) Then
            Me._tunisiaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 197) Then
            Me._label84 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 198) Then
            Me._rwandaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 199) Then
            Me._label85 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 200) Then
            Me._southSudanUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 201) Then
            Me._artAsiaCanvas = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 202) Then
            Me._asiaMinButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 203) Then
            Me._label86 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 204) Then
            Me._chinaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 205) Then
            Me._label87 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 206) Then
            Me._indiaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 207) Then
            Me._label88 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 208) Then
            Me._indonesiaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 209) Then
            Me._label89 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 210) Then
            Me._pakistanUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 211) Then
            Me._label90 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 212) Then
            Me._bangladeshUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 213) Then
            Me._label91 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 214) Then
            Me._japanUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 215) Then
            Me._label92 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 216) Then
            Me._philippinesUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 217) Then
            Me._label93 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 218) Then
            Me._vietnamUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 219) Then
            Me._label94 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 220) Then
            Me._iranUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 221) Then
            Me._label95 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 222) Then
            Me._thailandUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 223) Then
            Me._label96 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 224) Then
            Me._turkeyUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 225) Then
            Me._label97 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 226) Then
            Me._burmaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 227) Then
            Me._label98 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 228) Then
            Me._southKoreaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 229) Then
            Me._label99 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 230) Then
            Me._russiaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 231) Then
            Me._label100 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 232) Then
            Me._iraqUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 233) Then
            Me._label101 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 234) Then
            Me._malaysiaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 235) Then
            Me._label102 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 236) Then
            Me._uzbekistanUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 237) Then
            Me._label103 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 238) Then
            Me._saudiArabiaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 239) Then
            Me._label104 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 240) Then
            Me._nepalUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 241) Then
            Me._label105 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 242) Then
            Me._afghanistanUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 243) Then
            Me._label106 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 244) Then
            Me._yemenUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 245) Then
            Me._label107 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 246) Then
            Me._taiwanUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 247) Then
            Me._label108 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 248) Then
            Me._sriLankaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 249) Then
            Me._label109 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 250) Then
            Me._kazakhstanUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 251) Then
            Me._label110 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 252) Then
            Me._cambodiaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 253) Then
            Me._label111 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 254) Then
            Me._uaeUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 255) Then
            Me._label112 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 256) Then
            Me._israelUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 257) Then
            Me._label113 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 258) Then
            Me._tajikistanUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 259) Then
            Me._label114 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 260) Then
            Me._laosUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 261) Then
            Me._label115 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 262) Then
            Me._jordanUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 263) Then
            Me._label116 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 264) Then
            Me._kyrgyzstanUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 265) Then
            Me._label117 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 266) Then
            Me._turkmenistanUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 267) Then
            Me._label118 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 268) Then
            Me._singaporeUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 269) Then
            Me._label119 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 270) Then
            Me._lebanonUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 271) Then
            Me._label120 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 272) Then
            Me._omanUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 273) Then
            Me._artAustralasiaCanvas = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 274) Then
            Me._oceaniaMinButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 275) Then
            Me._label160 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 276) Then
            Me._australiaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 277) Then
            Me._label161 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 278) Then
            Me._papuaNewGuineaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 279) Then
            Me._label162 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 280) Then
            Me._newZealandUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 281) Then
            Me._label163 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 282) Then
            Me._fijiUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 283) Then
            Me._label164 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 284) Then
            Me._solomonIslandsUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 285) Then
            Me._label165 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 286) Then
            Me._vanuatuUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 287) Then
            Me._label166 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 288) Then
            Me._samoaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 289) Then
            Me._label167 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 290) Then
            Me._kiribatiUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 291) Then
            Me._label168 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 292) Then
            Me._tongaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 293) Then
            Me._artEuropeCanvas = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 294) Then
            Me._europeMinButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 295) Then
            Me._label239 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 296) Then
            Me._fromEuropeUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 297) Then
            Me._label240 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 298) Then
            Me._toEuropeUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 299) Then
            Me._europeRandomButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 300) Then
            Me.Label121 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 301) Then
            Me._germanyUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 302) Then
            Me._label122 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 303) Then
            Me._franceUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 304) Then
            Me._label123 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 305) Then
            Me._unitedKingdomUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 306) Then
            Me._label124 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 307) Then
            Me._italyUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 308) Then
            Me._label125 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 309) Then
            Me._spainUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 310) Then
            Me._label126 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 311) Then
            Me._ukraineUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 312) Then
            Me._label127 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 313) Then
            Me._polandUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 314) Then
            Me._label128 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 315) Then
            Me._romaniaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 316) Then
            Me._label129 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 317) Then
            Me._netherlandsUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 318) Then
            Me._label130 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 319) Then
            Me._belgiumUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 320) Then
            Me._label131 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 321) Then
            Me._greeceUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 322) Then
            Me._label132 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 323) Then
            Me._portugalUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 324) Then
            Me._label133 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 325) Then
            Me._czechRepublicUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 326) Then
            Me._label134 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 327) Then
            Me._hungaryUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 328) Then
            Me._label135 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 329) Then
            Me._swedenUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 330) Then
            Me._label136 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 331) Then
            Me._belarusUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 332) Then
            Me._label137 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 333) Then
            Me._austriaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 334) Then
            Me._label138 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 335) Then
            Me._switzerlandUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 336) Then
            Me._label139 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 337) Then
            Me._bulgariaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 338) Then
            Me._label140 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 339) Then
            Me._serbiaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 340) Then
            Me._label141 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 341) Then
            Me._denmarkUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 342) Then
            Me.Label142 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 343) Then
            Me._finlandUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 344) Then
            Me._label143 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 345) Then
            Me._slovakiaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 346) Then
            Me._label144 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 347) Then
            Me._norwayUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 348) Then
            Me._label145 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 349) Then
            Me._georgiaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 350) Then
            Me._label146 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 351) Then
            Me._irelandUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 352) Then
            Me._label147 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 353) Then
            Me._croatiaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 354) Then
            Me._label148 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 355) Then
            Me._bosniaHerzegovinaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 356) Then
            Me._label149 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 357) Then
            Me._moldovaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 358) Then
            Me._label150 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 359) Then
            Me._armeniaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 360) Then
            Me.Label151 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 361) Then
            Me._lithuaniaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 362) Then
            Me._label152 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 363) Then
            Me._albaniaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 364) Then
            Me._label153 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 365) Then
            Me._macedoniaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 366) Then
            Me._label154 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 367) Then
            Me.iSlovenia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 368) Then
            Me._label155 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 369) Then
            Me._latviaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 370) Then
            Me._label156 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 371) Then
            Me._kosovoUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 372) Then
            Me._label157 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 373) Then
            Me._estoniaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 374) Then
            Me._label158 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 375) Then
            Me._cyprusUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 376) Then
            Me._label159 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 377) Then
            Me._montenegroUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 378) Then
            Me._artNAmericaCanvas = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 379) Then
            Me._northAmericaMinButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 380) Then
            Me._label169 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 381) Then
            Me._unitedStatesUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 382) Then
            Me._label170 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 383) Then
            Me._mexicoUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 384) Then
            Me._label171 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 385) Then
            Me._canadaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 386) Then
            Me.Label172 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 387) Then
            Me._guatemalaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 388) Then
            Me._label173 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 389) Then
            Me._cubaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 390) Then
            Me._label174 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 391) Then
            Me._haitiUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 392) Then
            Me._label175 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 393) Then
            Me._dominicanRepublicUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 394) Then
            Me._label176 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 395) Then
            Me._hondurasUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 396) Then
            Me._label177 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 397) Then
            Me._elSalvadorUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 398) Then
            Me._label178 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 399) Then
            Me._nicaraguaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 400) Then
            Me._label179 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 401) Then
            Me._costaRicaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 402) Then
            Me._label180 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 403) Then
            Me._panamaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 404) Then
            Me._label181 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 405) Then
            Me._jamaicaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 406) Then
            Me._label182 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 407) Then
            Me._trinidadTobagoUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 408) Then
            Me._label183 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 409) Then
            Me._bahamasUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 410) Then
            Me._label184 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 411) Then
            Me._belizeUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 412) Then
            Me._label185 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 413) Then
            Me._barbadosUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 414) Then
            Me._artSAmericaCanvas = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 415) Then
            Me._southAmericaMinButton = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 416) Then
            Me._label186 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 417) Then
            Me._brazilUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 418) Then
            Me._label187 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 419) Then
            Me._colombiaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 420) Then
            Me._label188 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 421) Then
            Me._argentinaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 422) Then
            Me._label189 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 423) Then
            Me._peruUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 424) Then
            Me._label190 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 425) Then
            Me._venezuelaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 426) Then
            Me._label191 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 427) Then
            Me._chileUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 428) Then
            Me._label192 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 429) Then
            Me._ecuadorUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 430) Then
            Me._label193 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 431) Then
            Me._boliviaUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 432) Then
            Me._label194 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 433) Then
            Me._paraguayUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 434) Then
            Me._contractsCanvas = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 435) Then
            Me._label67 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 436) Then
            Me._normalLabelsComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 437) Then
            Me._bandMemberCheckBox = CType(target,System.Windows.Controls.CheckBox)
            Return
        End If
        If (connectionId = 438) Then
            Me._label68 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 439) Then
            Me._whatBandComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 440) Then
            Me._aiAssignedComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 441) Then
            Me._label70 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 442) Then
            Me._xfactorCurrentContractComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 443) Then
            Me.Label71 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 444) Then
            Me._xfactorRoleComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 445) Then
            Me._label72 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 446) Then
            Me.iXfactor_Length = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 447) Then
            Me._label73 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 448) Then
            Me._xfactorSalaryUpDown = CType(target,Xceed.Wpf.Toolkit.LongUpDown)
            Return
        End If
        If (connectionId = 449) Then
            Me._label75 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 450) Then
            Me._xfactorContinentComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 451) Then
            Me._label76 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 452) Then
            Me._xfactorCountryComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 453) Then
            Me._label59 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 454) Then
            Me._i360AlbumsUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 455) Then
            Me._label60 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 456) Then
            Me._i360AlbumsRemainingUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 457) Then
            Me._label196 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 458) Then
            Me._i360LumpsumUpDown = CType(target,Xceed.Wpf.Toolkit.LongUpDown)
            Return
        End If
        If (connectionId = 459) Then
            Me._i360RoyaltyUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 460) Then
            Me._label197 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 461) Then
            Me._i360TourRateUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 462) Then
            Me._label198 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 463) Then
            Me._i360AlbumMarketingUpDown = CType(target,Xceed.Wpf.Toolkit.LongUpDown)
            Return
        End If
        If (connectionId = 464) Then
            Me._label200 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 465) Then
            Me._i360TourMarketingUpDown = CType(target,Xceed.Wpf.Toolkit.LongUpDown)
            Return
        End If
        If (connectionId = 466) Then
            Me._label201 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 467) Then
            Me._labels360ComboBox = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 468) Then
            Me._clearLabels2Button = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 469) Then
            Me._enable360CheckBox = CType(target,System.Windows.Controls.CheckBox)
            Return
        End If
        If (connectionId = 470) Then
            Me._label61 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 471) Then
            Me._albumsUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 472) Then
            Me._label62 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 473) Then
            Me._albumsRemainingUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 474) Then
            Me._label63 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 475) Then
            Me._advanceUpDown = CType(target,Xceed.Wpf.Toolkit.LongUpDown)
            Return
        End If
        If (connectionId = 476) Then
            Me._label64 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 477) Then
            Me._signonUpDown = CType(target,Xceed.Wpf.Toolkit.LongUpDown)
            Return
        End If
        If (connectionId = 478) Then
            Me._label65 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 479) Then
            Me._royaltyUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 480) Then
            Me._label66 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 481) Then
            Me._tourRateUpDown = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        Me._initialized = true
    End Sub

End Class
