' Rentals By Date: the contracts picked up in the period, and their totals.
Public Class frmRentalsByDatePrint
    Inherits frmReportPrint

    Public Sub New()
        Text = "Rentals By Date"
        ReportViewer1.LocalReport.ReportEmbeddedResource = "drabeDex.RentalsByDate.rdlc"
    End Sub

    Protected Overrides Async Function GetReportAsync(d1 As Date, d2 As Date) As Task(Of DataTable())
        Dim t = Await ByDate("AgreementNew/getAgreementNewbyDate", d1, d2)
        Return {t, Total(t, {}, "invoiceTotal", "amountPaid", "amountDue")}
    End Function
End Class
