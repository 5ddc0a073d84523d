' Customer List: every customer.
Public Class frmCusAllPrint
    Inherits frmReportPrint

    Public Sub New()
        Text = "Customer List"
        ReportViewer1.LocalReport.ReportEmbeddedResource = "drabeDex.CusAll.rdlc"
        Ranged = False
    End Sub

    Protected Overrides Async Function GetReportAsync(d1 As Date, d2 As Date) As Task(Of DataTable())
        Return {Await GetDataTableAsync("Customer/getCustomerlist")}
    End Function
End Class
