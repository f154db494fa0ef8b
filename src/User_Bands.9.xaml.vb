Imports System.Windows.Controls

Partial Public NotInheritable Class User_Bands
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' IntegerUpDown.Value is Nullable(Of Integer), so a cleared box yields Nothing rather than
    ''' zero.
    ''' </summary>
    Friend WithEvents _iJamaica As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _iTrinidadandTobago As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _iNAmericaCountry As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _iBelize As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _iBarbados As Xceed.Wpf.Toolkit.IntegerUpDown
    ''' <summary>
    ''' Slider.Value is a Double, while the country boxes hold Nullable(Of Integer), so moving a
    ''' value between them needs a conversion and rounding.
    ''' </summary>
    Friend WithEvents _sNAmericaSlider As Slider
    Friend WithEvents _cSAmerica As Canvas
    Friend WithEvents _bSAmericaMax As Button
    Friend WithEvents _bSAmericaMin As Button
    Friend WithEvents _iBrazil As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _iColombia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _iArgentina As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _iPeru As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _iVenezuela As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _iChile As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _iEcuador As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _iBolivia As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _iParaguay As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _sSAmericaSlider As Slider
    Friend WithEvents _cContracts As Canvas
    Friend WithEvents _iAlbums As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _iAlbumsRemaining As Xceed.Wpf.Toolkit.IntegerUpDown
    ''' <summary>
    ''' Advance and sign-on use LongUpDown, so they hold Int64 values beyond the Int32 limit of the
    ''' album, royalty and tour-rate boxes.
    ''' </summary>
    Friend WithEvents _iAdvance As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents _iSignon As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents _iRoyalty As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _iTourRate As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _cboNormal_Labels As ComboBox
    Friend WithEvents _bClearlabels1 As Button
    Friend WithEvents _i360_Albums As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _i360_AlbumsRemaining As Xceed.Wpf.Toolkit.IntegerUpDown
    ''' <summary>
    ''' The 360 lump sum and both marketing amounts are also LongUpDown, unlike the 360 album
    ''' counts, royalty and tour rate.
    ''' </summary>
    Friend WithEvents _i360_Lumpsum As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents _i360_Royalty As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _i360_TourRate As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents _i360_AlbumMarketing As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents _i360_TourMarketing As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents _cbo360Labels As ComboBox
    Friend WithEvents _bClearlabels2 As Button
    Friend WithEvents _chkEnable360 As CheckBox
    Friend WithEvents _cboBandType As ComboBox
    Friend WithEvents _lMembertype As ListBox

End Class
