' Summary Report: number and total of the rentals, invoices and payments of the period; then each list.
Public Class frmDBPrint
    Inherits frmReportPrint

    Public Sub New()
        Text = "Summary Report"
        ReportViewer1.LocalReport.ReportEmbeddedResource = "drabeDex.DB.rdlc"
    End Sub

    Protected Overrides Async Function GetReportAsync(d1 As Date, d2 As Date) As Task(Of DataTable())
        Dim r = ByDate("AgreementNew/getAgreementNewbyDate", d1, d2), i = ByDate("Invoice/getInvoicebyDate", d1, d2), p = ByDate("Payment/getPaymentbyDate", d1, d2)
        Await Task.WhenAll(r, i, p)
        Dim s As New DataTable
        s.Columns.Add("Item")
        s.Columns.Add("Count", GetType(Integer))
        s.Columns.Add("Total", GetType(Decimal))
        s.Rows.Add("Rentals", r.Result.Rows.Count, Sum(r.Result.Select(), "invoiceTotal"))
        s.Rows.Add("Invoices", i.Result.Rows.Count, Sum(i.Result.Select(), "amount"))
        s.Rows.Add("Payments", p.Result.Rows.Count, Sum(p.Result.Select(), "paymentAmount"))
        Return {s, r.Result, i.Result, p.Result}
    End Function
End Class
