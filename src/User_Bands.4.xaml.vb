Imports System.Windows.Controls

Partial Public NotInheritable Class User_Bands
    Inherits UserControl

    ''' <summary>
    ''' Fills the panel for the band picked in BandNameCombo. It looks the name up in the first 51
    ''' entries of TextList36 and copies that row from the stored lists and tables into the
    ''' controls, switching field groups on or off by the band's mode.
    ''' </summary>
    Private Sub OnBandSelectionChanged(ByVal sender As Object, ByVal e As SelectionChangedEventArgs)
        ' Sets the culture before any stored value is turned into control text, so number-to-text
        ' conversions below follow it. The second argument keeps the user's overrides of that
        ' culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(LocalizedStrings.GetText(322118496), True)
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(LocalizedStrings.GetText(322118496), True)
        Dim i, j, k, n, w, x, y, z As Integer
        i = 0
        n = 0
        Dim imgB As New Windows.Media.Imaging.BitmapImage
        Try
            ' Nothing is changed when no item is selected (index -1) or the selected item is empty
            ' text; the panel keeps what it already shows.
            If BandNameCombo.SelectedIndex > -1 AndAlso Not CStr(BandNameCombo.SelectedItem) = String.Empty Then
                ResetBandView()
                ' Every numeric field first gets the same placeholder text. If no stored band name
                ' matches, the loop below fills nothing and these placeholders remain instead of
                ' the previous band's values.
                Table15UpDown00.Text = LocalizedStrings.GetText(321938021)
                Table15UpDown01.Text = LocalizedStrings.GetText(321938021)
                Table15UpDown02.Text = LocalizedStrings.GetText(321938021)
                Table15UpDown03.Text = LocalizedStrings.GetText(321938021)
                Table15UpDown04.Text = LocalizedStrings.GetText(321938021)
                Table15UpDown05.Text = LocalizedStrings.GetText(321938021)
                Table15UpDown06.Text = LocalizedStrings.GetText(321938021)
                Table15UpDown07.Text = LocalizedStrings.GetText(321938021)
                Table15UpDown08.Text = LocalizedStrings.GetText(321938021)
                Table15UpDown09.Text = LocalizedStrings.GetText(321938021)
                Table15UpDown10.Text = LocalizedStrings.GetText(321938021)
                Table15UpDown11.Text = LocalizedStrings.GetText(321938021)
                Table15UpDown12.Text = LocalizedStrings.GetText(321938021)
                Table15UpDown13.Text = LocalizedStrings.GetText(321938021)
                Table15UpDown14.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot1.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot3.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot5.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot7.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot9.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot11.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot13.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot15.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot17.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot19.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot21.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot23.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot25.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot27.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot36.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot38.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot40.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot42.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot44.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot46.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot48.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot50.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot52.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot54.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot56.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot58.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot60.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot62.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot64.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot66.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot68.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot70.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot72.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot74.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot76.Text = LocalizedStrings.GetText(321938021)
                SetUpDownSlot78.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot01.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot03.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot05.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot07.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot09.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot11.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot13.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot15.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot17.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot19.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot21.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot23.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot25.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot32.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot34.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot36.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot38.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot40.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot42.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot44.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot46.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot48.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot55.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot57.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot59.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot61.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot63.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot65.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot67.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot69.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot71.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot73.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot75.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot77.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot79.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot81.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot83.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot85.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot87.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot89.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot91.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot93.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot95.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot97.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot99.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot101.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot103.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot105.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot107.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot109.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot111.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot113.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot115.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot117.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot119.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot121.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot123.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot125.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot127.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot129.Text = LocalizedStrings.GetText(321938021)
                UpDownSlot131.Text = LocalizedStrings.GetText(321938021)
                Table19UpDown00.Text = LocalizedStrings.GetText(321938021)
                Table19UpDown01.Text = LocalizedStrings.GetText(321938021)
                Table19UpDown02.Text = LocalizedStrings.GetText(321938021)
                Table19UpDown03.Text = LocalizedStrings.GetText(321938021)
                Table19UpDown04.Text = LocalizedStrings.GetText(321938021)
                Table19UpDown05.Text = LocalizedStrings.GetText(321938021)
                Table19UpDown06.Text = LocalizedStrings.GetText(321938021)
                Table19UpDown07.Text = LocalizedStrings.GetText(321938021)
                Table19UpDown08.Text = LocalizedStrings.GetText(321938021)
                Table19UpDown09.Text = LocalizedStrings.GetText(321938021)
                Table19UpDown10.Text = LocalizedStrings.GetText(321938021)
                BandInteger01.Text = LocalizedStrings.GetText(321938021)
                BandInteger03.Text = LocalizedStrings.GetText(321938021)
                BandInteger05.Text = LocalizedStrings.GetText(321938021)
                BandInteger07.Text = LocalizedStrings.GetText(321938021)
                BandInteger09.Text = LocalizedStrings.GetText(321938021)
                BandInteger11.Text = LocalizedStrings.GetText(321938021)
                BandInteger18.Text = LocalizedStrings.GetText(321938021)
                BandInteger20.Text = LocalizedStrings.GetText(321938021)
                BandInteger22.Text = LocalizedStrings.GetText(321938021)
                BandInteger24.Text = LocalizedStrings.GetText(321938021)
                BandInteger26.Text = LocalizedStrings.GetText(321938021)
                BandInteger28.Text = LocalizedStrings.GetText(321938021)
                BandInteger30.Text = LocalizedStrings.GetText(321938021)
                BandInteger32.Text = LocalizedStrings.GetText(321938021)
                BandInteger34.Text = LocalizedStrings.GetText(321938021)

                ' Only rows 0 to 50 are searched. The first row whose name equals the selection
                ' wins, because the loop ends with Exit For after filling. A duplicate name
                ' further down is never shown.
                For i = 0 To 50
                    If Not GlobalState.TextList36(i) = CStr(BandNameCombo.SelectedItem) Then Continue For
                    ' _rowCount and i hold the same row here; the tables are read through
                    ' _rowCount and the lists through i.
                    _rowCount = i
                    ' NumberTable19 columns 0 to 10 go to Table19UpDown00 to 10, and columns 11 to
                    ' 16 to the odd BandInteger01 to 11.
                    Table19UpDown00.Text = GlobalState.NumberTable19(_rowCount, 0)
                    Table19UpDown01.Text = GlobalState.NumberTable19(_rowCount, 1)
                    Table19UpDown02.Text = GlobalState.NumberTable19(_rowCount, 2)
                    Table19UpDown03.Text = GlobalState.NumberTable19(_rowCount, 3)
                    Table19UpDown04.Text = GlobalState.NumberTable19(_rowCount, 4)
                    Table19UpDown05.Text = GlobalState.NumberTable19(_rowCount, 5)
                    Table19UpDown06.Text = GlobalState.NumberTable19(_rowCount, 6)
                    Table19UpDown07.Text = GlobalState.NumberTable19(_rowCount, 7)
                    Table19UpDown08.Text = GlobalState.NumberTable19(_rowCount, 8)
                    Table19UpDown09.Text = GlobalState.NumberTable19(_rowCount, 9)
                    Table19UpDown10.Text = GlobalState.NumberTable19(_rowCount, 10)
                    BandInteger01.Text = GlobalState.NumberTable19(_rowCount, 11)
                    BandInteger03.Text = GlobalState.NumberTable19(_rowCount, 12)
                    BandInteger05.Text = GlobalState.NumberTable19(_rowCount, 13)
                    BandInteger07.Text = GlobalState.NumberTable19(_rowCount, 14)
                    BandInteger09.Text = GlobalState.NumberTable19(_rowCount, 15)
                    BandInteger11.Text = GlobalState.NumberTable19(_rowCount, 16)
                    ' NumberTable20 column c goes to BandInteger(18 + 2c). For example, column 8
                    ' goes to BandInteger34.
                    BandInteger18.Text = GlobalState.NumberTable20(_rowCount, 0)
                    BandInteger20.Text = GlobalState.NumberTable20(_rowCount, 1)
                    BandInteger22.Text = GlobalState.NumberTable20(_rowCount, 2)
                    BandInteger24.Text = GlobalState.NumberTable20(_rowCount, 3)
                    BandInteger26.Text = GlobalState.NumberTable20(_rowCount, 4)
                    BandInteger28.Text = GlobalState.NumberTable20(_rowCount, 5)
                    BandInteger30.Text = GlobalState.NumberTable20(_rowCount, 6)
                    BandInteger32.Text = GlobalState.NumberTable20(_rowCount, 7)
                    BandInteger34.Text = GlobalState.NumberTable20(_rowCount, 8)
                    ' NumberTable18 column c goes to UpDownSlot(55 + 2c). For example, column 38
                    ' goes to UpDownSlot131. Adding a column means adding a control two numbers
                    ' higher.
                    UpDownSlot55.Text = GlobalState.NumberTable18(_rowCount, 0)
                    UpDownSlot57.Text = GlobalState.NumberTable18(_rowCount, 1)
                    UpDownSlot59.Text = GlobalState.NumberTable18(_rowCount, 2)
                    UpDownSlot61.Text = GlobalState.NumberTable18(_rowCount, 3)
                    UpDownSlot63.Text = GlobalState.NumberTable18(_rowCount, 4)
                    UpDownSlot65.Text = GlobalState.NumberTable18(_rowCount, 5)
                    UpDownSlot67.Text = GlobalState.NumberTable18(_rowCount, 6)
                    UpDownSlot69.Text = GlobalState.NumberTable18(_rowCount, 7)
                    UpDownSlot71.Text = GlobalState.NumberTable18(_rowCount, 8)
                    UpDownSlot73.Text = GlobalState.NumberTable18(_rowCount, 9)
                    UpDownSlot75.Text = GlobalState.NumberTable18(_rowCount, 10)
                    UpDownSlot77.Text = GlobalState.NumberTable18(_rowCount, 11)
                    UpDownSlot79.Text = GlobalState.NumberTable18(_rowCount, 12)
                    UpDownSlot81.Text = GlobalState.NumberTable18(_rowCount, 13)
                    UpDownSlot83.Text = GlobalState.NumberTable18(_rowCount, 14)
                    UpDownSlot85.Text = GlobalState.NumberTable18(_rowCount, 15)
                    UpDownSlot87.Text = GlobalState.NumberTable18(_rowCount, 16)
                    UpDownSlot89.Text = GlobalState.NumberTable18(_rowCount, 17)
                    UpDownSlot91.Text = GlobalState.NumberTable18(_rowCount, 18)
                    UpDownSlot93.Text = GlobalState.NumberTable18(_rowCount, 19)
                    UpDownSlot95.Text = GlobalState.NumberTable18(_rowCount, 20)
                    UpDownSlot97.Text = GlobalState.NumberTable18(_rowCount, 21)
                    UpDownSlot99.Text = GlobalState.NumberTable18(_rowCount, 22)
                    UpDownSlot101.Text = GlobalState.NumberTable18(_rowCount, 23)
                    UpDownSlot103.Text = GlobalState.NumberTable18(_rowCount, 24)
                    UpDownSlot105.Text = GlobalState.NumberTable18(_rowCount, 25)
                    UpDownSlot107.Text = GlobalState.NumberTable18(_rowCount, 26)
                    UpDownSlot109.Text = GlobalState.NumberTable18(_rowCount, 27)
                    UpDownSlot111.Text = GlobalState.NumberTable18(_rowCount, 28)
                    UpDownSlot113.Text = GlobalState.NumberTable18(_rowCount, 29)
                    UpDownSlot115.Text = GlobalState.NumberTable18(_rowCount, 30)
                    UpDownSlot117.Text = GlobalState.NumberTable18(_rowCount, 31)
                    UpDownSlot119.Text = GlobalState.NumberTable18(_rowCount, 32)
                    UpDownSlot121.Text = GlobalState.NumberTable18(_rowCount, 33)
                    UpDownSlot123.Text = GlobalState.NumberTable18(_rowCount, 34)
                    UpDownSlot125.Text = GlobalState.NumberTable18(_rowCount, 35)
                    UpDownSlot127.Text = GlobalState.NumberTable18(_rowCount, 36)
                    UpDownSlot129.Text = GlobalState.NumberTable18(_rowCount, 37)
                    UpDownSlot131.Text = GlobalState.NumberTable18(_rowCount, 38)
                    ' NumberTable17 column c goes to UpDownSlot(32 + 2c), so columns 0 to 8 cover
                    ' UpDownSlot32 to 48.
                    UpDownSlot32.Text = GlobalState.NumberTable17(_rowCount, 0)
                    UpDownSlot34.Text = GlobalState.NumberTable17(_rowCount, 1)
                    UpDownSlot36.Text = GlobalState.NumberTable17(_rowCount, 2)
                    UpDownSlot38.Text = GlobalState.NumberTable17(_rowCount, 3)
                    UpDownSlot40.Text = GlobalState.NumberTable17(_rowCount, 4)
                    UpDownSlot42.Text = GlobalState.NumberTable17(_rowCount, 5)
                    UpDownSlot44.Text = GlobalState.NumberTable17(_rowCount, 6)
                    UpDownSlot46.Text = GlobalState.NumberTable17(_rowCount, 7)
                    UpDownSlot48.Text = GlobalState.NumberTable17(_rowCount, 8)

                    ' NumberTable16 columns 0 to 21 go to SetUpDownSlot(36 + 2c), ending at
                    ' SetUpDownSlot78. Columns 22 to 34 continue in UpDownSlot(1 + 2(c - 22)), so
                    ' column 34 goes to UpDownSlot25.
                    SetUpDownSlot36.Text = GlobalState.NumberTable16(_rowCount, 0)
                    SetUpDownSlot38.Text = GlobalState.NumberTable16(_rowCount, 1)
                    SetUpDownSlot40.Text = GlobalState.NumberTable16(_rowCount, 2)
                    SetUpDownSlot42.Text = GlobalState.NumberTable16(_rowCount, 3)
                    SetUpDownSlot44.Text = GlobalState.NumberTable16(_rowCount, 4)
                    SetUpDownSlot46.Text = GlobalState.NumberTable16(_rowCount, 5)
                    SetUpDownSlot48.Text = GlobalState.NumberTable16(_rowCount, 6)
                    SetUpDownSlot50.Text = GlobalState.NumberTable16(_rowCount, 7)
                    SetUpDownSlot52.Text = GlobalState.NumberTable16(_rowCount, 8)
                    SetUpDownSlot54.Text = GlobalState.NumberTable16(_rowCount, 9)
                    SetUpDownSlot56.Text = GlobalState.NumberTable16(_rowCount, 10)
                    SetUpDownSlot58.Text = GlobalState.NumberTable16(_rowCount, 11)
                    SetUpDownSlot60.Text = GlobalState.NumberTable16(_rowCount, 12)
                    SetUpDownSlot62.Text = GlobalState.NumberTable16(_rowCount, 13)
                    SetUpDownSlot64.Text = GlobalState.NumberTable16(_rowCount, 14)
                    SetUpDownSlot66.Text = GlobalState.NumberTable16(_rowCount, 15)
                    SetUpDownSlot68.Text = GlobalState.NumberTable16(_rowCount, 16)
                    SetUpDownSlot70.Text = GlobalState.NumberTable16(_rowCount, 17)
                    SetUpDownSlot72.Text = GlobalState.NumberTable16(_rowCount, 18)
                    SetUpDownSlot74.Text = GlobalState.NumberTable16(_rowCount, 19)
                    SetUpDownSlot76.Text = GlobalState.NumberTable16(_rowCount, 20)
                    SetUpDownSlot78.Text = GlobalState.NumberTable16(_rowCount, 21)
                    UpDownSlot01.Text = GlobalState.NumberTable16(_rowCount, 22)
                    UpDownSlot03.Text = GlobalState.NumberTable16(_rowCount, 23)
                    UpDownSlot05.Text = GlobalState.NumberTable16(_rowCount, 24)
                    UpDownSlot07.Text = GlobalState.NumberTable16(_rowCount, 25)
                    UpDownSlot09.Text = GlobalState.NumberTable16(_rowCount, 26)
                    UpDownSlot11.Text = GlobalState.NumberTable16(_rowCount, 27)
                    UpDownSlot13.Text = GlobalState.NumberTable16(_rowCount, 28)
                    UpDownSlot15.Text = GlobalState.NumberTable16(_rowCount, 29)
                    UpDownSlot17.Text = GlobalState.NumberTable16(_rowCount, 30)
                    UpDownSlot19.Text = GlobalState.NumberTable16(_rowCount, 31)
                    UpDownSlot21.Text = GlobalState.NumberTable16(_rowCount, 32)
                    UpDownSlot23.Text = GlobalState.NumberTable16(_rowCount, 33)
                    UpDownSlot25.Text = GlobalState.NumberTable16(_rowCount, 34)

                    ' NumberTable15 columns 0 to 14 go to Table15UpDown00 to 14. Columns 15 to 28
                    ' go to SetUpDownSlot(1 + 2(c - 15)), so column 28 goes to SetUpDownSlot27.
                    Table15UpDown00.Text = GlobalState.NumberTable15(_rowCount, 0)
                    Table15UpDown01.Text = GlobalState.NumberTable15(_rowCount, 1)
                    Table15UpDown02.Text = GlobalState.NumberTable15(_rowCount, 2)
                    Table15UpDown03.Text = GlobalState.NumberTable15(_rowCount, 3)
                    Table15UpDown04.Text = GlobalState.NumberTable15(_rowCount, 4)
                    Table15UpDown05.Text = GlobalState.NumberTable15(_rowCount, 5)
                    Table15UpDown06.Text = GlobalState.NumberTable15(_rowCount, 6)
                    Table15UpDown07.Text = GlobalState.NumberTable15(_rowCount, 7)
                    Table15UpDown08.Text = GlobalState.NumberTable15(_rowCount, 8)
                    Table15UpDown09.Text = GlobalState.NumberTable15(_rowCount, 9)
                    Table15UpDown10.Text = GlobalState.NumberTable15(_rowCount, 10)
                    Table15UpDown11.Text = GlobalState.NumberTable15(_rowCount, 11)
                    Table15UpDown12.Text = GlobalState.NumberTable15(_rowCount, 12)
                    Table15UpDown13.Text = GlobalState.NumberTable15(_rowCount, 13)
                    Table15UpDown14.Text = GlobalState.NumberTable15(_rowCount, 14)
                    SetUpDownSlot1.Text = GlobalState.NumberTable15(_rowCount, 15)
                    SetUpDownSlot3.Text = GlobalState.NumberTable15(_rowCount, 16)
                    SetUpDownSlot5.Text = GlobalState.NumberTable15(_rowCount, 17)
                    SetUpDownSlot7.Text = GlobalState.NumberTable15(_rowCount, 18)
                    SetUpDownSlot9.Text = GlobalState.NumberTable15(_rowCount, 19)
                    SetUpDownSlot11.Text = GlobalState.NumberTable15(_rowCount, 20)
                    SetUpDownSlot13.Text = GlobalState.NumberTable15(_rowCount, 21)
                    SetUpDownSlot15.Text = GlobalState.NumberTable15(_rowCount, 22)
                    SetUpDownSlot17.Text = GlobalState.NumberTable15(_rowCount, 23)
                    SetUpDownSlot19.Text = GlobalState.NumberTable15(_rowCount, 24)
                    SetUpDownSlot21.Text = GlobalState.NumberTable15(_rowCount, 25)
                    SetUpDownSlot23.Text = GlobalState.NumberTable15(_rowCount, 26)
                    SetUpDownSlot25.Text = GlobalState.NumberTable15(_rowCount, 27)
                    SetUpDownSlot27.Text = GlobalState.NumberTable15(_rowCount, 28)
                    ' Logo lookup. It scans entries 0 to 300 of TextList3 for the name in
                    ' TextList40 of this band, skipping empty entries. Both sides are upper-cased
                    ' and then proper-cased, so the match ignores letter case. The picture path
                    ' comes from TextList4 at the same index. When nothing matches, BandImage is
                    ' not touched here.
                    For n = 0 To 300
                        If Not GlobalState.TextList3(n) = String.Empty AndAlso StrConv(GlobalState.TextList3(n).ToUpper(), VbStrConv.ProperCase) = StrConv(GlobalState.TextList40(i).ToUpper(), VbStrConv.ProperCase) Then
                            If GlobalState.TextList40(i) = Nothing Then
                                BandImage.Source = Nothing
                                BandImage.Visibility = Windows.Visibility.Collapsed
                            Else
                                ' UriSource only takes effect between BeginInit and EndInit. imgB
                                ' is created once per call, and the Exit For below keeps BeginInit
                                ' from running a second time on it.
                                imgB.BeginInit()
                                ' The stored path must be absolute. A relative entry throws here,
                                ' which ends the whole fill in the Catch, leaving later fields as
                                ' they were set so far.
                                imgB.UriSource = New Uri(GlobalState.TextList4(n), UriKind.Absolute)
                                imgB.EndInit()
                                ' Fill stretches the picture to the control's size without keeping
                                ' its aspect ratio.
                                BandImage.Stretch = Windows.Media.Stretch.Fill
                                BandImage.Source = imgB
                                BandImage.ToolTip = GlobalState.TextList40(i)
                                BandImage.Visibility = Windows.Visibility.Visible
                            End If
                            Exit For
                        End If
                    Next
                    PopulateBandList()
                    BandList77.Items.Clear()
                    ' _isLoading stays True while lists and selections are set below, so other
                    ' code can tell these changes come from loading. It is set back to False only
                    ' at the end of a matched row.
                    _isLoading = True
                    ' Slots 0 to 5 of the three text arrays are cleared. Then a band whose
                    ' BandCombo76 entry does not match keeps none of the previous band's slot
                    ' texts.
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
                    ' Remembers which stored row the panel is showing.
                    _pendingIndex = i
                    BandNameCombo.Text = GlobalState.TextList36(i)
                    ' BandLong43, BandLong65 and BandLong68 get their list values here, but the
                    ' mode block below may replace them. With FlagList46 False, BandLong43 becomes
                    ' WideList54. With True, BandLong43 is emptied and BandLong65 and BandLong68
                    ' become WideList60 and WideList61.
                    BandLong43.Text = GlobalState.NumberList93(i)
                    BandLong65.Text = GlobalState.NumberList94(i)
                    BandLong68.Text = GlobalState.NumberList95(i)
                    NumberUpDown96.Text = GlobalState.NumberList96(i)
                    NumberUpDown97.Text = GlobalState.NumberList97(i)
                    NumberUpDown98.Text = GlobalState.NumberList98(i)
                    NumberUpDown99.Text = GlobalState.NumberList99(i)
                    NumberUpDown100.Text = GlobalState.NumberList100(i)
                    NumberUpDown101.Text = GlobalState.NumberList101(i)
                    NumberUpDown102.Text = GlobalState.NumberList102(i)
                    NumberUpDown103.Text = GlobalState.NumberList103(i)
                    NumberUpDown104.Text = GlobalState.NumberList104(i)
                    NumberUpDown105.Text = GlobalState.NumberList105(i)
                    NumberUpDown106.Text = GlobalState.NumberList106(i)
                    NumberUpDown107.Text = GlobalState.NumberList107(i)
                    NumberUpDown108.Text = GlobalState.NumberList108(i)
                    NumberUpDown109.Text = GlobalState.NumberList109(i)

                    Select Case GlobalState.TextList39(i)
                        Case LocalizedStrings.GetText(322121491)
                            BandNameCombo.SelectedIndex = 0
                        Case LocalizedStrings.GetText(322119043)
                            BandNameCombo.SelectedIndex = 1
                        Case LocalizedStrings.GetText(322118476)
                            BandNameCombo.SelectedIndex = 2
                        Case LocalizedStrings.GetText(322118343)
                            BandNameCombo.SelectedIndex = 3
                        Case LocalizedStrings.GetText(322122667)
                            BandNameCombo.SelectedIndex = 4
                        Case LocalizedStrings.GetText(322121938)
                            BandNameCombo.SelectedIndex = 5
                    End Select
                    BandList77.Items.Clear()
                    ' BandList77 is refilled from the band's TextList39 text before its stored
                    ' entry is looked up. So the selection is searched only among the items valid
                    ' for that text.
                    TextUtilities.FillItems(BandList77, GlobalState.TextList39(i))
                    ' Selects the item equal to TextList40; if none is equal, the list stays
                    ' without a selection.
                    For n = 0 To BandList77.Items.Count - 1
                        If CType(BandList77.Items(n), String) = GlobalState.TextList40(i) Then
                            BandList77.SelectedIndex = n
                            Exit For
                        End If
                    Next
                    ' An empty stored option selects the first entry. A non-empty option with no
                    ' matching item leaves the combo's current selection as it was. The same rule
                    ' holds for OptionCombo1 and OptionCombo2.
                    If Not GlobalState.TextTable17(i, 0) = String.Empty Then
                        For n = 0 To OptionCombo0.Items.Count - 1
                            If CType(OptionCombo0.Items(n), String) = GlobalState.TextTable17(i, 0) Then
                                OptionCombo0.SelectedIndex = n
                                Exit For
                            End If
                        Next
                    Else
                        OptionCombo0.SelectedIndex = 0
                    End If
                    If Not GlobalState.TextTable17(i, 1) = String.Empty Then
                        For n = 0 To OptionCombo1.Items.Count - 1
                            If CType(OptionCombo1.Items(n), String) = GlobalState.TextTable17(i, 1) Then
                                OptionCombo1.SelectedIndex = n
                                Exit For
                            End If
                        Next
                    Else
                        OptionCombo1.SelectedIndex = 0
                    End If
                    If Not GlobalState.TextTable17(i, 2) = String.Empty Then
                        For n = 0 To OptionCombo2.Items.Count - 1
                            If CType(OptionCombo2.Items(n), String) = GlobalState.TextTable17(i, 2) Then
                                OptionCombo2.SelectedIndex = n
                                Exit For
                            End If
                        Next
                    Else
                        OptionCombo2.SelectedIndex = 0
                    End If
                    ' Unlike the option combos, ChoiceCombo has no fallback for an empty or
                    ' unknown value; its selection simply stays unchanged.
                    For n = 0 To ChoiceCombo.Items.Count - 1
                        If CType(ChoiceCombo.Items(n), String) = GlobalState.TextList37(i) Then
                            ChoiceCombo.SelectedIndex = n
                            Exit For
                        End If
                    Next
                    If GlobalState.FlagList50(i) = True Then
                        Flag50CheckBox.IsChecked = True
                    ElseIf GlobalState.FlagList50(i) = False Then
                        Flag50CheckBox.IsChecked = False
                    End If
                    If GlobalState.FlagList51(i) = True Then
                        Flag51CheckBox.IsChecked = True
                    ElseIf GlobalState.FlagList51(i) = False Then
                        Flag51CheckBox.IsChecked = False
                    End If
                    ' Whenever FlagList46 is True or False, the mode block below overwrites both
                    ' of these fields: one gets an alternative value and the other is emptied.
                    BandLong45.Text = GlobalState.NumberList160(i)
                    ChoiceUpDown.Text = GlobalState.NumberList161(i)
                    If GlobalState.FlagList46(i) = True Then
                        Flag46CheckBox.IsChecked = True
                    ElseIf GlobalState.FlagList46(i) = False Then
                        Flag46CheckBox.IsChecked = False
                    End If
                    ' FlagList46 picks which of two field groups is live. When False, the group of
                    ' BandInteger56, 58, 61 and 63, ChoiceUpDown, BandCombo70 and BandButton71 is
                    ' disabled and emptied. The group of BandInteger39, 41, 47 and 49 and
                    ' BandLong43 and 45 then gets the values. When True, the groups swap. This
                    ' block only disables controls; nothing here enables the other group again.
                    If GlobalState.FlagList46(i) = False Then
                        BandInteger56.IsEnabled = False
                        BandInteger58.IsEnabled = False
                        BandInteger61.IsEnabled = False
                        ChoiceUpDown.IsEnabled = False
                        BandInteger63.IsEnabled = False
                        BandCombo70.IsEnabled = False
                        BandButton71.IsEnabled = False
                        BandInteger56.Text = String.Empty
                        BandInteger58.Text = String.Empty
                        BandInteger61.Text = String.Empty
                        ChoiceUpDown.Text = String.Empty
                        BandInteger63.Text = String.Empty
                        ' NumberList139 and NumberList140 feed BandInteger39 and 41 in this mode
                        ' and BandInteger56 and 58 in the other. The same stored value always
                        ' appears in whichever pair is enabled.
                        BandInteger39.Text = GlobalState.NumberList139(i)
                        BandInteger41.Text = GlobalState.NumberList140(i)
                        BandInteger47.Text = GlobalState.NumberList141(i)
                        ' In this mode BandLong45 shows WideList55 and BandLong43 shows
                        ' WideList54, replacing the NumberList160 and NumberList93 values set
                        ' earlier.
                        BandLong45.Text = GlobalState.WideList55(i)
                        BandInteger49.Text = GlobalState.NumberList143(i)
                        BandLong43.Text = GlobalState.WideList54(i)
                    ElseIf GlobalState.FlagList46(i) = True Then
                        BandInteger39.Text = String.Empty
                        BandInteger41.Text = String.Empty
                        BandInteger47.Text = String.Empty
                        BandLong45.Text = String.Empty
                        BandInteger49.Text = String.Empty
                        BandLong43.Text = String.Empty
                        BandInteger39.IsEnabled = False
                        BandInteger41.IsEnabled = False
                        BandInteger47.IsEnabled = False
                        BandLong45.IsEnabled = False
                        BandInteger49.IsEnabled = False
                        BandLong43.IsEnabled = False
                        BandCombo51.IsEnabled = False
                        BandButton53.IsEnabled = False
                        BandInteger56.Text = GlobalState.NumberList139(i)
                        BandInteger58.Text = GlobalState.NumberList140(i)
                        BandInteger61.Text = GlobalState.NumberList147(i)
                        ' In this mode ChoiceUpDown shows WideList59 instead of the NumberList161
                        ' value set earlier.
                        ChoiceUpDown.Text = GlobalState.WideList59(i)
                        BandInteger63.Text = GlobalState.NumberList146(i)
                        BandLong65.Text = GlobalState.WideList60(i)
                        BandLong68.Text = GlobalState.WideList61(i)
                    End If
                    ' When FlagList40 is True, TextList38 is selected in the combo of the group
                    ' that is enabled: BandCombo70 for FlagList46 True, BandCombo51 otherwise.
                    ' When FlagList40 is False, both combos are left with no selection.
                    If GlobalState.FlagList40(i) = True Then
                        If GlobalState.FlagList46(i) = True Then
                            For n = 0 To BandCombo70.Items.Count - 1
                                If CType(BandCombo70.Items(n), String) = GlobalState.TextList38(i) Then
                                    BandCombo70.SelectedIndex = n
                                    Exit For
                                End If
                            Next
                        ElseIf Not GlobalState.FlagList46(i) = True Then
                            For n = 0 To BandCombo51.Items.Count - 1
                                If CType(BandCombo51.Items(n), String) = GlobalState.TextList38(i) Then
                                    BandCombo51.SelectedIndex = n
                                    Exit For
                                End If
                            Next
                        End If
                    ElseIf GlobalState.FlagList40(i) = False Then
                        BandCombo70.SelectedIndex = -1
                        BandCombo51.SelectedIndex = -1
                    End If
                    ' Slot texts are loaded only when TextList41 equals an item of BandCombo76.
                    ' SlotTextsOne and SlotTextsThree both get columns 0 to 6 of TextTable12, and
                    ' SlotTextsTwo gets columns 0 to 5 of TextTable13.
                    For n = 0 To BandCombo76.Items.Count - 1
                        If CType(BandCombo76.Items(n), String) = GlobalState.TextList41(i) Then
                            SlotTextsThree(0) = GlobalState.TextTable12(i, 0)
                            SlotTextsThree(1) = GlobalState.TextTable12(i, 1)
                            SlotTextsThree(2) = GlobalState.TextTable12(i, 2)
                            SlotTextsThree(3) = GlobalState.TextTable12(i, 3)
                            SlotTextsThree(4) = GlobalState.TextTable12(i, 4)
                            SlotTextsThree(5) = GlobalState.TextTable12(i, 5)
                            SlotTextsThree(6) = GlobalState.TextTable12(i, 6)
                            SlotTextsOne(0) = GlobalState.TextTable12(i, 0)
                            SlotTextsOne(1) = GlobalState.TextTable12(i, 1)
                            SlotTextsOne(2) = GlobalState.TextTable12(i, 2)
                            SlotTextsOne(3) = GlobalState.TextTable12(i, 3)
                            SlotTextsOne(4) = GlobalState.TextTable12(i, 4)
                            SlotTextsOne(5) = GlobalState.TextTable12(i, 5)
                            SlotTextsOne(6) = GlobalState.TextTable12(i, 6)
                            SlotTextsTwo(0) = GlobalState.TextTable13(i, 0)
                            SlotTextsTwo(1) = GlobalState.TextTable13(i, 1)
                            SlotTextsTwo(2) = GlobalState.TextTable13(i, 2)
                            SlotTextsTwo(3) = GlobalState.TextTable13(i, 3)
                            SlotTextsTwo(4) = GlobalState.TextTable13(i, 4)
                            SlotTextsTwo(5) = GlobalState.TextTable13(i, 5)
                            ' The arrays are filled before the selection changes, so code that
                            ' reacts to this selection change already sees this band's texts.
                            BandCombo76.SelectedIndex = n
                            Exit For
                        End If
                    Next
                    _isLoading = False
                    ' Stops after the first matching row, so later rows with the same name are
                    ' ignored.
                    Exit For
                Next
            End If
        Catch ex As Exception
        Finally
            i = 0
            n = 0
            j = 0
            k = 0
            w = 0
            x = 0
            y = 0
            z = 0
            ' This only drops the local reference; BandImage.Source still holds the picture if one
            ' was assigned.
            imgB = Nothing
        End Try
    End Sub

End Class
