''' <summary>
''' Wraps a single value of any type in the settable property Mc.
''' </summary>
Public Class Item(Of T)
    Public Property Mc As T

    Public Sub New(value As T)
        Mc = value
    End Sub
End Class
