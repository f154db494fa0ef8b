' Links an artist record to a partner entry, or removes that link, in shared GlobalState lists.
' Both methods search four list groups in a fixed order and stop at the first match: the
' two-column key TextList10/TextList11 (indices 0 to 2000), then TextList73 and TextList57 (0 to
' 500 each), then TextList153 (0 to 3000). Each group has a text, a date and a flag column at the
' same index as its key. SetPartnerRelationship fills those three columns from artistIndex's key
' and the two controls, and ClearPartnerRelationship empties them. Both methods set the thread
' culture first and show any exception in a message box.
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
    ''' Clears the text link, date and flag of the first entry whose key equals partnerKey. The four
    ''' lists are tried in a fixed order.
    ''' </summary>
    Private Sub ClearPartnerRelationship(ByVal artistIndex As Integer, ByVal partnerKey As String)

        ' Setting the thread's culture stays in effect for later code on this thread, not just
        ' this method. The True argument lets the user's own settings for that culture apply.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.bye(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.bye(322118496), True)

        ' One index is reused by all four loops, and each loop resets it from 0.
        Dim partnerIndex As Integer = 0
        Dim partnerFound As Boolean = False

        ' Any exception is caught here and its message shown. Writes made before it stay in place,
        ' and the lists not yet reached are left unchanged.
        Try

            ' In Visual Basic, Nothing compares equal to String.Empty, so both an empty and a
            ' Nothing key skip every search and change nothing.
            If partnerKey <> String.Empty Then

                partnerFound = False

                ' The bounds are inclusive, giving 2001 slots, so TextList10 and TextList11 need
                ' at least that many entries or the indexing throws into the Catch.
                For partnerIndex = 0 To 2000 Step 1
                    If GlobalState.TextList10(partnerIndex) <> String.Empty Then
                        ' The key is built from two columns around the separator from
                        ' LocalizedStrings. If row 7 holds "A" and "B", partnerKey matches only
                        ' when it equals "A", then the separator, then "B".
                        If GlobalState.TextList10(partnerIndex) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(partnerIndex) = partnerKey Then
                            partnerFound = True
                            GlobalState.TextList35(partnerIndex) = String.Empty
                            ' Assigning Nothing resets the stamp to its type's default value.
                            GlobalState.StampList11(partnerIndex) = Nothing
                            GlobalState.FlagList36(partnerIndex) = False
                            ' Only the first matching row is cleared, and any later duplicates
                            ' keep their values.
                            Exit For
                        Else
                            'do nothing
                        End If
                    End If
                Next

                ' The three remaining groups use a single-column key compared directly, with no
                ' separator.
                If partnerFound = False Then

                    ' There are 501 slots, from 0 to 500 inclusive, and the same bounds apply to
                    ' TextList57 below.
                    For partnerIndex = 0 To 500 Step 1

                        If GlobalState.TextList73(partnerIndex) <> String.Empty Then
                            If GlobalState.TextList73(partnerIndex) = partnerKey Then
                                partnerFound = True
                                GlobalState.TextList78(partnerIndex) = String.Empty
                                GlobalState.StampList28(partnerIndex) = Nothing
                                GlobalState.FlagList68(partnerIndex) = False
                                Exit For
                            Else
                                'do nothing
                            End If
                        End If
                    Next

                End If

                If partnerFound = False Then

                    For partnerIndex = 0 To 500 Step 1

                        If GlobalState.TextList57(partnerIndex) <> String.Empty Then
                            If GlobalState.TextList57(partnerIndex) = partnerKey Then
                                partnerFound = True
                                GlobalState.TextList62(partnerIndex) = String.Empty
                                GlobalState.StampList26(partnerIndex) = Nothing
                                GlobalState.FlagList67(partnerIndex) = False
                                Exit For
                            Else
                                'do nothing
                            End If
                        End If
                    Next

                End If

                ' The last group has 3001 slots. If no group matches, nothing is written and no
                ' message is shown.
                If partnerFound = False Then

                    For partnerIndex = 0 To 3000 Step 1

                        If GlobalState.TextList153(partnerIndex) <> String.Empty Then
                            If GlobalState.TextList153(partnerIndex) = partnerKey Then
                                partnerFound = True
                                GlobalState.TextList161(partnerIndex) = String.Empty
                                GlobalState.StampList38(partnerIndex) = Nothing
                                GlobalState.FlagList73(partnerIndex) = False
                                Exit For
                            Else
                                'do nothing
                            End If
                        End If
                    Next

                End If

            End If

        Catch ex As Exception
            ' The caller gets no sign of the failure, because the method returns normally after
            ' the message box.
            MsgBox(ex.Message)
        Finally
            ' These resets touch only local variables and have no effect outside the method.
            partnerIndex = 0
            partnerFound = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Links the first entry whose key equals partnerKey to record artistIndex, then stores the picked date and
    ''' status in it. The four lists are tried in the same order as in ClearPartnerRelationship.
    ''' </summary>
    Private Sub SetPartnerRelationship(ByVal artistIndex As Integer, ByVal partnerKey As String)

        ' Same culture setup as in ClearPartnerRelationship, so composing keys with the separator
        ' behaves alike in both methods.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(LocalizedStrings.bye(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(LocalizedStrings.bye(322118496), True)

        Dim partnerIndex As Integer = 0
        Dim partnerFound As Boolean = False

        Try

            ' Same guard as in ClearPartnerRelationship: an empty or Nothing key writes nothing.
            If partnerKey <> String.Empty Then
                partnerFound = False

                For partnerIndex = 0 To 2000 Step 1
                    If GlobalState.TextList10(partnerIndex) <> String.Empty Then
                        If GlobalState.TextList10(partnerIndex) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(partnerIndex) = partnerKey Then

                            partnerFound = True

                            ' The text stored is the key of record artistIndex, not of the matched row, so artistIndex
                            ' must be a valid index into TextList10 and TextList11.
                            GlobalState.TextList35(partnerIndex) = GlobalState.TextList10(artistIndex) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(artistIndex)
                            ' With no date picked, GetValueOrDefault gives Nothing, and that clears
                            ' the stored date.
                            GlobalState.StampList11(partnerIndex) = _relationshipDatePicker.SelectedDate.GetValueOrDefault()

                            ' Index -1 (nothing selected) and index 0 both give False, and index 1
                            ' gives True. Any other index matches no case, so the flag keeps its
                            ' old value.
                            Select Case _marriedComboBox.SelectedIndex
                                Case -1
                                    GlobalState.FlagList36(partnerIndex) = False
                                Case 0
                                    GlobalState.FlagList36(partnerIndex) = False
                                Case 1
                                    GlobalState.FlagList36(partnerIndex) = True
                            End Select

                            ' Only the first matching row is linked, and the later groups are not
                            ' searched once partnerFound is True.
                            Exit For

                        End If

                    End If

                Next

                If partnerFound = False Then

                    ' The fallback groups are searched only when the two-column list had no match,
                    ' and each writes the same three values.
                    For partnerIndex = 0 To 500 Step 1

                        If GlobalState.TextList73(partnerIndex) <> String.Empty Then
                            If GlobalState.TextList73(partnerIndex) = partnerKey Then

                                partnerFound = True

                                ' The same composed key of artistIndex is stored here as in the
                                ' first group, so it is the same string whichever group matched.
                                GlobalState.TextList78(partnerIndex) = GlobalState.TextList10(artistIndex) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(artistIndex)
                                ' As in the first group, with no date picked this stores the
                                ' default date rather than leaving the old one.
                                GlobalState.StampList28(partnerIndex) = _relationshipDatePicker.SelectedDate.GetValueOrDefault()

                                Select Case _marriedComboBox.SelectedIndex
                                    Case -1
                                        GlobalState.FlagList68(partnerIndex) = False
                                    Case 0
                                        GlobalState.FlagList68(partnerIndex) = False
                                    Case 1
                                        GlobalState.FlagList68(partnerIndex) = True
                                End Select

                                Exit For

                            End If

                        End If

                    Next

                End If

                ' This group is reached only when neither the two-column list nor TextList73
                ' matched.
                If partnerFound = False Then

                    For partnerIndex = 0 To 500 Step 1

                        If GlobalState.TextList57(partnerIndex) <> String.Empty Then
                            If GlobalState.TextList57(partnerIndex) = partnerKey Then

                                partnerFound = True

                                GlobalState.TextList62(partnerIndex) = GlobalState.TextList10(artistIndex) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(artistIndex)
                                GlobalState.StampList26(partnerIndex) = _relationshipDatePicker.SelectedDate.GetValueOrDefault()

                                Select Case _marriedComboBox.SelectedIndex
                                    Case -1
                                        GlobalState.FlagList67(partnerIndex) = False
                                    Case 0
                                        GlobalState.FlagList67(partnerIndex) = False
                                    Case 1
                                        GlobalState.FlagList67(partnerIndex) = True
                                End Select

                                Exit For

                            End If

                        End If

                    Next

                End If

                If partnerFound = False Then

                    ' This is the final fallback, with 3001 slots. With no match here, the link is
                    ' silently not made.
                    For partnerIndex = 0 To 3000 Step 1

                        If GlobalState.TextList153(partnerIndex) <> String.Empty Then
                            If GlobalState.TextList153(partnerIndex) = partnerKey Then

                                partnerFound = True

                                GlobalState.TextList161(partnerIndex) = GlobalState.TextList10(artistIndex) & LocalizedStrings.bye(322123214) & GlobalState.TextList11(artistIndex)
                                ' Uses the same date picker value as the other groups.
                                GlobalState.StampList38(partnerIndex) = _relationshipDatePicker.SelectedDate.GetValueOrDefault()

                                Select Case _marriedComboBox.SelectedIndex
                                    Case -1
                                        GlobalState.FlagList73(partnerIndex) = False
                                    Case 0
                                        GlobalState.FlagList73(partnerIndex) = False
                                    Case 1
                                        GlobalState.FlagList73(partnerIndex) = True
                                End Select

                                Exit For

                            End If
                        End If

                    Next

                End If

            End If

        Catch ex As Exception
            ' Writes already done to a matched row stay in place, so a failure can leave, for
            ' example, the text set but the date and flag unchanged.
            MsgBox(ex.Message)
        Finally
            partnerIndex = 0
            partnerFound = Nothing
        End Try

    End Sub

End Class
