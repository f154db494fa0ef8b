Imports System.Threading
Imports System.Windows
Imports System.Windows.Controls
Imports LocalizedStrings
Imports vb = Microsoft.VisualBasic

Partial Public NotInheritable Class User_Bands
    Inherits UserControl

#Region "Reset Data on User_Bands"

    ''' <summary>
    ''' Runs when chkEnable360 is unticked. Unless a band is loading, it asks for confirmation and,
    ''' on Yes, moves the contract inputs from the i360 group back to the plain group. The plain
    ''' inputs are emptied and enabled. The i360 inputs, cbo360Labels and bClearlabels2 are
    ''' disabled, and the seven i360 boxes are emptied. OnBandSelectionChanged sets _isLoading to
    ''' True before it assigns chkEnable360.IsChecked, and that order is what lets the early return
    ''' skip the prompt. Moving that assignment above the flag would make loading a band raise this
    ''' question.
    ''' </summary>
    Private Sub ConfirmAndResetInputs(ByVal sender As Object, ByVal e As RoutedEventArgs) Handles chkEnable360.Unchecked
        ' The load unticks the box for a normal band; that change asks nothing.
        If _isLoading Then Return
        ' Both cultures are set on the UI thread before the message and title are read, and they
        ' stay set on this thread after the handler returns.
        Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(bye(322118496), True)
        ' The culture comes from the same key number, 322118496, that OnBandSelectionChanged
        ' passes to LocalizedStrings.GetText, but here it is read through bye. The True argument
        ' keeps the user's overrides of that culture.
        Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(bye(322118496), True)
        Dim message As String = Nothing
        Dim answer As MsgBoxResult
        Dim boxStyle As MsgBoxStyle
        Dim title As String = Nothing

        ' An exception ends the reset where it happens, and any fields already changed keep their
        ' new state.
        Try
            ' If reading the message or the title throws, the empty Catch ends the handler before
            ' MsgBox runs. The box then stays unticked with no prompt shown and no field changed.
            message = bye(321940667)
            ' DefaultButton2 makes No the default, so pressing Enter on the prompt leaves every
            ' field as it is.
            boxStyle = vb.MsgBoxStyle.YesNo Or vb.MsgBoxStyle.Question Or vb.MsgBoxStyle.DefaultButton2
            title = bye(321918566)
            ' MsgBox is modal, so the handler waits here while the checkbox already shows
            ' unticked. On No the checkbox stays unticked and only the fields are left as they
            ' were.
            answer = vb.MsgBox(message, boxStyle, title)
            ' Any answer other than Yes changes nothing.
            If answer = vb.MsgBoxResult.Yes Then
                ' These six boxes are the ones OnBandSelectionChanged fills from the stored lists
                ' when FlagList46 is False. After Yes they start blank instead of showing stored
                ' values.
                iAlbums.Text = String.Empty
                iAlbumsRemaining.Text = String.Empty
                iRoyalty.Text = String.Empty
                iSignon.Text = String.Empty
                iTourRate.Text = String.Empty
                iAdvance.Text = String.Empty
                ' The enabling matches what ResetBandView does to this group before every load.
                iAlbums.IsEnabled = True
                iAlbumsRemaining.IsEnabled = True
                iRoyalty.IsEnabled = True
                iSignon.IsEnabled = True
                iTourRate.IsEnabled = True
                iAdvance.IsEnabled = True
                ' The combo and button in this group are only re-enabled and keep their current
                ' contents.
                cboNormal_Labels.IsEnabled = True
                bClearlabels1.IsEnabled = True
                ' The second group is disabled before it is cleared, so no edit can go in between
                ' the two steps.
                i360_Albums.IsEnabled = False
                i360_AlbumsRemaining.IsEnabled = False
                i360_Royalty.IsEnabled = False
                i360_Lumpsum.IsEnabled = False
                i360_TourRate.IsEnabled = False
                ' The two marketing boxes are disabled here. The load's FlagList46 False branch
                ' does not disable them, so after a load they are enabled and empty, because
                ' ResetBandView empties them.
                i360_AlbumMarketing.IsEnabled = False
                i360_TourMarketing.IsEnabled = False
                ' cbo360Labels and bClearlabels2 are disabled here but, unlike the inputs, are not
                ' cleared.
                cbo360Labels.IsEnabled = False
                bClearlabels2.IsEnabled = False
                i360_Albums.Text = String.Empty
                i360_AlbumsRemaining.Text = String.Empty
                i360_Royalty.Text = String.Empty
                i360_Lumpsum.Text = String.Empty
                i360_TourRate.Text = String.Empty
                i360_AlbumMarketing.Text = String.Empty
                ' Only control text and enabled state change in this handler. No GlobalState list
                ' or table is written, so the stored band row keeps its values until other code
                ' saves the fields.
                i360_TourMarketing.Text = String.Empty

                ' Focus comes last because a disabled control cannot take focus, and iAlbums
                ' is only enabled a few lines above.
                iAlbums.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Copies sAfricaSlider's value, rounded to a whole number, into all 29 Africa boxes, which are
    ''' the boxes the load fills from NumberTable15 columns 0 to 28. Dragging from 40.2 to 40.6
    ''' writes "40" and then "41" into every box, overwriting any per-country value that was loaded
    ''' or typed.
    ''' </summary>
    Private Sub ApplyAfricaSlider(ByVal sender As Object, ByVal e As RoutedPropertyChangedEventArgs(Of Double)) Handles sAfricaSlider.ValueChanged
        ' The empty Catch drops any failure silently. Unlike OnBandSelectionChanged, it shows no
        ' message box.
        Try
            ' ValueChanged can fire while the view is still being built. Until Loaded, no field is
            ' updated, so the slider's starting value is not copied by this handler.
            If Me.IsLoaded = True Then
                ' CInt rounds to the nearest integer and breaks ties to the even one, so 2.5 gives
                ' "2" and 3.5 gives "4". A value outside the Int32 range throws here, before any
                ' field is written.
                iNigeria.Text = CStr(CInt(sAfricaSlider.Value))
                iEthiopia.Text = CStr(CInt(sAfricaSlider.Value))
                iEgypt.Text = CStr(CInt(sAfricaSlider.Value))
                iCongo.Text = CStr(CInt(sAfricaSlider.Value))
                iSouthAfrica.Text = CStr(CInt(sAfricaSlider.Value))
                iTanzania.Text = CStr(CInt(sAfricaSlider.Value))
                iKenya.Text = CStr(CInt(sAfricaSlider.Value))
                iAlgeria.Text = CStr(CInt(sAfricaSlider.Value))
                iUganda.Text = CStr(CInt(sAfricaSlider.Value))
                iSudan.Text = CStr(CInt(sAfricaSlider.Value))
                iMorocco.Text = CStr(CInt(sAfricaSlider.Value))
                iGhana.Text = CStr(CInt(sAfricaSlider.Value))
                iMozambique.Text = CStr(CInt(sAfricaSlider.Value))
                iIvoryCoast.Text = CStr(CInt(sAfricaSlider.Value))
                iMadagascar.Text = CStr(CInt(sAfricaSlider.Value))
                iAngola.Text = CStr(CInt(sAfricaSlider.Value))
                iCameroon.Text = CStr(CInt(sAfricaSlider.Value))
                iNiger.Text = CStr(CInt(sAfricaSlider.Value))
                iBurkinaFaso.Text = CStr(CInt(sAfricaSlider.Value))
                iMali.Text = CStr(CInt(sAfricaSlider.Value))
                iMalawi.Text = CStr(CInt(sAfricaSlider.Value))
                iZambia.Text = CStr(CInt(sAfricaSlider.Value))
                iSenegal.Text = CStr(CInt(sAfricaSlider.Value))
                iZimbabwe.Text = CStr(CInt(sAfricaSlider.Value))
                iChad.Text = CStr(CInt(sAfricaSlider.Value))
                iGuinea.Text = CStr(CInt(sAfricaSlider.Value))
                iTunisia.Text = CStr(CInt(sAfricaSlider.Value))
                iRwanda.Text = CStr(CInt(sAfricaSlider.Value))
                ' iSouthSudan is the 29th box, matching NumberTable15 column 28 in the load.
                iSouthSudan.Text = CStr(CInt(sAfricaSlider.Value))
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as ApplyAfricaSlider, for the 35 Asia boxes that the load fills from
    ''' NumberTable16 columns 0 to 34. For example, a value of 12.5 writes "12" into each one.
    ''' </summary>
    Private Sub ApplyAsiaSlider(ByVal sender As Object, ByVal e As RoutedPropertyChangedEventArgs(Of Double)) Handles SAsiaSlider.ValueChanged
        ' As with Africa, any failure is swallowed and no message is shown.
        Try
            ' This handler follows the same Loaded rule as the Africa slider, so nothing is copied
            ' before the view is loaded.
            If Me.IsLoaded = True Then
                ' The same rounding applies here. Every field gets the same rounded value, so 7.6
                ' writes "8" into each one.
                iChina.Text = CStr(CInt(SAsiaSlider.Value))
                iIndia.Text = CStr(CInt(SAsiaSlider.Value))
                iIndonesia.Text = CStr(CInt(SAsiaSlider.Value))
                iPakistan.Text = CStr(CInt(SAsiaSlider.Value))
                iBangladesh.Text = CStr(CInt(SAsiaSlider.Value))
                iJapan.Text = CStr(CInt(SAsiaSlider.Value))
                iPhilippines.Text = CStr(CInt(SAsiaSlider.Value))
                iVietnam.Text = CStr(CInt(SAsiaSlider.Value))
                iIran.Text = CStr(CInt(SAsiaSlider.Value))
                iThailand.Text = CStr(CInt(SAsiaSlider.Value))
                iTurkey.Text = CStr(CInt(SAsiaSlider.Value))
                iBurma.Text = CStr(CInt(SAsiaSlider.Value))
                iSouthKorea.Text = CStr(CInt(SAsiaSlider.Value))
                iRussia.Text = CStr(CInt(SAsiaSlider.Value))
                iIraq.Text = CStr(CInt(SAsiaSlider.Value))
                iMalaysia.Text = CStr(CInt(SAsiaSlider.Value))
                iUzbekistan.Text = CStr(CInt(SAsiaSlider.Value))
                iSaudiArabia.Text = CStr(CInt(SAsiaSlider.Value))
                iNepal.Text = CStr(CInt(SAsiaSlider.Value))
                iAfghanistan.Text = CStr(CInt(SAsiaSlider.Value))
                iYemen.Text = CStr(CInt(SAsiaSlider.Value))
                iTaiwan.Text = CStr(CInt(SAsiaSlider.Value))
                iSriLanka.Text = CStr(CInt(SAsiaSlider.Value))
                iKazakhstan.Text = CStr(CInt(SAsiaSlider.Value))
                iCambodia.Text = CStr(CInt(SAsiaSlider.Value))
                iUAE.Text = CStr(CInt(SAsiaSlider.Value))
                iIsrael.Text = CStr(CInt(SAsiaSlider.Value))
                iTajikistan.Text = CStr(CInt(SAsiaSlider.Value))
                iLaos.Text = CStr(CInt(SAsiaSlider.Value))
                iJordan.Text = CStr(CInt(SAsiaSlider.Value))
                iKyrgyzstan.Text = CStr(CInt(SAsiaSlider.Value))
                iTurkmenistan.Text = CStr(CInt(SAsiaSlider.Value))
                iSingapore.Text = CStr(CInt(SAsiaSlider.Value))
                iLebanon.Text = CStr(CInt(SAsiaSlider.Value))
                ' iOman is the 35th box, matching NumberTable16 column 34.
                iOman.Text = CStr(CInt(SAsiaSlider.Value))
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets all 29 Africa boxes to the text LocalizedStrings.GetString returns for 321938021. The
    ''' load writes the same key number as its placeholder, through GetText. This handler does not
    ''' set sAfricaSlider.Value, so the slider keeps its position and its next move overwrites every
    ''' box again.
    ''' </summary>
    Private Sub ResetAfricaReputation(sender As Object, e As RoutedEventArgs) Handles bAfricaMin.Click
        ' There is no Try in this handler. If GetString throws partway, the boxes set before the
        ' failure show the new text, the later ones keep their old text, and the exception leaves
        ' the click handler.
        iNigeria.Text = LocalizedStrings.GetString(321938021)
        iEthiopia.Text = LocalizedStrings.GetString(321938021)
        iEgypt.Text = LocalizedStrings.GetString(321938021)
        iCongo.Text = LocalizedStrings.GetString(321938021)
        iSouthAfrica.Text = LocalizedStrings.GetString(321938021)
        iTanzania.Text = LocalizedStrings.GetString(321938021)
        iKenya.Text = LocalizedStrings.GetString(321938021)
        iAlgeria.Text = LocalizedStrings.GetString(321938021)
        iUganda.Text = LocalizedStrings.GetString(321938021)
        iSudan.Text = LocalizedStrings.GetString(321938021)
        iMorocco.Text = LocalizedStrings.GetString(321938021)
        iGhana.Text = LocalizedStrings.GetString(321938021)
        iMozambique.Text = LocalizedStrings.GetString(321938021)
        iIvoryCoast.Text = LocalizedStrings.GetString(321938021)
        iMadagascar.Text = LocalizedStrings.GetString(321938021)
        iAngola.Text = LocalizedStrings.GetString(321938021)
        iCameroon.Text = LocalizedStrings.GetString(321938021)
        iNiger.Text = LocalizedStrings.GetString(321938021)
        iBurkinaFaso.Text = LocalizedStrings.GetString(321938021)
        iMali.Text = LocalizedStrings.GetString(321938021)
        iMalawi.Text = LocalizedStrings.GetString(321938021)
        iZambia.Text = LocalizedStrings.GetString(321938021)
        iSenegal.Text = LocalizedStrings.GetString(321938021)
        iZimbabwe.Text = LocalizedStrings.GetString(321938021)
        iChad.Text = LocalizedStrings.GetString(321938021)
        iGuinea.Text = LocalizedStrings.GetString(321938021)
        iTunisia.Text = LocalizedStrings.GetString(321938021)
        iRwanda.Text = LocalizedStrings.GetString(321938021)
        iSouthSudan.Text = LocalizedStrings.GetString(321938021)
    End Sub

    ''' <summary>
    ''' Applies the same reset to the 35 Asia boxes that NumberTable16 columns 0 to 34 fill.
    ''' SAsiaSlider is not moved, so its next change overwrites these boxes.
    ''' </summary>
    Private Sub ResetAsiaReputation(sender As Object, e As RoutedEventArgs) Handles bAsiaMin.Click
        ' Each box triggers its own lookup, and all 35 receive the same text.
        iChina.Text = LocalizedStrings.GetString(321938021)
        iIndia.Text = LocalizedStrings.GetString(321938021)
        iIndonesia.Text = LocalizedStrings.GetString(321938021)
        iPakistan.Text = LocalizedStrings.GetString(321938021)
        iBangladesh.Text = LocalizedStrings.GetString(321938021)
        iJapan.Text = LocalizedStrings.GetString(321938021)
        iPhilippines.Text = LocalizedStrings.GetString(321938021)
        iVietnam.Text = LocalizedStrings.GetString(321938021)
        iIran.Text = LocalizedStrings.GetString(321938021)
        iThailand.Text = LocalizedStrings.GetString(321938021)
        iTurkey.Text = LocalizedStrings.GetString(321938021)
        iBurma.Text = LocalizedStrings.GetString(321938021)
        iSouthKorea.Text = LocalizedStrings.GetString(321938021)
        iRussia.Text = LocalizedStrings.GetString(321938021)
        iIraq.Text = LocalizedStrings.GetString(321938021)
        iMalaysia.Text = LocalizedStrings.GetString(321938021)
        iUzbekistan.Text = LocalizedStrings.GetString(321938021)
        iSaudiArabia.Text = LocalizedStrings.GetString(321938021)
        iNepal.Text = LocalizedStrings.GetString(321938021)
        iAfghanistan.Text = LocalizedStrings.GetString(321938021)
        iYemen.Text = LocalizedStrings.GetString(321938021)
        iTaiwan.Text = LocalizedStrings.GetString(321938021)
        iSriLanka.Text = LocalizedStrings.GetString(321938021)
        iKazakhstan.Text = LocalizedStrings.GetString(321938021)
        iCambodia.Text = LocalizedStrings.GetString(321938021)
        iUAE.Text = LocalizedStrings.GetString(321938021)
        iIsrael.Text = LocalizedStrings.GetString(321938021)
        iTajikistan.Text = LocalizedStrings.GetString(321938021)
        iLaos.Text = LocalizedStrings.GetString(321938021)
        iJordan.Text = LocalizedStrings.GetString(321938021)
        iKyrgyzstan.Text = LocalizedStrings.GetString(321938021)
        iTurkmenistan.Text = LocalizedStrings.GetString(321938021)
        iSingapore.Text = LocalizedStrings.GetString(321938021)
        iLebanon.Text = LocalizedStrings.GetString(321938021)
        iOman.Text = LocalizedStrings.GetString(321938021)
    End Sub

    ''' <summary>
    ''' Resets the nine Oceania boxes, which the load fills from NumberTable17 columns 0 to 8, in
    ''' the same order.
    ''' </summary>
    Private Sub ResetOceaniaReputation(sender As Object, e As RoutedEventArgs) Handles bOceaniaMin.Click
        iAustralia.Text = LocalizedStrings.GetString(321938021)
        iPapuaNewGuinea.Text = LocalizedStrings.GetString(321938021)
        iNewZealand.Text = LocalizedStrings.GetString(321938021)
        iFiji.Text = LocalizedStrings.GetString(321938021)
        iSolomonIslands.Text = LocalizedStrings.GetString(321938021)
        iVanuatu.Text = LocalizedStrings.GetString(321938021)
        iSamoa.Text = LocalizedStrings.GetString(321938021)
        iKiribati.Text = LocalizedStrings.GetString(321938021)
        iTonga.Text = LocalizedStrings.GetString(321938021)
    End Sub

    ''' <summary>
    ''' Resets the 39 Europe boxes, which the load fills from NumberTable18 columns 0 to 38. A new
    ''' European box added to the load also needs a line here, or this button will leave it
    ''' untouched.
    ''' </summary>
    Private Sub ResetEuropeReputation(sender As Object, e As RoutedEventArgs) Handles bEuropeMin.Click
        iGermany.Text = LocalizedStrings.GetString(321938021)
        iFrance.Text = LocalizedStrings.GetString(321938021)
        iUnitedKingdom.Text = LocalizedStrings.GetString(321938021)
        iItaly.Text = LocalizedStrings.GetString(321938021)
        iSpain.Text = LocalizedStrings.GetString(321938021)
        iUkraine.Text = LocalizedStrings.GetString(321938021)
        iPoland.Text = LocalizedStrings.GetString(321938021)
        iRomania.Text = LocalizedStrings.GetString(321938021)
        iNetherlands.Text = LocalizedStrings.GetString(321938021)
        iBelgium.Text = LocalizedStrings.GetString(321938021)
        iGreece.Text = LocalizedStrings.GetString(321938021)
        iPortugal.Text = LocalizedStrings.GetString(321938021)
        iCzechRepublic.Text = LocalizedStrings.GetString(321938021)
        iHungary.Text = LocalizedStrings.GetString(321938021)
        iSweden.Text = LocalizedStrings.GetString(321938021)
        iBelarus.Text = LocalizedStrings.GetString(321938021)
        iAustria.Text = LocalizedStrings.GetString(321938021)
        iSwitzerland.Text = LocalizedStrings.GetString(321938021)
        iBulgaria.Text = LocalizedStrings.GetString(321938021)
        iSerbia.Text = LocalizedStrings.GetString(321938021)
        iDenmark.Text = LocalizedStrings.GetString(321938021)
        iFinland.Text = LocalizedStrings.GetString(321938021)
        iSlovakia.Text = LocalizedStrings.GetString(321938021)
        iNorway.Text = LocalizedStrings.GetString(321938021)
        iGeorgia.Text = LocalizedStrings.GetString(321938021)
        iIreland.Text = LocalizedStrings.GetString(321938021)
        iCroatia.Text = LocalizedStrings.GetString(321938021)
        iBosniaandHerzegovina.Text = LocalizedStrings.GetString(321938021)
        iMoldova.Text = LocalizedStrings.GetString(321938021)
        iArmenia.Text = LocalizedStrings.GetString(321938021)
        iLithuania.Text = LocalizedStrings.GetString(321938021)
        iAlbania.Text = LocalizedStrings.GetString(321938021)
        iMacedonia.Text = LocalizedStrings.GetString(321938021)
        iSlovenia.Text = LocalizedStrings.GetString(321938021)
        iLatvia.Text = LocalizedStrings.GetString(321938021)
        iKosovo.Text = LocalizedStrings.GetString(321938021)
        iEstonia.Text = LocalizedStrings.GetString(321938021)
        iCyprus.Text = LocalizedStrings.GetString(321938021)
        ' iMontenegro is the 39th box, matching NumberTable18 column 38.
        iMontenegro.Text = LocalizedStrings.GetString(321938021)
    End Sub

    ''' <summary>
    ''' Resets the 17 North American boxes, which the load fills from NumberTable19 columns 0 to 16.
    ''' </summary>
    Private Sub ResetNorthAmericaReputation(sender As Object, e As RoutedEventArgs) Handles bNAmericaMin.Click
        iUnitedStates.Text = LocalizedStrings.GetString(321938021)
        iMexico.Text = LocalizedStrings.GetString(321938021)
        iCanada.Text = LocalizedStrings.GetString(321938021)
        iGuatemala.Text = LocalizedStrings.GetString(321938021)
        iCuba.Text = LocalizedStrings.GetString(321938021)
        iHaiti.Text = LocalizedStrings.GetString(321938021)
        iDominicanRepublic.Text = LocalizedStrings.GetString(321938021)
        iHonduras.Text = LocalizedStrings.GetString(321938021)
        iElSalvador.Text = LocalizedStrings.GetString(321938021)
        iNicaragua.Text = LocalizedStrings.GetString(321938021)
        iCostaRica.Text = LocalizedStrings.GetString(321938021)
        iPanama.Text = LocalizedStrings.GetString(321938021)
        iJamaica.Text = LocalizedStrings.GetString(321938021)
        iTrinidadandTobago.Text = LocalizedStrings.GetString(321938021)
        iBahamas.Text = LocalizedStrings.GetString(321938021)
        iBelize.Text = LocalizedStrings.GetString(321938021)
        iBarbados.Text = LocalizedStrings.GetString(321938021)
    End Sub

    ''' <summary>
    ''' Resets the nine South American boxes, which the load fills from NumberTable20 columns 0 to
    ''' 8.
    ''' </summary>
    Private Sub ResetSouthAmericaReputation(sender As Object, e As RoutedEventArgs) Handles bSAmericaMin.Click
        iBrazil.Text = LocalizedStrings.GetString(321938021)
        iColombia.Text = LocalizedStrings.GetString(321938021)
        iArgentina.Text = LocalizedStrings.GetString(321938021)
        iPeru.Text = LocalizedStrings.GetString(321938021)
        iVenezuela.Text = LocalizedStrings.GetString(321938021)
        iChile.Text = LocalizedStrings.GetString(321938021)
        iEcuador.Text = LocalizedStrings.GetString(321938021)
        iBolivia.Text = LocalizedStrings.GetString(321938021)
        iParaguay.Text = LocalizedStrings.GetString(321938021)
    End Sub

#End Region

    ''' <summary>
    ''' One handler serves the four section buttons. Each panel compares sender with its own button
    ''' by reference, so after a click exactly one panel is Visible and the other three are
    ''' Collapsed, which also frees their layout space. For example, a click on bContract shows
    ''' cContracts and collapses CPersonal, cReputation and CBandMembers. A button added to the
    ''' Handles list without its own line here would collapse all four.
    ''' </summary>
    Private Sub ShowPanel(sender As Object, e As RoutedEventArgs) Handles bPersonal.Click, bReputation.Click, bContract.Click, bMembers.Click
        CPersonal.Visibility = If(sender Is bPersonal, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
        cReputation.Visibility = If(sender Is bReputation, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
        cContracts.Visibility = If(sender Is bContract, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
        ' The comparisons are independent, so the order of these four lines does not affect the
        ' result.
        CBandMembers.Visibility = If(sender Is bMembers, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
    End Sub

    ''' <summary>
    ''' Uses the same pattern for six continent views. A click on bArt_Europe leaves only
    ''' cArt_Europe visible and collapses the other five. The writes made by the sliders and reset
    ''' buttons do not depend on which of these views is currently shown.
    ''' </summary>
    Private Sub ShowContinent(sender As Object, e As RoutedEventArgs) Handles bArt_Africa.Click, bArt_Asia.Click, bArt_Australasia.Click, bArt_Europe.Click, bArt_NAmerica.Click, bArt_SAmerica.Click
        cArt_Africa.Visibility = If(sender Is bArt_Africa, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
        cArt_Asia.Visibility = If(sender Is bArt_Asia, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
        cArt_Australasia.Visibility = If(sender Is bArt_Australasia, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
        cArt_Europe.Visibility = If(sender Is bArt_Europe, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
        cArt_NAmerica.Visibility = If(sender Is bArt_NAmerica, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
        ' A sender that matches none of the six buttons would collapse every view, because each If
        ' falls to Collapsed.
        cArt_SAmerica.Visibility = If(sender Is bArt_SAmerica, Windows.Visibility.Visible, Windows.Visibility.Collapsed)
    End Sub
End Class
