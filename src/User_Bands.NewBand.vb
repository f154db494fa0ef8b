' Clears the band editor back to its defaults when the New Band button is clicked, and lists a
' "New Band" placeholder in lBands as the selected entry. The handler switches the thread's
' cultures, hides the member, contract and art panels, and resets text fields, combo boxes, check
' boxes and the three slot arrays. It then calls the reputation resets and list-filling helpers in
' turn. Work runs only while lBands holds fewer than 51 items; otherwise a message is shown
' instead.
Imports System.Globalization
Imports System.Threading

Partial Public NotInheritable Class User_Bands
    Inherits System.Windows.Controls.UserControl
	
	Dim SlotTextsOne(6) As String : Dim SlotTextsTwo(6) As String : Dim SlotTextsThree(6) As String

	Public Sub New()
		InitializeComponent()
	End Sub
	
	Private Sub OnNewBandClick(sender As Object, e As System.Windows.RoutedEventArgs) Handles bNewBand.Click
		' Both cultures of the current thread become French with user overrides, and nothing here
		' sets them back, so later formatting on this thread uses them too.
		Thread.CurrentThread.CurrentCulture = New CultureInfo("fr-FR", True)
		Thread.CurrentThread.CurrentUICulture = New CultureInfo("fr-FR", True)
		' Any exception ends the reset, keeping whatever fields were already changed, and shows
		' its message.
		Try
		' Count - 1 < 50 holds for up to 50 items: with 50 listed, 49 < 50 and the reset runs;
		' with 51, 50 < 50 fails and the message below appears.
		If Me.lBands.Items.Count -1 < 50 Then 
			' PopulateLabelBoxes runs here and once more at the end, after lBands gets its
			' placeholder.
			PopulateLabelBoxes()
			Me.bandHelpText.Visibility = Windows.Visibility.Visible
			Me.bBandMembers.Visibility = Windows.Visibility.Collapsed
			cContracts.Visibility = Windows.Visibility.Collapsed
			CBandMembers.Visibility = Windows.Visibility.Collapsed
			cArt_Africa.Visibility = Windows.Visibility.Collapsed
			cArt_Asia.Visibility = Windows.Visibility.Collapsed
			cArt_Australasia.Visibility = Windows.Visibility.Collapsed
			cArt_Europe.Visibility = Windows.Visibility.Collapsed
			cArt_NAmerica.Visibility = Windows.Visibility.Collapsed
			cArt_SAmerica.Visibility = Windows.Visibility.Collapsed
			txtBandName.Text = String.Empty
			cboContinent.SelectedIndex = 0
			cboCountry.SelectedIndex = 0
			' Language 1 is set to the second entry, while languages 2 and 3 are left with no
			' selection.
			cboLanguage1.SelectedIndex = 1
			cboLanguage2.SelectedIndex = -1
			cboLanguage3.SelectedIndex = -1
			cboGenre.SelectedIndex = 0
			ILive.Text = "0°"
			IRecording.Text = "0°"
			iAbility.Text = "0°"
			iDancing.Text = "0°"
			iLearning.Text = "0°"
			iResponsibility.Text = "0°"
			iConfidence.Text = "0°"
			iProfessionalism.Text = "0°"
			iPatience.Text = "0°"
			iCreativity.Text = "0°"
			iFashion.Text = "0°"
			iEgotism.Text = "0°"
			iGreed.Text = "0°"
			iRebelliousness.Text = "0°"
			iCharisma.Text = "0°"
			iAdaptability.Text = "0°"
			iVisual.Text = "0°"
			iCurrentRating.Text = "0°"
			iPotentialRating.Text = "0°"
			chkSuperstar.IsChecked = False
			chk1HitWonder.IsChecked = False
			' Each reputation reset receives this click's sender and arguments.
			ResetAfricaReputation(sender, e) 
			ResetAsiaReputation(sender, e) 
			ResetOceaniaReputation(sender, e)
			ResetEuropeReputation(sender, e)
			ResetNorthAmericaReputation(sender, e) 
			ResetSouthAmericaReputation(sender, e)
			iAlbums.Text = "00000"
			iAlbumsRemaining.Text = "00000"
			iRoyalty.Text = "00000"
			iSignon.Text = "00000"
			iTourRate.Text = "00000"
			iAdvance.Text = "00000"
			i360_Albums.Text = "00000"
			i360_AlbumsRemaining.Text = "00000"
			i360_Royalty.Text = "00000"
			i360_Lumpsum.Text = "00000"
			i360_TourRate.Text = "00000"
			cbo360Labels.SelectedIndex = -1
			cboNormal_Labels.SelectedIndex = -1
			iAlbums.Text = "00000"
			iAlbumsRemaining.Text = "00000"
			' These override the 00000 written above, so royalty, sign-on, tour rate and advance
			' end showing 0°, while both album counts keep 00000.
			iRoyalty.Text = "0°"
			iSignon.Text = "0°"
			iTourRate.Text = "0°"
			iAdvance.Text = "0°"
			' The standard contract controls are enabled and the 360 ones disabled, so the form
			' starts in standard-contract mode.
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
			' The 360 fields end empty, overriding the 00000 set earlier.
			i360_Albums.Text = String.Empty
			i360_AlbumsRemaining.Text = String.Empty
			i360_Royalty.Text = String.Empty
			i360_Lumpsum.Text = String.Empty
			i360_TourRate.Text = String.Empty
			' Each of the three arrays holds indexes 0 to 6; the reset empties 0 to 5, and index 6
			' keeps its text.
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
			iFacebook.Text = "00000"
			iTwitter.Text = "00000"
			PopulateBandTypes()
			' Emptied after PopulateBandTypes, so lMembertype ends with no items.
			lMembertype.Items.Clear()
			' A placeholder left by an earlier click is dropped, so only one is listed. It is added
			' last and selected, so it counts toward the limit on the next click.
			lBands.Items.Remove("New Band")
			lBands.Items.Add("New Band")
			' The last item is the placeholder just added, so it becomes the selection.
			lBands.SelectedItem = lBands.Items(lBands.Items.Count - 1)
			lBands.Focus()
			PopulateLabelBoxes()
		Else
            MsgBox("No more than 50 bands allowed.")
		End If
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub
		

End Class
