' Equipment List: every equipment unit.
Public Class frmVehicleAllPrint
    Inherits frmReportPrint

    ''' <summary>
    ''' Setting Ranged to False makes the base Load hide the date panel and load the report at once.
    ''' </summary>
    Public Sub New()
        Text = "Equipment List"
        ReportViewer1.LocalReport.ReportEmbeddedResource = "drabeDex.VehicleAll.rdlc"
        Ranged = False
    End Sub

    Protected Overrides Async Function GetReportAsync(d1 As Date, d2 As Date) As Task(Of DataTable())
        ' Ignores both dates and returns one table, which is bound as DataSet1.
        Return {Await GetDataTableAsync("QCLBK/getQclbkEQlist")}
    End Function
End Class
