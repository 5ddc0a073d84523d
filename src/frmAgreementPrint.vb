''' <summary>
''' Three print forms derive from frmContractPrint; the first two override ContractNr to read
''' TextBox2 of the default frmBooking or frmBooking1 instance, and the third adds nothing.
''' </summary>
Public Class frmAgreementPrint
    Inherits frmContractPrint
    Protected Overrides Function ContractNr() As String
        Return frmBooking.TextBox2.Text
    End Function
End Class
Public Class frmAgreementPrint2
    Inherits frmContractPrint
    Protected Overrides Function ContractNr() As String
        Return frmBooking1.TextBox2.Text
    End Function
End Class
' Check_InNew works on frmContractlist.TextBox2, which frmContractPrint prints.
Public Class frmAgreementCheckInPrint
    Inherits frmContractPrint
End Class
