Imports System.Windows.Controls
Imports Xceed.Wpf.Toolkit

Partial Public Class User_Bands
    Inherits UserControl

    Friend WithEvents _iKazakhstan As IntegerUpDown
    Friend WithEvents _iCambodia As IntegerUpDown
    Friend WithEvents _iUAE As IntegerUpDown
    Friend WithEvents _iIsrael As IntegerUpDown
    Friend WithEvents _iTajikistan As IntegerUpDown
    Friend WithEvents _iLaos As IntegerUpDown
    ''' <summary>
    ''' IntegerUpDown.Value is a nullable Integer, so an empty box reads as Nothing rather than
    ''' zero, and code reading it must allow for that.
    ''' </summary>
    Friend WithEvents UpDownSlot15 As IntegerUpDown
    Friend WithEvents _iKyrgyzstan As IntegerUpDown
    Friend WithEvents UpDownSlot19 As IntegerUpDown
    Friend WithEvents _iSingapore As IntegerUpDown
    Friend WithEvents _iLebanon As IntegerUpDown
    Friend WithEvents _iOman As IntegerUpDown
    Friend WithEvents _cArt_Australasia As Canvas
    Friend WithEvents _bOceaniaMax As Button
    Friend WithEvents _bOceaniaMin As Button
    Friend WithEvents _iAustralia As IntegerUpDown
    Friend WithEvents _iPapuaNewGuinea As IntegerUpDown
    Friend WithEvents _iNewZealand As IntegerUpDown
    Friend WithEvents _iFiji As IntegerUpDown
    Friend WithEvents _iSolomonIslands As IntegerUpDown
    Friend WithEvents _iVanuatu As IntegerUpDown
    Friend WithEvents _iSamoa As IntegerUpDown
    Friend WithEvents _iKiribati As IntegerUpDown
    Friend WithEvents _iTonga As IntegerUpDown
    Friend WithEvents _sOceanaSlider As Slider
    Friend WithEvents _cArt_Europe As Canvas
    Friend WithEvents _bEuropeMax As Button
    Friend WithEvents _bEuropeMin As Button
    Friend WithEvents _iGermany As IntegerUpDown
    Friend WithEvents _iFrance As IntegerUpDown
    Friend WithEvents _iUnitedKingdom As IntegerUpDown
    Friend WithEvents _iItaly As IntegerUpDown
    Friend WithEvents _iSpain As IntegerUpDown
    Friend WithEvents _iUkraine As IntegerUpDown
    Friend WithEvents _iPoland As IntegerUpDown
    Friend WithEvents _iRomania As IntegerUpDown
    Friend WithEvents _iNetherlands As IntegerUpDown
    Friend WithEvents _iBelgium As IntegerUpDown
    Friend WithEvents _iGreece As IntegerUpDown
    Friend WithEvents _iPortugal As IntegerUpDown
    Friend WithEvents _iCzechRepublic As IntegerUpDown

End Class
