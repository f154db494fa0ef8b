Imports System.Windows.Controls
Imports Xceed.Wpf.Toolkit

Partial Public NotInheritable Class User_Bands
    Inherits UserControl

    ''' <summary>
    ''' Every control field is declared WithEvents, so methods with a Handles clause on a field
    ''' are attached to whatever control the field holds. Assigning a different control detaches
    ''' those handlers from the old one and attaches them to the new one.
    ''' </summary>
    Friend WithEvents _iAngola As IntegerUpDown
    Friend WithEvents _iCameroon As IntegerUpDown
    Friend WithEvents _iNiger As IntegerUpDown
    Friend WithEvents _iBurkinaFaso As IntegerUpDown
    Friend WithEvents _iMali As IntegerUpDown
    Friend WithEvents _iMalawi As IntegerUpDown
    Friend WithEvents _iZambia As IntegerUpDown
    Friend WithEvents _iSenegal As IntegerUpDown
    Friend WithEvents _iZimbabwe As IntegerUpDown
    Friend WithEvents _iChad As IntegerUpDown
    Friend WithEvents _iGuinea As IntegerUpDown
    Friend WithEvents _iTunisia As IntegerUpDown
    Friend WithEvents _iRwanda As IntegerUpDown
    Friend WithEvents _iSouthSudan As IntegerUpDown
    ''' <summary>
    ''' This slider and the two buttons below are the region-wide controls for the Africa boxes
    ''' declared above. They are separate from any single country's box.
    ''' </summary>
    Friend WithEvents _sAfricaSlider As Slider
    Friend WithEvents _bAfricaMax As Button
    Friend WithEvents _bAfricaMin As Button
    ''' <summary>
    ''' The Asia group starts here. Its region buttons are declared before its country boxes,
    ''' while the Africa buttons come after the Africa boxes.
    ''' </summary>
    Friend WithEvents _cArt_Asia As Canvas
    Friend WithEvents _bAsiaMax As Button
    Friend WithEvents _bAsiaMin As Button
    Friend WithEvents _iChina As IntegerUpDown
    Friend WithEvents _iIndia As IntegerUpDown
    Friend WithEvents _iIndonesia As IntegerUpDown
    Friend WithEvents _iPakistan As IntegerUpDown
    Friend WithEvents _iBangladesh As IntegerUpDown
    Friend WithEvents _iJapan As IntegerUpDown
    Friend WithEvents _iPhilippines As IntegerUpDown
    Friend WithEvents _iVietnam As IntegerUpDown
    Friend WithEvents _iIran As IntegerUpDown
    Friend WithEvents _iThailand As IntegerUpDown
    Friend WithEvents _iTurkey As IntegerUpDown
    Friend WithEvents _iBurma As IntegerUpDown
    Friend WithEvents _iSouthKorea As IntegerUpDown
    Friend WithEvents _iRussia As IntegerUpDown
    Friend WithEvents _iIraq As IntegerUpDown
    Friend WithEvents _iMalaysia As IntegerUpDown
    Friend WithEvents _iUzbekistan As IntegerUpDown
    Friend WithEvents _iSaudiArabia As IntegerUpDown
    Friend WithEvents _iNepal As IntegerUpDown
    Friend WithEvents _iAfghanistan As IntegerUpDown
    Friend WithEvents _iYemen As IntegerUpDown
    Friend WithEvents _iTaiwan As IntegerUpDown
    Friend WithEvents _iSriLanka As IntegerUpDown

End Class
