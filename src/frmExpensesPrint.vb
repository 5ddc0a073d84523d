' Equipment maintenance records of the period, and their total per unit.
Public Class frmExpensesPrint
    Inherits frmReportPrint

    Public Sub New()
        Text = "Equipment maintenance records"
        ReportViewer1.LocalReport.ReportEmbeddedResource = "drabeDex.Expenses.rdlc"
    End Sub

    Protected Overrides Async Function GetReportAsync(d1 As Date, d2 As Date) As Task(Of DataTable())
        Dim t = Await GetDataTableAsync("OtherFee/getOtherFeelist"), v = t.Clone()
        For Each r As DataRow In t.Rows
            If Not IsDBNull(r("dateOn")) AndAlso CDate(r("dateOn")).Date >= d1 AndAlso CDate(r("dateOn")).Date <= d2 Then v.ImportRow(r)
        Next
        Return {v, Total(v, {"serialNumber"}, "amount")}
    End Function
End Class
