' Builds a printable contract report from data fetched over HTTP. On load, the form reads a
' contract number, starts five GET requests against paths prefixed with myUrl, and waits for them
' all to finish. Each JSON response becomes a DataTable, and the tables are bound to fixed report
' data set names before the viewer refreshes. Failed requests show an error and return an empty
' table.
Imports Newtonsoft.Json
Imports System.Net.Http
Imports Microsoft.Reporting.WinForms
Public Class frmContractPrint
    Public Class CanIn
        Public Property CanInId As Integer
        Public Property CompanyName As String
        Public Property Address As String
        Public Property Zip As String
        Public Property City As String
        Public Property State As String
        Public Property Country As String
        Public Property Phone As String
        Public Property Fax As String
        Public Property Email As String
        Public Property WebPage As String
        Public Property Notes As String
    End Class
    ''' <summary>
    ''' This client is shared by every instance and call, so header changes made in one call apply
    ''' to all requests.
    ''' </summary>
    Private Shared ReadOnly _httpClient As New HttpClient()
    ' 定义方法：从 API 加载数据并返回 DataTable
    Friend Shared Async Function GetDataTableAsync(apiUrl As String) As Threading.Tasks.Task(Of DataTable)
        Try
            ' 设置请求头
            _httpClient.DefaultRequestHeaders.Accept.Clear()
            _httpClient.DefaultRequestHeaders.Accept.Add(New System.Net.Http.Headers.MediaTypeWithQualityHeaderValue("application/json"))
            ' 发送 GET 请求
            Dim response As String = Await _httpClient.GetStringAsync($"{myUrl}{apiUrl}")
            ' The DataTable conversion expects the response to be a JSON array of objects.
            Return JsonConvert.DeserializeObject(Of DataTable)(response)
        Catch ex As Exception
            MessageBox.Show($"接口请求失败：{ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Returning an empty table instead of throwing lets the loader's WhenAll finish, so
            ' the report still renders with that data set empty.
            Return New DataTable
        End Try
    End Function

    ''' <summary>
    ''' Because this is Async Sub, exceptions must be caught here or they would escape to the UI
    ''' thread.
    ''' </summary>
    Private Async Sub LoadContractPrintData() Handles MyBase.Load
        Try

            ' 获取 Contractlist 窗体的 TextBox2 值，并增加空值和空字符串检查
            Dim textBox2Value As String = ContractNr()?.Trim()

            ' This also catches Nothing, which ?.Trim yields when ContractNr returns Nothing.
            If String.IsNullOrWhiteSpace(textBox2Value) Then
                MessageBox.Show("合同编号不能为空，请先选择合同！", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' All five requests start before any is awaited, so they run concurrently.
            Dim Task1 = GetDataTableAsync("CanIn/getCanInfor")
            Dim Task2 = GetDataTableAsync($"ChargesTax/getChargesTaxesByAGNR{textBox2Value}")
            Dim Task3 = GetDataTableAsync($"Payment/getPaymentbyAgreementNr/{textBox2Value}")
            Dim Task4 = GetDataTableAsync($"AgreementList/getAgreementListByAGNR{textBox2Value}")
            Dim Task5 = GetDataTableAsync($"AgreementNew/getByNr{textBox2Value}")

            ' 等待全部任务完成
            Await Task.WhenAll(Task1, Task2, Task3, Task4, Task5)

            '解决报错
            ReportViewer1.LocalReport.DataSources.Clear()
            ' 清空久绑定的数据源
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet2", Task1.Result))
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet3", Task2.Result))
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet4", Task3.Result))
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet7", Task4.Result))
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet8", Task5.Result))
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show($"加载数据失败：{ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' By default the number comes from TextBox2 on the default instance of frmContractlist.
    ''' </summary>
    Protected Overridable Function ContractNr() As String
        Return frmContractlist.TextBox2.Text
    End Function
    Protected Overrides Sub OnClosing(e As System.ComponentModel.CancelEventArgs)
        MyBase.OnClosing(e)
        ' The sandbox domain is released before the viewer is disposed.
        Me.ReportViewer1.LocalReport.ReleaseSandboxAppDomain()
        Me.ReportViewer1.Dispose()
        Me.Dispose()
    End Sub
End Class
