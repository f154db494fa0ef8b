Imports System.Data.SQLite
Imports System.Windows.Controls
Imports Xceed.Wpf.Toolkit

Partial Public NotInheritable Class User_artists
    Inherits UserControl

    ''' <summary>
    ''' Each field is Friend WithEvents so that other parts of this partial class can attach
    ''' handlers with Handles clauses. Assigning a different control to a field moves those handlers
    ''' to the new instance.
    ''' </summary>
    Friend WithEvents label171 As Label
    Friend WithEvents canadaUpDown As IntegerUpDown
    Friend WithEvents guatemalaUpDown As IntegerUpDown
    Friend WithEvents label173 As Label
    Friend WithEvents cubaUpDown As IntegerUpDown
    Friend WithEvents label174 As Label
    Friend WithEvents haitiUpDown As IntegerUpDown
    Friend WithEvents label175 As Label
    Friend WithEvents dominicanRepublicUpDown As IntegerUpDown
    Friend WithEvents label176 As Label
    Friend WithEvents hondurasUpDown As IntegerUpDown
    Friend WithEvents label177 As Label
    Friend WithEvents elSalvadorUpDown As IntegerUpDown
    Friend WithEvents label178 As Label
    Friend WithEvents nicaraguaUpDown As IntegerUpDown
    Friend WithEvents label179 As Label
    Friend WithEvents costaRicaUpDown As IntegerUpDown
    Friend WithEvents label180 As Label
    Friend WithEvents panamaUpDown As IntegerUpDown
    Friend WithEvents label181 As Label
    Friend WithEvents jamaicaUpDown As IntegerUpDown
    Friend WithEvents label182 As Label
    Friend WithEvents trinidadTobagoUpDown As IntegerUpDown
    Friend WithEvents label183 As Label
    Friend WithEvents bahamasUpDown As IntegerUpDown
    Friend WithEvents label184 As Label
    Friend WithEvents belizeUpDown As IntegerUpDown
    Friend WithEvents label185 As Label
    Friend WithEvents barbadosUpDown As IntegerUpDown
    Friend WithEvents northAmericaSlider As Slider
    Friend WithEvents label208 As Label
    Friend WithEvents label241 As Label
    ''' <summary>
    ''' fromNAUpDown and toNAUpDown hold the range that naRandomButton uses for the North American
    ''' countries.
    ''' </summary>
    Friend WithEvents fromNAUpDown As IntegerUpDown
    Friend WithEvents label242 As Label
    Friend WithEvents toNAUpDown As IntegerUpDown
    Friend WithEvents naRandomButton As Button
    Friend WithEvents artSAmericaCanvas As Canvas
    Friend WithEvents southAmericaMaxButton As Button
    Friend WithEvents southAmericaMinButton As Button
    Friend WithEvents label186 As Label
    Friend WithEvents brazilUpDown As IntegerUpDown
    Friend WithEvents label187 As Label
    Friend WithEvents colombiaUpDown As IntegerUpDown
    Friend WithEvents label188 As Label
    Friend WithEvents argentinaUpDown As IntegerUpDown
    Friend WithEvents label189 As Label
    Friend WithEvents peruUpDown As IntegerUpDown
    Friend WithEvents label190 As Label
    Friend WithEvents venezuelaUpDown As IntegerUpDown
    Friend WithEvents label191 As Label
    Friend WithEvents chileUpDown As IntegerUpDown
    Friend WithEvents label192 As Label
    Friend WithEvents ecuadorUpDown As IntegerUpDown
    Friend WithEvents label193 As Label
    Friend WithEvents boliviaUpDown As IntegerUpDown
    Friend WithEvents label194 As Label
    Friend WithEvents paraguayUpDown As IntegerUpDown
    Friend WithEvents southAmericaSlider As Slider
    Friend WithEvents label209 As Label
    Friend WithEvents label243 As Label
    ''' <summary>
    ''' fromSAUpDown and toSAUpDown hold the range that saRandomButton uses for the South American
    ''' countries.
    ''' </summary>
    Friend WithEvents fromSAUpDown As IntegerUpDown
    Friend WithEvents label244 As Label
    Friend WithEvents toSAUpDown As IntegerUpDown
    Friend WithEvents saRandomButton As Button
    Friend WithEvents contractsCanvas As Canvas
    Friend WithEvents label67 As Label
    Friend WithEvents normalLabelsComboBox As ComboBox
    Friend WithEvents separator7 As Separator
    Friend WithEvents bandMemberCheckBox As CheckBox
    Friend WithEvents label68 As Label
    Friend WithEvents whatBandComboBox As ComboBox
    Friend WithEvents label69 As Label
    Friend WithEvents clearLabels1Button As Button
    Friend WithEvents aiAssignedComboBox As ComboBox
End Class
