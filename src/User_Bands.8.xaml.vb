Imports System.Windows.Style
Imports System.Windows
Imports System.Windows.Media.Color

Imports System.Data.SqlClient

Partial Public NotInheritable Class User_Bands
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' IntegerUpDown.Value is a Nullable(Of Integer), so a box the user clears reads as Nothing,
    ''' not zero. Any code that reads these boxes must allow for that.
    ''' </summary>
    Friend WithEvents _iHungary As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iSweden As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iBelarus As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iAustria As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iSwitzerland As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iBulgaria As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iSerbia As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iDenmark As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iFinland As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iSlovakia As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iNorway As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iGeorgia As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iIreland As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iCroatia As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iBosniaandHerzegovina As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iMoldova As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iArmenia As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iLithuania As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iAlbania As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iMacedonia As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iSlovenia As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iLatvia As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iKosovo As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iEstonia As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iCyprus As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iMontenegro As Xceed.Wpf.Toolkit.IntegerUpDown

    ''' <summary>
    ''' A Canvas places its children at absolute Left and Top positions, so anything on it does not
    ''' reflow when the panel changes size.
    ''' </summary>
    Friend WithEvents _cArt_NAmerica As System.Windows.Controls.Canvas

    ''' <summary>
    ''' These buttons are held WithEvents like the number boxes, so their Click handlers can be
    ''' bound by name through Handles clauses.
    ''' </summary>
    Friend WithEvents _bNAmericaMax As System.Windows.Controls.Button

    Friend WithEvents _bNAmericaMin As System.Windows.Controls.Button

    Friend WithEvents _iUnitedStates As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iMexico As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iCanada As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iGuatemala As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iNAmerica05 As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iHaiti As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iDominicanRepublic As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iHonduras As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iElSalvador As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iNAmerica10 As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iCostaRica As Xceed.Wpf.Toolkit.IntegerUpDown

    Friend WithEvents _iPanama As Xceed.Wpf.Toolkit.IntegerUpDown

End Class
