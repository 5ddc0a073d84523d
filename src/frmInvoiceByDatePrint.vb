' Invoice By Date: the invoices dated in the period, and their totals.
Public Class frmInvoiceByDatePrint
    Inherits frmReportPrint

    Public Sub New()
        Text = "Invoice By Date"
        ReportViewer1.LocalReport.ReportEmbeddedResource = "drabeDex.InvoiceByDate.rdlc"
    End Sub

    Protected Overrides Async Function GetReportAsync(d1 As Date, d2 As Date) As Task(Of DataTable())
        Dim t = Await ByDate("Invoice/getInvoicebyDate", d1, d2)
        Return {t, Total(t, {}, "amount", "payments", "balanceDue")}
    End Function
End Class
