Imports System.Globalization
Imports System.Threading

Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media.Effects
Imports System.Windows.Threading

Partial Public NotInheritable Class User_artists
    Inherits UserControl

    Private _loadedArtistIndex As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Clears the text link, date and flag of the first entry whose key equals sValue. The four
    ''' lists are tried in a fixed order.
    ''' </summary>
    Private Sub ClearPartnerRelationship(ByVal e As Integer, ByVal sValue As String)

        ' The culture stays set on the calling thread after this method returns.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.bye(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.bye(322118496), True)

        Dim intQ As Integer = 0
        Dim bSelectedIndex As Boolean = False

        ' Any exception is caught here and its message shown. Writes made before it stay in place,
        ' and the lists not yet reached are left unchanged.
        Try

            Dim sSelectedValue As String = sValue


            ' An empty value changes nothing in any list.
            If sSelectedValue <> String.Empty Then

                bSelectedIndex = False

                ' The bounds are inclusive, so this reads 2001 slots, and both lists must hold at
                ' least that many.
                For intQ = 0 To 2000 Step 1
                    ' Empty slots are skipped, so they never take part in a match.
                    If GlobalState.TextList10(intQ) <> String.Empty Then
                        ' This list matches on a combined key. Parts "X" and "Y" give "X", then
                        ' the separator text, then "Y". The other lists compare the value
                        ' directly.
                        If GlobalState.TextList10(intQ) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(intQ) = sSelectedValue Then
                            bSelectedIndex = True
                            GlobalState.TextList35(intQ) = String.Empty
                            GlobalState.StampList11(intQ) = Nothing
                            GlobalState.FlagList36(intQ) = False
                            Exit For
                        Else
                            'do nothing
                        End If
                    End If
                Next

                ' Each later list is searched only when no earlier one matched. A value present in
                ' several lists changes only the earliest.
                If bSelectedIndex = False Then

                    ' This reads 501 slots, with 0 To 500 being inclusive.
                    For intQ = 0 To 500 Step 1

                        If GlobalState.TextList73(intQ) <> String.Empty Then
                            If GlobalState.TextList73(intQ) = sSelectedValue Then
                                bSelectedIndex = True
                                GlobalState.TextList78(intQ) = String.Empty
                                GlobalState.StampList28(intQ) = Nothing
                                GlobalState.FlagList68(intQ) = False
                                Exit For
                            Else
                                'do nothing
                            End If
                        End If
                    Next

                End If

                If bSelectedIndex = False Then

                    For intQ = 0 To 500 Step 1

                        If GlobalState.TextList57(intQ) <> String.Empty Then
                            If GlobalState.TextList57(intQ) = sSelectedValue Then
                                bSelectedIndex = True
                                GlobalState.TextList62(intQ) = String.Empty
                                GlobalState.StampList26(intQ) = Nothing
                                GlobalState.FlagList67(intQ) = False
                                Exit For
                            Else
                                'do nothing
                            End If
                        End If
                    Next

                End If

                If bSelectedIndex = False Then

                    ' This reads 3001 slots, with 0 To 3000 being inclusive.
                    For intQ = 0 To 3000 Step 1

                        If GlobalState.TextList153(intQ) <> String.Empty Then
                            If GlobalState.TextList153(intQ) = sSelectedValue Then
                                bSelectedIndex = True
                                GlobalState.TextList161(intQ) = String.Empty
                                GlobalState.StampList38(intQ) = Nothing
                                GlobalState.FlagList73(intQ) = False
                                Exit For
                            Else
                                'do nothing
                            End If
                        End If
                    Next

                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            intQ = 0
            bSelectedIndex = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Links the first entry whose key equals sValue to record e, then stores the picked date and
    ''' status in it. The four lists are tried in the same order as in ClearPartnerRelationship.
    ''' </summary>
    Private Sub SetPartnerRelationship(ByVal e As Integer, ByVal sValue As String)

        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.bye(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.bye(322118496), True)

        Dim intQ As Integer = 0
        Dim bSelectedIndex As Boolean = False

        Try

            Dim sSelectedValue As String = sValue

            If sSelectedValue <> String.Empty Then
                bSelectedIndex = False

                For intQ = 0 To 2000 Step 1
                    If GlobalState.TextList10(intQ) <> String.Empty Then
                        If GlobalState.TextList10(intQ) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(intQ) = sSelectedValue Then

                            bSelectedIndex = True

                            ' The text stored is the key of record e, not of the matched row, so e
                            ' must be a valid index into TextList10 and TextList11.
                            GlobalState.TextList35(intQ) = GlobalState.TextList10(e) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(e)
                            ' With no date picked, GetValueOrDefault gives Nothing, and that clears
                            ' the stored date.
                            GlobalState.StampList11(intQ) = _relationshipDatePicker().SelectedDate.GetValueOrDefault()

                            ' Index -1 (nothing picked) and 0 both store False, and 1 stores True.
                            ' Any higher index leaves the existing flag unchanged.
                            Select Case _marriedComboBox().SelectedIndex
                                Case -1
                                    GlobalState.FlagList36(intQ) = False
                                Case 0
                                    GlobalState.FlagList36(intQ) = False
                                Case 1
                                    GlobalState.FlagList36(intQ) = True
                            End Select

                            Exit For

                        End If

                    End If

                Next

                ' A value found in TextList10 never reaches this or the later lists.
                If bSelectedIndex = False Then

                    For intQ = 0 To 500 Step 1

                        If GlobalState.TextList73(intQ) <> String.Empty Then
                            If GlobalState.TextList73(intQ) = sSelectedValue Then

                                bSelectedIndex = True

                                GlobalState.TextList78(intQ) = GlobalState.TextList10(e) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(e)
                                GlobalState.StampList28(intQ) = _relationshipDatePicker().SelectedDate.GetValueOrDefault()

                                Select Case _marriedComboBox().SelectedIndex
                                    Case -1
                                        GlobalState.FlagList68(intQ) = False
                                    Case 0
                                        GlobalState.FlagList68(intQ) = False
                                    Case 1
                                        GlobalState.FlagList68(intQ) = True
                                End Select

                                Exit For

                            End If

                        End If

                    Next

                End If

                If bSelectedIndex = False Then

                    For intQ = 0 To 500 Step 1

                        If GlobalState.TextList57(intQ) <> String.Empty Then
                            If GlobalState.TextList57(intQ) = sSelectedValue Then

                                bSelectedIndex = True

                                GlobalState.TextList62(intQ) = GlobalState.TextList10(e) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(e)
                                GlobalState.StampList26(intQ) = _relationshipDatePicker().SelectedDate.GetValueOrDefault()

                                Select Case _marriedComboBox().SelectedIndex
                                    Case -1
                                        GlobalState.FlagList67(intQ) = False
                                    Case 0
                                        GlobalState.FlagList67(intQ) = False
                                    Case 1
                                        GlobalState.FlagList67(intQ) = True
                                End Select

                                Exit For

                            End If

                        End If

                    Next

                End If

                If bSelectedIndex = False Then

                    For intQ = 0 To 3000 Step 1

                        If GlobalState.TextList153(intQ) <> String.Empty Then
                            If GlobalState.TextList153(intQ) = sSelectedValue Then

                                bSelectedIndex = True

                                GlobalState.TextList161(intQ) = GlobalState.TextList10(e) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(e)
                                GlobalState.StampList38(intQ) = _relationshipDatePicker().SelectedDate.GetValueOrDefault()

                                Select Case _marriedComboBox().SelectedIndex
                                    Case -1
                                        GlobalState.FlagList73(intQ) = False
                                    Case 0
                                        GlobalState.FlagList73(intQ) = False
                                    Case 1
                                        GlobalState.FlagList73(intQ) = True
                                End Select

                                Exit For

                            End If
                        End If

                    Next

                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            intQ = 0
            bSelectedIndex = Nothing
        End Try

    End Sub

End Class
