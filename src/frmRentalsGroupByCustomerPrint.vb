' Rentals By Customer: per customer, the number and totals of the contracts picked up in the period; then the contracts.
Public Class frmRentalsGroupByCustomerPrint
    Inherits frmReportPrint

    Public Sub New()
        Text = "Rentals By Customer"
        ReportViewer1.LocalReport.ReportEmbeddedResource = "drabeDex.RentalsGroupByCustomer.rdlc"
    End Sub

    Protected Overrides Async Function GetReportAsync(d1 As Date, d2 As Date) As Task(Of DataTable())
        Dim t = Await ByDate("AgreementNew/getAgreementNewbyDate", d1, d2)
        Return {Total(t, {"cusNr", "fname", "lname"}, "invoiceTotal", "amountPaid", "amountDue"), t}
    End Function
End Class
