' Loads the agreements due back today from a web API into a grid and can export that grid to an
' Excel file. On load, a shared HttpClient fetches JSON, which is deserialized into AgreementNew
' rows and bound to DataGridView1 through BindingSource1. The column headers are then set by
' position. The export button copies headers and cell text out of the grid into plain string
' lists, then writes them to a new workbook through late-bound Excel automation, and releases
' every COM object afterwards.
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.ComponentModel
Imports Newtonsoft.Json

Public Class frmReturnSummary

    ''' <summary>
    ''' Shape of each JSON record returned by the API. The grid builds one column per property in
    ''' declaration order, so SetDgvHeader's indices 0 to 24 depend on these 25 properties keeping
    ''' this order.
    ''' </summary>
    Public Class AgreementNew
        Public Property AgreementNewId As Decimal
        Public Property AgreementNr As String
        Public Property ActionType As String

        Public Property CusNr As String
        Public Property Fname As String
        Public Property Lname As String
        Public Property Cell As String
        Public Property Email As String
        Public Property Address As String

        Public Property DepositMethod As String
        ''' <summary>
        ''' Money fields are nullable so missing or null JSON values deserialize without error and
        ''' show as empty cells.
        ''' </summary>
        Public Property DepositAmount As Decimal?
        Public Property CreditCardType As String
        Public Property CreditCardNr As String
        Public Property RentTotal As Decimal?
        Public Property OtherCharges As Decimal?
        Public Property ChangesTotal As Decimal?
        Public Property Ethcharges As Decimal?
        Public Property RenewalCharges As Decimal?
        Public Property DiscountTotal As Decimal?
        Public Property TaxTotal As Decimal?
        Public Property InvoiceTotal As Decimal?
        Public Property AmountPaid As Decimal?
        Public Property AmountDue As Decimal?
        Public Property Status As String
        Public Property Notes As String
    End Class

    ''' <summary>
    ''' One client is shared by every instance of the form, so the base address is set only once and
    ''' later loads reuse it.
    ''' </summary>
    Private Shared ReadOnly _client As New HttpClient()

    Private Async Sub frmReturnSummary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Any failure in the fetch is already handled inside ShowContractTodayReturn, so this
            ' catch covers only what escapes it.
            Await ShowContractTodayReturn()
        Catch ex As Exception
            MessageBox.Show(String.Format("加载数据失败：{0}", ex.Message), "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Async Function ShowContractTodayReturn() As Task
        Try
            ' BaseAddress can only be assigned before the first request, so it is set once from
            ' myUrl and left alone on later loads.
            If _client.BaseAddress Is Nothing Then
                _client.BaseAddress = New Uri(myUrl)
            End If
            ' Default headers are shared across the client, so Accept is cleared before adding
            ' JSON to avoid piling up duplicate values on each load.
            _client.DefaultRequestHeaders.Accept.Clear()
            _client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))
            Dim json As String = Await _client.GetStringAsync("AgreementNew/getByTodaysreturn")

            Dim agreements As List(Of AgreementNew)
            ' If the body is the JSON literal null, agreements is Nothing, no columns are
            ' generated, and SetDgvHeader's Columns(0) throws, which ends up in the catch below.
            agreements = JsonConvert.DeserializeObject(Of List(Of AgreementNew))(json)

            BindingSource1.DataSource = agreements
            DataGridView1.DataSource = BindingSource1

            ' Must run after binding, because the columns only exist once the data source has been
            ' assigned.
            SetDgvHeader()
        Catch ex As Exception
            MessageBox.Show(String.Format("获取数据失败：{0}", ex.Message), "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function

    Private Sub SetDgvHeader()
        With DataGridView1
            .Columns(0).HeaderText = "ID"
            .Columns(1).HeaderText = "Contract#"
            .Columns(2).HeaderText = "ActionType"
            .Columns(3).HeaderText = "Customer Number"
            .Columns(4).HeaderText = "Company Name"

            .Columns(5).HeaderText = "Customer Name"
            .Columns(6).HeaderText = "Phone Number"
            .Columns(7).HeaderText = "Email"
            .Columns(8).HeaderText = "Address"

            .Columns(9).HeaderText = "Deposit Method"
            .Columns(10).HeaderText = "Deposit Amount"
            .Columns(11).HeaderText = "CreditCard Type"
            .Columns(12).HeaderText = "CreditCard#"
            .Columns(13).HeaderText = "Total rent"

            .Columns(14).HeaderText = "Others Charges"
            .Columns(15).HeaderText = "Charges Total"
            .Columns(16).HeaderText = "Exceeded Charges"
            .Columns(17).HeaderText = "Renewal amount"
            .Columns(18).HeaderText = "Discount Total"
            .Columns(19).HeaderText = "Tax Total"
            .Columns(20).HeaderText = "Invoice Total"

            .Columns(21).HeaderText = "Amount Paid"
            .Columns(22).HeaderText = "Amount Due"
            .Columns(23).HeaderText = "Status"
            .Columns(24).HeaderText = "Notes"
        End With
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Using sfd As New SaveFileDialog()
                sfd.Filter = "Excel 97-2003 (*.xls)|*.xls|Excel (*.xlsx)|*.xlsx"
                sfd.Title = "Excel"
                ' Suggests a name of an underscore plus a 14-digit local timestamp, and the chosen
                ' filter supplies the extension.
                sfd.FileName = String.Format("_{0:yyyyMMddHHmmss}", DateTime.Now)

                If sfd.ShowDialog() <> DialogResult.OK Then
                    Return
                End If

                Dim filePath As String = sfd.FileName

                Dim headers As New List(Of String)()
                Dim rows As New List(Of List(Of String))()

                ' Grid access must happen on the UI thread, so off-thread callers marshal the same
                ' copy loop through Invoke. Both branches fill the same headers and rows lists.
                If DataGridView1.InvokeRequired Then
                    DataGridView1.Invoke(New Action(Sub()
                                                        For Each col As DataGridViewColumn In DataGridView1.Columns
                                                            headers.Add(col.HeaderText)
                                                        Next

                                                        For Each dgvR As DataGridViewRow In DataGridView1.Rows
                                                            ' The placeholder row for new entries is skipped so
                                                            ' it never becomes an empty line in the export.
                                                            If Not dgvR.IsNewRow Then
                                                                Dim rowData As New List(Of String)()
                                                                For Each cell As DataGridViewCell In dgvR.Cells
                                                                    ' Null cells become empty strings, so every row
                                                                    ' holds exactly one string per grid column and
                                                                    ' rows(r)(c) below stays in range.
                                                                    rowData.Add(If(cell.Value IsNot Nothing, cell.Value.ToString(), ""))
                                                                Next
                                                                rows.Add(rowData)
                                                            End If
                                                        Next
                                                    End Sub))
                Else
                    For Each col As DataGridViewColumn In DataGridView1.Columns
                        headers.Add(col.HeaderText)
                    Next

                    For Each dgvR As DataGridViewRow In DataGridView1.Rows
                        If Not dgvR.IsNewRow Then
                            Dim rowData As New List(Of String)()
                            For Each cell As DataGridViewCell In dgvR.Cells
                                rowData.Add(If(cell.Value IsNot Nothing, cell.Value.ToString(), ""))
                            Next
                            rows.Add(rowData)
                        End If
                    Next
                End If

                ' The dialog has already closed by this point, so an empty grid only shows a
                ' notice and no file is written.
                If rows.Count = 0 Then
                    MessageBox.Show("没有可导出的数据！", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return
                End If

                Dim excelApp As Object = Nothing
                Dim workBook As Object = Nothing
                Dim workSheet As Object = Nothing

                Try

                    ' Excel is late-bound through COM, so these member calls resolve at run time,
                    ' and this line fails if Excel is not installed.
                    excelApp = CreateObject("Excel.Application")
                    ' Alerts are turned off so saving over an existing file, or in the older xls
                    ' format, does not block on a hidden prompt.
                    excelApp.DisplayAlerts = False
                    excelApp.Visible = False
                    workBook = excelApp.Workbooks.Add()
                    workSheet = workBook.Worksheets(1)

                    For col As Integer = 0 To headers.Count - 1
                        workSheet.Cells(1, col + 1) = headers(col)
                    Next

                    For r As Integer = 0 To rows.Count - 1
                        For c As Integer = 0 To headers.Count - 1
                            ' Spreadsheet indices start at 1 and row 1 holds the headers, so data
                            ' row r = 0 goes to sheet row 2 and column c = 0 goes to column 1.
                            workSheet.Cells(r + 2, c + 1) = rows(r)(c)
                        Next
                    Next

                    SaveWorkbookAs(workBook, filePath)
                    MessageBox.Show(String.Format("导出成功！{0}{1}", Environment.NewLine, filePath), "完成", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Finally
                    If workBook IsNot Nothing Then
                        workBook.Close()
                    End If

                    If excelApp IsNot Nothing Then
                        excelApp.Quit()
                    End If

                    ' References are released in reverse order of acquisition, worksheet first and
                    ' application last, after Close and Quit have run.
                    If workSheet IsNot Nothing Then
                        If Runtime.InteropServices.Marshal.IsComObject(workSheet) Then Runtime.InteropServices.Marshal.ReleaseComObject(workSheet)
                    End If
                    If workBook IsNot Nothing Then
                        If Runtime.InteropServices.Marshal.IsComObject(workBook) Then Runtime.InteropServices.Marshal.ReleaseComObject(workBook)
                    End If
                    If excelApp IsNot Nothing Then
                        If Runtime.InteropServices.Marshal.IsComObject(excelApp) Then Runtime.InteropServices.Marshal.ReleaseComObject(excelApp)
                    End If

                    workSheet = Nothing
                    workBook = Nothing
                    excelApp = Nothing

                    ' Collecting and waiting for finalizers clears any remaining runtime wrappers
                    ' for the COM objects, so the Excel process can exit.
                    GC.Collect()
                    GC.WaitForPendingFinalizers()
                End Try
            End Using
        Catch ex As Exception
            MessageBox.Show(String.Format("导出失败：{0}", ex.Message), "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frmReturnSummary_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
    End Sub
End Class
