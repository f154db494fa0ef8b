Imports System.Data.SQLite
Imports System.Data.Sql
Imports System.Globalization
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media
Imports System.Windows.Media.Imaging
Imports System.Threading

Partial Public NotInheritable Class User_artists
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Runs when the performer list selection changes. It resets every field, finds the GlobalState
    ''' index whose name pair equals the selected item and fills the form from it. It also loads the
    ''' picture and lists every other performer.
    ''' </summary>
    Private Sub LoadSelectedArtist(sender As Object, e As SelectionChangedEventArgs) Handles ArtistListBox.SelectionChanged 'artist selection
        Dim emptyDate As Nullable(Of DateTime)
        ' The culture is set on every selection, before any CDate call or implicit number-to-text
        ' conversion below, so those conversions all use this culture. It stays set on the UI
        ' thread after the handler returns.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.bye(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.bye(322118496), True)
        Dim image As BitmapImage
        Dim artistIndex As Integer = 0
        Dim itemIndex As Integer = 0
        ' One BitmapImage is created per call. BeginInit and EndInit can run only once on an
        ' instance, and the picture loop exits after its first use, so a single instance is
        ' enough.
        image = New BitmapImage
        Try
            ' A SelectedIndex of -1 means nothing is selected, so the form is left untouched.
            If ArtistListBox.SelectedIndex > -1 Then
                DatePickerSlot09.SelectedDate = emptyDate
                ' All fields are reset before the search. Any field that the matched record does
                ' not assign, and the whole form when no record matches, then shows these values
                ' instead of the previous performer's.
                IntegerUpDownPart08.Text = LocalizedStrings.bye(321938013)
                LongUpDownPart06.Text = LocalizedStrings.bye(321937994)
                ExtraValueUpDown.Text = LocalizedStrings.bye(321937986)
                LongUpDownPart05.Text = LocalizedStrings.bye(321937994)

                ComboBoxPart02.SelectedIndex = -1
                SecondaryComboBox.SelectedIndex = -1
                ComboBoxPart04.SelectedIndex = -1
                ComboBoxPart05.SelectedIndex = -1
                IntegerUpDownSlot27.Text = LocalizedStrings.bye(321938021)
                IntegerUpDownSlot29.Text = LocalizedStrings.bye(321938021)
                Table1UpDown02.Text = LocalizedStrings.bye(321938021)
                Table1UpDown03.Text = LocalizedStrings.bye(321938021)
                Table1UpDown04.Text = LocalizedStrings.bye(321938021)
                Table1UpDown05.Text = LocalizedStrings.bye(321938021)
                Table1UpDown06.Text = LocalizedStrings.bye(321938021)
                IntegerUpDownSlot41.Text = LocalizedStrings.bye(321938021)
                IntegerUpDownSlot43.Text = LocalizedStrings.bye(321938021)
                IntegerUpDownSlot45.Text = LocalizedStrings.bye(321938021)
                IntegerUpDownSlot47.Text = LocalizedStrings.bye(321938021)
                IntegerUpDownSlot49.Text = LocalizedStrings.bye(321938021)
                Table1UpDown12.Text = LocalizedStrings.bye(321938021)
                IntegerUpDownSlot53.Text = LocalizedStrings.bye(321938021)
                IntegerUpDownSlot55.Text = LocalizedStrings.bye(321938021)
                IntegerUpDownSlot57.Text = LocalizedStrings.bye(321938021)
                Table1UpDown16.Text = LocalizedStrings.bye(321938021)
                Table1UpDown17.Text = LocalizedStrings.bye(321938021)
                Table1UpDown18.Text = LocalizedStrings.bye(321938021)
                Table1UpDown19.Text = LocalizedStrings.bye(321938021)
                Table1UpDown20.Text = LocalizedStrings.bye(321938021)
                Table1UpDown21.Text = LocalizedStrings.bye(321938021)
                Table1UpDown22.Text = LocalizedStrings.bye(321938021)
                Table1UpDown23.Text = LocalizedStrings.bye(321938021)
                SetUpDown04.Text = LocalizedStrings.bye(321938021)
                SetUpDown06.Text = LocalizedStrings.bye(321938021)
                SetUpDown08.Text = LocalizedStrings.bye(321938021)
                Table1UpDown27.Text = LocalizedStrings.bye(321938021)
                Table1UpDown28.Text = LocalizedStrings.bye(321938021)
                SetUpDown26.Text = LocalizedStrings.bye(321938021)
                Table2UpDown01.Text = LocalizedStrings.bye(321938021)
                SetUpDown30.Text = LocalizedStrings.bye(321938021)
                SetUpDown32.Text = LocalizedStrings.bye(321938021)
                SetUpDown34.Text = LocalizedStrings.bye(321938021)
                SetUpDown36.Text = LocalizedStrings.bye(321938021)
                SetUpDown38.Text = LocalizedStrings.bye(321938021)
                SetUpDown40.Text = LocalizedStrings.bye(321938021)
                Table2UpDown08.Text = LocalizedStrings.bye(321938021)
                SetUpDown44.Text = LocalizedStrings.bye(321938021)
                SetUpDown46.Text = LocalizedStrings.bye(321938021)
                SetUpDown48.Text = LocalizedStrings.bye(321938021)
                SetUpDown50.Text = LocalizedStrings.bye(321938021)
                SetUpDown52.Text = LocalizedStrings.bye(321938021)
                SetUpDown54.Text = LocalizedStrings.bye(321938021)
                SetUpDown56.Text = LocalizedStrings.bye(321938021)
                Table2UpDown16.Text = LocalizedStrings.bye(321938021)
                SetUpDown60.Text = LocalizedStrings.bye(321938021)
                Table2UpDown18.Text = LocalizedStrings.bye(321938021)
                SetUpDown64.Text = LocalizedStrings.bye(321938021)
                SetUpDown66.Text = LocalizedStrings.bye(321938021)
                SetUpDown68.Text = LocalizedStrings.bye(321938021)
                Table2UpDown22.Text = LocalizedStrings.bye(321938021)
                SetUpDown72.Text = LocalizedStrings.bye(321938021)
                Table2UpDown24.Text = LocalizedStrings.bye(321938021)
                SetUpDown76.Text = LocalizedStrings.bye(321938021)
                ValueBox1.Text = LocalizedStrings.bye(321938021)
                ValueBox2.Text = LocalizedStrings.bye(321938021)
                ValueBox3.Text = LocalizedStrings.bye(321938021)
                ValueBox4.Text = LocalizedStrings.bye(321938021)
                ValueBox5.Text = LocalizedStrings.bye(321938021)
                ValueBox6.Text = LocalizedStrings.bye(321938021)
                Table2UpDown32.Text = LocalizedStrings.bye(321938021)
                Table2UpDown33.Text = LocalizedStrings.bye(321938021)
                ValueBox9.Text = LocalizedStrings.bye(321938021)
                ValueBox12.Text = LocalizedStrings.bye(321938021)
                ValueBox13.Text = LocalizedStrings.bye(321938021)
                ValueBox14.Text = LocalizedStrings.bye(321938021)
                ValueBox15.Text = LocalizedStrings.bye(321938021)
                ValueBox16.Text = LocalizedStrings.bye(321938021)
                ValueBox17.Text = LocalizedStrings.bye(321938021)
                Table3UpDown06.Text = LocalizedStrings.bye(321938021)
                ValueBox19.Text = LocalizedStrings.bye(321938021)
                ValueBox20.Text = LocalizedStrings.bye(321938021)
                ValueBox23.Text = LocalizedStrings.bye(321938021)
                Table4UpDown01.Text = LocalizedStrings.bye(321938021)
                ValueBox25.Text = LocalizedStrings.bye(321938021)
                ValueBox26.Text = LocalizedStrings.bye(321938021)
                ValueBox27.Text = LocalizedStrings.bye(321938021)
                ValueBox28.Text = LocalizedStrings.bye(321938021)
                Table4UpDown06.Text = LocalizedStrings.bye(321938021)
                Table4UpDown07.Text = LocalizedStrings.bye(321938021)
                SettingValue02.Text = LocalizedStrings.bye(321938021)
                Table4UpDown09.Text = LocalizedStrings.bye(321938021)
                SettingValue06.Text = LocalizedStrings.bye(321938021)
                Table4UpDown11.Text = LocalizedStrings.bye(321938021)
                SettingValue58.Text = LocalizedStrings.bye(321938021)
                SettingValue10.Text = LocalizedStrings.bye(321938021)
                SettingValue12.Text = LocalizedStrings.bye(321938021)
                Table4UpDown15.Text = LocalizedStrings.bye(321938021)
                Table4UpDown16.Text = LocalizedStrings.bye(321938021)
                Table4UpDown17.Text = LocalizedStrings.bye(321938021)
                SettingValue20.Text = LocalizedStrings.bye(321938021)
                SettingValue22.Text = LocalizedStrings.bye(321938021)
                SettingValue24.Text = LocalizedStrings.bye(321938021)
                SettingValue26.Text = LocalizedStrings.bye(321938021)
                SettingValue28.Text = LocalizedStrings.bye(321938021)
                Table4UpDown23.Text = LocalizedStrings.bye(321938021)
                SettingValue32.Text = LocalizedStrings.bye(321938021)
                SettingValue60.Text = LocalizedStrings.bye(321938021)
                Table4UpDown26.Text = LocalizedStrings.bye(321938021)
                SettingValue36.Text = LocalizedStrings.bye(321938021)
                SettingValue38.Text = LocalizedStrings.bye(321938021)
                SettingValue40.Text = LocalizedStrings.bye(321938021)
                SettingValue42.Text = LocalizedStrings.bye(321938021)
                Table4UpDown31.Text = LocalizedStrings.bye(321938021)
                SettingValue46.Text = LocalizedStrings.bye(321938021)
                SettingValue48.Text = LocalizedStrings.bye(321938021)
                SettingValue50.Text = LocalizedStrings.bye(321938021)
                SettingValue52.Text = LocalizedStrings.bye(321938021)
                Table4UpDown36.Text = LocalizedStrings.bye(321938021)
                SettingValue56.Text = LocalizedStrings.bye(321938021)
                SettingValue62.Text = LocalizedStrings.bye(321938021)
                SettingValue75.Text = LocalizedStrings.bye(321938021)
                SettingValue77.Text = LocalizedStrings.bye(321938021)
                ValueUpDown02.Text = LocalizedStrings.bye(321938021)
                ValueUpDown04.Text = LocalizedStrings.bye(321938021)
                ValueUpDown06.Text = LocalizedStrings.bye(321938021)
                Table5UpDown05.Text = LocalizedStrings.bye(321938021)
                ValueUpDown10.Text = LocalizedStrings.bye(321938021)
                ValueUpDown12.Text = LocalizedStrings.bye(321938021)
                ValueUpDown14.Text = LocalizedStrings.bye(321938021)
                ValueUpDown16.Text = LocalizedStrings.bye(321938021)
                ValueUpDown18.Text = LocalizedStrings.bye(321938021)
                ValueUpDown20.Text = LocalizedStrings.bye(321938021)
                ValueUpDown22.Text = LocalizedStrings.bye(321938021)
                ValueUpDown24.Text = LocalizedStrings.bye(321938021)
                ValueUpDown26.Text = LocalizedStrings.bye(321938021)
                ValueUpDown28.Text = LocalizedStrings.bye(321938021)
                ValueUpDown30.Text = LocalizedStrings.bye(321938021)
                ValueUpDown42.Text = LocalizedStrings.bye(321938021)
                ValueUpDown44.Text = LocalizedStrings.bye(321938021)
                ValueUpDown46.Text = LocalizedStrings.bye(321938021)
                ValueUpDown48.Text = LocalizedStrings.bye(321938021)
                ValueUpDown50.Text = LocalizedStrings.bye(321938021)
                ValueUpDown52.Text = LocalizedStrings.bye(321938021)
                ValueUpDown54.Text = LocalizedStrings.bye(321938021)
                ValueUpDown56.Text = LocalizedStrings.bye(321938021)
                ValueUpDown58.Text = LocalizedStrings.bye(321938021)

                SetControl66.Text = LocalizedStrings.bye(321937994)
                SetControl68.Text = LocalizedStrings.bye(321937994)

                SetControl76.IsChecked = False
                ComboBoxSlot01.SelectedIndex = -1
                ExtraDatePicker.Text = String.Empty
                ComboBoxSlot07.SelectedIndex = -1
                ComboBoxSlot11.SelectedIndex = -1
                ComboBoxSlot20.SelectedIndex = 0 'this needs to always be normal
                FlagCheckBox.IsChecked = False
                ' CDate parses this text with the thread culture set at the top of the handler.
                DatePickerSlot09.DisplayDateStart = CDate(LocalizedStrings.bye(321938046))
                DatePickerSlot09.DisplayDateStart = CDate(LocalizedStrings.bye(321938046))
                ' The scan covers the fixed indexes 0 to 2000 inclusive, so every GlobalState list
                ' read here needs at least 2001 entries. Slots with an empty first name are
                ' skipped. The first matching index wins, so when two performers share both names,
                ' the lower index is loaded. If nothing matches, the form keeps the reset values
                ' above.
                For artistIndex = 0 To 2000
                    ' The match key is first name, separator and surname joined together. It must
                    ' be built the same way as the ArtistListBox items and the ComboBoxSlot04
                    ' items below, or no record will match.
                    If GlobalState.TextList10(artistIndex) <> String.Empty AndAlso GlobalState.TextList10(artistIndex) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(artistIndex) = CStr(ArtistListBox.SelectedItem) Then
                        ' The NumberTable reads below go through _loadCounter, which equals
                        ' artistIndex at this point.
                        _loadCounter = artistIndex
                        FlagCheckBox.IsChecked = GlobalState.FlagList39(artistIndex)

                        ' Each NumberTable column is tied to one fixed control. Changing the
                        ' column numbers or the order of these lines moves values into the wrong
                        ' fields. The numbers become text through an implicit conversion that uses
                        ' the current culture.
                        SettingValue75.Text = GlobalState.NumberTable5(_loadCounter, 0)
                        SettingValue77.Text = GlobalState.NumberTable5(_loadCounter, 1)
                        ValueUpDown02.Text = GlobalState.NumberTable5(_loadCounter, 2)
                        ValueUpDown04.Text = GlobalState.NumberTable5(_loadCounter, 3)
                        ValueUpDown06.Text = GlobalState.NumberTable5(_loadCounter, 4)
                        Table5UpDown05.Text = GlobalState.NumberTable5(_loadCounter, 5)
                        ValueUpDown10.Text = GlobalState.NumberTable5(_loadCounter, 6)
                        ValueUpDown12.Text = GlobalState.NumberTable5(_loadCounter, 7)
                        ValueUpDown14.Text = GlobalState.NumberTable5(_loadCounter, 8)
                        ValueUpDown16.Text = GlobalState.NumberTable5(_loadCounter, 9)
                        ValueUpDown18.Text = GlobalState.NumberTable5(_loadCounter, 10)
                        ValueUpDown20.Text = GlobalState.NumberTable5(_loadCounter, 11)
                        ValueUpDown22.Text = GlobalState.NumberTable5(_loadCounter, 12)
                        ValueUpDown24.Text = GlobalState.NumberTable5(_loadCounter, 13)
                        ValueUpDown26.Text = GlobalState.NumberTable5(_loadCounter, 14)
                        ValueUpDown28.Text = GlobalState.NumberTable5(_loadCounter, 15)
                        ValueUpDown30.Text = GlobalState.NumberTable5(_loadCounter, 16)

                        ValueUpDown42.Text = GlobalState.NumberTable6(_loadCounter, 0)
                        ValueUpDown44.Text = GlobalState.NumberTable6(_loadCounter, 1)
                        ValueUpDown46.Text = GlobalState.NumberTable6(_loadCounter, 2)
                        ValueUpDown48.Text = GlobalState.NumberTable6(_loadCounter, 3)
                        ValueUpDown50.Text = GlobalState.NumberTable6(_loadCounter, 4)
                        ValueUpDown52.Text = GlobalState.NumberTable6(_loadCounter, 5)
                        ValueUpDown54.Text = GlobalState.NumberTable6(_loadCounter, 6)
                        ValueUpDown56.Text = GlobalState.NumberTable6(_loadCounter, 7)
                        ValueUpDown58.Text = GlobalState.NumberTable6(_loadCounter, 8)

                        ValueBox23.Text = GlobalState.NumberTable4(_loadCounter, 0)
                        Table4UpDown01.Text = GlobalState.NumberTable4(_loadCounter, 1)
                        ValueBox25.Text = GlobalState.NumberTable4(_loadCounter, 2)
                        ValueBox26.Text = GlobalState.NumberTable4(_loadCounter, 3)
                        ValueBox27.Text = GlobalState.NumberTable4(_loadCounter, 4)
                        ValueBox28.Text = GlobalState.NumberTable4(_loadCounter, 5)
                        Table4UpDown06.Text = GlobalState.NumberTable4(_loadCounter, 6)
                        Table4UpDown07.Text = GlobalState.NumberTable4(_loadCounter, 7)
                        SettingValue02.Text = GlobalState.NumberTable4(_loadCounter, 8)
                        Table4UpDown09.Text = GlobalState.NumberTable4(_loadCounter, 9)
                        SettingValue06.Text = GlobalState.NumberTable4(_loadCounter, 10)
                        Table4UpDown11.Text = GlobalState.NumberTable4(_loadCounter, 11)
                        SettingValue58.Text = GlobalState.NumberTable4(_loadCounter, 12)
                        SettingValue10.Text = GlobalState.NumberTable4(_loadCounter, 13)
                        SettingValue12.Text = GlobalState.NumberTable4(_loadCounter, 14)
                        Table4UpDown15.Text = GlobalState.NumberTable4(_loadCounter, 15)
                        Table4UpDown16.Text = GlobalState.NumberTable4(_loadCounter, 16)
                        Table4UpDown17.Text = GlobalState.NumberTable4(_loadCounter, 17)
                        SettingValue20.Text = GlobalState.NumberTable4(_loadCounter, 18)
                        SettingValue22.Text = GlobalState.NumberTable4(_loadCounter, 19)
                        SettingValue24.Text = GlobalState.NumberTable4(_loadCounter, 20)
                        SettingValue26.Text = GlobalState.NumberTable4(_loadCounter, 21)
                        SettingValue28.Text = GlobalState.NumberTable4(_loadCounter, 22)
                        Table4UpDown23.Text = GlobalState.NumberTable4(_loadCounter, 23)
                        SettingValue32.Text = GlobalState.NumberTable4(_loadCounter, 24)
                        SettingValue60.Text = GlobalState.NumberTable4(_loadCounter, 25)
                        Table4UpDown26.Text = GlobalState.NumberTable4(_loadCounter, 26)
                        SettingValue36.Text = GlobalState.NumberTable4(_loadCounter, 27)
                        SettingValue38.Text = GlobalState.NumberTable4(_loadCounter, 28)
                        SettingValue40.Text = GlobalState.NumberTable4(_loadCounter, 29)
                        SettingValue42.Text = GlobalState.NumberTable4(_loadCounter, 30)
                        Table4UpDown31.Text = GlobalState.NumberTable4(_loadCounter, 31)
                        SettingValue46.Text = GlobalState.NumberTable4(_loadCounter, 32)
                        SettingValue48.Text = GlobalState.NumberTable4(_loadCounter, 33)
                        SettingValue50.Text = GlobalState.NumberTable4(_loadCounter, 34)
                        SettingValue52.Text = GlobalState.NumberTable4(_loadCounter, 35)
                        Table4UpDown36.Text = GlobalState.NumberTable4(_loadCounter, 36)
                        SettingValue56.Text = GlobalState.NumberTable4(_loadCounter, 37)
                        SettingValue62.Text = GlobalState.NumberTable4(_loadCounter, 38)

                        ValueBox12.Text = GlobalState.NumberTable3(_loadCounter, 0)
                        ValueBox13.Text = GlobalState.NumberTable3(_loadCounter, 1)
                        ValueBox14.Text = GlobalState.NumberTable3(_loadCounter, 2)
                        ValueBox15.Text = GlobalState.NumberTable3(_loadCounter, 3)
                        ValueBox16.Text = GlobalState.NumberTable3(_loadCounter, 4)
                        ValueBox17.Text = GlobalState.NumberTable3(_loadCounter, 5)
                        Table3UpDown06.Text = GlobalState.NumberTable3(_loadCounter, 6)
                        ValueBox19.Text = GlobalState.NumberTable3(_loadCounter, 7)
                        ValueBox20.Text = GlobalState.NumberTable3(_loadCounter, 8)

                        SetUpDown26.Text = GlobalState.NumberTable2(_loadCounter, 0)
                        Table2UpDown01.Text = GlobalState.NumberTable2(_loadCounter, 1)
                        SetUpDown30.Text = GlobalState.NumberTable2(_loadCounter, 2)
                        SetUpDown32.Text = GlobalState.NumberTable2(_loadCounter, 3)
                        SetUpDown34.Text = GlobalState.NumberTable2(_loadCounter, 4)
                        SetUpDown36.Text = GlobalState.NumberTable2(_loadCounter, 5)
                        SetUpDown38.Text = GlobalState.NumberTable2(_loadCounter, 6)
                        SetUpDown40.Text = GlobalState.NumberTable2(_loadCounter, 7)
                        Table2UpDown08.Text = GlobalState.NumberTable2(_loadCounter, 8)
                        SetUpDown44.Text = GlobalState.NumberTable2(_loadCounter, 9)
                        SetUpDown46.Text = GlobalState.NumberTable2(_loadCounter, 10)
                        SetUpDown48.Text = GlobalState.NumberTable2(_loadCounter, 11)
                        SetUpDown50.Text = GlobalState.NumberTable2(_loadCounter, 12)
                        SetUpDown52.Text = GlobalState.NumberTable2(_loadCounter, 13)
                        SetUpDown54.Text = GlobalState.NumberTable2(_loadCounter, 14)
                        SetUpDown56.Text = GlobalState.NumberTable2(_loadCounter, 15)
                        Table2UpDown16.Text = GlobalState.NumberTable2(_loadCounter, 16)
                        SetUpDown60.Text = GlobalState.NumberTable2(_loadCounter, 17)
                        Table2UpDown18.Text = GlobalState.NumberTable2(_loadCounter, 18)
                        SetUpDown64.Text = GlobalState.NumberTable2(_loadCounter, 19)
                        SetUpDown66.Text = GlobalState.NumberTable2(_loadCounter, 20)
                        SetUpDown68.Text = GlobalState.NumberTable2(_loadCounter, 21)
                        Table2UpDown22.Text = GlobalState.NumberTable2(_loadCounter, 22)
                        SetUpDown72.Text = GlobalState.NumberTable2(_loadCounter, 23)
                        Table2UpDown24.Text = GlobalState.NumberTable2(_loadCounter, 24)
                        SetUpDown76.Text = GlobalState.NumberTable2(_loadCounter, 25)
                        ValueBox1.Text = GlobalState.NumberTable2(_loadCounter, 26)
                        ValueBox2.Text = GlobalState.NumberTable2(_loadCounter, 27)
                        ValueBox3.Text = GlobalState.NumberTable2(_loadCounter, 28)
                        ValueBox4.Text = GlobalState.NumberTable2(_loadCounter, 29)
                        ValueBox5.Text = GlobalState.NumberTable2(_loadCounter, 30)
                        ValueBox6.Text = GlobalState.NumberTable2(_loadCounter, 31)
                        Table2UpDown32.Text = GlobalState.NumberTable2(_loadCounter, 32)
                        Table2UpDown33.Text = GlobalState.NumberTable2(_loadCounter, 33)
                        ValueBox9.Text = GlobalState.NumberTable2(_loadCounter, 34)

                        IntegerUpDownSlot27.Text = GlobalState.NumberTable1(_loadCounter, 0)
                        IntegerUpDownSlot29.Text = GlobalState.NumberTable1(_loadCounter, 1)
                        Table1UpDown02.Text = GlobalState.NumberTable1(_loadCounter, 2)
                        Table1UpDown03.Text = GlobalState.NumberTable1(_loadCounter, 3)
                        Table1UpDown04.Text = GlobalState.NumberTable1(_loadCounter, 4)
                        Table1UpDown05.Text = GlobalState.NumberTable1(_loadCounter, 5)
                        Table1UpDown06.Text = GlobalState.NumberTable1(_loadCounter, 6)
                        IntegerUpDownSlot41.Text = GlobalState.NumberTable1(_loadCounter, 7)
                        IntegerUpDownSlot43.Text = GlobalState.NumberTable1(_loadCounter, 8)
                        IntegerUpDownSlot45.Text = GlobalState.NumberTable1(_loadCounter, 9)
                        IntegerUpDownSlot47.Text = GlobalState.NumberTable1(_loadCounter, 10)
                        IntegerUpDownSlot49.Text = GlobalState.NumberTable1(_loadCounter, 11)
                        Table1UpDown12.Text = GlobalState.NumberTable1(_loadCounter, 12)
                        IntegerUpDownSlot53.Text = GlobalState.NumberTable1(_loadCounter, 13)
                        IntegerUpDownSlot55.Text = GlobalState.NumberTable1(_loadCounter, 14)
                        IntegerUpDownSlot57.Text = GlobalState.NumberTable1(_loadCounter, 15)
                        Table1UpDown16.Text = GlobalState.NumberTable1(_loadCounter, 16)
                        Table1UpDown17.Text = GlobalState.NumberTable1(_loadCounter, 17)
                        Table1UpDown18.Text = GlobalState.NumberTable1(_loadCounter, 18)
                        Table1UpDown19.Text = GlobalState.NumberTable1(_loadCounter, 19)
                        Table1UpDown20.Text = GlobalState.NumberTable1(_loadCounter, 20)
                        Table1UpDown21.Text = GlobalState.NumberTable1(_loadCounter, 21)
                        Table1UpDown22.Text = GlobalState.NumberTable1(_loadCounter, 22)
                        Table1UpDown23.Text = GlobalState.NumberTable1(_loadCounter, 23)
                        SetUpDown04.Text = GlobalState.NumberTable1(_loadCounter, 24)
                        SetUpDown06.Text = GlobalState.NumberTable1(_loadCounter, 25)
                        SetUpDown08.Text = GlobalState.NumberTable1(_loadCounter, 26)
                        Table1UpDown27.Text = GlobalState.NumberTable1(_loadCounter, 27)
                        Table1UpDown28.Text = GlobalState.NumberTable1(_loadCounter, 28)

                        For itemIndex = 0 To 300
                            ' Both sides are upper-cased and then proper-cased, so picture names
                            ' match regardless of letter case. The picture path is read from
                            ' TextList4 at the same index as the matching name in TextList3. The
                            ' scan is limited to indexes 0 to 300.
                            If GlobalState.TextList3(itemIndex) <> String.Empty AndAlso StrConv(GlobalState.TextList3(itemIndex).ToUpper, VbStrConv.ProperCase) = StrConv(GlobalState.TextList13(artistIndex).ToUpper, VbStrConv.ProperCase) Then
                                ' Only reached when a picture name has already matched. With no
                                ' stored name, the picture is hidden and its source dropped.
                                If GlobalState.TextList13(artistIndex) = Nothing Then
                                    SetControl69.Source = Nothing
                                    SetControl69.Visibility = Visibility.Collapsed
                                    Exit For
                                End If
                                image.BeginInit()
                                ' With UriKind.Absolute, the stored path must be absolute. A
                                ' relative path makes the Uri constructor throw before the image
                                ' is assigned.
                                image.UriSource = New Uri(GlobalState.TextList4(itemIndex), UriKind.Absolute)
                                image.EndInit()
                                SetControl69.Stretch = Stretch.Fill
                                SetControl69.Source = image
                                SetControl69.ToolTip = GlobalState.TextList13(artistIndex)
                                SetControl69.Visibility = Visibility.Visible
                                Exit For
                            End If
                        Next

                        ' Only the assignments between here and the reset further down run with
                        ' _isLoading True. The NumberTable fields above, the list of other
                        ' performers and RefreshSearchResults below all run with it False.
                        _isLoading = True
                        NameTextBox.Text = GlobalState.TextList10(artistIndex)
                        SurnameTextBox.Text = GlobalState.TextList11(artistIndex)
                        ArtistDatePicker.Text = GlobalState.StampList2(artistIndex)
                        ' Only the values 0, 1 and 2 change the selection. Any other value leaves
                        ' ComboBoxSlot20 at index 0 from the reset.
                        Select Case GlobalState.NumberList91(artistIndex)
                            Case 0
                                ComboBoxSlot20.SelectedIndex = 0
                            Case 1
                                ComboBoxSlot20.SelectedIndex = 1
                            Case 2
                                ComboBoxSlot20.SelectedIndex = 2
                        End Select
                        Select Case GlobalState.TextList14(artistIndex)
                            Case LocalizedStrings.bye(321919728)
                                GenderComboBox.SelectedIndex = 0
                            Case LocalizedStrings.bye(321919727)
                                GenderComboBox.SelectedIndex = 1
                        End Select
                        ' These six strings and their order must stay in step with the
                        ' ComboBoxPart04 mapping below, which uses the same strings for the same
                        ' indexes.
                        Select Case GlobalState.TextList12(artistIndex)
                            Case LocalizedStrings.bye(322121491)
                                LevelComboBox.SelectedIndex = 0
                            Case LocalizedStrings.bye(322119043)
                                LevelComboBox.SelectedIndex = 1
                            Case LocalizedStrings.bye(322118476)
                                LevelComboBox.SelectedIndex = 2
                            Case LocalizedStrings.bye(322118343)
                                LevelComboBox.SelectedIndex = 3
                            Case LocalizedStrings.bye(322122667)
                                LevelComboBox.SelectedIndex = 4
                            Case LocalizedStrings.bye(322121938)
                                LevelComboBox.SelectedIndex = 5
                        End Select

                        ' The items are cleared and rebuilt from the performer's TextList12 value
                        ' before the search. The stored TextList13 text can only be selected once
                        ' it is present in the rebuilt list.
                        BindSelectionChanged.Items.Clear()
                        TextUtilities.ll(BindSelectionChanged, GlobalState.TextList12(artistIndex))
                        For itemIndex = 0 To BindSelectionChanged.Items.Count - 1
                            If CStr(BindSelectionChanged.Items(itemIndex)) = GlobalState.TextList13(artistIndex) Then
                                BindSelectionChanged.SelectedIndex = itemIndex
                                Exit For
                            End If
                        Next
                        ' An empty stored value selects the first item. A non-empty value that is
                        ' not found in the list leaves the current selection unchanged. The blocks
                        ' that follow use the same rule.
                        If GlobalState.TextTable1(artistIndex, 0) <> String.Empty Then
                            For itemIndex = 0 To SetControl16.Items.Count - 1
                                If CStr(SetControl16.Items(itemIndex)) = GlobalState.TextTable1(artistIndex, 0) Then
                                    SetControl16.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        Else
                            SetControl16.SelectedIndex = 0
                        End If
                        If GlobalState.TextTable1(artistIndex, 1) <> String.Empty Then
                            For itemIndex = 0 To SetControl18.Items.Count - 1
                                If CStr(SetControl18.Items(itemIndex)) = GlobalState.TextTable1(artistIndex, 1) Then
                                    SetControl18.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        Else
                            SetControl18.SelectedIndex = 0
                        End If
                        If GlobalState.TextTable1(artistIndex, 2) <> String.Empty Then
                            For itemIndex = 0 To SetControl20.Items.Count - 1
                                If CStr(SetControl20.Items(itemIndex)) = GlobalState.TextTable1(artistIndex, 2) Then
                                    SetControl20.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        Else
                            SetControl20.SelectedIndex = 0
                        End If
                        If GlobalState.TextList16(artistIndex) <> String.Empty Then
                            For itemIndex = 0 To SetControl05.Items.Count - 1
                                If CStr(SetControl05.Items(itemIndex)) = GlobalState.TextList16(artistIndex) Then
                                    SetControl05.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        Else
                            SetControl05.SelectedIndex = 0
                        End If
                        If GlobalState.TextList18(artistIndex) <> String.Empty Then
                            For itemIndex = 0 To SetControl07.Items.Count - 1
                                If CStr(SetControl07.Items(itemIndex)) = GlobalState.TextList18(artistIndex) Then
                                    SetControl07.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        Else
                            SetControl07.SelectedIndex = 0
                        End If
                        ' The condition is written the other way round but applies the same rule:
                        ' empty selects index 0, and a match selects its index.
                        If GlobalState.TextTable5(artistIndex, 0) = String.Empty Then
                            SetControl62.SelectedIndex = 0
                        Else
                            For itemIndex = 0 To SetControl62.Items.Count - 1
                                If CStr(SetControl62.Items(itemIndex)) = GlobalState.TextTable5(artistIndex, 0) Then
                                    SetControl62.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        End If
                        If GlobalState.TextTable5(artistIndex, 1) = String.Empty Then
                            SetControl64.SelectedIndex = 0
                        Else
                            For itemIndex = 0 To SetControl64.Items.Count - 1
                                If CStr(SetControl64.Items(itemIndex)) = GlobalState.TextTable5(artistIndex, 1) Then
                                    SetControl64.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        End If
                        ' Each number is converted to text through the current culture when it is
                        ' assigned.
                        SetControl03.Text = GlobalState.NumberList6(artistIndex)
                        SetControl22.Text = GlobalState.NumberList7(artistIndex)
                        SetControl24.Text = GlobalState.NumberList8(artistIndex)
                        SetControl26.Text = GlobalState.NumberList9(artistIndex)
                        SetControl43.Text = GlobalState.NumberList10(artistIndex)
                        SetControl45.Text = GlobalState.NumberList11(artistIndex)
                        SetControl47.Text = GlobalState.NumberList12(artistIndex)
                        SetControl28.Text = GlobalState.NumberList13(artistIndex)
                        SetControl30.Text = GlobalState.NumberList14(artistIndex)
                        SetControl32.Text = GlobalState.NumberList15(artistIndex)
                        SetControl34.Text = GlobalState.NumberList16(artistIndex)
                        SetControl49.Text = GlobalState.NumberList17(artistIndex)
                        SetControl51.Text = GlobalState.NumberList18(artistIndex)
                        SetControl53.Text = GlobalState.NumberList19(artistIndex)
                        SetControl36.Text = GlobalState.NumberList20(artistIndex)
                        SetControl38.Text = GlobalState.NumberList21(artistIndex)
                        SetControl40.Text = GlobalState.NumberList24(artistIndex)
                        SetControl72.Text = GlobalState.NumberList87(artistIndex)
                        SetControl74.Text = GlobalState.NumberList88(artistIndex)
                        IntegerUpDownSlot17.Text = GlobalState.WideList50(artistIndex)
                        IntegerUpDownSlot19.Text = GlobalState.WideList52(artistIndex)
                        SetCheckHandlers60.IsChecked = GlobalState.FlagList6(artistIndex)
                        SetCheckHandlers59.IsChecked = GlobalState.FlagList7(artistIndex)

                        ' SetControl58 is editable only when FlagList6 is set. Otherwise it is
                        ' blanked to the reset value and NumberList23 is not shown.
                        If GlobalState.FlagList6(artistIndex) = True Then
                            SetControl58.Text = GlobalState.NumberList23(artistIndex)
                            SetControl58.IsEnabled = True
                        ElseIf GlobalState.FlagList6(artistIndex) = False Then
                            SetControl58.Text = LocalizedStrings.bye(321938021)
                            SetControl58.IsEnabled = False
                        End If

                        ' FlagList7 governs SecondaryOptionUpDown and NumberList22 in the same
                        ' way.
                        If GlobalState.FlagList7(artistIndex) = True Then
                            SecondaryOptionUpDown.Text = GlobalState.NumberList22(artistIndex)
                            SecondaryOptionUpDown.IsEnabled = True
                        ElseIf GlobalState.FlagList7(artistIndex) = False Then
                            SecondaryOptionUpDown.Text = LocalizedStrings.bye(321938021)
                            SecondaryOptionUpDown.IsEnabled = False
                        End If

                        ExtraOptionUpDown.Text = GlobalState.NumberList78(artistIndex)
                        SetControl11.Text = GlobalState.NumberList79(artistIndex)
                        If GlobalState.FlagList17(artistIndex) = True Then
                            SetControl12.IsChecked = True
                        ElseIf GlobalState.FlagList17(artistIndex) = False Then
                            SetControl12.IsChecked = False
                        End If
                        If GlobalState.FlagList18(artistIndex) = True Then
                            ExtraCheckBox.IsChecked = True
                        ElseIf GlobalState.FlagList18(artistIndex) = False Then
                            ExtraCheckBox.IsChecked = False
                        End If
                        If GlobalState.FlagList14(artistIndex) = True Then
                            CheckBoxPart01.IsChecked = True
                        ElseIf GlobalState.FlagList14(artistIndex) = False Then
                            CheckBoxPart01.IsChecked = False
                        End If
                        ' FlagList14 chooses which group of controls holds NumberList56 and
                        ' NumberList57. When it is False, the Part02 to Part04 and Range controls
                        ' are disabled and blanked, and the values go to Part06,
                        ' SecondaryValueUpDown and the related fields. When it is True, it is the
                        ' other way round.
                        If GlobalState.FlagList14(artistIndex) = False Then
                            IntegerUpDownPart02.IsEnabled = False
                            IntegerUpDownPart03.IsEnabled = False
                            IntegerUpDownPart04.IsEnabled = False
                            RangeLongUpDown.IsEnabled = False
                            RangeValueUpDown.IsEnabled = False

                            ComboBoxPart06.IsEnabled = False
                            ButtonPart01.IsEnabled = False

                            IntegerUpDownPart02.Text = String.Empty
                            IntegerUpDownPart03.Text = String.Empty
                            IntegerUpDownPart04.Text = String.Empty
                            RangeLongUpDown.Text = String.Empty
                            RangeValueUpDown.Text = String.Empty

                            ' Inside the FlagList14 False case, FlagList3 only controls whether
                            ' the zero defaults are written back. The same fields are filled
                            ' either way.
                            If GlobalState.FlagList3(artistIndex) = True Then
                                IntegerUpDownPart06.Value = GlobalState.NumberList56(artistIndex)
                                SecondaryValueUpDown.Text = GlobalState.NumberList57(artistIndex)
                                ' When FlagList3 is set and FlagList14 is not, a stored 0 is
                                ' replaced by 8 and written back into GlobalState, so the default
                                ' is kept even if the user edits nothing. For example,
                                ' NumberList59 = 0 shows 8 and GlobalState now holds 8.
                                If GlobalState.NumberList59(artistIndex) = 0 Then GlobalState.NumberList59(artistIndex) = 8
                                IntegerUpDownPart08.Text = GlobalState.NumberList59(artistIndex)
                                LongUpDownPart06.Text = GlobalState.WideList7(artistIndex)
                                ExtraValueUpDown.Text = GlobalState.NumberList60(artistIndex)
                                ' The same write-back rule applies here with 100000. A stored
                                ' WideList6 of 0 becomes 100000 in both the control and
                                ' GlobalState. Any other value, including a negative one, is shown
                                ' unchanged.
                                If GlobalState.WideList6(artistIndex) = 0 Then GlobalState.WideList6(artistIndex) = 100000
                                LongUpDownPart05.Text = GlobalState.WideList6(artistIndex)
                            ElseIf GlobalState.FlagList3(artistIndex) = False Then
                                IntegerUpDownPart06.Value = GlobalState.NumberList56(artistIndex)
                                SecondaryValueUpDown.Text = GlobalState.NumberList57(artistIndex)
                                IntegerUpDownPart08.Text = GlobalState.NumberList59(artistIndex)
                                LongUpDownPart06.Text = GlobalState.WideList7(artistIndex)
                                ExtraValueUpDown.Text = GlobalState.NumberList60(artistIndex)
                                LongUpDownPart05.Text = GlobalState.WideList6(artistIndex)
                            End If
                        ElseIf GlobalState.FlagList14(artistIndex) = True Then
                            ' These are the controls filled when FlagList14 is False, cleared here
                            ' so that only one group shows the values.
                            IntegerUpDownPart06.Value = 0
                            SecondaryValueUpDown.Text = String.Empty
                            IntegerUpDownPart08.Text = String.Empty
                            LongUpDownPart06.Text = String.Empty
                            ExtraValueUpDown.Text = String.Empty
                            LongUpDownPart05.Text = String.Empty

                            IntegerUpDownPart02.Text = GlobalState.NumberList56(artistIndex)
                            IntegerUpDownPart03.Text = GlobalState.NumberList57(artistIndex)
                            IntegerUpDownPart04.Text = GlobalState.NumberList68(artistIndex)
                            RangeLongUpDown.Text = GlobalState.WideList12(artistIndex)
                            RangeValueUpDown.Text = GlobalState.NumberList67(artistIndex)
                            LongUpDownPart03.Text = GlobalState.WideList13(artistIndex)
                            LongUpDownPart04.Text = GlobalState.WideList14(artistIndex)
                            ' With FlagList14 True, FlagList3 decides whether the group that now
                            ' holds the values is locked. The values are shown either way, but
                            ' only FlagList3 False leaves them editable.
                            If GlobalState.FlagList3(artistIndex) = True Then
                                IntegerUpDownPart02.IsEnabled = False
                                IntegerUpDownPart03.IsEnabled = False
                                IntegerUpDownPart04.IsEnabled = False
                                RangeLongUpDown.IsEnabled = False
                                RangeValueUpDown.IsEnabled = False

                                ComboBoxPart06.IsEnabled = False
                                ButtonPart01.IsEnabled = False
                            ElseIf GlobalState.FlagList3(artistIndex) = False Then
                                IntegerUpDownPart02.IsEnabled = True
                                IntegerUpDownPart03.IsEnabled = True
                                IntegerUpDownPart04.IsEnabled = True
                                RangeLongUpDown.IsEnabled = True
                                RangeValueUpDown.IsEnabled = True

                                ComboBoxPart06.IsEnabled = True
                                ButtonPart01.IsEnabled = True
                            End If
                        End If
                        ' FlagList4 decides whether TextList19 is shown at all. FlagList14 then
                        ' decides whether it goes into ComboBoxPart06 or ChoiceComboBox68, and the
                        ' other box is cleared so only one shows a value.
                        If GlobalState.FlagList4(artistIndex) = True Then
                            If GlobalState.FlagList14(artistIndex) = True Then
                                For itemIndex = 0 To ComboBoxPart06.Items.Count - 1
                                    If CStr(ComboBoxPart06.Items(itemIndex)) = GlobalState.TextList19(artistIndex) Then
                                        ComboBoxPart06.SelectedIndex = itemIndex
                                        Exit For
                                    End If
                                Next
                                ChoiceComboBox68.SelectedIndex = -1

                            ElseIf GlobalState.FlagList14(artistIndex) = False Then
                                For itemIndex = 0 To ChoiceComboBox68.Items.Count - 1
                                    If CStr(ChoiceComboBox68.Items(itemIndex)) = GlobalState.TextList19(artistIndex) Then
                                        ChoiceComboBox68.SelectedIndex = itemIndex
                                        Exit For
                                    End If
                                Next
                                ComboBoxPart06.SelectedIndex = -1
                            End If

                        ElseIf GlobalState.FlagList4(artistIndex) = False Then

                            ComboBoxPart06.SelectedIndex = -1
                            ChoiceComboBox68.SelectedIndex = -1
                        End If
                        ' FlagList3 drives both OptionCheckBox70 and the TextList17 selection.
                        ' When it is False, the selection is cleared.
                        If GlobalState.FlagList3(artistIndex) = True Then

                            OptionCheckBox70.IsChecked = True
                            For itemIndex = 0 To ChoiceComboBox72.Items.Count - 1
                                If CStr(ChoiceComboBox72.Items(itemIndex)) = GlobalState.TextList17(artistIndex) Then
                                    ChoiceComboBox72.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        ElseIf GlobalState.FlagList3(artistIndex) = False Then

                            OptionCheckBox70.IsChecked = False
                            ChoiceComboBox72.SelectedIndex = -1
                        End If

                        ' The index is the reverse of the flag: True selects index 0 and False
                        ' selects index 1.
                        If GlobalState.FlagList5(artistIndex) = True Then
                            ComboBoxPart01.SelectedIndex = 0
                        ElseIf GlobalState.FlagList5(artistIndex) = False Then
                            ComboBoxPart01.SelectedIndex = 1
                        End If

                        ' An empty TextList25 gives fixed defaults for both combos and both number
                        ' fields, regardless of FlagList19.
                        If GlobalState.TextList25(artistIndex) <> String.Empty Then
                            If GlobalState.FlagList19(artistIndex) = True Then
                                ComboBoxPart02.SelectedIndex = 1
                            ElseIf GlobalState.FlagList19(artistIndex) = False Then
                                ComboBoxPart02.SelectedIndex = 0
                            End If
                            Select Case GlobalState.TextList25(artistIndex)
                                Case String.Empty, LocalizedStrings.bye(321919704)
                                    SecondaryComboBox.SelectedIndex = 0
                                Case LocalizedStrings.bye(321919681)
                                    SecondaryComboBox.SelectedIndex = 1
                                Case LocalizedStrings.bye(321919676)
                                    SecondaryComboBox.SelectedIndex = 2
                            End Select
                            IntegerUpDownPart01.Text = GlobalState.NumberList80(artistIndex)
                            LongUpDownPart01.Text = GlobalState.WideList46(artistIndex)
                        Else
                            ComboBoxPart02.SelectedIndex = 0
                            SecondaryComboBox.SelectedIndex = 0
                            IntegerUpDownPart01.Text = LocalizedStrings.bye(321937994)
                            LongUpDownPart01.Text = LocalizedStrings.bye(321937994)
                        End If

                        ' These strings and indexes mirror the LevelComboBox mapping above.
                        Select Case GlobalState.TextList26(artistIndex)
                            Case LocalizedStrings.bye(322121491)
                                ComboBoxPart04.SelectedIndex = 0
                            Case LocalizedStrings.bye(322119043)
                                ComboBoxPart04.SelectedIndex = 1
                            Case LocalizedStrings.bye(322118476)
                                ComboBoxPart04.SelectedIndex = 2
                            Case LocalizedStrings.bye(322118343)
                                ComboBoxPart04.SelectedIndex = 3
                            Case LocalizedStrings.bye(322122667)
                                ComboBoxPart04.SelectedIndex = 4
                            Case LocalizedStrings.bye(322121938)
                                ComboBoxPart04.SelectedIndex = 5
                        End Select

                        ' ComboBoxPart05 is filled from TextList26 first, so the TextList27 lookup
                        ' below searches the list that belongs to this category.
                        TextUtilities.ll(ComboBoxPart05, GlobalState.TextList26(artistIndex))
                        If GlobalState.TextList27(artistIndex) <> String.Empty Then
                            For itemIndex = 0 To ComboBoxPart05.Items.Count - 1
                                If CStr(ComboBoxPart05.Items(itemIndex)) = GlobalState.TextList27(artistIndex) Then
                                    ComboBoxPart05.SelectedIndex = itemIndex
                                    Exit For
                                End If
                            Next
                        Else
                            ComboBoxPart05.SelectedIndex = -1
                        End If
                        ' Str ignores the thread culture and always writes '.' as the decimal
                        ' sign. It puts a leading space before non-negative numbers, so 5 becomes
                        ' " 5" and -5 becomes "-5".
                        SetControl66.Text = Str(GlobalState.NumberTable13(artistIndex, 0))
                        SetControl68.Text = Str(GlobalState.NumberTable13(artistIndex, 1))

                        ' FlagList25 controls SetControl76, ComboBoxSlot01 and ExtraDatePicker
                        ' together. When it is False, all three are cleared.
                        If GlobalState.FlagList25(artistIndex) = True Then
                            SetControl76.IsChecked = True

                            For itemIndex = 0 To ComboBoxSlot01.Items.Count - 1
                                If CStr(ComboBoxSlot01.Items(itemIndex)) = GlobalState.TextList28(artistIndex) Then
                                    ComboBoxSlot01.SelectedIndex = itemIndex
                                    Exit For
                                End If

                            Next
                            ExtraDatePicker.Text = GlobalState.StampList8(artistIndex)
                        ElseIf GlobalState.FlagList25(artistIndex) = False Then
                            SetControl76.IsChecked = False
                            ComboBoxSlot01.SelectedIndex = -1
                            ExtraDatePicker.Text = String.Empty

                        End If

                        _isLoading = False
                        ' Stores the same name-pair key that was used to find this record.
                        _selectedArtistKey = CStr(ArtistListBox.SelectedItem)
                        ' Lists every performer except the current one, leaving out empty slots
                        ' and using the same name format as the key. It scans the same 0 to 2000
                        ' range as the search above.
                        ComboBoxSlot04.Items.Clear()
                        For itemIndex = 0 To 2000
                            If itemIndex <> artistIndex AndAlso GlobalState.TextList10(itemIndex) <> String.Empty Then
                                ComboBoxSlot04.Items.Add(GlobalState.TextList10(itemIndex) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(itemIndex))
                            End If
                        Next
                        ' Runs after ComboBoxSlot04 has been rebuilt and with _isLoading already
                        ' False.
                        RefreshSearchResults()
                        ' ComboBoxSlot11 is set before the ComboBoxSlot07 lookup and may be
                        ' overwritten by it. With FlagList36 False, the final index is 0 if
                        ' TextList35 matches an item and -1 if it does not. With FlagList36 True,
                        ' it is 1 either way.
                        If GlobalState.FlagList36(artistIndex) = True Then
                            ComboBoxSlot11.SelectedIndex = 1
                        Else
                            ComboBoxSlot11.SelectedIndex = -1
                        End If
                        For itemIndex = 0 To ComboBoxSlot07.Items.Count - 1
                            If CStr(ComboBoxSlot07.Items(itemIndex)) = GlobalState.TextList35(artistIndex) Then
                                ComboBoxSlot07.SelectedIndex = itemIndex
                                If GlobalState.FlagList36(artistIndex) = True Then
                                    ComboBoxSlot11.SelectedIndex = 1
                                Else
                                    ComboBoxSlot11.SelectedIndex = 0
                                End If
                                Exit For
                            End If
                        Next
                        ' DateTime.MinValue marks a stored date that is absent, so
                        ' DatePickerSlot09 keeps the empty date set at the start. Both Exit For
                        ' statements end the performer scan, because all loading for the match is
                        ' finished by this point.
                        If GlobalState.StampList11(artistIndex) = DateTime.MinValue Then
                            Exit For
                        End If
                        DatePickerSlot09.SelectedDate = GlobalState.StampList11(artistIndex)
                        ' Stops at the first match, so later indexes are never read.
                        Exit For
                    End If
                Next
            End If

        Catch er As Exception
        Finally

        End Try
    End Sub
End Class
