' Temporary declarations so the build compiles while this issue is worked on; replaced by the real forms.
Public Class frmVehicleAllPrint
    Inherits Form
End Class
Public Class frmCusAllPrint
    Inherits Form
End Class
Public Class frmExpensesPrint
    Inherits Form
End Class
Public Class frmRentalsByDatePrint
    Inherits Form
End Class
Public Class frmRentalsByVehiclePrint
    Inherits Form
End Class
Public Class frmRentalsGroupByCustomerPrint
    Inherits Form
End Class
Public Class frmInvoiceByDatePrint
    Inherits Form
End Class
Public Class frmDBPrint
    Inherits Form
End Class
