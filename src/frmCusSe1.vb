' The customer search of frmBooking1.
Public Class frmCusSe1
    Inherits frmCusSe

    Protected Overrides Function Booking() As Form
        Return frmBooking1
    End Function
End Class
