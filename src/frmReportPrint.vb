Imports Microsoft.Reporting.WinForms
' The eight report forms inherit this one: each reads its data sets from the API as DataTables (DataSet1, DataSet2, …)
' and shows them in ReportViewer1 through the report definition its constructor names (src/*.rdlc). Reports over a
' period (Ranged) ask the date range first and load on "Show".
Public Class frmReportPrint
    Protected Ranged As Boolean = True

    Protected Overridable Function GetReportAsync(d1 As Date, d2 As Date) As Task(Of DataTable())
        Return Task.FromResult(New DataTable() {})
    End Function

    Private Sub frmReportPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Panel1.Visible = Ranged
        If Not Ranged Then Button1_Click(Nothing, Nothing)
    End Sub

    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim sets = Await GetReportAsync(DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
            ReportViewer1.LocalReport.DataSources.Clear()
            For i = 0 To sets.Length - 1
                ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource($"DataSet{i + 1}", sets(i)))
            Next
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show($"加载数据失败：{ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Protected Shared Function GetDataTableAsync(apiUrl As String) As Task(Of DataTable)
        Return frmContractPrint.GetDataTableAsync(apiUrl)
    End Function

    ' Route of a date-range query, e.g. Invoice/getInvoicebyDate/2024-04-01,2024-04-30 (both days included).
    Protected Shared Function ByDate(route As String, d1 As Date, d2 As Date) As Task(Of DataTable)
        Return GetDataTableAsync($"{route}/{d1:yyyy-MM-dd},{d2:yyyy-MM-dd}")
    End Function

    Protected Shared Function Sum(rows As IEnumerable(Of DataRow), column As String) As Decimal
        Return rows.Sum(Function(r) If(IsDBNull(r(column)), 0D, CDec(r(column))))
    End Function

    ' One row per distinct value of the key columns (all rows in one group when there are no keys): keys, Count, sums.
    Protected Shared Function Total(t As DataTable, keys As String(), ParamArray sums As String()) As DataTable
        Dim r As New DataTable
        For Each k In keys : r.Columns.Add(k) : Next
        r.Columns.Add("Count", GetType(Integer))
        For Each s In sums : r.Columns.Add(s, GetType(Decimal)) : Next
        For Each g In t.Select().GroupBy(Function(x) String.Join(vbTab, keys.Select(Function(k) x(k))))
            Dim v As New List(Of Object)(keys.Select(Function(k) g.First()(k)))
            v.Add(g.Count())
            v.AddRange(sums.Select(Function(s) CObj(Sum(g, s))))
            r.Rows.Add(v.ToArray())
        Next
        Return r
    End Function
End Class
