' Declares, as one part of a partial WPF UserControl, the named controls that the class's other
' code reads and writes: IntegerUpDown spinners alternating with Labels, three language
' ComboBoxes, a flag Image inside a Border, and buttons and canvases grouped by continent. Every
' field is Friend WithEvents, so a method elsewhere in the class can attach to a control's events
' with a Handles clause. Assigning a new control to one of these fields moves those handlers to
' it.
Imports System.Windows.Controls

Imports Xceed.Wpf.Toolkit

Partial Public NotInheritable Class User_Bands
    Inherits UserControl

    ''' <summary>
    ''' The trait spinners alternate with Labels whose numbers are not sequential, so a Label's
    ''' number says nothing about which spinner it captions.
    ''' </summary>
    Friend WithEvents iProfessionalism As IntegerUpDown
    Friend WithEvents Label17 As Label
    Friend WithEvents iPatience As IntegerUpDown
    Friend WithEvents Label10 As Label
    Friend WithEvents iCreativity As IntegerUpDown
    Friend WithEvents Label12 As Label
    Friend WithEvents iFashion As IntegerUpDown
    Friend WithEvents Label37 As Label
    Friend WithEvents iCharisma As IntegerUpDown
    Friend WithEvents Label45 As Label
    Friend WithEvents iAdaptability As IntegerUpDown
    Friend WithEvents Label46 As Label
    Friend WithEvents iVisual As IntegerUpDown
    Friend WithEvents Label48 As Label
    Friend WithEvents iLearning As IntegerUpDown
    Friend WithEvents Label49 As Label
    Friend WithEvents iResponsibility As IntegerUpDown
    Friend WithEvents Label50 As Label
    Friend WithEvents iConfidence As IntegerUpDown
    Friend WithEvents Label51 As Label
    Friend WithEvents iEgotism As IntegerUpDown
    Friend WithEvents Label52 As Label
    Friend WithEvents iGreed As IntegerUpDown
    Friend WithEvents Label53 As Label
    Friend WithEvents iRebelliousness As IntegerUpDown
    Friend WithEvents Label13 As Label
    ''' <summary>
    ''' Languages sit in three separate ComboBoxes rather than a list, so code that loads or reads
    ''' them must reach cboLanguage1, cboLanguage2 and cboLanguage3 each by name.
    ''' </summary>
    Friend WithEvents cboLanguage1 As ComboBox
    Friend WithEvents Label55 As Label
    Friend WithEvents cboLanguage2 As ComboBox
    Friend WithEvents Label56 As Label
    Friend WithEvents cboLanguage3 As ComboBox
    ''' <summary>
    ''' iCountry is an Image, not a numeric input, even though the IntegerUpDown fields share its i
    ''' prefix.
    ''' </summary>
    Friend WithEvents iCountry As Image
    Friend WithEvents bFlag1 As Border
    Friend WithEvents Separator1 As Separator
    Friend WithEvents Label231 As Label
    Friend WithEvents iFacebook As IntegerUpDown
    Friend WithEvents Label232 As Label
    Friend WithEvents iTwitter As IntegerUpDown
    Friend WithEvents cReputation As Canvas
    ''' <summary>
    ''' There is one button per continent, but cArt_Africa is the only per-continent Canvas declared
    ''' here.
    ''' </summary>
    Friend WithEvents bArt_Africa As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents bArt_Asia As Button
    Friend WithEvents bArt_Australasia As Button
    Friend WithEvents bArt_Europe As Button
    Friend WithEvents bArt_NAmerica As Button
    Friend WithEvents bArt_SAmerica As Button
    ''' <summary>
    ''' Each country spinner is an IntegerUpDown, whose Value is a nullable Integer, so reading code
    ''' must allow for Nothing when a spinner is cleared.
    ''' </summary>
    Friend WithEvents cArt_Africa As Canvas
    Friend WithEvents Label22 As Label
    Friend WithEvents iNigeria As IntegerUpDown
    Friend WithEvents Label23 As Label
    Friend WithEvents iEthiopia As IntegerUpDown
    Friend WithEvents Label24 As Label
    Friend WithEvents iEgypt As IntegerUpDown
    Friend WithEvents Label25 As Label
    Friend WithEvents iCongo As IntegerUpDown
    Friend WithEvents Label26 As Label
    Friend WithEvents iSouthAfrica As IntegerUpDown
    Friend WithEvents Label27 As Label
    Friend WithEvents iTanzania As IntegerUpDown
    Friend WithEvents Label28 As Label
    Friend WithEvents iKenya As IntegerUpDown
    Friend WithEvents Label29 As Label
    Friend WithEvents iAlgeria As IntegerUpDown
    Friend WithEvents Label30 As Label
    Friend WithEvents iUganda As IntegerUpDown
    Friend WithEvents Label31 As Label
    Friend WithEvents iSudan As IntegerUpDown
    Friend WithEvents Label32 As Label
    Friend WithEvents iMorocco As IntegerUpDown
    Friend WithEvents Label33 As Label
    Friend WithEvents iGhana As IntegerUpDown
    Friend WithEvents Label34 As Label
    Friend WithEvents iMozambique As IntegerUpDown
    Friend WithEvents Label38 As Label
    Friend WithEvents iIvoryCoast As IntegerUpDown
    Friend WithEvents Label39 As Label
    Friend WithEvents iMadagascar As IntegerUpDown
    Friend WithEvents Label40 As Label
    Friend WithEvents iAngola As IntegerUpDown
End Class
