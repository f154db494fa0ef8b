' Stand-in for the Xceed WPF toolkit's numeric up-down boxes (not served by NuGet): a text box
' whose nullable Value is read from and written to its Text, so the two always agree. Text that
' is not a number reads as Value Nothing.
Imports System.Windows.Controls

Public Class NumericUpDown(Of T As Structure)
    Inherits TextBox

    Public Delegate Function Parser(text As String, ByRef result As T) As Boolean

    Private ReadOnly _tryParse As Parser

    Protected Sub New(tryParse As Parser)
        _tryParse = tryParse
    End Sub

    Public Property Value As T?
        Get
            Dim number As T = Nothing
            If _tryParse(Text, number) Then Return number
            Return Nothing
        End Get
        Set(value As T?)
            Text = If(value.HasValue, value.Value.ToString(), String.Empty)
        End Set
    End Property
End Class

Public Class IntegerUpDown
    Inherits NumericUpDown(Of Integer)

    Public Sub New()
        MyBase.New(AddressOf Integer.TryParse)
    End Sub
End Class

Public Class LongUpDown
    Inherits NumericUpDown(Of Long)

    Public Sub New()
        MyBase.New(AddressOf Long.TryParse)
    End Sub
End Class
