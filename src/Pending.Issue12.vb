' Temporary declarations so the build compiles while this issue is worked on; replaced by the real forms.
Public Class frmInvoiceShowDate
    Inherits Form
End Class
Public Class frmInvoicePrint
    Inherits Form
End Class
Public Class frmPaymentsList
    Inherits Form
End Class
