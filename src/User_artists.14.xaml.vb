Partial Public NotInheritable Class User_artists : Inherits System.Windows.Controls.UserControl
    Friend WithEvents separator8 As System.Windows.Controls.Separator
    Friend WithEvents label70 As System.Windows.Controls.Label
    Friend WithEvents xfactorCurrentContractComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents xfactorRoleComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents label72 As System.Windows.Controls.Label
    ''' <summary>
    ''' Xceed up-down Value properties are nullable, so an emptied box gives Nothing rather than
    ''' zero, and code that reads it must allow for that.
    ''' </summary>
    Friend WithEvents xfactorValueUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label73 As System.Windows.Controls.Label
    ''' <summary>
    ''' Salary, lump sum, marketing, advance and sign-on amounts use LongUpDown, so values above
    ''' Integer's 2,147,483,647 limit still fit. Royalty and tour-rate fields stay IntegerUpDown.
    ''' </summary>
    Friend WithEvents xfactorSalaryUpDown As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents label74 As System.Windows.Controls.Label
    Friend WithEvents label75 As System.Windows.Controls.Label
    Friend WithEvents xfactorContinentComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents label76 As System.Windows.Controls.Label
    Friend WithEvents xfactorCountryComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents label58 As System.Windows.Controls.Label
    Friend WithEvents label59 As System.Windows.Controls.Label
    ''' <summary>
    ''' These i360 fields repeat the albums, royalty and tour-rate settings of the standard contract
    ''' further down, for the all-rights contract. They add lump-sum and marketing amounts in place
    ''' of advance and sign-on.
    ''' </summary>
    Friend WithEvents i360AlbumsUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label60 As System.Windows.Controls.Label
    Friend WithEvents i360AlbumsRemainingUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label196 As System.Windows.Controls.Label
    Friend WithEvents i360LumpsumUpDown As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents i360RoyaltyUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label197 As System.Windows.Controls.Label
    Friend WithEvents i360TourRateUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label198 As System.Windows.Controls.Label
    Friend WithEvents i360AlbumMarketingUpDown As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents label199 As System.Windows.Controls.Label
    Friend WithEvents label200 As System.Windows.Controls.Label
    Friend WithEvents i360TourMarketingUpDown As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents label201 As System.Windows.Controls.Label
    Friend WithEvents labels360ComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents clearLabels2Button As System.Windows.Controls.Button
    Friend WithEvents enable360CheckBox As System.Windows.Controls.CheckBox
    Friend WithEvents label57 As System.Windows.Controls.Label
    Friend WithEvents clearLabelsButton As System.Windows.Controls.Button
    Friend WithEvents label61 As System.Windows.Controls.Label
    Friend WithEvents albumsUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label62 As System.Windows.Controls.Label
    Friend WithEvents albumsRemainingUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label63 As System.Windows.Controls.Label
    Friend WithEvents advanceUpDown As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents label64 As System.Windows.Controls.Label
    Friend WithEvents signonUpDown As Xceed.Wpf.Toolkit.LongUpDown
    Friend WithEvents label65 As System.Windows.Controls.Label
    Friend WithEvents royaltyUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label66 As System.Windows.Controls.Label
    Friend WithEvents tourRateUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents deleteAllButton As System.Windows.Controls.Button
    Friend WithEvents filtersButton As System.Windows.Controls.Button
    Friend WithEvents filtersBorder As System.Windows.Controls.Border
    Friend WithEvents filtersCanvas As System.Windows.Controls.Canvas
    Friend WithEvents label210 As System.Windows.Controls.Label
    Friend WithEvents label211 As System.Windows.Controls.Label
    Friend WithEvents nameSearchTextBox As System.Windows.Controls.TextBox
    Friend WithEvents searchButton As System.Windows.Controls.Button
    Friend WithEvents label212 As System.Windows.Controls.Label
    Friend WithEvents filterGenderComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents label214 As System.Windows.Controls.Label
    Friend WithEvents filterGenreComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents label215 As System.Windows.Controls.Label
    Friend WithEvents filterContinentComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents label216 As System.Windows.Controls.Label
    ''' <summary>
    ''' The A and B boxes form one range for the ability picked in filterAbility1ComboBox.
    ''' </summary>
    Friend WithEvents filterAbility1AUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents filterAbility1BUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label217 As System.Windows.Controls.Label
    Friend WithEvents filterAbility1ComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents label218 As System.Windows.Controls.Label
    ''' <summary>
    ''' These form a second, separate range for the ability picked in filterAbility2ComboBox, so two
    ''' abilities can be filtered at once.
    ''' </summary>
    Friend WithEvents filterAbility2AUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents filterAbility2BUpDown As Xceed.Wpf.Toolkit.IntegerUpDown
    Friend WithEvents label219 As System.Windows.Controls.Label
    Friend WithEvents filterAbility2ComboBox As System.Windows.Controls.ComboBox
    Friend WithEvents applyFilterButton As System.Windows.Controls.Button
End Class
