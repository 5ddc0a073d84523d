' Temporary declarations so the build compiles while this issue is worked on; replaced by the real forms.
Public Class frmCompanyInf
    Inherits Form
End Class
Public Class frmTaxandCharges
    Inherits Form
End Class
Public Class frmCCLX
    Inherits Form
End Class
Public Class General_Options
    Inherits Form
End Class
Public Class frmPassword
    Inherits Form
End Class
Public Class frmAbout
    Inherits Form
End Class
Public Class frmCLSZ
    Inherits Form
    Friend WithEvents Combo1 As New ComboBox
End Class
Public Class Item(Of T)
    Public Property Mc As T
    Public Sub New(value As T)
        Mc = value
    End Sub
End Class
