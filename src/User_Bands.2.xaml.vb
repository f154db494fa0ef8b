Imports System.Globalization
Imports System.Threading

Partial Public NotInheritable Class User_Bands
    Inherits System.Windows.Controls.UserControl
	
	Dim SlotTextsOne() As String : Dim SlotTextsTwo() As String : Dim SlotTextsThree() As String
	
	Private Sub OnNewItemClick(sender As Object, e As System.Windows.RoutedEventArgs)
		' The culture change stays on this thread after the handler returns.
		Thread.CurrentThread.CurrentCulture = New CultureInfo("fr-FR", True)
		Thread.CurrentThread.CurrentUICulture = New CultureInfo("fr-FR", True)
		' Any exception ends the reset silently, keeping whatever fields were already changed and
		' showing no message.
		Try
		' One combo item is not counted, so 50 items still allow a new band (49 < 50) and 51 items
		' refuse it.
		If Me.BandsCombo.Items.Count -1 < 50 Then 
			Bands_Available_1()
			Me.BandHelpText.Visibility = Windows.Visibility.Visible
			Me.BandMembersBorder.Visibility = Windows.Visibility.Collapsed
			BandCanvas37.Visibility = Windows.Visibility.Collapsed
			BandCanvas74.Visibility = Windows.Visibility.Collapsed
			BandValueCombo1.Visibility = Windows.Visibility.Collapsed
			CanvasSlot32.Visibility = Windows.Visibility.Collapsed
			CanvasSlot28.Visibility = Windows.Visibility.Collapsed
			BandValueCombo2.Visibility = Windows.Visibility.Collapsed
			BandCombo51.Visibility = Windows.Visibility.Collapsed
			BandCanvas14.Visibility = Windows.Visibility.Collapsed
			BandsCombo.Text = String.Empty
			BandsCombo.SelectedIndex = 0
			BandList77.SelectedIndex = 0
			BandValueCombo3.SelectedIndex = 1
			BandValueCombo4.SelectedIndex = -1
			BandValueCombo2.SelectedIndex = -1
			BandValueCombo1.SelectedIndex = 0
			BandLong43.Text = "0°"
			BandLong65.Text = "0°"
			BandLong68.Text = "0°"
			BandValueUpDown1.Text = "0°"
			BandValueUpDown2.Text = "0°"
			BandValueUpDown3.Text = "0°"
			BandValueUpDown4.Text = "0°"
			BandValueUpDown5.Text = "0°"
			BandValueUpDown6.Text = "0°"
			BandValueUpDown7.Text = "0°"
			BandValueUpDown8.Text = "0°"
			BandValueUpDown9.Text = "0°"
			BandValueUpDown10.Text = "0°"
			BandValueUpDown11.Text = "0°"
			BandValueUpDown12.Text = "0°"
			BandValueUpDown13.Text = "0°"
			BandValueUpDown14.Text = "0°"
			BandLong45.Text = "0°"
			BandValueUpDown15.Text = "0°"
			BandCheckBox1.IsChecked = False
			BandCheckBox2.IsChecked = False
			Band_Main_Lock(sender, e) 
			Band_TTT_Lock(sender, e) 
			Band_End_2_Start(sender, e)
			Bands_End_3_Start(sender, e)
			Band_No_Change(sender, e) 
			Band_Values_Change(sender, e)
			BandInteger39.Text = "00000"
			BandValueUpDown16.Text = "00000"
			BandInteger47.Text = "00000"
			BandLong45.Text = "00000"
			BandInteger49.Text = "00000"
			BandLong43.Text = "00000"
			BandInteger56.Text = "00000"
			BandInteger58.Text = "00000"
			BandInteger61.Text = "00000"
			BandValueUpDown15.Text = "00000"
			BandInteger63.Text = "00000"
			BandCombo70.SelectedIndex = -1
			BandCombo51.SelectedIndex = -1
			BandInteger39.Text = "00000"
			BandValueUpDown16.Text = "00000"
			' The last assignment wins, so these four show "0°" while the five fields below end
			' empty.
			BandInteger47.Text = "0°"
			BandLong45.Text = "0°"
			BandInteger49.Text = "0°"
			BandLong43.Text = "0°"
			BandInteger39.IsEnabled = True
			BandValueUpDown16.IsEnabled = True
			BandInteger47.IsEnabled = True
			BandLong45.IsEnabled = True
			BandInteger49.IsEnabled = True
			BandLong43.IsEnabled = True
			BandCombo51.IsEnabled = True
			BandButton53.IsEnabled = True
			BandInteger56.IsEnabled = False
			BandInteger58.IsEnabled = False
			BandInteger61.IsEnabled = False
			BandValueUpDown15.IsEnabled = False
			BandInteger63.IsEnabled = False
			BandCombo70.IsEnabled = False
			BandButton71.IsEnabled = False
			BandInteger56.Text = String.Empty
			BandInteger58.Text = String.Empty
			BandInteger61.Text = String.Empty
			BandValueUpDown15.Text = String.Empty
			BandInteger63.Text = String.Empty
			' Each of the three arrays must already hold at least six elements, or the reset stops
			' here.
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
			BandValueUpDown17.Text = "00000"
			BandValueUpDown18.Text = "00000"
			PopulateBandList()
			' Emptied after PopulateBandList, so BandList77 ends with no items.
			BandList77.Items.Clear()
			' The placeholder is added last and selected, so it counts toward the limit on the
			' next click.
			BandsCombo.Items.Add("New Band")
			BandsCombo.SelectedItem = BandsCombo.Items(BandsCombo.Items.Count - 1)
			BandsCombo.Focus()
			Bands_Available_1()
		Else
            MsgBox("No more than 50 bands allowed.")
		End If
		Catch ex As Exception
		End Try
	End Sub
		

End Class
