' This partial class deletes a band and fills the band editor's list and combo boxes. All data
' lives in GlobalState arrays, indexed by band slot 0–50 or by member slot 0–2000. lBands shows
' the names held in TextList36, and a removal finds its slot by matching the selected name against
' them. OnLoaded fills the combos through InitializeComboBoxes, which also fills the label combos
' from TextList97, then lists the bands and builds the band types. PopulateBandList and
' PopulateLabelBoxes do nothing until the control reports IsLoaded, so calling them earlier leaves
' their lists as they were.
Imports System.Threading
Imports System.Globalization
Imports System.Windows

Partial Public NotInheritable Class User_Bands
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Handles the bDeleteBand click. It finds the global slot whose name matches the selected
    ''' entry, detaches that band's members and resets every per-band array at that slot. Only then
    ''' does it drop the entry from lBands and put the editor controls back to their blank state.
    ''' </summary>
    Private Sub RemoveSelectedBand(ByVal sender As Object, ByVal e As RoutedEventArgs) Handles bDeleteBand.Click
        ' The culture is built with useUserOverride True, so the user's regional overrides apply
        ' to the name from string 322118496. Setting both CurrentCulture and CurrentUICulture
        ' affects formatting and resource lookups on this thread from here on.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.GetString(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.GetString(322118496), True)
        ' bandIndex and y are reused counters: y serves first the member scan and then every
        ' per-band table loop below.
        Dim bandIndex As Integer = 0
        Dim y As Integer = 0
        ' Any exception ends the removal and shows its message. Slots cleared before the throw
        ' stay cleared, and the combo keeps the band.
        Try
            ' An entry equal to string 321937960 is removed from the list only. It is found by
            ' SelectedIndex, and no GlobalState array is touched for it.
            If CStr(lBands.SelectedItem) = LocalizedStrings.GetString(321937960) Then
                lBands.Items.Remove(lBands.Items.Item(lBands.SelectedIndex))
                Exit Sub
            End If
            ' Slots are scanned from 50 down to 0. If two slots hold the same name, only the
            ' higher one is cleared on this click, because the match branch ends with Exit Sub. If
            ' no slot matches, nothing changes and the entry stays listed.
            For bandIndex = 50 To 0 Step -1
                If GlobalState.TextList36(bandIndex) = CStr(lBands.SelectedItem) Then
                    ' Every member slot from 2000 down to 0 is checked against the band being
                    ' removed.
                    For y = 2000 To 0 Step -1
                        ' A member slot whose TextList10 is empty is skipped. Under VB string
                        ' comparison, a slot holding Nothing also equals "" and is skipped.
                        If GlobalState.TextList10(y) = "" Then Continue For
                        ' Members are linked to a band by name, not by slot index. This compare
                        ' must run while TextList36(bandIndex) still holds the name, which is why that
                        ' field is set to Nothing only after this loop.
                        If GlobalState.TextList17(y) = GlobalState.TextList36(bandIndex) Then
                            ' For each member of the removed band, the band link and the fields
                            ' that follow are reset to empty, False or 0.
                            GlobalState.TextList17(y) = String.Empty
                            GlobalState.FlagList3(y) = False
                            GlobalState.NumberList56(y) = 0
                            GlobalState.NumberList57(y) = 0
                            GlobalState.WideList5(y) = 0
                            GlobalState.NumberList58(y) = 0
                            GlobalState.TextList19(y) = String.Empty
                            GlobalState.FlagList4(y) = False
                            ' These three fields are reloaded through ReadRecordValue for record y
                            ' rather than zeroed. Each call passes a different key string, and 1
                            ' and the four zeros are the same in all three calls.
                            GlobalState.WideList6(y) = TextUtilities.ReadRecordValue(1, y, LocalizedStrings.GetString(321916276), 0, 0, 0, 0)
                            ' CInt throws if the returned value is not numeric or does not fit in
                            ' an Integer. The Catch then reports it, with the members reset so far
                            ' staying reset and the band slot itself untouched.
                            GlobalState.NumberList59(y) = CInt(TextUtilities.ReadRecordValue(1, y, LocalizedStrings.GetString(321916243), 0, 0, 0, 0))
                            GlobalState.WideList7(y) = TextUtilities.ReadRecordValue(1, y, LocalizedStrings.GetString(321916262), 0, 0, 0, 0)
                        End If
                    Next
                    ' From here on, every per-band array at index bandIndex is reset. Any per-band array
                    ' added elsewhere must be reset here too, or a band that later reuses this
                    ' slot inherits its old value.
                    GlobalState.WideList96(bandIndex) = 0
                    GlobalState.WideList97(bandIndex) = 0
                    GlobalState.WideList98(bandIndex) = 0
                    GlobalState.WideList99(bandIndex) = 0
                    ' Once this is Nothing, the slot compares equal to String.Empty under VB
                    ' rules, so PopulateBandList no longer lists it.
                    GlobalState.TextList36(bandIndex) = Nothing
                    GlobalState.TextList37(bandIndex) = Nothing
                    GlobalState.NumberList92(bandIndex) = 0
                    GlobalState.FlagList40(bandIndex) = False
                    GlobalState.TextList38(bandIndex) = Nothing
                    GlobalState.TextList39(bandIndex) = Nothing
                    GlobalState.TextList40(bandIndex) = Nothing
                    ' The second index runs 0 to 6, so seven entries are cleared in each of the
                    ' two tables. A table whose second dimension is smaller than a loop bound
                    ' throws IndexOutOfRangeException here, and every array after it stays
                    ' uncleared.
                    For y = 0 To 6
                        GlobalState.TextTable12(bandIndex, y) = Nothing
                        GlobalState.TextTable13(bandIndex, y) = Nothing
                    Next
                    GlobalState.TextList41(bandIndex) = Nothing
                    GlobalState.NumberList93(bandIndex) = 0
                    GlobalState.NumberList94(bandIndex) = 0
                    GlobalState.NumberList95(bandIndex) = 0
                    GlobalState.NumberList96(bandIndex) = 0
                    GlobalState.NumberList97(bandIndex) = 0
                    GlobalState.NumberList98(bandIndex) = 0
                    GlobalState.NumberList99(bandIndex) = 0
                    GlobalState.NumberList100(bandIndex) = 0
                    GlobalState.NumberList101(bandIndex) = 0
                    GlobalState.NumberList102(bandIndex) = 0
                    GlobalState.NumberList103(bandIndex) = 0
                    GlobalState.NumberList104(bandIndex) = 0
                    GlobalState.NumberList105(bandIndex) = 0
                    GlobalState.NumberList106(bandIndex) = 0
                    GlobalState.NumberList107(bandIndex) = 0
                    GlobalState.NumberList108(bandIndex) = 0
                    GlobalState.NumberList109(bandIndex) = 0
                    GlobalState.NumberList110(bandIndex) = 0
                    GlobalState.NumberList111(bandIndex) = 0
                    GlobalState.NumberList112(bandIndex) = 0
                    GlobalState.NumberList113(bandIndex) = 0
                    GlobalState.NumberList114(bandIndex) = 0
                    GlobalState.NumberList115(bandIndex) = 0
                    GlobalState.NumberList116(bandIndex) = 0
                    GlobalState.NumberList117(bandIndex) = 0
                    GlobalState.NumberList118(bandIndex) = 0
                    GlobalState.NumberList119(bandIndex) = 0
                    GlobalState.NumberList120(bandIndex) = 0
                    GlobalState.NumberList121(bandIndex) = 0
                    GlobalState.NumberList122(bandIndex) = 0
                    GlobalState.NumberList123(bandIndex) = 0
                    GlobalState.NumberList124(bandIndex) = 0
                    GlobalState.NumberList125(bandIndex) = 0
                    GlobalState.NumberList126(bandIndex) = 0
                    GlobalState.FlagList41(bandIndex) = False
                    For y = 0 To 5
                        GlobalState.TextTable14(bandIndex, y) = Nothing
                    Next
                    GlobalState.NumberList128(bandIndex) = 0
                    GlobalState.FlagList42(bandIndex) = False
                    GlobalState.NumberList129(bandIndex) = 0
                    GlobalState.NumberList130(bandIndex) = 0
                    GlobalState.NumberList131(bandIndex) = 0
                    GlobalState.NumberList132(bandIndex) = 0
                    GlobalState.NumberList133(bandIndex) = 0
                    GlobalState.NumberList134(bandIndex) = 0
                    GlobalState.NumberList135(bandIndex) = 0
                    GlobalState.NumberList136(bandIndex) = 0
                    GlobalState.NumberList137(bandIndex) = 0
                    GlobalState.NumberList138(bandIndex) = 0
                    ' Each table is cleared only over the range in its loop: 29 columns for
                    ' NumberTable15, 36 for NumberTable16, 9 for NumberTable17, 39 for
                    ' NumberTable18, 17 for NumberTable19 and 10 for NumberTable20. Columns beyond
                    ' those bounds keep their values.
                    For y = 0 To 28
                        GlobalState.NumberTable15(bandIndex, y) = 0
                    Next
                    For y = 0 To 35
                        GlobalState.NumberTable16(bandIndex, y) = 0
                    Next
                    For y = 0 To 8
                        GlobalState.NumberTable17(bandIndex, y) = 0
                    Next
                    For y = 0 To 38
                        GlobalState.NumberTable18(bandIndex, y) = 0
                    Next
                    For y = 0 To 16
                        GlobalState.NumberTable19(bandIndex, y) = 0
                    Next
                    For y = 0 To 9
                        GlobalState.NumberTable20(bandIndex, y) = 0
                    Next
                    ' The six tables in this loop share the 0–11 range, so 12 columns each are
                    ' zeroed.
                    For y = 0 To 11
                        GlobalState.NumberTable21(bandIndex, y) = 0
                        GlobalState.NumberTable22(bandIndex, y) = 0
                        GlobalState.NumberTable23(bandIndex, y) = 0
                        GlobalState.NumberTable24(bandIndex, y) = 0
                        GlobalState.NumberTable25(bandIndex, y) = 0
                        GlobalState.NumberTable26(bandIndex, y) = 0
                    Next
                    GlobalState.NumberList139(bandIndex) = 0
                    GlobalState.NumberList140(bandIndex) = 0
                    GlobalState.NumberList141(bandIndex) = 0
                    GlobalState.WideList54(bandIndex) = 0
                    GlobalState.NumberList142(bandIndex) = 0
                    GlobalState.WideList55(bandIndex) = 0
                    GlobalState.NumberList143(bandIndex) = 0
                    GlobalState.WideList56(bandIndex) = 0
                    ' Assigning Nothing gives the element type's default value: null for a
                    ' reference type, the zero value for a value type.
                    GlobalState.StampList16(bandIndex) = Nothing
                    GlobalState.FlagList43(bandIndex) = False
                    GlobalState.TextList42(bandIndex) = Nothing
                    GlobalState.TextList43(bandIndex) = Nothing
                    GlobalState.WideList57(bandIndex) = 0
                    GlobalState.WideList58(bandIndex) = 0
                    GlobalState.FlagList44(bandIndex) = False
                    GlobalState.NumberList144(bandIndex) = 0
                    GlobalState.FlagList45(bandIndex) = False
                    GlobalState.NumberList145(bandIndex) = 0
                    GlobalState.FlagList46(bandIndex) = False
                    GlobalState.WideList59(bandIndex) = 0
                    GlobalState.NumberList146(bandIndex) = 0
                    GlobalState.NumberList147(bandIndex) = 0
                    GlobalState.WideList60(bandIndex) = 0
                    GlobalState.WideList61(bandIndex) = 0
                    GlobalState.NumberList148(bandIndex) = 0
                    ' WideTable13, WideTable14 and the tables in the next loops each clear six
                    ' columns, 0 to 5.
                    For y = 0 To 5
                        GlobalState.WideTable13(bandIndex, y) = 0
                    Next
                    GlobalState.NumberList149(bandIndex) = 0
                    For y = 0 To 5
                        GlobalState.WideTable14(bandIndex, y) = 0
                    Next
                    GlobalState.NumberList150(bandIndex) = 0
                    For y = 0 To 5
                        GlobalState.WideTable15(bandIndex, y) = 0
                        GlobalState.WideTable16(bandIndex, y) = 0
                        GlobalState.WideTable17(bandIndex, y) = 0
                    Next
                    GlobalState.NumberList151(bandIndex) = 0
                    GlobalState.NumberList152(bandIndex) = 0
                    GlobalState.StampList17(bandIndex) = Nothing
                    GlobalState.StampList18(bandIndex) = Nothing
                    For y = 0 To 5
                        GlobalState.WideTable18(bandIndex, y) = 0
                        GlobalState.WideTable19(bandIndex, y) = 0
                        GlobalState.WideTable20(bandIndex, y) = 0
                        GlobalState.WideTable21(bandIndex, y) = 0
                        GlobalState.WideTable22(bandIndex, y) = 0
                        GlobalState.WideTable23(bandIndex, y) = 0
                    Next
                    GlobalState.WideList62(bandIndex) = 0
                    GlobalState.WideList63(bandIndex) = 0
                    GlobalState.WideList64(bandIndex) = 0
                    GlobalState.WideList65(bandIndex) = 0
                    GlobalState.WideList66(bandIndex) = 0
                    GlobalState.WideList67(bandIndex) = 0
                    GlobalState.WideList68(bandIndex) = 0
                    GlobalState.WideList69(bandIndex) = 0
                    GlobalState.WideList70(bandIndex) = 0
                    GlobalState.WideList71(bandIndex) = 0
                    GlobalState.WideList72(bandIndex) = 0
                    GlobalState.WideList73(bandIndex) = 0
                    GlobalState.WideList74(bandIndex) = 0
                    GlobalState.WideList75(bandIndex) = 0
                    GlobalState.WideList76(bandIndex) = 0
                    GlobalState.WideList77(bandIndex) = 0
                    GlobalState.WideList78(bandIndex) = 0
                    GlobalState.WideList79(bandIndex) = 0
                    GlobalState.WideList80(bandIndex) = 0
                    GlobalState.WideList81(bandIndex) = 0
                    GlobalState.WideList82(bandIndex) = 0
                    GlobalState.WideList83(bandIndex) = 0
                    GlobalState.WideList84(bandIndex) = 0
                    GlobalState.WideList85(bandIndex) = 0
                    GlobalState.WideList86(bandIndex) = 0
                    GlobalState.WideList87(bandIndex) = 0
                    GlobalState.WideList88(bandIndex) = 0
                    GlobalState.WideList89(bandIndex) = 0
                    GlobalState.WideList90(bandIndex) = 0
                    GlobalState.WideList91(bandIndex) = 0
                    GlobalState.TextList44(bandIndex) = Nothing
                    GlobalState.WideList92(bandIndex) = 0
                    GlobalState.FlagList47(bandIndex) = False
                    GlobalState.TextList45(bandIndex) = Nothing
                    GlobalState.NumberList153(bandIndex) = 0
                    GlobalState.NumberList154(bandIndex) = 0
                    GlobalState.NumberList155(bandIndex) = 0
                    GlobalState.NumberList156(bandIndex) = 0
                    GlobalState.TextList46(bandIndex) = Nothing
                    GlobalState.TextList47(bandIndex) = Nothing
                    GlobalState.NumberList157(bandIndex) = 0
                    GlobalState.NumberList158(bandIndex) = 0
                    GlobalState.TextList48(bandIndex) = Nothing
                    GlobalState.FlagList48(bandIndex) = False
                    GlobalState.FlagList49(bandIndex) = False
                    GlobalState.NumberList159(bandIndex) = 0
                    GlobalState.TextList49(bandIndex) = Nothing
                    GlobalState.NumberList160(bandIndex) = 0
                    GlobalState.NumberList161(bandIndex) = 0
                    GlobalState.FlagList50(bandIndex) = False
                    GlobalState.FlagList51(bandIndex) = False
                    GlobalState.FlagList52(bandIndex) = False
                    GlobalState.NumberList162(bandIndex) = 0
                    GlobalState.WideList93(bandIndex) = 0
                    GlobalState.WideList94(bandIndex) = 0
                    GlobalState.WideList95(bandIndex) = 0
                    GlobalState.FlagList53(bandIndex) = False
                    GlobalState.TextList50(bandIndex) = Nothing
                    GlobalState.StampList19(bandIndex) = Nothing
                    ' The flag, text, stamp and wide tables in this loop share the 0–5 range, six
                    ' columns each.
                    For y = 0 To 5
                        GlobalState.FlagTable2(bandIndex, y) = False
                        GlobalState.TextTable16(bandIndex, y) = Nothing
                        GlobalState.StampTable2(bandIndex, y) = Nothing
                        GlobalState.WideTable24(bandIndex, y) = 0
                    Next
                    GlobalState.FlagList54(bandIndex) = False
                    GlobalState.FlagList55(bandIndex) = False
                    GlobalState.FlagList56(bandIndex) = False
                    GlobalState.FlagList57(bandIndex) = False
                    GlobalState.FlagList58(bandIndex) = False
                    GlobalState.FlagList59(bandIndex) = False
                    GlobalState.TextList51(bandIndex) = Nothing
                    GlobalState.NumberList163(bandIndex) = 0
                    GlobalState.NumberList164(bandIndex) = 0
                    GlobalState.NumberList165(bandIndex) = 0
                    GlobalState.TextList52(bandIndex) = Nothing
                    GlobalState.TextList53(bandIndex) = Nothing
                    ' TextTable17 and the three tables in the next loop clear four columns each, 0
                    ' to 3. TextTable21 and TextTable22 clear ten, 0 to 9.
                    For y = 0 To 3
                        GlobalState.TextTable17(bandIndex, y) = Nothing
                    Next
                    GlobalState.FlagList60(bandIndex) = False
                    GlobalState.FlagList61(bandIndex) = False
                    GlobalState.NumberList166(bandIndex) = 0
                    For y = 0 To 3
                        GlobalState.TextTable18(bandIndex, y) = Nothing
                        GlobalState.TextTable19(bandIndex, y) = Nothing
                        GlobalState.TextTable20(bandIndex, y) = Nothing
                    Next
                    For y = 0 To 9
                        GlobalState.TextTable21(bandIndex, y) = Nothing
                        GlobalState.TextTable22(bandIndex, y) = Nothing
                    Next

                    ' The entry is removed by SelectedIndex only after every array above has been
                    ' cleared. A throw during the resets therefore leaves it listed.
                    lBands.Items.Remove(lBands.Items.Item(lBands.SelectedIndex))
                    txtBandName.Text = String.Empty
                    ' Continent, country, first language and genre go back to their first item.
                    ' For cboLanguage1 that item is the blank added in InitializeComboBoxes. The
                    ' second and third languages are set to no selection (-1) instead of their
                    ' blank item at index 0.
                    cboContinent.SelectedIndex = 0
                    cboCountry.SelectedIndex = 0
                    cboLanguage1.SelectedIndex = 0
                    cboLanguage2.SelectedIndex = -1
                    cboLanguage3.SelectedIndex = -1
                    cboGenre.SelectedIndex = 0
                    ' Several of these controls are assigned again further down, and the last
                    ' assignment is what shows. iAdvance and iSignon end with string
                    ' 321938021, iRoyalty with 321937979 and iTourRate with 321937971. i360_Lumpsum,
                    ' i360_Albums, i360_AlbumsRemaining, i360_Royalty and i360_TourRate end empty.
                    ILive.Text = LocalizedStrings.GetString(321938021)
                    IRecording.Text = LocalizedStrings.GetString(321938021)
                    iAbility.Text = LocalizedStrings.GetString(321938021)
                    iDancing.Text = LocalizedStrings.GetString(321938021)
                    iLearning.Text = LocalizedStrings.GetString(321938021)
                    iResponsibility.Text = LocalizedStrings.GetString(321938021)
                    iConfidence.Text = LocalizedStrings.GetString(321938021)
                    iProfessionalism.Text = LocalizedStrings.GetString(321938021)
                    iPatience.Text = LocalizedStrings.GetString(321938021)
                    iCreativity.Text = LocalizedStrings.GetString(321938021)
                    iFashion.Text = LocalizedStrings.GetString(321938021)
                    iEgotism.Text = LocalizedStrings.GetString(321938021)
                    iGreed.Text = LocalizedStrings.GetString(321938021)
                    iRebelliousness.Text = LocalizedStrings.GetString(321938021)
                    iCharisma.Text = LocalizedStrings.GetString(321938021)
                    iAdaptability.Text = LocalizedStrings.GetString(321938021)
                    iVisual.Text = LocalizedStrings.GetString(321938021)
                    iCurrentRating.Text = LocalizedStrings.GetString(321938021)
                    iPotentialRating.Text = LocalizedStrings.GetString(321938021)
                    ' Both checkboxes are set to False, not to an indeterminate Nothing.
                    chkSuperstar.IsChecked = False
                    chk1HitWonder.IsChecked = False
                    ' Each of the six reputation resets is called in turn, with this click's
                    ' sender and e passed through unchanged.
                    ResetAfricaReputation(sender, e)
                    ResetAsiaReputation(sender, e)
                    ResetOceaniaReputation(sender, e)
                    ResetEuropeReputation(sender, e)
                    ResetNorthAmericaReputation(sender, e)
                    ResetSouthAmericaReputation(sender, e)
                    iAlbums.Text = LocalizedStrings.GetString(321937994)
                    iAlbumsRemaining.Text = LocalizedStrings.GetString(321937994)
                    iRoyalty.Text = LocalizedStrings.GetString(321937994)
                    iSignon.Text = LocalizedStrings.GetString(321937994)
                    iTourRate.Text = LocalizedStrings.GetString(321937994)
                    iAdvance.Text = LocalizedStrings.GetString(321937994)
                    i360_Albums.Text = LocalizedStrings.GetString(321937994)
                    i360_AlbumsRemaining.Text = LocalizedStrings.GetString(321937994)
                    i360_Royalty.Text = LocalizedStrings.GetString(321937994)
                    i360_Lumpsum.Text = LocalizedStrings.GetString(321937994)
                    i360_TourRate.Text = LocalizedStrings.GetString(321937994)
                    ' Both label combos lose their selection before the two sets of contract
                    ' controls are switched on and off below.
                    cbo360Labels.SelectedIndex = -1
                    cboNormal_Labels.SelectedIndex = -1
                    iAlbums.Text = LocalizedStrings.GetString(321937994)
                    iAlbumsRemaining.Text = LocalizedStrings.GetString(321937994)
                    iRoyalty.Text = LocalizedStrings.GetString(321937979)
                    iSignon.Text = LocalizedStrings.GetString(321938021)
                    iTourRate.Text = LocalizedStrings.GetString(321937971)
                    iAdvance.Text = LocalizedStrings.GetString(321938021)
                    ' The non-360 fields, cboNormal_Labels and bClearlabels1 are enabled, and
                    ' every 360 field, cbo360Labels and bClearlabels2 are disabled. The editor is
                    ' left this way whichever set the removed band used.
                    iAlbums.IsEnabled = True
                    iAlbumsRemaining.IsEnabled = True
                    iRoyalty.IsEnabled = True
                    iSignon.IsEnabled = True
                    iTourRate.IsEnabled = True
                    iAdvance.IsEnabled = True
                    cboNormal_Labels.IsEnabled = True
                    bClearlabels1.IsEnabled = True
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
                    ' The two social fields get string 321937994, the same text the album fields
                    ' keep.
                    iFacebook.Text = LocalizedStrings.GetString(321937994)
                    iTwitter.Text = LocalizedStrings.GetString(321937994)
                    ' The list is emptied, the type combo is rebuilt, the bands are listed with
                    ' True, and the first type entry is selected, in that order.
                    lMembertype.Items.Clear()
                    ' PopulateBandTypes clears cboBandType, which drops any selection. That is why
                    ' SelectedIndex is set only after the combo has been refilled.
                    PopulateBandTypes()
                    ' The freed slot's name is now Nothing, so this relisting leaves it out.
                    PopulateBandList(True, String.Empty)
                    cboBandType.SelectedIndex = 0
                    ' This ends the scan after the first matching slot, so the lower slots are
                    ' never examined.
                    Exit Sub
                End If
            Next
        Catch ex As Exception
            ' Only the exception's message text is shown, and execution returns to the caller
            ' normally.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears cboBandType and adds 20 localized strings in a fixed order, so an item's index always
    ''' refers to the same string. Because the combo is cleared first, repeated calls never
    ''' duplicate entries.
    ''' </summary>
    Private Sub PopulateBandTypes()
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.GetString(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.GetString(322118496), True)
        cboBandType.Items.Clear()
        cboBandType.Items.Add(LocalizedStrings.GetString(321940132))
        cboBandType.Items.Add(LocalizedStrings.GetString(321940106))
        cboBandType.Items.Add(LocalizedStrings.GetString(321939826))
        cboBandType.Items.Add(LocalizedStrings.GetString(321939802))
        cboBandType.Items.Add(LocalizedStrings.GetString(321939785))
        cboBandType.Items.Add(LocalizedStrings.GetString(321939772))
        cboBandType.Items.Add(LocalizedStrings.GetString(321939747))
        cboBandType.Items.Add(LocalizedStrings.GetString(321939734))
        cboBandType.Items.Add(LocalizedStrings.GetString(321939941))
        cboBandType.Items.Add(LocalizedStrings.GetString(321939901))
        cboBandType.Items.Add(LocalizedStrings.GetString(321939580))
        cboBandType.Items.Add(LocalizedStrings.GetString(321939520))
        cboBandType.Items.Add(LocalizedStrings.GetString(321939479))
        cboBandType.Items.Add(LocalizedStrings.GetString(321939689))
        cboBandType.Items.Add(LocalizedStrings.GetString(321939661))
        cboBandType.Items.Add(LocalizedStrings.GetString(321939602))
        cboBandType.Items.Add(LocalizedStrings.GetString(321941345))
        cboBandType.Items.Add(LocalizedStrings.GetString(321941311))
        cboBandType.Items.Add(LocalizedStrings.GetString(321941291))
        cboBandType.Items.Add(LocalizedStrings.GetString(321941488))
    End Sub

    ''' <summary>
    ''' Handles Loaded, and WPF can raise that more than once, for example when the control
    ''' re-enters the visual tree. Each time, the combos, flags, band list and visibility are all
    ''' rebuilt from the current global state.
    ''' </summary>
    Private Sub OnLoaded(ByVal sender As Object, ByVal e As RoutedEventArgs) Handles Me.Loaded
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.GetString(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.GetString(322118496), True)
        ' This runs before the bands are listed, so the listing below sees whatever it sets up.
        InitializeComboBoxes()
        ' The three mode flags return to their starting values on every load, whatever they held
        ' before.
        _listAllBands = True
        _isFiltering = False
        _isEditMode = False
        ' _listAllBands was just set to True, so the list is always drawn with True here.
        PopulateBandList(_listAllBands, String.Empty)
        ' The member picker and its button start hidden and the help text starts visible.
        availableMembersCombo.Visibility = Visibility.Collapsed
        bBandMembers.Visibility = Visibility.Collapsed
        bandHelpText.Visibility = Visibility.Visible
        ' The type combo is hidden but still refilled below, so it already holds its 20 entries
        ' when it is shown again.
        cboBandType.Visibility = Visibility.Collapsed
        PopulateBandTypes()
        ' This flag is cleared only as the last step, after every list above has been filled.
        _isLoading = False
    End Sub

    ''' <summary>
    ''' Fills both label combos from TextList97 slots 0–39, skipping empty ones, so the two combos
    ''' hold the same items in the same order. Example: if slots 0 and 2 hold names and slot 1 is
    ''' empty, each combo gets two items, and index 1 refers to slot 2, so a combo index is not a
    ''' slot index.
    ''' </summary>
    Private Sub PopulateLabelBoxes()
        If Me.IsLoaded Then
            ' Both combos are cleared first, so calling this again does not duplicate labels.
            cboNormal_Labels.Items.Clear()
            cbo360Labels.Items.Clear()
            For n As Integer = 0 To 39
                ' A slot holding Nothing also fails this test under VB string comparison and is
                ' skipped.
                If GlobalState.TextList97(n) <> String.Empty Then
                    cboNormal_Labels.Items.Add(GlobalState.TextList97(n))
                    cbo360Labels.Items.Add(GlobalState.TextList97(n))
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Refills the continent, genre and three language combos, then the label combos. Each is
    ''' cleared first, so this can run on every load without duplicating items.
    ''' </summary>
    Private Sub InitializeComboBoxes()
        cboContinent.Items.Clear()
        ' The six continent entries come from GetText, unlike the GetString calls used elsewhere
        ' in this class.
        cboContinent.Items.Add(LocalizedStrings.GetText(322121491))
        cboContinent.Items.Add(LocalizedStrings.GetText(322119043))
        cboContinent.Items.Add(LocalizedStrings.GetText(322118476))
        cboContinent.Items.Add(LocalizedStrings.GetText(322118343))
        cboContinent.Items.Add(LocalizedStrings.GetText(322122667))
        cboContinent.Items.Add(LocalizedStrings.GetText(322121938))
        cboGenre.Items.Clear()
        ' The genre names are added by TextUtilities, which receives the combo itself.
        TextUtilities.Themes_GetNames(cboGenre)
        cboLanguage1.Items.Clear()
        ' The blank is added before the names so it sits at index 0. Every language combo
        ' therefore has one more item than the name list.
        cboLanguage1.Items.Add(String.Empty)
        TextUtilities.Languages_GetNames(cboLanguage1)
        cboLanguage2.Items.Clear()
        cboLanguage2.Items.Add(String.Empty)
        TextUtilities.Languages_GetNames(cboLanguage2)
        cboLanguage3.Items.Clear()
        cboLanguage3.Items.Add(String.Empty)
        TextUtilities.Languages_GetNames(cboLanguage3)
        ' The label combos are filled last, and only if the control is already loaded, which holds
        ' when this is called from OnLoaded.
        PopulateLabelBoxes()
    End Sub

    ''' <summary>
    ''' Clears lBands and adds the names in slots 0–50 in ascending slot order. With listAll True,
    ''' every non-empty name is listed. With listAll False, only names containing searchText are
    ''' listed, compared case-insensitively through ToUpper. Example: the search text "ro" becomes
    ''' "RO", which matches "The Rovers" as "THE ROVERS".
    ''' </summary>
    Private Sub PopulateBandList(listAll As Boolean, searchText As String)
        If Me.IsLoaded Then
            lBands.Items.Clear()
            For n As Integer = 0 To 50
                ' AndAlso keeps ToUpper from running on a Nothing name, and OrElse skips
                ' searchText entirely when listAll is True. With listAll False, searchText must
                ' not be Nothing. An empty search string matches every name, because Contains("")
                ' is True.
                If GlobalState.TextList36(n) <> String.Empty AndAlso (listAll OrElse GlobalState.TextList36(n).ToUpper().Contains(searchText.ToUpper())) Then
                    ' Slots holding the same name are listed once per slot.
                    lBands.Items.Add(GlobalState.TextList36(n))
                End If
            Next
        End If
    End Sub
End Class
