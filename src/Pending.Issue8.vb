' Temporary declarations so the build compiles while this issue is worked on; replaced by the real forms.
Public Class frmInvoice
    Inherits Form
End Class
Public Class frmInvoice1
    Inherits Form
End Class
Public Class frmInvoice2
    Inherits Form
End Class
Public Class frmPaymentNew
    Inherits Form
End Class
Public Class frmPayment1
    Inherits Form
End Class
Partial Class frmBooking
    Private Sub UpdateButtonStates()
    End Sub
    Private Sub InitializeDateTimePickers()
    End Sub
End Class
Partial Class frmBooking1
    Private Const DEFAULT_IMAGE As String = "20240409103048.jpg"
End Class
