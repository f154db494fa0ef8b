Imports Xceed.Wpf.Toolkit
Imports System.Data.SQLite
Imports System.Windows.Threading

Partial Public Class User_artists
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Handler that writes TextUtilities.Calculate of SettingLabel05 and SettingLabel07 into every
    ''' field below. The catch block swallows any exception, so a failure part way leaves earlier
    ''' fields with the new text and later ones with their old text.
    ''' </summary>
    Private Sub RecalculateInputTexts(sender As System.Object, e As System.Windows.RoutedEventArgs)
        Try
            ' Until the control is loaded the handler does nothing, so changes raised before then
            ' leave the fields as they are.
            If Me.IsLoaded Then
                ' Str adds a leading space before non-negative numbers, so 42 becomes " 42" while
                ' -42 becomes "-42". CInt rounds halves to the even integer (2.5 gives 2, 3.5
                ' gives 4) and throws on values outside the Integer range.
                Me.GetLabel67().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                ' Each line calls Calculate again with the same two settings instead of reusing
                ' one result, so the work is repeated for every field.
                Me.GetLabel69().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.GetLabel71().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.GetLabel73().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.GetLabel75().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.GetLabel77().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel2().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel3().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel4().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel5().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel6().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel7().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                ' Fields are written in this order, not by number, so InfoLabel32 is updated
                ' before InfoLabel8 when an exception stops the run.
                Me.InfoLabel32().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel8().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel9().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel10().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel11().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel12().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel13().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel14().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel15().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel16().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel17().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel18().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel19().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel33().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel20().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel21().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel22().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel23().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel24().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel25().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel26().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel27().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel28().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel29().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel30().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                Me.InfoLabel31().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
                ' SettingLabel03 is written last, so it only changes if every field above was set
                ' without an exception.
                Me.SettingLabel03().Text = Str(CInt(TextUtilities.Calculate(CType(Me.SettingLabel05().Value, Integer), CType(Me.SettingLabel07().Value, Integer))))
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
