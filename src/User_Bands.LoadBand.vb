' Loads one band's stored data into the band editor when the band list selection changes.
' OnBandSelectionChanged looks up the picked name in GlobalState.TextList36 and copies that row
' from many GlobalState lists and tables into text boxes, combos, check boxes and a flag picture.
' Before that it calls ResetBandView, which re-enables and clears the controls that the fill may
' later disable or leave set. The fill also writes the fields _bandRow, _shownBandIndex,
' _isLoading and the three SlotTexts arrays. Any exception stops the fill where it is and shows
' its message.
Imports System.Windows.Controls

Partial Public NotInheritable Class User_Bands
    Inherits UserControl

    ''' <summary>
    ''' Fills the panel for the band picked in lBands. It looks the name up in the first 51
    ''' entries of TextList36 and copies that row from the stored lists and tables into the
    ''' controls, switching field groups on or off by the band's mode.
    ''' </summary>
    Private Sub OnBandSelectionChanged(ByVal sender As Object, ByVal e As SelectionChangedEventArgs) Handles lBands.SelectionChanged
        ' On every selection change, both cultures of the current thread are replaced with a
        ' culture whose name comes from LocalizedStrings. The True argument lets user overrides of
        ' that culture apply. The change outlives this call, so it governs all later formatting
        ' and parsing on this thread, including any number-to-text conversion when a stored value
        ' is assigned to a Text property below.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(LocalizedStrings.GetText(322118496), True)
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(LocalizedStrings.GetText(322118496), True)
        ' bandIndex keeps the matched row for the rest of the fill. itemIndex is reused as the
        ' counter of every search loop that follows, and each For statement sets it again from its
        ' start value.
        Dim bandIndex, itemIndex As Integer
        ' A new picture object is built on each call. It only gets a source when the flag lookup
        ' below finds a matching entry with a stored name.
        Dim flagImage As New Windows.Media.Imaging.BitmapImage
        ' One Try covers the whole fill. A failure at any step, such as an index beyond the bounds
        ' of a GlobalState array, leaves the controls exactly as far as the fill got.
        Try
            ' Nothing happens when the selection is cleared (SelectedIndex -1) or the picked item
            ' converts to an empty string. CStr of a Nothing item gives an empty string. In both
            ' cases the panel keeps the previous band's values.
            If lBands.SelectedIndex > -1 AndAlso Not CStr(lBands.SelectedItem) = String.Empty Then
                ' ResetBandView has to run before the mode block further down. That block only
                ' disables one of the two contract groups, so without this reset a group disabled
                ' for the previous band would stay disabled.
                ResetBandView()
                ' Every country box first gets the same localized text. If no row of TextList36
                ' matches, the method ends with every country box showing this text and with the
                ' state ResetBandView left.
                iNigeria.Text = LocalizedStrings.GetText(321938021)
                iEthiopia.Text = LocalizedStrings.GetText(321938021)
                iEgypt.Text = LocalizedStrings.GetText(321938021)
                iCongo.Text = LocalizedStrings.GetText(321938021)
                iSouthAfrica.Text = LocalizedStrings.GetText(321938021)
                iTanzania.Text = LocalizedStrings.GetText(321938021)
                iKenya.Text = LocalizedStrings.GetText(321938021)
                iAlgeria.Text = LocalizedStrings.GetText(321938021)
                iUganda.Text = LocalizedStrings.GetText(321938021)
                iSudan.Text = LocalizedStrings.GetText(321938021)
                iMorocco.Text = LocalizedStrings.GetText(321938021)
                iGhana.Text = LocalizedStrings.GetText(321938021)
                iMozambique.Text = LocalizedStrings.GetText(321938021)
                iIvoryCoast.Text = LocalizedStrings.GetText(321938021)
                iMadagascar.Text = LocalizedStrings.GetText(321938021)
                iAngola.Text = LocalizedStrings.GetText(321938021)
                iCameroon.Text = LocalizedStrings.GetText(321938021)
                iNiger.Text = LocalizedStrings.GetText(321938021)
                iBurkinaFaso.Text = LocalizedStrings.GetText(321938021)
                iMali.Text = LocalizedStrings.GetText(321938021)
                iMalawi.Text = LocalizedStrings.GetText(321938021)
                iZambia.Text = LocalizedStrings.GetText(321938021)
                iSenegal.Text = LocalizedStrings.GetText(321938021)
                iZimbabwe.Text = LocalizedStrings.GetText(321938021)
                iChad.Text = LocalizedStrings.GetText(321938021)
                iGuinea.Text = LocalizedStrings.GetText(321938021)
                iTunisia.Text = LocalizedStrings.GetText(321938021)
                iRwanda.Text = LocalizedStrings.GetText(321938021)
                iSouthSudan.Text = LocalizedStrings.GetText(321938021)
                iChina.Text = LocalizedStrings.GetText(321938021)
                iIndia.Text = LocalizedStrings.GetText(321938021)
                iIndonesia.Text = LocalizedStrings.GetText(321938021)
                iPakistan.Text = LocalizedStrings.GetText(321938021)
                iBangladesh.Text = LocalizedStrings.GetText(321938021)
                iJapan.Text = LocalizedStrings.GetText(321938021)
                iPhilippines.Text = LocalizedStrings.GetText(321938021)
                iVietnam.Text = LocalizedStrings.GetText(321938021)
                iIran.Text = LocalizedStrings.GetText(321938021)
                iThailand.Text = LocalizedStrings.GetText(321938021)
                iTurkey.Text = LocalizedStrings.GetText(321938021)
                iBurma.Text = LocalizedStrings.GetText(321938021)
                iSouthKorea.Text = LocalizedStrings.GetText(321938021)
                iRussia.Text = LocalizedStrings.GetText(321938021)
                iIraq.Text = LocalizedStrings.GetText(321938021)
                iMalaysia.Text = LocalizedStrings.GetText(321938021)
                iUzbekistan.Text = LocalizedStrings.GetText(321938021)
                iSaudiArabia.Text = LocalizedStrings.GetText(321938021)
                iNepal.Text = LocalizedStrings.GetText(321938021)
                iAfghanistan.Text = LocalizedStrings.GetText(321938021)
                iYemen.Text = LocalizedStrings.GetText(321938021)
                iTaiwan.Text = LocalizedStrings.GetText(321938021)
                iSriLanka.Text = LocalizedStrings.GetText(321938021)
                iKazakhstan.Text = LocalizedStrings.GetText(321938021)
                iCambodia.Text = LocalizedStrings.GetText(321938021)
                iUAE.Text = LocalizedStrings.GetText(321938021)
                iIsrael.Text = LocalizedStrings.GetText(321938021)
                iTajikistan.Text = LocalizedStrings.GetText(321938021)
                iLaos.Text = LocalizedStrings.GetText(321938021)
                iJordan.Text = LocalizedStrings.GetText(321938021)
                iKyrgyzstan.Text = LocalizedStrings.GetText(321938021)
                iTurkmenistan.Text = LocalizedStrings.GetText(321938021)
                iSingapore.Text = LocalizedStrings.GetText(321938021)
                iLebanon.Text = LocalizedStrings.GetText(321938021)
                iOman.Text = LocalizedStrings.GetText(321938021)
                iAustralia.Text = LocalizedStrings.GetText(321938021)
                iPapuaNewGuinea.Text = LocalizedStrings.GetText(321938021)
                iNewZealand.Text = LocalizedStrings.GetText(321938021)
                iFiji.Text = LocalizedStrings.GetText(321938021)
                iSolomonIslands.Text = LocalizedStrings.GetText(321938021)
                iVanuatu.Text = LocalizedStrings.GetText(321938021)
                iSamoa.Text = LocalizedStrings.GetText(321938021)
                iKiribati.Text = LocalizedStrings.GetText(321938021)
                iTonga.Text = LocalizedStrings.GetText(321938021)
                iGermany.Text = LocalizedStrings.GetText(321938021)
                iFrance.Text = LocalizedStrings.GetText(321938021)
                iUnitedKingdom.Text = LocalizedStrings.GetText(321938021)
                iItaly.Text = LocalizedStrings.GetText(321938021)
                iSpain.Text = LocalizedStrings.GetText(321938021)
                iUkraine.Text = LocalizedStrings.GetText(321938021)
                iPoland.Text = LocalizedStrings.GetText(321938021)
                iRomania.Text = LocalizedStrings.GetText(321938021)
                iNetherlands.Text = LocalizedStrings.GetText(321938021)
                iBelgium.Text = LocalizedStrings.GetText(321938021)
                iGreece.Text = LocalizedStrings.GetText(321938021)
                iPortugal.Text = LocalizedStrings.GetText(321938021)
                iCzechRepublic.Text = LocalizedStrings.GetText(321938021)
                iHungary.Text = LocalizedStrings.GetText(321938021)
                iSweden.Text = LocalizedStrings.GetText(321938021)
                iBelarus.Text = LocalizedStrings.GetText(321938021)
                iAustria.Text = LocalizedStrings.GetText(321938021)
                iSwitzerland.Text = LocalizedStrings.GetText(321938021)
                iBulgaria.Text = LocalizedStrings.GetText(321938021)
                iSerbia.Text = LocalizedStrings.GetText(321938021)
                iDenmark.Text = LocalizedStrings.GetText(321938021)
                iFinland.Text = LocalizedStrings.GetText(321938021)
                iSlovakia.Text = LocalizedStrings.GetText(321938021)
                iNorway.Text = LocalizedStrings.GetText(321938021)
                iGeorgia.Text = LocalizedStrings.GetText(321938021)
                iIreland.Text = LocalizedStrings.GetText(321938021)
                iCroatia.Text = LocalizedStrings.GetText(321938021)
                iBosniaandHerzegovina.Text = LocalizedStrings.GetText(321938021)
                iMoldova.Text = LocalizedStrings.GetText(321938021)
                iArmenia.Text = LocalizedStrings.GetText(321938021)
                iLithuania.Text = LocalizedStrings.GetText(321938021)
                iAlbania.Text = LocalizedStrings.GetText(321938021)
                iMacedonia.Text = LocalizedStrings.GetText(321938021)
                iSlovenia.Text = LocalizedStrings.GetText(321938021)
                iLatvia.Text = LocalizedStrings.GetText(321938021)
                iKosovo.Text = LocalizedStrings.GetText(321938021)
                iEstonia.Text = LocalizedStrings.GetText(321938021)
                iCyprus.Text = LocalizedStrings.GetText(321938021)
                iMontenegro.Text = LocalizedStrings.GetText(321938021)
                iUnitedStates.Text = LocalizedStrings.GetText(321938021)
                iMexico.Text = LocalizedStrings.GetText(321938021)
                iCanada.Text = LocalizedStrings.GetText(321938021)
                iGuatemala.Text = LocalizedStrings.GetText(321938021)
                iCuba.Text = LocalizedStrings.GetText(321938021)
                iHaiti.Text = LocalizedStrings.GetText(321938021)
                iDominicanRepublic.Text = LocalizedStrings.GetText(321938021)
                iHonduras.Text = LocalizedStrings.GetText(321938021)
                iElSalvador.Text = LocalizedStrings.GetText(321938021)
                iNicaragua.Text = LocalizedStrings.GetText(321938021)
                iCostaRica.Text = LocalizedStrings.GetText(321938021)
                iPanama.Text = LocalizedStrings.GetText(321938021)
                iJamaica.Text = LocalizedStrings.GetText(321938021)
                iTrinidadandTobago.Text = LocalizedStrings.GetText(321938021)
                iBahamas.Text = LocalizedStrings.GetText(321938021)
                iBelize.Text = LocalizedStrings.GetText(321938021)
                iBarbados.Text = LocalizedStrings.GetText(321938021)
                iBrazil.Text = LocalizedStrings.GetText(321938021)
                iColombia.Text = LocalizedStrings.GetText(321938021)
                iArgentina.Text = LocalizedStrings.GetText(321938021)
                iPeru.Text = LocalizedStrings.GetText(321938021)
                iVenezuela.Text = LocalizedStrings.GetText(321938021)
                iChile.Text = LocalizedStrings.GetText(321938021)
                iEcuador.Text = LocalizedStrings.GetText(321938021)
                iBolivia.Text = LocalizedStrings.GetText(321938021)
                iParaguay.Text = LocalizedStrings.GetText(321938021)

                ' Only rows 0 to 50 are searched. The Exit For at the end of the body stops at the
                ' first row whose name matches, so with duplicate names only the lowest row is
                ' ever shown. If no row matches, _isLoading is never raised.
                For bandIndex = 0 To 50
                    ' The picked item is compared as text with CStr, so it has to equal the stored
                    ' name exactly under the file's string comparison setting.
                    If Not GlobalState.TextList36(bandIndex) = CStr(lBands.SelectedItem) Then Continue For
                    ' _bandRow and bandIndex hold the same row here; the tables are read through
                    ' _bandRow and the lists through bandIndex.
                    _bandRow = bandIndex
                    ' NumberTable19 columns 0 to 16 go to iUnitedStates to iBarbados, one box per column
                    ' in the order below.
                    iUnitedStates.Text = GlobalState.NumberTable19(_bandRow, 0)
                    iMexico.Text = GlobalState.NumberTable19(_bandRow, 1)
                    iCanada.Text = GlobalState.NumberTable19(_bandRow, 2)
                    iGuatemala.Text = GlobalState.NumberTable19(_bandRow, 3)
                    iCuba.Text = GlobalState.NumberTable19(_bandRow, 4)
                    iHaiti.Text = GlobalState.NumberTable19(_bandRow, 5)
                    iDominicanRepublic.Text = GlobalState.NumberTable19(_bandRow, 6)
                    iHonduras.Text = GlobalState.NumberTable19(_bandRow, 7)
                    iElSalvador.Text = GlobalState.NumberTable19(_bandRow, 8)
                    iNicaragua.Text = GlobalState.NumberTable19(_bandRow, 9)
                    iCostaRica.Text = GlobalState.NumberTable19(_bandRow, 10)
                    iPanama.Text = GlobalState.NumberTable19(_bandRow, 11)
                    iJamaica.Text = GlobalState.NumberTable19(_bandRow, 12)
                    iTrinidadandTobago.Text = GlobalState.NumberTable19(_bandRow, 13)
                    iBahamas.Text = GlobalState.NumberTable19(_bandRow, 14)
                    iBelize.Text = GlobalState.NumberTable19(_bandRow, 15)
                    iBarbados.Text = GlobalState.NumberTable19(_bandRow, 16)
                    ' NumberTable20 column c goes to the c-th South American box. For example, column 8
                    ' goes to iParaguay.
                    iBrazil.Text = GlobalState.NumberTable20(_bandRow, 0)
                    iColombia.Text = GlobalState.NumberTable20(_bandRow, 1)
                    iArgentina.Text = GlobalState.NumberTable20(_bandRow, 2)
                    iPeru.Text = GlobalState.NumberTable20(_bandRow, 3)
                    iVenezuela.Text = GlobalState.NumberTable20(_bandRow, 4)
                    iChile.Text = GlobalState.NumberTable20(_bandRow, 5)
                    iEcuador.Text = GlobalState.NumberTable20(_bandRow, 6)
                    iBolivia.Text = GlobalState.NumberTable20(_bandRow, 7)
                    iParaguay.Text = GlobalState.NumberTable20(_bandRow, 8)
                    ' NumberTable18 column c goes to the c-th European box. For example, column 38
                    ' goes to iMontenegro. Adding a column means adding a box after the last one
                    ' here.
                    iGermany.Text = GlobalState.NumberTable18(_bandRow, 0)
                    iFrance.Text = GlobalState.NumberTable18(_bandRow, 1)
                    iUnitedKingdom.Text = GlobalState.NumberTable18(_bandRow, 2)
                    iItaly.Text = GlobalState.NumberTable18(_bandRow, 3)
                    iSpain.Text = GlobalState.NumberTable18(_bandRow, 4)
                    iUkraine.Text = GlobalState.NumberTable18(_bandRow, 5)
                    iPoland.Text = GlobalState.NumberTable18(_bandRow, 6)
                    iRomania.Text = GlobalState.NumberTable18(_bandRow, 7)
                    iNetherlands.Text = GlobalState.NumberTable18(_bandRow, 8)
                    iBelgium.Text = GlobalState.NumberTable18(_bandRow, 9)
                    iGreece.Text = GlobalState.NumberTable18(_bandRow, 10)
                    iPortugal.Text = GlobalState.NumberTable18(_bandRow, 11)
                    iCzechRepublic.Text = GlobalState.NumberTable18(_bandRow, 12)
                    iHungary.Text = GlobalState.NumberTable18(_bandRow, 13)
                    iSweden.Text = GlobalState.NumberTable18(_bandRow, 14)
                    iBelarus.Text = GlobalState.NumberTable18(_bandRow, 15)
                    iAustria.Text = GlobalState.NumberTable18(_bandRow, 16)
                    iSwitzerland.Text = GlobalState.NumberTable18(_bandRow, 17)
                    iBulgaria.Text = GlobalState.NumberTable18(_bandRow, 18)
                    iSerbia.Text = GlobalState.NumberTable18(_bandRow, 19)
                    iDenmark.Text = GlobalState.NumberTable18(_bandRow, 20)
                    iFinland.Text = GlobalState.NumberTable18(_bandRow, 21)
                    iSlovakia.Text = GlobalState.NumberTable18(_bandRow, 22)
                    iNorway.Text = GlobalState.NumberTable18(_bandRow, 23)
                    iGeorgia.Text = GlobalState.NumberTable18(_bandRow, 24)
                    iIreland.Text = GlobalState.NumberTable18(_bandRow, 25)
                    iCroatia.Text = GlobalState.NumberTable18(_bandRow, 26)
                    iBosniaandHerzegovina.Text = GlobalState.NumberTable18(_bandRow, 27)
                    iMoldova.Text = GlobalState.NumberTable18(_bandRow, 28)
                    iArmenia.Text = GlobalState.NumberTable18(_bandRow, 29)
                    iLithuania.Text = GlobalState.NumberTable18(_bandRow, 30)
                    iAlbania.Text = GlobalState.NumberTable18(_bandRow, 31)
                    iMacedonia.Text = GlobalState.NumberTable18(_bandRow, 32)
                    iSlovenia.Text = GlobalState.NumberTable18(_bandRow, 33)
                    iLatvia.Text = GlobalState.NumberTable18(_bandRow, 34)
                    iKosovo.Text = GlobalState.NumberTable18(_bandRow, 35)
                    iEstonia.Text = GlobalState.NumberTable18(_bandRow, 36)
                    iCyprus.Text = GlobalState.NumberTable18(_bandRow, 37)
                    iMontenegro.Text = GlobalState.NumberTable18(_bandRow, 38)
                    ' NumberTable17 column c goes to the c-th box of Oceania, so columns 0 to 8 cover
                    ' iAustralia to iTonga.
                    iAustralia.Text = GlobalState.NumberTable17(_bandRow, 0)
                    iPapuaNewGuinea.Text = GlobalState.NumberTable17(_bandRow, 1)
                    iNewZealand.Text = GlobalState.NumberTable17(_bandRow, 2)
                    iFiji.Text = GlobalState.NumberTable17(_bandRow, 3)
                    iSolomonIslands.Text = GlobalState.NumberTable17(_bandRow, 4)
                    iVanuatu.Text = GlobalState.NumberTable17(_bandRow, 5)
                    iSamoa.Text = GlobalState.NumberTable17(_bandRow, 6)
                    iKiribati.Text = GlobalState.NumberTable17(_bandRow, 7)
                    iTonga.Text = GlobalState.NumberTable17(_bandRow, 8)

                    ' NumberTable16 columns 0 to 21 go to iChina to iTaiwan. Columns 22 to 34 continue
                    ' with iSriLanka to iOman, so
                    ' column 34 goes to iOman.
                    iChina.Text = GlobalState.NumberTable16(_bandRow, 0)
                    iIndia.Text = GlobalState.NumberTable16(_bandRow, 1)
                    iIndonesia.Text = GlobalState.NumberTable16(_bandRow, 2)
                    iPakistan.Text = GlobalState.NumberTable16(_bandRow, 3)
                    iBangladesh.Text = GlobalState.NumberTable16(_bandRow, 4)
                    iJapan.Text = GlobalState.NumberTable16(_bandRow, 5)
                    iPhilippines.Text = GlobalState.NumberTable16(_bandRow, 6)
                    iVietnam.Text = GlobalState.NumberTable16(_bandRow, 7)
                    iIran.Text = GlobalState.NumberTable16(_bandRow, 8)
                    iThailand.Text = GlobalState.NumberTable16(_bandRow, 9)
                    iTurkey.Text = GlobalState.NumberTable16(_bandRow, 10)
                    iBurma.Text = GlobalState.NumberTable16(_bandRow, 11)
                    iSouthKorea.Text = GlobalState.NumberTable16(_bandRow, 12)
                    iRussia.Text = GlobalState.NumberTable16(_bandRow, 13)
                    iIraq.Text = GlobalState.NumberTable16(_bandRow, 14)
                    iMalaysia.Text = GlobalState.NumberTable16(_bandRow, 15)
                    iUzbekistan.Text = GlobalState.NumberTable16(_bandRow, 16)
                    iSaudiArabia.Text = GlobalState.NumberTable16(_bandRow, 17)
                    iNepal.Text = GlobalState.NumberTable16(_bandRow, 18)
                    iAfghanistan.Text = GlobalState.NumberTable16(_bandRow, 19)
                    iYemen.Text = GlobalState.NumberTable16(_bandRow, 20)
                    iTaiwan.Text = GlobalState.NumberTable16(_bandRow, 21)
                    iSriLanka.Text = GlobalState.NumberTable16(_bandRow, 22)
                    iKazakhstan.Text = GlobalState.NumberTable16(_bandRow, 23)
                    iCambodia.Text = GlobalState.NumberTable16(_bandRow, 24)
                    iUAE.Text = GlobalState.NumberTable16(_bandRow, 25)
                    iIsrael.Text = GlobalState.NumberTable16(_bandRow, 26)
                    iTajikistan.Text = GlobalState.NumberTable16(_bandRow, 27)
                    iLaos.Text = GlobalState.NumberTable16(_bandRow, 28)
                    iJordan.Text = GlobalState.NumberTable16(_bandRow, 29)
                    iKyrgyzstan.Text = GlobalState.NumberTable16(_bandRow, 30)
                    iTurkmenistan.Text = GlobalState.NumberTable16(_bandRow, 31)
                    iSingapore.Text = GlobalState.NumberTable16(_bandRow, 32)
                    iLebanon.Text = GlobalState.NumberTable16(_bandRow, 33)
                    iOman.Text = GlobalState.NumberTable16(_bandRow, 34)

                    ' NumberTable15 columns 0 to 14 go to iNigeria to iMadagascar. Columns 15 to 28
                    ' go to iAngola to iSouthSudan, so column 28 goes to iSouthSudan.
                    iNigeria.Text = GlobalState.NumberTable15(_bandRow, 0)
                    iEthiopia.Text = GlobalState.NumberTable15(_bandRow, 1)
                    iEgypt.Text = GlobalState.NumberTable15(_bandRow, 2)
                    iCongo.Text = GlobalState.NumberTable15(_bandRow, 3)
                    iSouthAfrica.Text = GlobalState.NumberTable15(_bandRow, 4)
                    iTanzania.Text = GlobalState.NumberTable15(_bandRow, 5)
                    iKenya.Text = GlobalState.NumberTable15(_bandRow, 6)
                    iAlgeria.Text = GlobalState.NumberTable15(_bandRow, 7)
                    iUganda.Text = GlobalState.NumberTable15(_bandRow, 8)
                    iSudan.Text = GlobalState.NumberTable15(_bandRow, 9)
                    iMorocco.Text = GlobalState.NumberTable15(_bandRow, 10)
                    iGhana.Text = GlobalState.NumberTable15(_bandRow, 11)
                    iMozambique.Text = GlobalState.NumberTable15(_bandRow, 12)
                    iIvoryCoast.Text = GlobalState.NumberTable15(_bandRow, 13)
                    iMadagascar.Text = GlobalState.NumberTable15(_bandRow, 14)
                    iAngola.Text = GlobalState.NumberTable15(_bandRow, 15)
                    iCameroon.Text = GlobalState.NumberTable15(_bandRow, 16)
                    iNiger.Text = GlobalState.NumberTable15(_bandRow, 17)
                    iBurkinaFaso.Text = GlobalState.NumberTable15(_bandRow, 18)
                    iMali.Text = GlobalState.NumberTable15(_bandRow, 19)
                    iMalawi.Text = GlobalState.NumberTable15(_bandRow, 20)
                    iZambia.Text = GlobalState.NumberTable15(_bandRow, 21)
                    iSenegal.Text = GlobalState.NumberTable15(_bandRow, 22)
                    iZimbabwe.Text = GlobalState.NumberTable15(_bandRow, 23)
                    iChad.Text = GlobalState.NumberTable15(_bandRow, 24)
                    iGuinea.Text = GlobalState.NumberTable15(_bandRow, 25)
                    iTunisia.Text = GlobalState.NumberTable15(_bandRow, 26)
                    iRwanda.Text = GlobalState.NumberTable15(_bandRow, 27)
                    iSouthSudan.Text = GlobalState.NumberTable15(_bandRow, 28)
                    ' Flag lookup. It scans entries 0 to 300 of TextList3 for the name in
                    ' TextList40 of this band, skipping empty entries. Both sides are upper-cased
                    ' and then proper-cased, so the match ignores letter case. The picture path
                    ' comes from TextList4 at the same index. A band with no stored name hides the
                    ' picture at the first non-empty entry. When nothing matches, iCountry is
                    ' not touched here.
                    For itemIndex = 0 To 300
                        ' In Visual Basic, comparing a String with Nothing using = is also True
                        ' for an empty string. So both a missing name and an empty stored name
                        ' take the hide branch. Entries of TextList3 that are empty are never
                        ' matched, whatever the band's name.
                        If Not GlobalState.TextList3(itemIndex) = String.Empty AndAlso (GlobalState.TextList40(bandIndex) = Nothing OrElse StrConv(GlobalState.TextList3(itemIndex).ToUpper(), VbStrConv.ProperCase) = StrConv(GlobalState.TextList40(bandIndex).ToUpper(), VbStrConv.ProperCase)) Then
                            ' If every TextList3 entry from 0 to 300 is empty, this branch is
                            ' never reached. The picture then stays collapsed, as ResetBandView
                            ' left it.
                            If GlobalState.TextList40(bandIndex) = Nothing Then
                                iCountry.Source = Nothing
                                iCountry.Visibility = Windows.Visibility.Collapsed
                            Else
                                ' UriSource only takes effect between BeginInit and EndInit. flagImage
                                ' is created once per call, and the Exit For below keeps BeginInit
                                ' from running a second time on it.
                                flagImage.BeginInit()
                                ' The stored path must be absolute. A relative entry throws here,
                                ' which ends the whole fill in the Catch with its message, leaving
                                ' later fields as they were set so far.
                                flagImage.UriSource = New Uri(GlobalState.TextList4(itemIndex), UriKind.Absolute)
                                flagImage.EndInit()
                                ' Fill stretches the picture to the control's bounds and does not
                                ' keep its aspect ratio.
                                iCountry.Stretch = Windows.Media.Stretch.Fill
                                iCountry.Source = flagImage
                                ' The tooltip shows the stored name as it is, not the proper-cased
                                ' form used in the comparison.
                                iCountry.ToolTip = GlobalState.TextList40(bandIndex)
                                iCountry.Visibility = Windows.Visibility.Visible
                            End If
                            ' Leaving at the first match means that, with the same name at several
                            ' indices of TextList3, the picture at the lowest index is used.
                            Exit For
                        End If
                    Next
                    ' PopulateBandTypes is called before the band-type search near the end. That
                    ' search therefore looks only through cboBandType's items as this call leaves
                    ' them.
                    PopulateBandTypes()
                    lMembertype.Items.Clear()
                    ' _isLoading stays True while lists and selections are set below, so other
                    ' code can tell these changes come from loading. It is set back to False at
                    ' the end of a matched row, or in the Catch when the fill fails.
                    _isLoading = True
                    ' Slots 0 to 5 of the three text arrays, and slot 6 of the two that the load
                    ' fills, are cleared. Then a band whose cboBandType entry does not match keeps
                    ' none of the previous band's slot texts.
                    SlotTextsOne(0) = String.Empty
                    SlotTextsOne(1) = String.Empty
                    SlotTextsOne(2) = String.Empty
                    SlotTextsOne(3) = String.Empty
                    SlotTextsOne(4) = String.Empty
                    SlotTextsOne(5) = String.Empty
                    SlotTextsTwo(0) = String.Empty
                    SlotTextsTwo(1) = String.Empty
                    SlotTextsTwo(2) = String.Empty
                    SlotTextsTwo(3) = String.Empty
                    SlotTextsTwo(4) = String.Empty
                    SlotTextsTwo(5) = String.Empty
                    SlotTextsThree(0) = String.Empty
                    SlotTextsThree(1) = String.Empty
                    SlotTextsThree(2) = String.Empty
                    SlotTextsThree(3) = String.Empty
                    SlotTextsThree(4) = String.Empty
                    SlotTextsThree(5) = String.Empty
                    SlotTextsOne(6) = String.Empty
                    SlotTextsThree(6) = String.Empty
                    ' This records the row the panel now shows. It is written only after the
                    ' country and flag steps have succeeded.
                    _shownBandIndex = bandIndex
                    ' The name box gets the stored entry that matched, which equals the picked
                    ' list item's text.
                    txtBandName.Text = GlobalState.TextList36(bandIndex)
                    ' ILive, IRecording and iAbility get their list values here. They are not the
                    ' contract boxes of the mode block below: with FlagList46 False, iAdvance becomes
                    ' WideList54. With True, iAdvance is emptied and i360_AlbumMarketing and
                    ' i360_TourMarketing become WideList60 and WideList61.
                    ILive.Text = GlobalState.NumberList93(bandIndex)
                    ' The seventeen boxes from ILive to iVisual read NumberList93 to NumberList109
                    ' in order, so box k (counting from 0) reads list 93 + k. For example,
                    ' iPatience is box 8 and reads NumberList101.
                    IRecording.Text = GlobalState.NumberList94(bandIndex)
                    iAbility.Text = GlobalState.NumberList95(bandIndex)
                    iDancing.Text = GlobalState.NumberList96(bandIndex)
                    iLearning.Text = GlobalState.NumberList97(bandIndex)
                    iResponsibility.Text = GlobalState.NumberList98(bandIndex)
                    iConfidence.Text = GlobalState.NumberList99(bandIndex)
                    iProfessionalism.Text = GlobalState.NumberList100(bandIndex)
                    iPatience.Text = GlobalState.NumberList101(bandIndex)
                    iCreativity.Text = GlobalState.NumberList102(bandIndex)
                    iFashion.Text = GlobalState.NumberList103(bandIndex)
                    iEgotism.Text = GlobalState.NumberList104(bandIndex)
                    iGreed.Text = GlobalState.NumberList105(bandIndex)
                    iRebelliousness.Text = GlobalState.NumberList106(bandIndex)
                    iCharisma.Text = GlobalState.NumberList107(bandIndex)
                    iAdaptability.Text = GlobalState.NumberList108(bandIndex)
                    iVisual.Text = GlobalState.NumberList109(bandIndex)

                    ' TextList39 is compared with six localized texts, and the first equal one
                    ' picks index 0 to 5 of cboContinent. A value matching none leaves
                    ' cboContinent as it was, because ResetBandView does not reset it. So the
                    ' previous band's continent can remain.
                    Select Case GlobalState.TextList39(bandIndex)
                        Case LocalizedStrings.GetText(322121491)
                            cboContinent.SelectedIndex = 0
                        Case LocalizedStrings.GetText(322119043)
                            cboContinent.SelectedIndex = 1
                        Case LocalizedStrings.GetText(322118476)
                            cboContinent.SelectedIndex = 2
                        Case LocalizedStrings.GetText(322118343)
                            cboContinent.SelectedIndex = 3
                        Case LocalizedStrings.GetText(322122667)
                            cboContinent.SelectedIndex = 4
                        Case LocalizedStrings.GetText(322121938)
                            cboContinent.SelectedIndex = 5
                    End Select
                    ' The refill happens after the continent is chosen. What ends up in cboCountry
                    ' therefore depends only on FillItems with TextList39, whatever a change of
                    ' cboContinent may have done to it.
                    cboCountry.Items.Clear()
                    ' cboCountry is refilled from the band's TextList39 text before its stored
                    ' entry is looked up. So the selection is searched only among the items valid
                    ' for that text.
                    TextUtilities.FillItems(cboCountry, GlobalState.TextList39(bandIndex))
                    ' Clearing the items also drops the selection. If TextList40 equals none of
                    ' the refilled items, cboCountry ends with nothing selected.
                    For itemIndex = 0 To cboCountry.Items.Count - 1
                        If CType(cboCountry.Items(itemIndex), String) = GlobalState.TextList40(bandIndex) Then
                            cboCountry.SelectedIndex = itemIndex
                            Exit For
                        End If
                    Next
                    ' An empty stored option selects the first entry. A non-empty option with no
                    ' matching item leaves the combo's current selection as it was. The same rule
                    ' holds for cboLanguage2 and cboLanguage3.
                    If Not GlobalState.TextTable17(bandIndex, 0) = String.Empty Then
                        For itemIndex = 0 To cboLanguage1.Items.Count - 1
                            If CType(cboLanguage1.Items(itemIndex), String) = GlobalState.TextTable17(bandIndex, 0) Then
                                cboLanguage1.SelectedIndex = itemIndex
                                Exit For
                            End If
                        Next
                    Else
                        cboLanguage1.SelectedIndex = 0
                    End If
                    If Not GlobalState.TextTable17(bandIndex, 1) = String.Empty Then
                        For itemIndex = 0 To cboLanguage2.Items.Count - 1
                            If CType(cboLanguage2.Items(itemIndex), String) = GlobalState.TextTable17(bandIndex, 1) Then
                                cboLanguage2.SelectedIndex = itemIndex
                                Exit For
                            End If
                        Next
                    Else
                        cboLanguage2.SelectedIndex = 0
                    End If
                    If Not GlobalState.TextTable17(bandIndex, 2) = String.Empty Then
                        For itemIndex = 0 To cboLanguage3.Items.Count - 1
                            If CType(cboLanguage3.Items(itemIndex), String) = GlobalState.TextTable17(bandIndex, 2) Then
                                cboLanguage3.SelectedIndex = itemIndex
                                Exit For
                            End If
                        Next
                    Else
                        cboLanguage3.SelectedIndex = 0
                    End If
                    ' Unlike the language combos, cboGenre has no fallback for an empty or
                    ' unknown value; its selection simply stays unchanged.
                    For itemIndex = 0 To cboGenre.Items.Count - 1
                        If CType(cboGenre.Items(itemIndex), String) = GlobalState.TextList37(bandIndex) Then
                            cboGenre.SelectedIndex = itemIndex
                            Exit For
                        End If
                    Next
                    ' ResetBandView has already unchecked the box. This sets it again from
                    ' FlagList50, so the box mirrors the stored flag rather than the reset state.
                    If GlobalState.FlagList50(bandIndex) = True Then
                        chkSuperstar.IsChecked = True
                    ElseIf GlobalState.FlagList50(bandIndex) = False Then
                        chkSuperstar.IsChecked = False
                    End If
                    ' The same pattern as the superstar box, driven by FlagList51.
                    If GlobalState.FlagList51(bandIndex) = True Then
                        chk1HitWonder.IsChecked = True
                    ElseIf GlobalState.FlagList51(bandIndex) = False Then
                        chk1HitWonder.IsChecked = False
                    End If
                    ' The mode block below does not touch these two fields; it fills iSignon and
                    ' i360_Lumpsum.
                    iCurrentRating.Text = GlobalState.NumberList160(bandIndex)
                    iPotentialRating.Text = GlobalState.NumberList161(bandIndex)
                    ' Setting IsChecked raises the box's Checked or Unchecked event when the value
                    ' actually changes. This happens while _isLoading is True.
                    If GlobalState.FlagList46(bandIndex) = True Then
                        chkEnable360.IsChecked = True
                    ElseIf GlobalState.FlagList46(bandIndex) = False Then
                        chkEnable360.IsChecked = False
                    End If
                    ' FlagList46 picks which of two field groups is live. When False, the group of
                    ' i360_Albums, i360_AlbumsRemaining, i360_Royalty, i360_TourRate, i360_Lumpsum,
                    ' cbo360Labels and bClearlabels2 is disabled and emptied. The group of iAlbums,
                    ' iAlbumsRemaining, iRoyalty, iTourRate, iAdvance and iSignon then gets the values.
                    ' When True, the groups swap. This block only disables controls; nothing here enables the other group again.
                    If GlobalState.FlagList46(bandIndex) = False Then
                        ' These disables start from the all-enabled state that ResetBandView set
                        ' at the top of this call.
                        i360_Albums.IsEnabled = False
                        i360_AlbumsRemaining.IsEnabled = False
                        i360_Royalty.IsEnabled = False
                        i360_Lumpsum.IsEnabled = False
                        i360_TourRate.IsEnabled = False
                        cbo360Labels.IsEnabled = False
                        bClearlabels2.IsEnabled = False
                        i360_Albums.Text = String.Empty
                        i360_AlbumsRemaining.Text = String.Empty
                        i360_Royalty.Text = String.Empty
                        i360_Lumpsum.Text = String.Empty
                        i360_TourRate.Text = String.Empty
                        ' NumberList139 and NumberList140 feed iAlbums and iAlbumsRemaining in this
                        ' mode and i360_Albums and i360_AlbumsRemaining in the other. The same stored value always
                        ' appears in whichever pair is enabled.
                        iAlbums.Text = GlobalState.NumberList139(bandIndex)
                        iAlbumsRemaining.Text = GlobalState.NumberList140(bandIndex)
                        ' The royalty and tour-rate boxes read different lists in each mode. Here
                        ' they read NumberList141 and NumberList143. In the other mode,
                        ' i360_Royalty and i360_TourRate read NumberList147 and NumberList146.
                        iRoyalty.Text = GlobalState.NumberList141(bandIndex)
                        ' In this mode iSignon shows WideList55 and iAdvance shows WideList54;
                        ' iCurrentRating and ILive keep the NumberList160 and NumberList93 values set
                        ' earlier.
                        iSignon.Text = GlobalState.WideList55(bandIndex)
                        iTourRate.Text = GlobalState.NumberList143(bandIndex)
                        iAdvance.Text = GlobalState.WideList54(bandIndex)
                    ElseIf GlobalState.FlagList46(bandIndex) = True Then
                        ' The texts are emptied before the controls are disabled. The disabled
                        ' normal boxes therefore show nothing rather than the previous band's
                        ' values.
                        iAlbums.Text = String.Empty
                        iAlbumsRemaining.Text = String.Empty
                        iRoyalty.Text = String.Empty
                        iSignon.Text = String.Empty
                        iTourRate.Text = String.Empty
                        iAdvance.Text = String.Empty
                        iAlbums.IsEnabled = False
                        iAlbumsRemaining.IsEnabled = False
                        iRoyalty.IsEnabled = False
                        iSignon.IsEnabled = False
                        iTourRate.IsEnabled = False
                        iAdvance.IsEnabled = False
                        cboNormal_Labels.IsEnabled = False
                        bClearlabels1.IsEnabled = False
                        i360_Albums.Text = GlobalState.NumberList139(bandIndex)
                        i360_AlbumsRemaining.Text = GlobalState.NumberList140(bandIndex)
                        ' This is NumberList147, not the NumberList141 used for iRoyalty in the
                        ' other mode.
                        i360_Royalty.Text = GlobalState.NumberList147(bandIndex)
                        ' In this mode i360_Lumpsum shows WideList59; iPotentialRating keeps the
                        ' NumberList161 value set earlier.
                        i360_Lumpsum.Text = GlobalState.WideList59(bandIndex)
                        i360_TourRate.Text = GlobalState.NumberList146(bandIndex)
                        ' The two marketing boxes are written only in this mode. In the other mode
                        ' they keep the empty text and enabled state set by ResetBandView.
                        i360_AlbumMarketing.Text = GlobalState.WideList60(bandIndex)
                        i360_TourMarketing.Text = GlobalState.WideList61(bandIndex)
                    End If
                    ' When FlagList40 is True, TextList38 is selected in the combo of the group
                    ' that is enabled: cbo360Labels for FlagList46 True, cboNormal_Labels otherwise.
                    ' When FlagList40 is False, both combos are left with no selection.
                    If GlobalState.FlagList40(bandIndex) = True Then
                        If GlobalState.FlagList46(bandIndex) = True Then
                            For itemIndex = 0 To cbo360Labels.Items.Count - 1
                                If CType(cbo360Labels.Items(itemIndex), String) = GlobalState.TextList38(bandIndex) Then
                                    cbo360Labels.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        ElseIf Not GlobalState.FlagList46(bandIndex) = True Then
                            For itemIndex = 0 To cboNormal_Labels.Items.Count - 1
                                If CType(cboNormal_Labels.Items(itemIndex), String) = GlobalState.TextList38(bandIndex) Then
                                    cboNormal_Labels.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        End If
                    ElseIf GlobalState.FlagList40(bandIndex) = False Then
                        cbo360Labels.SelectedIndex = -1
                        cboNormal_Labels.SelectedIndex = -1
                    End If
                    ' Slot texts are loaded only when TextList41 equals an item of cboBandType.
                    ' SlotTextsOne and SlotTextsThree both get columns 0 to 6 of TextTable12, and
                    ' SlotTextsTwo gets columns 0 to 5 of TextTable13.
                    For itemIndex = 0 To cboBandType.Items.Count - 1
                        If CType(cboBandType.Items(itemIndex), String) = GlobalState.TextList41(bandIndex) Then
                            SlotTextsThree(0) = GlobalState.TextTable12(bandIndex, 0)
                            SlotTextsThree(1) = GlobalState.TextTable12(bandIndex, 1)
                            SlotTextsThree(2) = GlobalState.TextTable12(bandIndex, 2)
                            SlotTextsThree(3) = GlobalState.TextTable12(bandIndex, 3)
                            SlotTextsThree(4) = GlobalState.TextTable12(bandIndex, 4)
                            SlotTextsThree(5) = GlobalState.TextTable12(bandIndex, 5)
                            SlotTextsThree(6) = GlobalState.TextTable12(bandIndex, 6)
                            SlotTextsOne(0) = GlobalState.TextTable12(bandIndex, 0)
                            SlotTextsOne(1) = GlobalState.TextTable12(bandIndex, 1)
                            SlotTextsOne(2) = GlobalState.TextTable12(bandIndex, 2)
                            SlotTextsOne(3) = GlobalState.TextTable12(bandIndex, 3)
                            SlotTextsOne(4) = GlobalState.TextTable12(bandIndex, 4)
                            SlotTextsOne(5) = GlobalState.TextTable12(bandIndex, 5)
                            SlotTextsOne(6) = GlobalState.TextTable12(bandIndex, 6)
                            SlotTextsTwo(0) = GlobalState.TextTable13(bandIndex, 0)
                            SlotTextsTwo(1) = GlobalState.TextTable13(bandIndex, 1)
                            SlotTextsTwo(2) = GlobalState.TextTable13(bandIndex, 2)
                            SlotTextsTwo(3) = GlobalState.TextTable13(bandIndex, 3)
                            SlotTextsTwo(4) = GlobalState.TextTable13(bandIndex, 4)
                            SlotTextsTwo(5) = GlobalState.TextTable13(bandIndex, 5)
                            ' The selection is set after all three slot arrays are filled. Any
                            ' code that reacts to the cboBandType change already finds the new
                            ' slot texts in place.
                            cboBandType.SelectedIndex = itemIndex
                            Exit For
                        End If
                    Next
                    ' _isLoading returns to False only after the last step of a matched row. The
                    ' Exit For that follows ends the row search, so later rows with the same name
                    ' are never read.
                    _isLoading = False
                    Exit For
                Next
            End If
        Catch ex As Exception
            ' The flag is lowered here as well, so a failed fill does not leave later edits
            ' looking like loading. The controls keep whatever the fill had set before the
            ' exception.
            _isLoading = False
            ' Only the exception's message is shown, and the method then returns normally to the
            ' selection event.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the editor back into a neutral state before a band is loaded. It re-enables every
    ''' control of both contract groups, clears the label, band-type and country selections, hides
    ''' the flag picture and unchecks the two check boxes. It does not touch the continent, language
    ''' or genre combos, or the text of most boxes. Those keep the previous band's values until the
    ''' fill overwrites them.
    ''' </summary>
    Private Sub ResetBandView()
        ' Each of the eight normal-group controls is enabled again. The mode block later disables
        ' this group only for bands with FlagList46 True.
        iAlbums.IsEnabled = True
        iAlbumsRemaining.IsEnabled = True
        iRoyalty.IsEnabled = True
        iSignon.IsEnabled = True
        iTourRate.IsEnabled = True
        iAdvance.IsEnabled = True
        cboNormal_Labels.IsEnabled = True
        bClearlabels1.IsEnabled = True
        ' The 360 group, including the two marketing boxes, is enabled again. The mode block later
        ' disables part of it only for bands with FlagList46 False.
        i360_Albums.IsEnabled = True
        i360_AlbumsRemaining.IsEnabled = True
        i360_Royalty.IsEnabled = True
        i360_Lumpsum.IsEnabled = True
        i360_TourRate.IsEnabled = True
        i360_AlbumMarketing.IsEnabled = True
        i360_TourMarketing.IsEnabled = True
        cbo360Labels.IsEnabled = True
        bClearlabels2.IsEnabled = True
        ' Only the marketing boxes are emptied here, because the fill writes them only in 360
        ' mode. Every other contract box is either written or emptied by the mode block.
        i360_AlbumMarketing.Text = String.Empty
        i360_TourMarketing.Text = String.Empty
        ' Both label combos start with no selection. The fill then selects at most one of them,
        ' depending on FlagList40 and FlagList46.
        cboNormal_Labels.SelectedIndex = -1
        cbo360Labels.SelectedIndex = -1
        ' cboCountry is emptied here and refilled only when a band row matches. A selection with
        ' no matching row leaves it empty.
        cboCountry.Items.Clear()
        ' The picture is cleared and collapsed. The flag lookup shows it again only when it finds
        ' a stored name and a matching entry.
        iCountry.Source = Nothing
        iCountry.Visibility = Windows.Visibility.Collapsed
        ' With no band type selected, the band-type search in the fill is the only place that sets
        ' it again.
        cboBandType.SelectedIndex = -1
        lMembertype.Items.Clear()
        ' Both boxes start unchecked. For a matched row the fill sets them again from FlagList50
        ' and FlagList51.
        chkSuperstar.IsChecked = False
        chk1HitWonder.IsChecked = False
    End Sub

End Class
