Imports System.Data.SQLite
Imports System.Windows.Controls
Imports System.Windows.Controls.Primitives
Imports Xceed.Wpf.Toolkit

Partial Public NotInheritable Class User_artists

    Inherits UserControl

    ''' <summary>
    ''' These fields are WithEvents so that Handles clauses can bind to them. Assigning a different
    ''' control to a field moves its handlers to the new instance.
    ''' </summary>
    Friend WithEvents hiatusReasonComboBox As ComboBox
    Friend WithEvents importStatsButton As Button
    Friend WithEvents label225 As Label
    Friend WithEvents importStatsComboBox As ComboBox
    Friend WithEvents label226 As Label
    Friend WithEvents label227 As Label
    Friend WithEvents relationshipComboBox As ComboBox
    Friend WithEvents label228 As Label
    ''' <summary>
    ''' SelectedDate is Nullable(Of DateTime) and stays Nothing until a date is picked, so a
    ''' relationship can have no date.
    ''' </summary>
    Friend WithEvents relationshipDatePicker As DatePicker
    Friend WithEvents label229 As Label
    Friend WithEvents marriedComboBox As ComboBox
    Friend WithEvents endRelationshipButton As Button
    Friend WithEvents label230 As Label
    Friend WithEvents separator3 As Separator
    Friend WithEvents label195 As Label
    Friend WithEvents legendCheckBox As CheckBox
    Friend WithEvents label231 As Label
    ''' <summary>
    ''' IntegerUpDown.Value is Nullable(Of Integer) and becomes Nothing when the box is cleared.
    ''' Reading a follower count must handle that case as well as a number.
    ''' </summary>
    Friend WithEvents facebookUpDown As IntegerUpDown
    Friend WithEvents label232 As Label
    Friend WithEvents twitterUpDown As IntegerUpDown
    Friend WithEvents sexualityComboBox As ComboBox
    Friend WithEvents saveButton As Button
    Friend WithEvents reputationCanvas As Canvas
    Friend WithEvents artAfricaButton As Button
    Friend WithEvents label1 As Label
    Friend WithEvents artAsiaButton As Button
    Friend WithEvents artAustralasiaButton As Button
    Friend WithEvents artEuropeButton As Button
    Friend WithEvents artNAmericaButton As Button
    Friend WithEvents artSAmericaButton As Button
    ''' <summary>
    ''' This canvas holds one IntegerUpDown per African country, each declared after its caption
    ''' label. Every country value is nullable in the same way as the follower counts.
    ''' </summary>
    Friend WithEvents artAfricaCanvas As Canvas
    Friend WithEvents label22 As Label
    Friend WithEvents nigeriaUpDown As IntegerUpDown
    Friend WithEvents label23 As Label
    Friend WithEvents ethiopiaUpDown As IntegerUpDown
    Friend WithEvents label24 As Label
    Friend WithEvents egyptUpDown As IntegerUpDown
    Friend WithEvents label25 As Label
    Friend WithEvents congoUpDown As IntegerUpDown
    Friend WithEvents label26 As Label
    Friend WithEvents southAfricaUpDown As IntegerUpDown
    Friend WithEvents label27 As Label
    Friend WithEvents tanzaniaUpDown As IntegerUpDown
    Friend WithEvents label28 As Label
    Friend WithEvents kenyaUpDown As IntegerUpDown
    Friend WithEvents label29 As Label
    Friend WithEvents algeriaUpDown As IntegerUpDown
    Friend WithEvents label30 As Label
    Friend WithEvents ugandaUpDown As IntegerUpDown
    Friend WithEvents label31 As Label
    Friend WithEvents sudanUpDown As IntegerUpDown
    Friend WithEvents label32 As Label
    Friend WithEvents moroccoUpDown As IntegerUpDown
    Friend WithEvents label33 As Label
    Friend WithEvents ghanaUpDown As IntegerUpDown
    Friend WithEvents label34 As Label
    Friend WithEvents mozambiqueUpDown As IntegerUpDown
    Friend WithEvents label38 As Label
    Friend WithEvents ivoryCoastUpDown As IntegerUpDown
    Friend WithEvents label39 As Label
    Friend WithEvents madagascarUpDown As IntegerUpDown
    Friend WithEvents label40 As Label
    Friend WithEvents angolaUpDown As IntegerUpDown
    Friend WithEvents label41 As Label
    Friend WithEvents cameroonUpDown As IntegerUpDown
    Friend WithEvents label42 As Label
    Friend WithEvents nigerUpDown As IntegerUpDown
    Friend WithEvents label43 As Label
    Friend WithEvents burkinaFasoUpDown As IntegerUpDown
    Friend WithEvents label44 As Label
    Friend WithEvents maliUpDown As IntegerUpDown
    Friend WithEvents label77 As Label
    Friend WithEvents malawiUpDown As IntegerUpDown
    Friend WithEvents label78 As Label
    Friend WithEvents zambiaUpDown As IntegerUpDown
    Friend WithEvents label79 As Label
    Friend WithEvents senegalUpDown As IntegerUpDown
    Friend WithEvents label80 As Label
End Class
