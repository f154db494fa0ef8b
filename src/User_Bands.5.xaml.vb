Imports System.Threading
Imports System.Windows
Imports System.Windows.Controls
Imports LocalizedStrings
Imports vb = Microsoft.VisualBasic

Partial Public NotInheritable Class User_Bands
    Inherits UserControl

#Region "Reset Data on User_Bands"

    Private Sub ConfirmAndResetInputs(ByVal e As Object, ByVal [as] As RoutedEventArgs)
        ' Both cultures are set on the UI thread before the message and title are read, and they
        ' stay set on this thread after the handler returns.
        Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(bye(322118496), True)
        Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(bye(322118496), True)
        Dim TopMsg As String = Nothing
        Dim ClickBut As MsgBoxResult
        Dim ChooseIcon As MsgBoxStyle
        Dim TopTitle As String = Nothing

        ChooseIcon = vb.MsgBoxStyle.OkOnly
        ClickBut = Nothing

        ' An exception ends the reset where it happens, and any fields already changed keep their
        ' new state.
        Try
            TopMsg = bye(321940667)
            ' DefaultButton2 makes No the default, so pressing Enter on the prompt leaves every
            ' field as it is.
            ChooseIcon = vb.MsgBoxStyle.YesNo Or vb.MsgBoxStyle.Question Or vb.MsgBoxStyle.DefaultButton2
            TopTitle = bye(321918566)
            ClickBut = vb.MsgBox(TopMsg, ChooseIcon, TopTitle)
            ' Any answer other than Yes changes nothing.
            If ClickBut = vb.MsgBoxResult.Yes Then
                BandInteger39.Text = String.Empty
                Txt_OTG_gt222.Text = String.Empty
                BandInteger47.Text = String.Empty
                BandLong45.Text = String.Empty
                BandInteger49.Text = String.Empty
                BandLong43.Text = String.Empty
                BandInteger39.IsEnabled = True
                Txt_OTG_gt222.IsEnabled = True
                BandInteger47.IsEnabled = True
                BandLong45.IsEnabled = True
                BandInteger49.IsEnabled = True
                BandLong43.IsEnabled = True
                ' The combo and button in this group are only re-enabled and keep their current
                ' contents.
                BandCombo51.IsEnabled = True
                BandButton53.IsEnabled = True
                ' The second group is disabled before it is cleared, so no edit can go in between
                ' the two steps.
                BandInteger56.IsEnabled = False
                BandInteger58.IsEnabled = False
                BandInteger61.IsEnabled = False
                Txt_CoRd_Up_gt2m_gt430.IsEnabled = False
                BandInteger63.IsEnabled = False
                BandLong65.IsEnabled = False
                BandLong68.IsEnabled = False
                ' BandCombo70 and BandButton71 are disabled here but, unlike the inputs, are not
                ' cleared.
                BandCombo70.IsEnabled = False
                BandButton71.IsEnabled = False
                BandInteger56.Text = String.Empty
                BandInteger58.Text = String.Empty
                BandInteger61.Text = String.Empty
                Txt_CoRd_Up_gt2m_gt430.Text = String.Empty
                BandInteger63.Text = String.Empty
                BandLong65.Text = String.Empty
                BandLong68.Text = String.Empty

                ' Focus comes last because a disabled control cannot take focus, and BandInteger39
                ' is only enabled a few lines above.
                BandInteger39.Focus()
            End If
        Catch ex As Exception
        Finally
            TopMsg = Nothing
            TopTitle = Nothing
            ChooseIcon = vb.MsgBoxStyle.OkOnly
            ClickBut = Nothing
        End Try
    End Sub


    Private Sub ShowFirstSliderValues(ByVal e As Object, ByVal [as] As RoutedPropertyChangedEventArgs(Of Double))
        Try
            ' ValueChanged can fire while the view is still being built. Until Loaded, no field is
            ' updated, so the slider's starting value is not copied by this handler.
            If Me.IsLoaded = True Then
                ' CInt rounds to the nearest integer and breaks ties to the even one, so 2.5 gives
                ' "2" and 3.5 gives "4". A value outside the Int32 range throws here, before any
                ' field is written.
                FirstSliderUpDown01.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown02.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown03.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown04.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown05.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown06.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown07.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown08.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown09.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown10.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown11.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown12.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown13.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown14.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown15.Text = CStr(CInt(SetSliderSlot28.Value))
                SetUpDownSlot1.Text = CStr(CInt(SetSliderSlot28.Value))
                SetUpDownSlot3.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown16.Text = CStr(CInt(SetSliderSlot28.Value))
                SetUpDownSlot7.Text = CStr(CInt(SetSliderSlot28.Value))
                SetUpDownSlot9.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown17.Text = CStr(CInt(SetSliderSlot28.Value))
                SetUpDownSlot13.Text = CStr(CInt(SetSliderSlot28.Value))
                SetUpDownSlot15.Text = CStr(CInt(SetSliderSlot28.Value))
                FirstSliderUpDown18.Text = CStr(CInt(SetSliderSlot28.Value))
                SetUpDownSlot19.Text = CStr(CInt(SetSliderSlot28.Value))
                SetUpDownSlot21.Text = CStr(CInt(SetSliderSlot28.Value))
                SetUpDownSlot23.Text = CStr(CInt(SetSliderSlot28.Value))
                SetUpDownSlot25.Text = CStr(CInt(SetSliderSlot28.Value))
                SetUpDownSlot27.Text = CStr(CInt(SetSliderSlot28.Value))
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ShowSecondSliderValues(ByVal e As Object, ByVal [as] As RoutedPropertyChangedEventArgs(Of Double))
        Try
            ' This handler follows the same Loaded rule as the first slider, so nothing is copied
            ' before the view is loaded.
            If Me.IsLoaded = True Then
                ' The same rounding applies here. Every field gets the same rounded value, so 7.6
                ' writes "8" into each one.
                SecondSliderUpDown01.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot38.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot40.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot42.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot44.Text = CStr(CInt(SliderSlot26.Value))
                SecondSliderUpDown02.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot48.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot50.Text = CStr(CInt(SliderSlot26.Value))
                SecondSliderUpDown03.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot54.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot56.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot58.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot60.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot62.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot64.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot66.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot68.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot70.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot72.Text = CStr(CInt(SliderSlot26.Value))
                SecondSliderUpDown04.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot76.Text = CStr(CInt(SliderSlot26.Value))
                SetUpDownSlot78.Text = CStr(CInt(SliderSlot26.Value))
                UpDownSlot01.Text = CStr(CInt(SliderSlot26.Value))
                UpDownSlot03.Text = CStr(CInt(SliderSlot26.Value))
                SecondSliderUpDown05.Text = CStr(CInt(SliderSlot26.Value))
                UpDownSlot07.Text = CStr(CInt(SliderSlot26.Value))
                UpDownSlot09.Text = CStr(CInt(SliderSlot26.Value))
                UpDownSlot11.Text = CStr(CInt(SliderSlot26.Value))
                UpDownSlot13.Text = CStr(CInt(SliderSlot26.Value))
                UpDownSlot15.Text = CStr(CInt(SliderSlot26.Value))
                UpDownSlot17.Text = CStr(CInt(SliderSlot26.Value))
                UpDownSlot19.Text = CStr(CInt(SliderSlot26.Value))
                UpDownSlot21.Text = CStr(CInt(SliderSlot26.Value))
                UpDownSlot23.Text = CStr(CInt(SliderSlot26.Value))
                UpDownSlot25.Text = CStr(CInt(SliderSlot26.Value))
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
