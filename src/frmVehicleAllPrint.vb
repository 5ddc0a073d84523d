' Equipment List: every equipment unit.
Public Class frmVehicleAllPrint
    Inherits frmReportPrint

    Public Sub New()
        Text = "Equipment List"
        Ranged = False
    End Sub

    Protected Overrides Async Function GetReportAsync(d1 As Date, d2 As Date) As Task(Of DataTable())
        Return {Await GetDataTableAsync("QCLBK/getQclbkEQlist")}
    End Function
End Class
