Partial Public NotInheritable Class User_Bands
    Inherits System.Windows.Controls.UserControl
    Implements System.Windows.Markup.IComponentConnector

    ''' <summary>
    ''' Each WithEvents field below is Nothing until the markup load assigns it, so code that runs
    ''' before InitializeComponent must not touch these controls. Assigning a new control to one of
    ''' these fields moves its Handles-clause handlers from the old control to the new one.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents Label6 As System.Windows.Controls.Label

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents Label19 As System.Windows.Controls.Label

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents lblMemberRole As System.Windows.Controls.Label

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents availableMembersCombo As System.Windows.Controls.ComboBox

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents Label14 As System.Windows.Controls.Label

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents randomArtistText As System.Windows.Controls.TextBox

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents Label21 As System.Windows.Controls.Label

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents currentMemberLabel As System.Windows.Controls.Label

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents bandHelpText As System.Windows.Controls.TextBlock

    ''' <summary>
    ''' Handlers declared with Handles bBandRandom.Click stop firing if this field is renamed or set
    ''' to Nothing.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents bBandRandom As System.Windows.Controls.Button

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents bSaveMember As System.Windows.Controls.Button

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents bBandMembers As System.Windows.Controls.Border

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents bRemove As System.Windows.Controls.Button

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents bSave As System.Windows.Controls.Button

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents bFilters As System.Windows.Controls.Button

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents BorderFilters As System.Windows.Controls.Border

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents cFilters As System.Windows.Controls.Canvas

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents Label210 As System.Windows.Controls.Label

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents Label211 As System.Windows.Controls.Label

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents nameSearchText As System.Windows.Controls.TextBox

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents bNameSearch As System.Windows.Controls.Button

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents Label214 As System.Windows.Controls.Label

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents cboFilter_Genre As System.Windows.Controls.ComboBox

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents Label215 As System.Windows.Controls.Label

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents cboFilter_Continent As System.Windows.Controls.ComboBox

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents Label216 As System.Windows.Controls.Label

    ''' <summary>
    ''' IntegerUpDown.Value is a nullable Integer, so a cleared box yields Nothing rather than zero.
    ''' Code that reads this box or its partner must handle Nothing before comparing it with a range
    ''' bound.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents filterAbility1AUpDown As Xceed.Wpf.Toolkit.IntegerUpDown

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents filterAbility1BUpDown As Xceed.Wpf.Toolkit.IntegerUpDown

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents Label217 As System.Windows.Controls.Label

    ''' <summary>
    ''' This combo goes with the first pair of up-down boxes. Changing its items means rechecking
    ''' any code that reads the pair's values for the chosen ability.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents cboFilter_Ability1 As System.Windows.Controls.ComboBox

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents Label218 As System.Windows.Controls.Label

    ''' <summary>
    ''' The second range works the same way as the first. Its Value is also nullable, and this shown
    ''' code does not tie it to the first pair.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents filterAbility2AUpDown As Xceed.Wpf.Toolkit.IntegerUpDown

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents filterAbility2BUpDown As Xceed.Wpf.Toolkit.IntegerUpDown

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents Label219 As System.Windows.Controls.Label

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents cboFilter_Ability2 As System.Windows.Controls.ComboBox

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents applyFilterButton As System.Windows.Controls.Button

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents bFilter_Reset As System.Windows.Controls.Button

    ''' <summary>
    ''' Handlers bound to this button through Handles follow the field. If the field is reassigned
    ''' while the page is shown, the handlers move to the new control.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents bPrimaryAction As System.Windows.Controls.Button

    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields")>  _
    Friend WithEvents bSecondaryAction As System.Windows.Controls.Button

    ''' <summary>
    ''' This flag makes InitializeComponent load the markup at most once per instance, so a second
    ''' call returns at once. It is set before LoadComponent runs, so if loading throws, a later
    ''' call does not retry the load.
    ''' </summary>
    Private _contentLoaded As Boolean

    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "4.0.0.0")>  _
    Public Sub InitializeComponent() Implements System.Windows.Markup.IComponentConnector.InitializeComponent
        If _contentLoaded = True Then
            Return
        End If
        _contentLoaded = True
        Dim resourceLocater As System.Uri = New System.Uri(LocalizedStrings.bye(321942326), System.UriKind.Relative)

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
            Me.bNewBand = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 2) Then
            Me.bDeleteBand = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 3) Then
            Me.lBands = CType(target,System.Windows.Controls.ListBox)
            Return
        End If
        If (connectionId = 4) Then
            Me.bPersonal = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 5) Then
            Me.bReputation = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 6) Then
            Me.bContract = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 7) Then
            Me.bMembers = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 8) Then
            Me.CPersonal = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 9) Then
            Me.Label3 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 10) Then
            Me.txtBandName = CType(target,System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 11) Then
            Me.Label7 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 12) Then
            Me.cboContinent = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 13) Then
            Me.Label8 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 14) Then
            Me.cboCountry = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 15) Then
            Me.Label20 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 16) Then
            Me.cboGenre = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 17) Then
            Me.Label11 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 18) Then
            Me.ILive = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 19) Then
            Me.Label35 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 20) Then
            Me.iCurrentRating = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 21) Then
            Me.Label36 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 22) Then
            Me.iPotentialRating = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 23) Then
            Me.chkSuperstar = CType(target,System.Windows.Controls.CheckBox)
            Return
        End If
        If (connectionId = 24) Then
            Me.chk1HitWonder = CType(target,System.Windows.Controls.CheckBox)
            Return
        End If
        If (connectionId = 25) Then
            Me.Label9 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 26) Then
            Me.IRecording = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 27) Then
            Me.Label4 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 28) Then
            Me.iAbility = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 29) Then
            Me.Label15 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 30) Then
            Me.iDancing = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 31) Then
            Me.Label16 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 32) Then
            Me.iProfessionalism = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 33) Then
            Me.Label17 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 34) Then
            Me.iPatience = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 35) Then
            Me.Label10 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 36) Then
            Me.iCreativity = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 37) Then
            Me.Label12 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 38) Then
            Me.iFashion = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 39) Then
            Me.Label37 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 40) Then
            Me.iCharisma = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 41) Then
            Me.Label45 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 42) Then
            Me.iAdaptability = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 43) Then
            Me.Label46 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 44) Then
            Me.iVisual = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 45) Then
            Me.Label48 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 46) Then
            Me.iLearning = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 47) Then
            Me.Label49 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 48) Then
            Me.iResponsibility = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 49) Then
            Me.Label50 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 50) Then
            Me.iConfidence = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 51) Then
            Me.Label51 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 52) Then
            Me.iEgotism = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 53) Then
            Me.Label52 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 54) Then
            Me.iGreed = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 55) Then
            Me.Label53 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 56) Then
            Me.iRebelliousness = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 57) Then
            Me.Label13 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 58) Then
            Me.cboLanguage1 = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 59) Then
            Me.Label55 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 60) Then
            Me.cboLanguage2 = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 61) Then
            Me.Label56 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 62) Then
            Me.cboLanguage3 = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 63) Then
            Me.Label231 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 64) Then
            Me.iFacebook = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 65) Then
            Me.Label232 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 66) Then
            Me.iTwitter = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 67) Then
            Me.iCountry = CType(target,System.Windows.Controls.Image)
            Return
        End If
        If (connectionId = 68) Then
            Me.cReputation = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 69) Then
            Me.bArt_Africa = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 70) Then
            Me.Label1 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 71) Then
            Me.bArt_Asia = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 72) Then
            Me.bArt_Australasia = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 73) Then
            Me.bArt_Europe = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 74) Then
            Me.bArt_NAmerica = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 75) Then
            Me.bArt_SAmerica = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 76) Then
            Me.cArt_Africa = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 77) Then
            Me.Label22 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 78) Then
            Me.iNigeria = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 79) Then
            Me.Label23 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 80) Then
            Me.iEthiopia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 81) Then
            Me.Label24 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 82) Then
            Me.iEgypt = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 83) Then
            Me.Label25 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 84) Then
            Me.iCongo = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 85) Then
            Me.Label26 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 86) Then
            Me.iSouthAfrica = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 87) Then
            Me.Label27 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 88) Then
            Me.iTanzania = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 89) Then
            Me.Label28 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 90) Then
            Me.iKenya = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 91) Then
            Me.Label29 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 92) Then
            Me.iAlgeria = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 93) Then
            Me.Label30 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 94) Then
            Me.iUganda = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 95) Then
            Me.Label31 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 96) Then
            Me.iSudan = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 97) Then
            Me.Label32 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 98) Then
            Me.iMorocco = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 99) Then
            Me.Label33 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 100) Then
            Me.iGhana = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 101) Then
            Me.Label34 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 102) Then
            Me.iMozambique = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 103) Then
            Me.Label38 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 104) Then
            Me.iIvoryCoast = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 105) Then
            Me.Label39 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 106) Then
            Me.iMadagascar = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 107) Then
            Me.Label40 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 108) Then
            Me.iAngola = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 109) Then
            Me.Label41 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 110) Then
            Me.iCameroon = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 111) Then
            Me.Label42 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 112) Then
            Me.iNiger = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 113) Then
            Me.Label43 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 114) Then
            Me.iBurkinaFaso = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 115) Then
            Me.Label44 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 116) Then
            Me.iMali = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 117) Then
            Me.Label77 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 118) Then
            Me.iMalawi = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 119) Then
            Me.Label78 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 120) Then
            Me.iZambia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 121) Then
            Me.Label79 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 122) Then
            Me.iSenegal = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 123) Then
            Me.Label80 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 124) Then
            Me.iZimbabwe = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 125) Then
            Me.Label81 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 126) Then
            Me.iChad = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 127) Then
            Me.Label82 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 128) Then
            Me.iGuinea = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 129) Then
            Me.Label83 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 130) Then
            Me.iTunisia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 131) Then
            Me.Label84 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 132) Then
            Me.iRwanda = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 133) Then
            Me.Label85 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 134) Then
            Me.iSouthSudan = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 135) Then
            Me.sAfricaSlider = CType(target,System.Windows.Controls.Slider)
            Return
        End If
        If (connectionId = 136) Then
            Me.Label204 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 137) Then
            Me.bAfricaMin = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 138) Then
            Me.cArt_Asia = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 139) Then
            Me.Label86 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 140) Then
            Me.iChina = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 141) Then
            Me.Label87 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 142) Then
            Me.iIndia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 143) Then
            Me.Label88 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 144) Then
            Me.iIndonesia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 145) Then
            Me.Label89 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 146) Then
            Me.iPakistan = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 147) Then
            Me.Label90 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 148) Then
            Me.iBangladesh = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 149) Then
            Me.Label91 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 150) Then
            Me.iJapan = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 151) Then
            Me.Label92 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 152) Then
            Me.iPhilippines = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 153) Then
            Me.Label93 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 154) Then
            Me.iVietnam = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 155) Then
            Me.Label94 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 156) Then
            Me.iIran = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 157) Then
            Me.Label95 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 158) Then
            Me.iThailand = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 159) Then
            Me.Label96 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 160) Then
            Me.iTurkey = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 161) Then
            Me.Label97 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 162) Then
            Me.iBurma = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 163) Then
            Me.Label98 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 164) Then
            Me.iSouthKorea = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 165) Then
            Me.Label99 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 166) Then
            Me.iRussia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 167) Then
            Me.Label100 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 168) Then
            Me.iIraq = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 169) Then
            Me.Label101 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 170) Then
            Me.iMalaysia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 171) Then
            Me.Label102 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 172) Then
            Me.iUzbekistan = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 173) Then
            Me.Label103 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 174) Then
            Me.iSaudiArabia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 175) Then
            Me.Label104 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 176) Then
            Me.iNepal = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 177) Then
            Me.Label105 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 178) Then
            Me.iAfghanistan = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 179) Then
            Me.Label106 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 180) Then
            Me.iYemen = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 181) Then
            Me.Label107 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 182) Then
            Me.iTaiwan = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 183) Then
            Me.Label108 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 184) Then
            Me.iSriLanka = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 185) Then
            Me.Label109 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 186) Then
            Me.iKazakhstan = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 187) Then
            Me.Label110 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 188) Then
            Me.iCambodia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 189) Then
            Me.Label111 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 190) Then
            Me.iUAE = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 191) Then
            Me.Label112 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 192) Then
            Me.iIsrael = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 193) Then
            Me.Label113 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 194) Then
            Me.iTajikistan = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 195) Then
            Me.Label114 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 196) Then
            Me.iLaos = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 197) Then
            Me.Label115 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 198) Then
            Me.iJordan = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 199) Then
            Me.Label116 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 200) Then
            Me.iKyrgyzstan = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 201) Then
            Me.Label117 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 202) Then
            Me.iTurkmenistan = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 203) Then
            Me.Label118 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 204) Then
            Me.iSingapore = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 205) Then
            Me.Label119 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 206) Then
            Me.iLebanon = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 207) Then
            Me.Label120 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 208) Then
            Me.iOman = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 209) Then
            Me.bAsiaMin = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 210) Then
            Me.SAsiaSlider = CType(target,System.Windows.Controls.Slider)
            Return
        End If
        If (connectionId = 211) Then
            Me.Label205 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 212) Then
            Me.cArt_Australasia = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 213) Then
            Me.Label160 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 214) Then
            Me.iAustralia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 215) Then
            Me.Label161 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 216) Then
            Me.iPapuaNewGuinea = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 217) Then
            Me.Label162 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 218) Then
            Me.iNewZealand = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 219) Then
            Me.Label163 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 220) Then
            Me.iFiji = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 221) Then
            Me.Label164 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 222) Then
            Me.iSolomonIslands = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 223) Then
            Me.Label165 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 224) Then
            Me.iVanuatu = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 225) Then
            Me.Label166 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 226) Then
            Me.iSamoa = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 227) Then
            Me.Label167 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 228) Then
            Me.iKiribati = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 229) Then
            Me.Label168 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 230) Then
            Me.iTonga = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 231) Then
            Me.bOceaniaMin = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 232) Then
            Me.cArt_Europe = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 233) Then
            Me.Label121 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 234) Then
            Me.iGermany = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 235) Then
            Me.Label122 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 236) Then
            Me.iFrance = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 237) Then
            Me.Label123 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 238) Then
            Me.iUnitedKingdom = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 239) Then
            Me.Label124 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 240) Then
            Me.iItaly = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 241) Then
            Me.Label125 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 242) Then
            Me.iSpain = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 243) Then
            Me.Label126 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 244) Then
            Me.iUkraine = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 245) Then
            Me.Label127 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 246) Then
            Me.iPoland = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 247) Then
            Me.Label128 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 248) Then
            Me.iRomania = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 249) Then
            Me.Label129 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 250) Then
            Me.iNetherlands = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 251) Then
            Me.Label130 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 252) Then
            Me.iBelgium = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 253) Then
            Me.Label131 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 254) Then
            Me.iGreece = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 255) Then
            Me.Label132 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 256) Then
            Me.iPortugal = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 257) Then
            Me.Label133 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 258) Then
            Me.iCzechRepublic = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 259) Then
            Me.Label134 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 260) Then
            Me.iHungary = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 261) Then
            Me.Label135 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 262) Then
            Me.iSweden = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 263) Then
            Me.Label136 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 264) Then
            Me.iBelarus = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 265) Then
            Me.Label137 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 266) Then
            Me.iAustria = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 267) Then
            Me.Label138 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 268) Then
            Me.iSwitzerland = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 269) Then
            Me.Label139 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 270) Then
            Me.iBulgaria = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 271) Then
            Me.Label140 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 272) Then
            Me.iSerbia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 273) Then
            Me.Label141 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 274) Then
            Me.iDenmark = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 275) Then
            Me.Label142 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 276) Then
            Me.iFinland = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 277) Then
            Me.Label143 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 278) Then
            Me.iSlovakia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 279) Then
            Me.Label144 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 280) Then
            Me.iNorway = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 281) Then
            Me.Label145 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 282) Then
            Me.iGeorgia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 283) Then
            Me.Label146 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 284) Then
            Me.iIreland = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 285) Then
            Me.Label147 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 286) Then
            Me.iCroatia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 287) Then
            Me.Label148 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 288) Then
            Me.iBosniaandHerzegovina = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 289) Then
            Me.Label149 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 290) Then
            Me.iMoldova = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 291) Then
            Me.Label150 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 292) Then
            Me.iArmenia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 293) Then
            Me.Label151 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 294) Then
            Me.iLithuania = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 295) Then
            Me.Label152 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 296) Then
            Me.iAlbania = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 297) Then
            Me.Label153 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 298) Then
            Me.iMacedonia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 299) Then
            Me.Label154 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 300) Then
            Me.iSlovenia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 301) Then
            Me.Label155 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 302) Then
            Me.iLatvia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 303) Then
            Me.Label156 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 304) Then
            Me.iKosovo = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 305) Then
            Me.Label157 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 306) Then
            Me.iEstonia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 307) Then
            Me.Label158 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 308) Then
            Me.iCyprus = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 309) Then
            Me.Label159 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 310) Then
            Me.iMontenegro = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 311) Then
            Me.bEuropeMin = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 312) Then
            Me.cArt_NAmerica = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 313) Then
            Me.Label169 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 314) Then
            Me.iUnitedStates = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 315) Then
            Me.Label170 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 316) Then
            Me.iMexico = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 317) Then
            Me.Label171 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 318) Then
            Me.iCanada = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 319) Then
            Me.Label172 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 320) Then
            Me.iGuatemala = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 321) Then
            Me.Label173 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 322) Then
            Me.iCuba = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 323) Then
            Me.Label174 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 324) Then
            Me.iHaiti = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 325) Then
            Me.Label175 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 326) Then
            Me.iDominicanRepublic = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 327) Then
            Me.Label176 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 328) Then
            Me.iHonduras = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 329) Then
            Me.Label177 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 330) Then
            Me.iElSalvador = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 331) Then
            Me.Label178 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 332) Then
            Me.iNicaragua = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 333) Then
            Me.Label179 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 334) Then
            Me.iCostaRica = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 335) Then
            Me.Label180 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 336) Then
            Me.iPanama = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 337) Then
            Me.Label181 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 338) Then
            Me.iJamaica = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 339) Then
            Me.Label182 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 340) Then
            Me.iTrinidadandTobago = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 341) Then
            Me.Label183 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 342) Then
            Me.iBahamas = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 343) Then
            Me.Label184 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 344) Then
            Me.iBelize = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 345) Then
            Me.Label185 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 346) Then
            Me.iBarbados = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 347) Then
            Me.bNAmericaMin = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 348) Then
            Me.cArt_SAmerica = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 349) Then
            Me.Label186 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 350) Then
            Me.iBrazil = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 351) Then
            Me.Label187 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 352) Then
            Me.iColombia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 353) Then
            Me.Label188 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 354) Then
            Me.iArgentina = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 355) Then
            Me.Label189 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 356) Then
            Me.iPeru = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 357) Then
            Me.Label190 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 358) Then
            Me.iVenezuela = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 359) Then
            Me.Label191 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 360) Then
            Me.iChile = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 361) Then
            Me.Label192 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 362) Then
            Me.iEcuador = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 363) Then
            Me.Label193 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 364) Then
            Me.iBolivia = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 365) Then
            Me.Label194 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 366) Then
            Me.iParaguay = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 367) Then
            Me.bSAmericaMin = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 368) Then
            Me.cContracts = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 369) Then
            Me.Label61 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 370) Then
            Me.iAlbums = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 371) Then
            Me.Label62 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 372) Then
            Me.iAlbumsRemaining = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 373) Then
            Me.Label63 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 374) Then
            Me.iAdvance = CType(target,Xceed.Wpf.Toolkit.LongUpDown)
            Return
        End If
        If (connectionId = 375) Then
            Me.Label64 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 376) Then
            Me.iSignon = CType(target,Xceed.Wpf.Toolkit.LongUpDown)
            Return
        End If
        If (connectionId = 377) Then
            Me.Label65 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 378) Then
            Me.iRoyalty = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 379) Then
            Me.Label66 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 380) Then
            Me.iTourRate = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 381) Then
            Me.Label67 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 382) Then
            Me.cboNormal_Labels = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 383) Then
            Me.bClearlabels1 = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 384) Then
            Me.Label59 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 385) Then
            Me.i360_Albums = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 386) Then
            Me.Label60 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 387) Then
            Me.i360_AlbumsRemaining = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 388) Then
            Me.Label196 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 389) Then
            Me.i360_Lumpsum = CType(target,Xceed.Wpf.Toolkit.LongUpDown)
            Return
        End If
        If (connectionId = 390) Then
            Me.i360_Royalty = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 391) Then
            Me.Label197 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 392) Then
            Me.i360_TourRate = CType(target,Xceed.Wpf.Toolkit.IntegerUpDown)
            Return
        End If
        If (connectionId = 393) Then
            Me.Label198 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 394) Then
            Me.i360_AlbumMarketing = CType(target,Xceed.Wpf.Toolkit.LongUpDown)
            Return
        End If
        If (connectionId = 395) Then
            Me.Label200 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 396) Then
            Me.i360_TourMarketing = CType(target,Xceed.Wpf.Toolkit.LongUpDown)
            Return
        End If
        If (connectionId = 397) Then
            Me.Label201 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 398) Then
            Me.cbo360Labels = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 399) Then
            Me.bClearlabels2 = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 400) Then
            Me.chkEnable360 = CType(target,System.Windows.Controls.CheckBox)
            Return
        End If
        If (connectionId = 401) Then
            Me.CBandMembers = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 402) Then
            Me.Label5 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 403) Then
            Me.cboBandType = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 404) Then
            Me.lMembertype = CType(target,System.Windows.Controls.ListBox)
            Return
        End If
        If (connectionId = 405) Then
            Me.availableMembersCombo = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 406) Then
            Me.bandHelpText = CType(target,System.Windows.Controls.TextBlock)
            Return
        End If
        If (connectionId = 407) Then
            Me.bBandMembers = CType(target,System.Windows.Controls.Border)
            Return
        End If
        Me._contentLoaded = true
    End Sub
End Class
