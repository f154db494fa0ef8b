Imports Xceed.Wpf.Toolkit
Imports System.Data.SQLite
Imports System.Windows.Threading

Partial Public Class User_artists
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Handler that writes TextUtilities.RandomBetween of _fromEuropeUpDown and _toEuropeUpDown into every
    ''' field below. The catch block shows any exception's message; a failure part way leaves earlier
    ''' fields with the new text and later ones with their old text.
    ''' </summary>
    Private Sub EuropeRandom_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles _europeRandomButton.Click
        Try
            ' Until the control is loaded the handler does nothing, so changes raised before then
            ' leave the fields as they are.
            If Me.IsLoaded Then
                ' Str adds a leading space before non-negative numbers, so 42 becomes " 42" while
                ' -42 becomes "-42". CInt rounds halves to the even integer (2.5 gives 2, 3.5
                ' gives 4) and throws on values outside the Integer range.
                Me._germanyUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                ' Each line calls RandomBetween again with the same two settings instead of reusing
                ' one result, so the work is repeated for every field.
                Me._franceUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                ' The two settings are converted with CType each time and passed as the lower and
                ' upper arguments in that order. Nothing here checks that the first is not above
                ' the second, so that case is left to RandomBetween.
                Me._unitedKingdomUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._italyUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._spainUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._ukraineUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                ' Each field receives the outcome of its own call. Two fields can therefore end
                ' with different text even though both calls get the same pair of settings.
                Me._polandUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._romaniaUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                ' A single click makes 39 calls to RandomBetween and 78 reads of Value, two per
                ' field.
                Me._netherlandsUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._belgiumUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._greeceUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                ' The result goes to Text, not to Value, so each control receives the exact string
                ' made by Str, leading space included. How the control turns that text into its
                ' own value is up to the control.
                Me._portugalUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                ' Fields are written in this order, not by number, so _czechRepublicUpDown is updated
                ' before _hungaryUpDown when an exception stops the run.
                Me._czechRepublicUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                ' Worked example: if RandomBetween returns 17.5 for this field, CInt gives 18 and
                ' Str gives " 18". If it returns -3, the text becomes "-3" with no leading space.
                Me._hungaryUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._swedenUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._belarusUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._austriaUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._switzerlandUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                ' The settings used here are whatever _fromEuropeUpDown and _toEuropeUpDown hold
                ' at this point in the run. Each line reads them afresh instead of taking values
                ' captured at the start.
                Me._bulgariaUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._serbiaUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._denmarkUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._finlandUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._slovakiaUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._norwayUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                ' The handler has no list or loop, so adding a field means adding one more line
                ' like these. A control left out of this sequence is never filled by this button.
                Me._georgiaUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._irelandUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._croatiaUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._bosniaHerzegovinaUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._moldovaUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._armeniaUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._lithuaniaUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._albaniaUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._macedoniaUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                ' iSlovenia is written through the same expression as the other fields and sits
                ' between _macedoniaUpDown and _latviaUpDown. It follows the same CInt and Str
                ' rules despite its different name form.
                Me.iSlovenia().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._latviaUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._kosovoUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                Me._estoniaUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                ' _cyprusUpDown is the thirty-eighth of the 39 fields, so its text changes only
                ' when the 37 lines above it finish without throwing.
                Me._cyprusUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
                ' _montenegroUpDown is written last, so it only changes if every field above was set
                ' without an exception.
                Me._montenegroUpDown().Text = Str(CInt(TextUtilities.RandomBetween(CType(Me._fromEuropeUpDown().Value, Integer), CType(Me._toEuropeUpDown().Value, Integer))))
            End If
        Catch ex As Exception
            ' MsgBox shows only ex.Message, without the exception type or stack trace. The
            ' exception is not rethrown, so the Click handler returns normally once the box is
            ' closed.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
