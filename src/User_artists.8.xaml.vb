Partial Public NotInheritable Class User_artists
    Inherits System.Windows.Controls.UserControl
    Implements System.Windows.Markup.IComponentConnector

    ''' <summary>
    ''' These fields are filled by name from the markup when it is connected, so each stays Nothing
    ''' until then, and renaming one means renaming its x:Name too. WithEvents lets Handles clauses
    ''' bind to them, so the country box raises its handler on change. Removing WithEvents from a
    ''' handled control stops the project compiling.
    ''' </summary>
    Friend WithEvents countryComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents separator1 As System.Windows.Controls.Separator
    Friend WithEvents label11 As System.Windows.Controls.Label
    ''' <summary>
    ''' IntegerUpDown.Value is a nullable Integer, so a cleared box gives Nothing rather than zero.
    ''' Every rating and ability box below must be read with that in mind.
    ''' </summary>
    Friend WithEvents liveUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label20 As System.Windows.Controls.Label
    Friend WithEvents genreComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents label21 As System.Windows.Controls.Label
    Friend WithEvents roleComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents label35 As System.Windows.Controls.Label
    Friend WithEvents currentRatingUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label36 As System.Windows.Controls.Label
    Friend WithEvents potentialRatingUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents superstarCheckBox As System.Windows.Controls.CheckBox
    Friend WithEvents oneHitWonderCheckBox As System.Windows.Controls.CheckBox
    Friend WithEvents separator5 As System.Windows.Controls.Separator
    Friend WithEvents label10 As System.Windows.Controls.Label
    Friend WithEvents language1ComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents label12 As System.Windows.Controls.Label
    Friend WithEvents language2ComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents label13 As System.Windows.Controls.Label
    Friend WithEvents language3ComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents label9 As System.Windows.Controls.Label
    Friend WithEvents recordingUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label14 As System.Windows.Controls.Label
    Friend WithEvents abilityUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label15 As System.Windows.Controls.Label
    Friend WithEvents dancingUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label16 As System.Windows.Controls.Label
    Friend WithEvents professionalismUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label17 As System.Windows.Controls.Label
    Friend WithEvents patienceUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label18 As System.Windows.Controls.Label
    Friend WithEvents creativityUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label19 As System.Windows.Controls.Label
    Friend WithEvents fashionUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label37 As System.Windows.Controls.Label
    Friend WithEvents charismaUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label45 As System.Windows.Controls.Label
    Friend WithEvents adaptabilityUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label46 As System.Windows.Controls.Label
    Friend WithEvents visualUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label47 As System.Windows.Controls.Label
    Friend WithEvents label48 As System.Windows.Controls.Label
    Friend WithEvents learningUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label49 As System.Windows.Controls.Label
    Friend WithEvents responsibilityUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label50 As System.Windows.Controls.Label
    Friend WithEvents confidenceUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label51 As System.Windows.Controls.Label
    Friend WithEvents egotismUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label52 As System.Windows.Controls.Label
    Friend WithEvents greedUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label53 As System.Windows.Controls.Label
    Friend WithEvents rebelliousnessUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label54 As System.Windows.Controls.Label
    Friend WithEvents writingUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label55 As System.Windows.Controls.Label
    Friend WithEvents label56 As System.Windows.Controls.Label
    Friend WithEvents productionUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    ''' <summary>
    ''' Ticking either of these boxes raises a handler through WithEvents, so the writing and
    ''' production values can change when they do.
    ''' </summary>
    Friend WithEvents canWriteCheckBox As System.Windows.Controls.CheckBox
    Friend WithEvents canProduceCheckBox As System.Windows.Controls.CheckBox
    Friend WithEvents label202 As System.Windows.Controls.Label
    Friend WithEvents role2ComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents label203 As System.Windows.Controls.Label
    Friend WithEvents role3ComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents label2 As System.Windows.Controls.Label
    Friend WithEvents secondRoleUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label213 As System.Windows.Controls.Label
    Friend WithEvents thirdRoleUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents countryImage As System.Windows.Controls.Image
    Friend WithEvents flag1Border As System.Windows.Controls.Border
    Friend WithEvents label220 As System.Windows.Controls.Label
    Friend WithEvents productionMelodyUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label221 As System.Windows.Controls.Label
    Friend WithEvents productionCommercialUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label222 As System.Windows.Controls.Label
    Friend WithEvents hiatusCheckBox As System.Windows.Controls.CheckBox
    Friend WithEvents label223 As System.Windows.Controls.Label
    Friend WithEvents label224 As System.Windows.Controls.Label
    ''' <summary>
    ''' SelectedDate is a nullable Date and is Nothing when no return date is picked. Nothing here
    ''' ties it to hiatusCheckBox, so a date can be set while the box is unticked, or left empty
    ''' while it is ticked.
    ''' </summary>
    Friend WithEvents hiatusReturnDatePicker As System.Windows.Controls.DatePicker
    Friend WithEvents separator2 As System.Windows.Controls.Separator
End Class
