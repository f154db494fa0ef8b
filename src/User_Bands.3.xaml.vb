Imports System.Threading
Imports System.Globalization
Imports System.Windows

Partial Public NotInheritable Class User_Bands
    Inherits System.Windows.Controls.UserControl

    Private Sub RemoveSelectedBand(ByVal sender As Object, ByVal e As RoutedEventArgs)
        ' The thread culture is set on every entry. It governs how CInt and control text parse and
        ' format numbers on this thread, and the True argument keeps the user's overrides of that
        ' culture's settings.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.GetString(322118496), True)
        Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.GetString(322118496), True)
        Dim j As Integer = 0
        Dim y As Integer = 0
        Dim i As Integer = 0
        ' Any exception ends the removal without a message. Slots cleared before the throw stay
        ' cleared, and the combo keeps the band.
        Try
            ' When the selection equals this fixed entry, only that entry is dropped from the
            ' combo. No band slot or member record is touched.
            If CStr(BandNameCombo.SelectedItem) = LocalizedStrings.GetString(321937960) Then
                BandNameCombo.Items.Remove(BandNameCombo.Items.Item(BandNameCombo.SelectedIndex))
                Exit Sub
            End If
            ' Band slots are scanned from 50 down to 0. The first slot whose name equals the
            ' selection is cleared and the method then exits, so if two slots hold the same name
            ' only the higher one is removed.
            For j = 50 To 0 Step -1
                If GlobalState.TextList36(j) = CStr(BandNameCombo.SelectedItem) Then
                    ' Member slots are visited from 2000 down to 0. Every member that points at
                    ' this band gets its band fields reset.
                    For y = 2000 To 0 Step -1
                        ' A member slot whose TextList10 is empty is skipped. In Visual Basic a
                        ' Nothing string also compares equal to "", so unset slots are skipped as
                        ' well.
                        If GlobalState.TextList10(y) = "" Then Continue For
                        ' Members are linked to a band by name, not by slot index. This compare
                        ' must run while TextList36(j) still holds the name, which is why that
                        ' field is set to Nothing only after this loop.
                        If GlobalState.TextList17(y) = GlobalState.TextList36(j) Then
                            GlobalState.TextList17(y) = String.Empty
                            GlobalState.FlagList3(y) = False
                            GlobalState.NumberList56(y) = 0
                            GlobalState.NumberList57(y) = 0
                            GlobalState.WideList5(y) = 0
                            GlobalState.NumberList58(y) = 0
                            GlobalState.TextList19(y) = String.Empty
                            GlobalState.FlagList4(y) = False
                            ' These three fields are read again from stored record 1 at index y
                            ' instead of being zeroed, so the member gets its stored values back
                            ' rather than blanks.
                            GlobalState.WideList6(y) = TextUtilities.ReadRecordValue(1, y, LocalizedStrings.GetString(321916276), 0, 0, 0, 0)
                            ' CInt reads the text using the current culture and throws on text
                            ' that is not a number or falls outside Integer range. Such a throw
                            ' lands in the Catch below with the removal only half done.
                            GlobalState.NumberList59(y) = CInt(TextUtilities.ReadRecordValue(1, y, LocalizedStrings.GetString(321916243), 0, 0, 0, 0))
                            GlobalState.WideList7(y) = TextUtilities.ReadRecordValue(1, y, LocalizedStrings.GetString(321916262), 0, 0, 0, 0)
                        End If
                    Next
                    ' From here on, every per-band array at index j is reset. Any per-band array
                    ' added elsewhere must be reset here too, or a band that later reuses this
                    ' slot inherits its old value.
                    GlobalState.WideList96(j) = 0
                    GlobalState.WideList97(j) = 0
                    GlobalState.WideList98(j) = 0
                    GlobalState.WideList99(j) = 0
                    ' The name is cleared only after the member loop has used it. The combo entry
                    ' is removed separately below.
                    GlobalState.TextList36(j) = Nothing
                    GlobalState.TextList37(j) = Nothing
                    GlobalState.NumberList92(j) = 0
                    GlobalState.FlagList40(j) = False
                    GlobalState.TextList38(j) = Nothing
                    GlobalState.TextList39(j) = Nothing
                    GlobalState.TextList40(j) = Nothing
                    ' Inner bounds are inclusive and must match each table's second dimension. For
                    ' example, 0 To 6 clears 7 cells and 0 To 5 clears 6.
                    For y = 0 To 6
                        GlobalState.TextTable12(j, y) = Nothing
                        GlobalState.TextTable13(j, y) = Nothing
                    Next
                    GlobalState.TextList41(j) = Nothing
                    GlobalState.NumberList93(j) = 0
                    GlobalState.NumberList94(j) = 0
                    GlobalState.NumberList95(j) = 0
                    GlobalState.NumberList96(j) = 0
                    GlobalState.NumberList97(j) = 0
                    GlobalState.NumberList98(j) = 0
                    GlobalState.NumberList99(j) = 0
                    GlobalState.NumberList100(j) = 0
                    GlobalState.NumberList101(j) = 0
                    GlobalState.NumberList102(j) = 0
                    GlobalState.NumberList103(j) = 0
                    GlobalState.NumberList104(j) = 0
                    GlobalState.NumberList105(j) = 0
                    GlobalState.NumberList106(j) = 0
                    GlobalState.NumberList107(j) = 0
                    GlobalState.NumberList108(j) = 0
                    GlobalState.NumberList109(j) = 0
                    GlobalState.NumberList110(j) = 0
                    GlobalState.NumberList111(j) = 0
                    GlobalState.NumberList112(j) = 0
                    GlobalState.NumberList113(j) = 0
                    GlobalState.NumberList114(j) = 0
                    GlobalState.NumberList115(j) = 0
                    GlobalState.NumberList116(j) = 0
                    GlobalState.NumberList117(j) = 0
                    GlobalState.NumberList118(j) = 0
                    GlobalState.NumberList119(j) = 0
                    GlobalState.NumberList120(j) = 0
                    GlobalState.NumberList121(j) = 0
                    GlobalState.NumberList122(j) = 0
                    GlobalState.NumberList123(j) = 0
                    GlobalState.NumberList124(j) = 0
                    GlobalState.NumberList125(j) = 0
                    GlobalState.NumberList126(j) = 0
                    GlobalState.FlagList41(j) = False
                    For y = 0 To 5
                        GlobalState.TextTable14(j, y) = Nothing
                    Next
                    GlobalState.NumberList128(j) = 0
                    GlobalState.FlagList42(j) = False
                    GlobalState.NumberList129(j) = 0
                    GlobalState.NumberList130(j) = 0
                    GlobalState.NumberList131(j) = 0
                    GlobalState.NumberList132(j) = 0
                    GlobalState.NumberList133(j) = 0
                    GlobalState.NumberList134(j) = 0
                    GlobalState.NumberList135(j) = 0
                    GlobalState.NumberList136(j) = 0
                    GlobalState.NumberList137(j) = 0
                    GlobalState.NumberList138(j) = 0
                    For y = 0 To 28
                        GlobalState.NumberTable15(j, y) = 0
                    Next
                    For y = 0 To 35
                        GlobalState.NumberTable16(j, y) = 0
                    Next
                    For y = 0 To 8
                        GlobalState.NumberTable17(j, y) = 0
                    Next
                    For y = 0 To 38
                        GlobalState.NumberTable18(j, y) = 0
                    Next
                    For y = 0 To 16
                        GlobalState.NumberTable19(j, y) = 0
                    Next
                    For y = 0 To 9
                        GlobalState.NumberTable20(j, y) = 0
                    Next
                    For y = 0 To 11
                        GlobalState.NumberTable21(j, y) = 0
                        GlobalState.NumberTable22(j, y) = 0
                        GlobalState.NumberTable23(j, y) = 0
                        GlobalState.NumberTable24(j, y) = 0
                        GlobalState.NumberTable25(j, y) = 0
                        GlobalState.NumberTable26(j, y) = 0
                    Next
                    GlobalState.NumberList139(j) = 0
                    GlobalState.NumberList140(j) = 0
                    GlobalState.NumberList141(j) = 0
                    GlobalState.WideList54(j) = 0
                    GlobalState.NumberList142(j) = 0
                    GlobalState.WideList55(j) = 0
                    GlobalState.NumberList143(j) = 0
                    GlobalState.WideList56(j) = 0
                    GlobalState.StampList16(j) = Nothing
                    GlobalState.FlagList43(j) = False
                    GlobalState.TextList42(j) = Nothing
                    GlobalState.TextList43(j) = Nothing
                    GlobalState.WideList57(j) = 0
                    GlobalState.WideList58(j) = 0
                    GlobalState.FlagList44(j) = False
                    GlobalState.NumberList144(j) = 0
                    GlobalState.FlagList45(j) = False
                    GlobalState.NumberList145(j) = 0
                    GlobalState.FlagList46(j) = False
                    GlobalState.WideList59(j) = 0
                    GlobalState.NumberList146(j) = 0
                    GlobalState.NumberList147(j) = 0
                    GlobalState.WideList60(j) = 0
                    GlobalState.WideList61(j) = 0
                    GlobalState.NumberList148(j) = 0
                    For y = 0 To 5
                        GlobalState.WideTable13(j, y) = 0
                    Next
                    GlobalState.NumberList149(j) = 0
                    For y = 0 To 5
                        GlobalState.WideTable14(j, y) = 0
                    Next
                    GlobalState.NumberList150(j) = 0
                    For y = 0 To 5
                        GlobalState.WideTable15(j, y) = 0
                        GlobalState.WideTable16(j, y) = 0
                        GlobalState.WideTable17(j, y) = 0
                    Next
                    GlobalState.NumberList151(j) = 0
                    GlobalState.NumberList152(j) = 0
                    GlobalState.StampList17(j) = Nothing
                    GlobalState.StampList18(j) = Nothing
                    For y = 0 To 5
                        GlobalState.WideTable18(j, y) = 0
                        GlobalState.WideTable19(j, y) = 0
                        GlobalState.WideTable20(j, y) = 0
                        GlobalState.WideTable21(j, y) = 0
                        GlobalState.WideTable22(j, y) = 0
                        GlobalState.WideTable23(j, y) = 0
                    Next
                    GlobalState.WideList62(j) = 0
                    GlobalState.WideList63(j) = 0
                    GlobalState.WideList64(j) = 0
                    GlobalState.WideList65(j) = 0
                    GlobalState.WideList66(j) = 0
                    GlobalState.WideList67(j) = 0
                    GlobalState.WideList68(j) = 0
                    GlobalState.WideList69(j) = 0
                    GlobalState.WideList70(j) = 0
                    GlobalState.WideList71(j) = 0
                    GlobalState.WideList72(j) = 0
                    GlobalState.WideList73(j) = 0
                    GlobalState.WideList74(j) = 0
                    GlobalState.WideList75(j) = 0
                    GlobalState.WideList76(j) = 0
                    GlobalState.WideList77(j) = 0
                    GlobalState.WideList78(j) = 0
                    GlobalState.WideList79(j) = 0
                    GlobalState.WideList80(j) = 0
                    GlobalState.WideList81(j) = 0
                    GlobalState.WideList82(j) = 0
                    GlobalState.WideList83(j) = 0
                    GlobalState.WideList84(j) = 0
                    GlobalState.WideList85(j) = 0
                    GlobalState.WideList86(j) = 0
                    GlobalState.WideList87(j) = 0
                    GlobalState.WideList88(j) = 0
                    GlobalState.WideList89(j) = 0
                    GlobalState.WideList90(j) = 0
                    GlobalState.WideList91(j) = 0
                    GlobalState.TextList44(j) = Nothing
                    GlobalState.WideList92(j) = 0
                    GlobalState.FlagList47(j) = False
                    GlobalState.TextList45(j) = Nothing
                    GlobalState.NumberList153(j) = 0
                    GlobalState.NumberList154(j) = 0
                    GlobalState.NumberList155(j) = 0
                    GlobalState.NumberList156(j) = 0
                    GlobalState.TextList46(j) = Nothing
                    GlobalState.TextList47(j) = Nothing
                    GlobalState.NumberList157(j) = 0
                    GlobalState.NumberList158(j) = 0
                    GlobalState.TextList48(j) = Nothing
                    GlobalState.FlagList48(j) = False
                    GlobalState.FlagList49(j) = False
                    GlobalState.NumberList159(j) = 0
                    GlobalState.TextList49(j) = Nothing
                    GlobalState.NumberList160(j) = 0
                    GlobalState.NumberList161(j) = 0
                    GlobalState.FlagList50(j) = False
                    GlobalState.FlagList51(j) = False
                    GlobalState.FlagList52(j) = False
                    GlobalState.NumberList162(j) = 0
                    GlobalState.WideList93(j) = 0
                    GlobalState.WideList94(j) = 0
                    GlobalState.WideList95(j) = 0
                    GlobalState.FlagList53(j) = False
                    GlobalState.TextList50(j) = Nothing
                    GlobalState.StampList19(j) = Nothing
                    For y = 0 To 5
                        GlobalState.FlagTable2(j, y) = False
                        GlobalState.TextTable16(j, y) = Nothing
                        GlobalState.StampTable2(j, y) = Nothing
                        GlobalState.WideTable24(j, y) = 0
                    Next
                    GlobalState.FlagList54(j) = False
                    GlobalState.FlagList55(j) = False
                    GlobalState.FlagList56(j) = False
                    GlobalState.FlagList57(j) = False
                    GlobalState.FlagList58(j) = False
                    GlobalState.FlagList59(j) = False
                    GlobalState.TextList51(j) = Nothing
                    GlobalState.NumberList163(j) = 0
                    GlobalState.NumberList164(j) = 0
                    GlobalState.NumberList165(j) = 0
                    GlobalState.TextList52(j) = Nothing
                    GlobalState.TextList53(j) = Nothing
                    For y = 0 To 3
                        GlobalState.TextTable17(j, y) = Nothing
                    Next
                    GlobalState.FlagList60(j) = False
                    GlobalState.FlagList61(j) = False
                    GlobalState.NumberList166(j) = 0
                    For y = 0 To 3
                        GlobalState.TextTable18(j, y) = Nothing
                        GlobalState.TextTable19(j, y) = Nothing
                        GlobalState.TextTable20(j, y) = Nothing
                    Next
                    For y = 0 To 9
                        GlobalState.TextTable21(j, y) = Nothing
                        GlobalState.TextTable22(j, y) = Nothing
                    Next

                    ' The entry is removed by SelectedIndex, so this must run before SelectedIndex
                    ' is reset below. Afterwards, index 0 selects whichever entry is now first.
                    BandNameCombo.Items.Remove(BandNameCombo.Items.Item(BandNameCombo.SelectedIndex))
                    BandNameCombo.Text = String.Empty
                    ' Changing a selection here can raise that control's SelectionChanged event
                    ' while the reset is still in progress.
                    BandNameCombo.SelectedIndex = 0
                    BandList77.SelectedIndex = 0
                    BandCombo1.SelectedIndex = 0
                    BandCombo2.SelectedIndex = -1
                    BandCombo3.SelectedIndex = -1
                    BandCombo4.SelectedIndex = 0
                    ' Several of these controls are assigned again further down, and the last
                    ' assignment is what shows. BandLong43 and BandLong45 end with string
                    ' 321938021, BandInteger47 with 321937979 and BandInteger49 with 321937971.
                    ' BandUpDown15 and BandInteger56, 58, 61 and 63 end empty.
                    BandLong43.Text = LocalizedStrings.GetString(321938021)
                    BandLong65.Text = LocalizedStrings.GetString(321938021)
                    BandLong68.Text = LocalizedStrings.GetString(321938021)
                    BandUpDown1.Text = LocalizedStrings.GetString(321938021)
                    BandUpDown2.Text = LocalizedStrings.GetString(321938021)
                    BandUpDown3.Text = LocalizedStrings.GetString(321938021)
                    BandUpDown4.Text = LocalizedStrings.GetString(321938021)
                    BandUpDown5.Text = LocalizedStrings.GetString(321938021)
                    BandUpDown6.Text = LocalizedStrings.GetString(321938021)
                    BandUpDown7.Text = LocalizedStrings.GetString(321938021)
                    BandUpDown8.Text = LocalizedStrings.GetString(321938021)
                    BandUpDown9.Text = LocalizedStrings.GetString(321938021)
                    BandUpDown10.Text = LocalizedStrings.GetString(321938021)
                    BandUpDown11.Text = LocalizedStrings.GetString(321938021)
                    BandUpDown12.Text = LocalizedStrings.GetString(321938021)
                    BandUpDown13.Text = LocalizedStrings.GetString(321938021)
                    BandUpDown14.Text = LocalizedStrings.GetString(321938021)
                    BandLong45.Text = LocalizedStrings.GetString(321938021)
                    BandUpDown15.Text = LocalizedStrings.GetString(321938021)
                    BandCheck1.IsChecked = False
                    BandCheck2.IsChecked = False
                    ResetBandOption1(sender, e)
                    ResetBandOption2(sender, e)
                    ResetBandOption3(sender, e)
                    ResetBandOption4(sender, e)
                    ResetBandOption5(sender, e)
                    ResetBandOption6(sender, e)
                    BandInteger39.Text = LocalizedStrings.GetString(321937994)
                    BandUpDown16.Text = LocalizedStrings.GetString(321937994)
                    BandInteger47.Text = LocalizedStrings.GetString(321937994)
                    BandLong45.Text = LocalizedStrings.GetString(321937994)
                    BandInteger49.Text = LocalizedStrings.GetString(321937994)
                    BandLong43.Text = LocalizedStrings.GetString(321937994)
                    BandInteger56.Text = LocalizedStrings.GetString(321937994)
                    BandInteger58.Text = LocalizedStrings.GetString(321937994)
                    BandInteger61.Text = LocalizedStrings.GetString(321937994)
                    BandUpDown15.Text = LocalizedStrings.GetString(321937994)
                    BandInteger63.Text = LocalizedStrings.GetString(321937994)
                    BandCombo70.SelectedIndex = -1
                    BandCombo51.SelectedIndex = -1
                    BandInteger39.Text = LocalizedStrings.GetString(321937994)
                    BandUpDown16.Text = LocalizedStrings.GetString(321937994)
                    BandInteger47.Text = LocalizedStrings.GetString(321937979)
                    BandLong45.Text = LocalizedStrings.GetString(321938021)
                    BandInteger49.Text = LocalizedStrings.GetString(321937971)
                    BandLong43.Text = LocalizedStrings.GetString(321938021)
                    ' The first group stays editable while the second is disabled and emptied.
                    ' This is the state the panel shows when no band is selected.
                    BandInteger39.IsEnabled = True
                    BandUpDown16.IsEnabled = True
                    BandInteger47.IsEnabled = True
                    BandLong45.IsEnabled = True
                    BandInteger49.IsEnabled = True
                    BandLong43.IsEnabled = True
                    BandCombo51.IsEnabled = True
                    BandButton53.IsEnabled = True
                    BandInteger56.IsEnabled = False
                    BandInteger58.IsEnabled = False
                    BandInteger61.IsEnabled = False
                    BandUpDown15.IsEnabled = False
                    BandInteger63.IsEnabled = False
                    BandCombo70.IsEnabled = False
                    BandButton71.IsEnabled = False
                    BandInteger56.Text = String.Empty
                    BandInteger58.Text = String.Empty
                    BandInteger61.Text = String.Empty
                    BandUpDown15.Text = String.Empty
                    BandInteger63.Text = String.Empty
                    BandUpDown17.Text = LocalizedStrings.GetString(321937994)
                    BandUpDown18.Text = LocalizedStrings.GetString(321937994)
                    ' The list is emptied, the filter combo is rebuilt, the window is redrawn with
                    ' True, and the first filter entry is selected, in that order.
                    BandList77.Items.Clear()
                    PopulateBandList()
                    mappedBandsWindow(True, String.Empty)
                    BandCombo76.SelectedIndex = 0
                    Exit Sub
                End If
            Next
        Catch ex As Exception
        Finally
            j = Nothing
            i = Nothing
            y = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Entries are added in a fixed order because callers select by index; RemoveSelectedBand picks
    ''' index 0 right after a refill. Clearing first keeps repeated calls from adding duplicates, so
    ''' the combo always ends with exactly these 20 entries.
    ''' </summary>
    Private Sub PopulateBandList()
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.GetString(322118496), True)
        Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.GetString(322118496), True)
        BandCombo76.Items.Clear()
        BandCombo76.Items.Add(LocalizedStrings.GetString(321940132))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321940106))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321939826))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321939802))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321939785))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321939772))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321939747))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321939734))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321939941))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321939901))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321939580))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321939520))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321939479))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321939689))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321939661))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321939602))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321941345))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321941311))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321941291))
        BandCombo76.Items.Add(LocalizedStrings.GetString(321941488))
    End Sub

    ''' <summary>
    ''' Switches the panel to show all bands. State flags are reset, the member controls are hidden
    ''' and the help text is shown.
    ''' </summary>
    Private Sub ShowBandPanel(ByVal sender As Object, ByVal e As RoutedEventArgs)
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.GetString(322118496), True)
        Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.GetString(322118496), True)
        ' This runs before the window is redrawn, so the redraw below sees whatever it sets up.
        mappedBands()
        _isDirty = True
        _isFiltering = False
        _isEditMode = False
        ' _isDirty was just set to True, so the window is always drawn with True here.
        mappedBandsWindow(_isDirty, String.Empty)
        GetAvailableMembersCombo().Visibility = Visibility.Collapsed
        GetBandMembersBorder().Visibility = Visibility.Collapsed
        GetBandHelpText().Visibility = Visibility.Visible
        ' The filter combo is hidden but still refilled below, so it already holds its 20 entries
        ' when it is shown again.
        BandCombo76.Visibility = Visibility.Collapsed
        PopulateBandList()
        ' _isLoading is cleared only after the refill, so its earlier value stays in force during
        ' every change made above.
        _isLoading = False
    End Sub
End Class
