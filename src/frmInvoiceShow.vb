' Shows invoices and their payments, fetched as JSON from a web service, in two linked grids, and
' lets the user search, delete invoices, cancel payments, print and export to Excel. One
' HttpClient is created in the constructor and serves every request. Each Show helper fetches,
' deserializes and binds through a BindingSource, and then reapplies headers and formats, so
' configuration must follow binding. Column 2 of the invoice grid holds the invoice number that
' drives the payment grid: load, activation, clicks and deletes read it and call ShowPaymentByNr.
' Toolbar buttons are reset from the login form's group list on Load and on every Activated, and
' closing the form releases the Excel instance and the HttpClient.
Imports System.ComponentModel
Imports System.Globalization
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Runtime.InteropServices
Imports Newtonsoft.Json

Public Partial Class frmInvoiceShow
    ' 添加必要的私有字段
    Private _isLoading As Boolean = False
    ''' <summary>
    ''' Shared by every request in the form; created once in the constructor and disposed and set to
    ''' Nothing in CleanupResources.
    ''' </summary>
    Private _httpClient As HttpClient
    ''' <summary>
    ''' Holds an Excel instance only while ExportToExcelFile runs, so CleanupResources can release
    ''' it if the form closes while one is live; the export in ToolStripButton4_Click keeps its own
    ''' local instance instead.
    ''' </summary>
    Private _excelApp As Object = Nothing

    Public Sub New()
        InitializeComponent()
        ' Must run after InitializeComponent and before Load, because the Load handler's first
        ' fetch goes through _httpClient.
        InitializeHttpClient()
    End Sub

    Private Sub InitializeHttpClient()
        ' Relative paths such as "Invoice/getInvoicelist" used by the fetch helpers are resolved
        ' against this base address.
        _httpClient = New HttpClient() With {
        .BaseAddress = New Uri(myUrl)
    }
        ' Clearing first leaves JSON as the only accepted media type sent with each request.
        _httpClient.DefaultRequestHeaders.Accept.Clear()
        _httpClient.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))
        ' A request running longer than 30 seconds is cancelled with an exception, which each
        ' caller's Catch turns into an error box through ShowError.
        _httpClient.Timeout = TimeSpan.FromSeconds(30)
    End Sub



    '触发关闭窗体事件，释放所有资源
    Private Sub frmInvoiceShow_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Runs before the form is disposed, so the Excel COM object and the HttpClient are
        ' released while their fields still hold them.
        CleanupResources()
        Me.Dispose()
    End Sub

    '释放资源
    Private Sub CleanupResources()
        Try
            ' 清理Excel对象
            If _excelApp IsNot Nothing Then
                ' Only a COM object has a runtime-callable wrapper to release; ReleaseComObject
                ' throws for anything else, hence the check.
                If System.Runtime.InteropServices.Marshal.IsComObject(_excelApp) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(_excelApp)
                _excelApp = Nothing
            End If

            ' 清理并释放HttpClient
            If _httpClient IsNot Nothing Then
                _httpClient.Dispose() ' 释放资源
                _httpClient = Nothing ' 避免重复释放
            End If

            ' 触发垃圾回收
            GC.Collect()
            ' Waiting for finalizers after the collection lets COM wrappers that were merely
            ' unreachable finish their cleanup before the form goes away.
            GC.WaitForPendingFinalizers()
        Catch ex As Exception
            ' 记录清理异常，但不影响主流程
            Debug.WriteLine($"Error cleaning up resources: {ex.Message}")
        End Try
    End Sub

    '设置用户权限
    Private Sub SetUserPermissions()
        Try
            ' The group list is a comma-separated string of menu IDs, and each ID is searched with
            ' a comma on both sides, so the list must start and end with a comma: ",207,211,"
            ' enables both IDs, while ",207,211" matches 207 only.
            Dim Groups As String = LoginForm.Label5.Text
            Dim i As Integer

            ' 默认禁用所有按钮
            DisableAllButtons()

            ' 遍历菜单ID，检查用户权限并应用权限
            For i = 205 To 212
                ' InStr returns 0 when the text is absent; vbTextCompare makes the search
                ' case-insensitive, which has no effect on digits.
                If InStr(1, Groups, "," & CStr(i) & ",", vbTextCompare) > 0 Then
                    EnableMenuByPermission(i)
                End If
            Next
        Catch ex As Exception
            ShowError("SetUserPermissions", ex)
        End Try
    End Sub
    ''' <summary>
    ''' ToolStripButton5 and ToolStripButton9 are not touched here and keep whatever state the
    ''' designer gave them.
    ''' </summary>
    Private Sub DisableAllButtons()
        ToolStripButton1.Enabled = False
        ToolStripButton2.Enabled = False
        ToolStripButton3.Enabled = False
        ToolStripButton4.Enabled = False
        ToolStripButton6.Enabled = False
        ToolStripButton8.Enabled = False
        ToolStripButton12.Enabled = False

    End Sub

    ' 简化的权限设置逻辑
    Private Sub EnableMenuByPermission(ByVal permissionId As Integer)
        ' Only IDs 207, 208, 209 and 211 map to buttons; 205, 206, 210 and 212 pass through
        ' without effect. Each case only enables, so a list with several IDs gets the union of
        ' their buttons.
        Select Case permissionId
            Case 211 ' Add
                ToolStripButton1.Enabled = True
                ToolStripButton6.Enabled = True
            Case 209 ' Modify
                ToolStripButton2.Enabled = True
            Case 208 ' Print / Export
                ToolStripButton3.Enabled = True
                ToolStripButton4.Enabled = True
            Case 207 ' Delete
                ToolStripButton8.Enabled = True
                ToolStripButton12.Enabled = True
        End Select
    End Sub


    Private Sub ConfigureInvoiceGridView()
        If DataGridView1.Columns.Count = 0 Then Return

        Dim headers = New String() {
        "ID", "Contract#", "Invoice#", "Bill To",
        "Address", "Cell Phone", "Email", "Date",
        "Description", "Deposit", "Discount", "Tax",
        "SubTotal", "Amount Paid", "Balance Due"
    }

        ' Math.Min stops at whichever is shorter, so a grid with fewer columns leaves the extra
        ' headers unused instead of throwing; 15 headers and 15 Invoice properties give indices 0
        ' to 14.
        For i = 0 To Math.Min(headers.Length - 1, DataGridView1.Columns.Count - 1)
            DataGridView1.Columns(i).HeaderText = headers(i)
        Next

        ' 配置货币列
        Dim currencyColumns As Integer() = {9, 10, 11, 12, 13, 14} ' Deposit, Discount, Tax, etc.
        For Each colIndex In currencyColumns
            If colIndex < DataGridView1.Columns.Count Then
                ' C2 shows two decimals with the current culture's currency symbol but leaves the
                ' cell value unchanged: a Deposit of 1234.5 displays as $1,234.50 under en-US, yet
                ' the export writes 1234.5.
                DataGridView1.Columns(colIndex).DefaultCellStyle.Format = "C2"
                DataGridView1.Columns(colIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End If
        Next
    End Sub

    Private Sub ConfigurePaymentGridView()
        If DataGridView2.Columns.Count = 0 Then Return

        Dim headers = New String() {
        "ID", "Invoice#", "Date", "Payment Type",
        "Payment Amount", "Details", "Credit Card Type",
        "Name On Card", "Credit Card Number"
    }

        For i = 0 To Math.Min(headers.Length - 1, DataGridView2.Columns.Count - 1)
            DataGridView2.Columns(i).HeaderText = headers(i)
        Next

        ' 配置货币列
        If DataGridView2.Columns.Count > 4 Then
            ' Column 4 is PaymentAmount by the header order; the count check keeps a narrower grid
            ' from throwing.
            DataGridView2.Columns(4).DefaultCellStyle.Format = "C2"
            DataGridView2.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        End If
    End Sub

    ' 添加统一的错误处理方法
    Private Sub ShowError(ByVal methodName As String, ByVal ex As Exception)
        ' The user sees only the message, while the debug output gets the full exception text
        ' including the stack trace.
        MessageBox.Show($"Error in {methodName}: {ex.Message}",
                       "Error",
                       MessageBoxButtons.OK,
                       MessageBoxIcon.Error)
        Debug.WriteLine($"Error in {methodName}: {ex.ToString()}")
    End Sub

    ' 添加安全的数值转换方法
    Private Function ParseDecimal(value As Object) As Decimal
        ' Nothing, blank or unparsable input returns 0 rather than throwing. "1,234.50" parses as
        ' 1234.5 and "abc" as 0; a number is written in the invariant culture before it is read.
        If value Is Nothing Then Return 0

        ' A Decimal taken from the grid arrives here as "12.5", not the "$12.50" the grid
        ' displays, so the currency format never reaches the parser.
        Dim str = Convert.ToString(value, CultureInfo.InvariantCulture)
        If String.IsNullOrWhiteSpace(str) Then Return 0

        Dim result As Decimal = 0
        ' The Boolean from TryParse is ignored; on failure TryParse sets result to 0, and that is
        ' the value returned.
        Decimal.TryParse(str, NumberStyles.Any, CultureInfo.InvariantCulture, result)
        Return result
    End Function


    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        ' Disposes the form directly instead of calling Close.
        Me.Dispose()
    End Sub


    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        ' Exports the invoice grid to a new workbook through late-bound Excel automation, creating
        ' and releasing its own Excel instance rather than using _excelApp.
        Try
            Using saveFileDialog As New SaveFileDialog()
                ' 设置保存文件对话框属性
                With saveFileDialog
                    .Filter = "Excel File (.xls)|*.xls|Excel File (.xlsx)|*.xlsx"
                    .Title = "Export to Excel"
                    ' The default name carries year, month, day, hour, minute and second with no
                    ' separators, so two exports within the same second get the same default name.
                    .FileName = $"Invoice_{DateTime.Now:yyyyMMddHHmmss}"
                End With

                ' 显示对话框并检查用户选择
                If saveFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
                Dim fileName = saveFileDialog.FileName

                ' 创建数据结构 - 使用强类型集合
                Dim headers As New List(Of String)
                ' One inner list per grid row, with one string per cell in grid column order, so
                ' rowsData(i)(j) lines up with headers(j).
                Dim rowsData As New List(Of List(Of String))

                ' 遍历DataGridView的列和行 - 处理线程安全问题
                If DataGridView1.InvokeRequired Then
                    ' 使用同步调用避免跨线程错误
                    DataGridView1.Invoke(Sub()
                                             ' Invoke runs this delegate synchronously on the
                                             ' grid's thread, so headers and rowsData are filled
                                             ' before the code after the If continues.
                                             For Each col As DataGridViewColumn In DataGridView1.Columns
                                                 headers.Add(col.HeaderText)
                                             Next

                                             For Each row As DataGridViewRow In DataGridView1.Rows
                                                 ' The blank entry row for user additions holds no
                                                 ' data and is skipped.
                                                 If row.IsNewRow Then Continue For

                                                 Dim rowData As New List(Of String)
                                                 For Each cell As DataGridViewCell In row.Cells
                                                     ' Nothing becomes an empty string; other values use
                                                     ' ToString, so numbers and dates are written as text
                                                     ' in the current culture rather than in the grid's
                                                     ' display format.
                                                     rowData.Add(If(cell.Value IsNot Nothing, cell.Value.ToString(), ""))
                                                 Next
                                                 rowsData.Add(rowData)
                                             Next
                                         End Sub)
                Else
                    For Each col As DataGridViewColumn In DataGridView1.Columns
                        headers.Add(col.HeaderText)
                    Next

                    For Each row As DataGridViewRow In DataGridView1.Rows
                        If row.IsNewRow Then Continue For

                        Dim rowData As New List(Of String)
                        For Each cell As DataGridViewCell In row.Cells
                            rowData.Add(If(cell.Value IsNot Nothing, cell.Value.ToString(), ""))
                        Next
                        rowsData.Add(rowData)
                    Next
                End If

                ' 检查是否有数据可导出
                If rowsData.Count = 0 Then
                    ' A header-only sheet is never produced: with no data rows the method returns
                    ' before Excel is started.
                    MessageBox.Show("No data available to export.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If


                ' 更可靠的Excel导出方法 - 使用后期绑定
                Dim excelApp As Object = Nothing
                ' Declared outside the Try so the Finally can close and release whatever was
                ' created before a failure.
                Dim workbook As Object = Nothing
                Dim worksheet As Object = Nothing

                Try
                    ' 创建Excel应用程序实例 - 不使用类型引用
                    excelApp = CreateObject("Excel.Application")
                    ' Suppresses Excel's prompts, such as an overwrite confirmation, which would
                    ' otherwise block the hidden instance.
                    excelApp.DisplayAlerts = False
                    excelApp.Visible = False

                    ' 创建新工作簿
                    workbook = excelApp.Workbooks.Add()
                    ' Excel collections are 1-based, so this is the first sheet of the new
                    ' workbook.
                    worksheet = workbook.Worksheets(1)

                    ' 写入表头
                    For i As Integer = 0 To headers.Count - 1
                        ' Row 1 holds the headers; Excel cells are 1-based, hence i + 1.
                        worksheet.Cells(1, i + 1) = headers(i)
                    Next

                    ' 写入数据行
                    For i As Integer = 0 To rowsData.Count - 1
                        For j As Integer = 0 To headers.Count - 1
                            ' Data starts at row 2, so grid row 0 lands in Excel row 2. Each cell
                            ' is its own COM call: 100 rows of 15 columns make 1,500 calls.
                            worksheet.Cells(i + 2, j + 1) = rowsData(i)(j)
                        Next
                    Next

                    ' 安全保存（仅使用SaveAs方法）
                    SaveWorkbookAs(workbook, fileName)

                    MessageBox.Show("Data exported successfully!", "Completed",
                          MessageBoxButtons.OK, MessageBoxIcon.Information)

                Finally
                    ' 确保清理资源 - 按正确顺序释放COM对象
                    If workbook IsNot Nothing Then
                        ' Closes the workbook before Quit; with DisplayAlerts off, Close does not
                        ' stop to prompt.
                        workbook.Close()
                    End If

                    If excelApp IsNot Nothing Then
                        ' Quit ends Excel's work, but the process can stay alive until the COM
                        ' references below are released.
                        excelApp.Quit()
                    End If

                    ' 释放COM对象引用（顺序很重要）
                    If worksheet IsNot Nothing AndAlso System.Runtime.InteropServices.Marshal.IsComObject(worksheet) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(worksheet)
                    If workbook IsNot Nothing AndAlso System.Runtime.InteropServices.Marshal.IsComObject(workbook) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(workbook)
                    If excelApp IsNot Nothing AndAlso System.Runtime.InteropServices.Marshal.IsComObject(excelApp) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(excelApp)

                    ' 强制垃圾回收确保所有COM引用被释放
                    worksheet = Nothing
                    workbook = Nothing
                    excelApp = Nothing
                    GC.Collect()
                    GC.WaitForPendingFinalizers()
                End Try
            End Using
        Catch ex As Exception
            ' 更友好的错误处理
            MessageBox.Show($"Export failed: {ex.Message}",
                      "Error",
                      MessageBoxButtons.OK,
                      MessageBoxIcon.Error)
        End Try
    End Sub


    Private Async Sub ToolStripButton6_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        Try
            ' Modal. The payment changes the invoice's paid and balance figures, so the invoice list
            ' is reloaded after it closes, and the payments of the row then current.
            frmPayment1.ShowDialog()
            Await ShowInvoice()
            ' Column 2 of the invoice grid is the invoice number; on an empty grid CurrentRow is
            ' Nothing, the ?. chain yields Nothing, and the payment load is skipped.
            Dim InvoiceNR = DataGridView1.CurrentRow?.Cells(2).Value?.ToString()
            If Not String.IsNullOrEmpty(InvoiceNR) Then Await ShowPaymentByNr(InvoiceNR)
        Catch ex As Exception
            ShowError("ToolStripButton6_Click_1", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs while a drag from ToolStripButton6 gives feedback. The two fetches are started without
    ''' being awaited, so errors inside them are reported by their own Catch blocks, not by this
    ''' one.
    ''' </summary>
    Private Sub ToolStripButton6_GiveFeedback(sender As Object, e As GiveFeedbackEventArgs) Handles ToolStripButton6.GiveFeedback
        Try
            ShowInvoice()

            Dim InvoiceNR = DataGridView1.CurrentRow?.Cells(2).Value?.ToString()
            If Not String.IsNullOrEmpty(InvoiceNR) Then
                ShowPaymentByNr(InvoiceNR)
            End If
        Catch ex As Exception
            ShowError("ToolStripButton6_GiveFeedback", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same collection of headers and rows as ToolStripButton4_Click, but the Excel work is
    ''' delegated to ExportToExcelFile, which adds bold grey headers and auto-fitted columns.
    ''' </summary>
    Private Sub ExportToExcel()
        Try
            ' Rows.Count includes the blank entry row when the grid allows adding, so this check
            ' only fires for a grid with no rows at all.
            If DataGridView1.Rows.Count = 0 Then
                MessageBox.Show("No data available to export.",
                              "Information",
                              MessageBoxButtons.OK,
                              MessageBoxIcon.Information)
                Return
            End If

            Using saveFileDialog As New SaveFileDialog()
                With saveFileDialog
                    .Filter = "Excel File (*.xls)|*.xls|Excel File (*.xlsx)|*.xlsx"
                    .Title = "Export to Excel"
                    .FileName = $"Invoice_{DateTime.Now:yyyyMMddHHmmss}"
                    ' Appended when the user types a file name without an extension.
                    .DefaultExt = "xlsx"
                End With

                If saveFileDialog.ShowDialog() <> DialogResult.OK Then Return

                ' Set after the dialog so the cursor is not busy while the user chooses; the
                ' Finally restores it on every path, including cancel.
                Me.Cursor = Cursors.WaitCursor

                ' 收集表头
                Dim headers As New List(Of String)
                For Each col As DataGridViewColumn In DataGridView1.Columns
                    headers.Add(col.HeaderText)
                Next

                ' 收集数据行
                Dim rowsData As New List(Of List(Of String))
                For Each row As DataGridViewRow In DataGridView1.Rows
                    If Not row.IsNewRow Then
                        Dim rowData As New List(Of String)
                        For Each cell As DataGridViewCell In row.Cells
                            rowData.Add(If(cell.Value Is Nothing, "", cell.Value.ToString()))
                        Next
                        rowsData.Add(rowData)
                    End If
                Next

                ' 导出方法
                ExportToExcelFile(saveFileDialog.FileName, headers, rowsData)
            End Using
        Catch ex As Exception
            MessageBox.Show($"Export failed: {ex.Message}",
                          "Error",
                          MessageBoxButtons.OK,
                          MessageBoxIcon.Error)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Writes headers and rows to a new workbook in the _excelApp instance and saves it. Any
    ''' failure is rethrown wrapped, so ExportToExcel's Catch shows "Export failed: Excel export
    ''' error: ..." and the original exception is kept as InnerException.
    ''' </summary>
    Private Sub ExportToExcelFile(ByVal filename As String,
                               ByVal headers As List(Of String),
                               ByVal rows As List(Of List(Of String)))
        Dim excelBook As Object = Nothing
        Dim excelSheet As Object = Nothing

        Try
            ' 创建Excel实例
            _excelApp = CreateObject("Excel.Application")
            ' Alerts are turned off before anything else, so no dialog can block the invisible
            ' instance.
            _excelApp.DisplayAlerts = False
            _excelApp.Visible = False

            ' 创建工作簿
            excelBook = _excelApp.Workbooks.Add()
            excelSheet = excelBook.Worksheets(1)

            ' 写入表头
            For i = 0 To headers.Count - 1
                excelSheet.Cells(1, i + 1) = headers(i)
                excelSheet.Cells(1, i + 1).Font.Bold = True
                ' RGB packs red + green*256 + blue*65536, the order Excel's Color expects; 200,
                ' 200, 200 gives 13158600, a light grey.
                excelSheet.Cells(1, i + 1).Interior.Color = RGB(200, 200, 200)
            Next
            ' 写入数据行
            For i = 0 To rows.Count - 1
                For j = 0 To headers.Count - 1
                    ' rows(i)(j) assumes each row has at least as many entries as headers, which
                    ' holds when both come from the same grid.
                    excelSheet.Cells(i + 2, j + 1) = rows(i)(j)
                Next
            Next

            ' AutoFit runs after all values are written, so the widths reflect the longest
            ' content.
            excelSheet.Columns.AutoFit()
            ' 保存文件
            SaveWorkbookAs(excelBook, filename)
            MessageBox.Show($"Data exported successfully to:{vbCrLf}{filename}",
                          "Export Complete",
                          MessageBoxButtons.OK,
                          MessageBoxIcon.Information)

        Catch ex As Exception
            Throw New Exception($"Excel export error: {ex.Message}", ex)
        Finally
            ' 确保释放COM对象
            If excelSheet IsNot Nothing Then
                If System.Runtime.InteropServices.Marshal.IsComObject(excelSheet) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(excelSheet)
            End If
            If excelBook IsNot Nothing Then
                ' False closes without saving again; on the success path SaveWorkbookAs has
                ' already written the file.
                excelBook.Close(False)
                If System.Runtime.InteropServices.Marshal.IsComObject(excelBook) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(excelBook)
            End If
            If _excelApp IsNot Nothing Then
                _excelApp.Quit()
                If System.Runtime.InteropServices.Marshal.IsComObject(_excelApp) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(_excelApp)
                ' Cleared so CleanupResources does not release the same instance a second time.
                _excelApp = Nothing
            End If
        End Try
    End Sub

    'DataGridView1数据表格颜色混层
    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        Try
            ' Even row indices (0, 2, ...) get AntiqueWhite and odd ones PowderBlue. The colour is
            ' set on every format pass, so the banding follows row position after sorting or
            ' scrolling.
            If e.RowIndex Mod 2 = 0 Then
                e.CellStyle.BackColor = Color.AntiqueWhite
            Else
                e.CellStyle.BackColor = Color.PowderBlue
            End If
        Catch ex As Exception
            ' 忽略格式化错误
        End Try
    End Sub

    'DataGridView2数据表格颜色混层
    Private Sub DataGridView2_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        Try
            ' Same position-based banding as the invoice grid.
            If e.RowIndex Mod 2 = 0 Then
                e.CellStyle.BackColor = Color.AntiqueWhite
            Else
                e.CellStyle.BackColor = Color.PowderBlue
            End If
        Catch ex As Exception
            ' 忽略格式化错误
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
    End Sub

    Public Class Invoice
        Public Property InvoiceId As Integer
        Public Property AgreementNr As String
        Public Property InvoiceNr As String
        Public Property Billto As String
        Public Property Address As String
        Public Property Cell As String
        Public Property Email As String
        Public Property DateOn As Date?
        Public Property Descri As String
        Public Property Deposit As Decimal?
        Public Property Payment As String
        Public Property Taxes As Decimal?
        Public Property SubTotal As Decimal?
        Public Property Payments As Decimal?
        Public Property BalanceDue As Decimal?
    End Class

    ''' <summary>
    ''' Carries a contract number and a paid amount; UpdateAgreementNew sends an anonymous object
    ''' with these same two names.
    ''' </summary>
    Public Class AgreementNew
        Public Property AgreementNr As String
        Public Property AmountPaid As Decimal
    End Class

    ''' <summary>
    ''' Deserialized from the payment endpoint; the property order sets the payment grid columns,
    ''' with InvoiceNr at index 1 and PaymentAmount at index 4.
    ''' </summary>
    Public Class Payment
        Public Property PaymentId As Integer
        Public Property InvoiceNr As String
        Public Property DateOn As Date?
        Public Property PaymentType As String
        Public Property PaymentAmount As Decimal?
        Public Property Details As String
        Public Property Cct As String  ' CreditCardType
        Public Property Noc As String  ' NameOnCard
        Public Property Ccnr As String  ' CreditCardNumber
    End Class

    '加载窗体时获取所有信息
    Private Async Sub frmInvoiceShow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' 正确的初始化加载顺序
            _isLoading = True
            ' Permissions are applied before the fetch, so the buttons are already restricted
            ' while the list loads.
            Me.Cursor = Cursors.WaitCursor  ' 设置等待光标

            ' 加载权限
            Me.SetUserPermissions()

            ' 加载数据
            Await ShowInvoice()

            ' The payment grid is filled only when the invoice list produced rows, using the row
            ' the binding made current.
            If DataGridView1.Rows.Count > 0 Then
                Dim InvoiceNR = DataGridView1.CurrentRow?.Cells(2).Value?.ToString()
                If Not String.IsNullOrEmpty(InvoiceNR) Then
                    Await ShowPaymentByNr(InvoiceNR)
                End If
            End If
        Catch ex As Exception
            ShowError(NameOf(frmInvoiceShow_Load), ex)
        Finally
            ' 确保初始化状态在完成时重置
            _isLoading = False
            Me.Cursor = Cursors.Default  ' 重置光标
        End Try

    End Sub

    ''' <summary>
    ''' Runs whenever the form regains focus, for example after the payment or print dialog closes,
    ''' so permissions are re-read and the current invoice's payments refetched; the invoice list
    ''' itself is not reloaded here.
    ''' </summary>
    Private Async Sub frmInvoiceShow_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        Try
            ' 设置按钮可用性
            SetUserPermissions()

            If DataGridView1.Rows.Count > 0 Then
                Dim InvoiceNR = DataGridView1.CurrentRow?.Cells(2).Value?.ToString()
                If Not String.IsNullOrEmpty(InvoiceNR) Then
                    Await ShowPaymentByNr(InvoiceNR)
                End If
            End If
        Catch ex As Exception
            ShowError(NameOf(frmInvoiceShow_Activated), ex)
        End Try
    End Sub

    Public Async Function ShowInvoice() As Task
        Try
            ' GetStringAsync throws on a non-success status; binding happens only after the parse,
            ' so a failed fetch leaves the grid showing its previous list.
            Dim json As String = Await _httpClient.GetStringAsync("Invoice/getInvoicelist")
            Dim Invoicelist As List(Of Invoice) = JsonConvert.DeserializeObject(Of List(Of Invoice))(json)

            ' Under Mono a new list keeps the old row number, which throws past the end of a shorter list.
            BindingSource1.Position = 0
            BindingSource1.DataSource = Invoicelist
            Me.DataGridView1.DataSource = BindingSource1
            BindingNavigator1.BindingSource = BindingSource1
            ' Called after every bind so the header texts and currency formats apply to whatever
            ' columns the binding produced.
            ConfigureInvoiceGridView()
        Catch ex As Exception
            ShowError(NameOf(ShowInvoice), ex)
        End Try
    End Function

    Private Async Function ShowInvoiceByBillTo(sNr As String) As Task
        Try
            If String.IsNullOrEmpty(sNr) Then Return ' Return from an AsyncTask, not "Exit Function".
            ' The search text is appended directly after the route name, so "Smith" requests
            ' Invoice/getInvoicebyBillToSmith.
            Dim json As String = Await _httpClient.GetStringAsync($"Invoice/getInvoicebyBillTo{sNr}")
            Dim Invoicelist As List(Of Invoice) = JsonConvert.DeserializeObject(Of List(Of Invoice))(json)

            BindingSource1.Position = 0
            BindingSource1.DataSource = Invoicelist
            Me.DataGridView1.DataSource = BindingSource1
            BindingNavigator1.BindingSource = BindingSource1
            ConfigureInvoiceGridView()
        Catch ex As Exception
            ShowError(NameOf(ShowInvoiceByBillTo), ex)
        End Try
    End Function

    Public Async Function ShowInvoiceByDate(sD1 As String, sD2 As String) As Task
        Try
            ' Both dates are required; they travel in one path segment separated by a comma, so
            ' "a" and "b" request Invoice/getInvoicebyDate/a,b.
            If String.IsNullOrEmpty(sD1) Or String.IsNullOrEmpty(sD2) Then Return
            Dim json As String = Await _httpClient.GetStringAsync($"Invoice/getInvoicebyDate/{sD1},{sD2}")
            Dim Invoicelist As List(Of Invoice) = JsonConvert.DeserializeObject(Of List(Of Invoice))(json)

            ' Uses BindingSource3 rather than BindingSource1 and points the navigator at it; every
            ' other Show helper rebinds the navigator to BindingSource1, so the navigator follows
            ' whichever source the grid shows.
            BindingSource3.Position = 0
            BindingSource3.DataSource = Invoicelist
            Me.DataGridView1.DataSource = BindingSource3
            BindingNavigator1.BindingSource = BindingSource3
            ConfigureInvoiceGridView()


        Catch ex As Exception
            ShowError(NameOf(ShowInvoiceByDate), ex)
        End Try
    End Function

    Private Async Function ShowInvoiceByCell(sNr As String) As Task
        Try
            If String.IsNullOrEmpty(sNr) Then Return
            Dim json As String = Await _httpClient.GetStringAsync($"Invoice/getInvoicebyCell{sNr}")
            Dim Invoicelist As List(Of Invoice) = JsonConvert.DeserializeObject(Of List(Of Invoice))(json)

            BindingSource1.Position = 0
            BindingSource1.DataSource = Invoicelist
            Me.DataGridView1.DataSource = BindingSource1
            BindingNavigator1.BindingSource = BindingSource1
            ConfigureInvoiceGridView()
        Catch ex As Exception
            ShowError(NameOf(ShowInvoiceByCell), ex)
        End Try
    End Function

    Private Async Function ShowInvoiceByNR(sNr As String) As Task
        Try
            If String.IsNullOrEmpty(sNr) Then Return
            Dim json As String = Await _httpClient.GetStringAsync($"Invoice/getInvoicebynr{sNr}")
            ' This endpoint returns a single invoice, not a list; it is wrapped in a list so the
            ' grid shows one row, or none when the body deserializes to Nothing.
            Dim spm As Invoice = JsonConvert.DeserializeObject(Of Invoice)(json)
            Dim lspm As New List(Of Invoice)

            If Not spm Is Nothing Then lspm.Add(spm)
            BindingSource1.Position = 0
            BindingSource1.DataSource = lspm
            Me.DataGridView1.DataSource = BindingSource1
            BindingNavigator1.BindingSource = BindingSource1
            ConfigureInvoiceGridView()
        Catch ex As Exception
            ShowError(NameOf(ShowInvoiceByNR), ex)
        End Try
    End Function
    Private Async Function ShowInvoiceByAGNR(sNr As String) As Task
        Try
            If String.IsNullOrEmpty(sNr) Then Return
            Dim json As String = Await _httpClient.GetStringAsync($"Invoice/getInvoicebyAGNR{sNr}")
            ' Same single-record handling as ShowInvoiceByNR, keyed on the contract number.
            Dim spm As Invoice = JsonConvert.DeserializeObject(Of Invoice)(json)
            Dim lspm As New List(Of Invoice)

            If Not spm Is Nothing Then lspm.Add(spm)
            BindingSource1.Position = 0
            BindingSource1.DataSource = lspm
            Me.DataGridView1.DataSource = BindingSource1
            BindingNavigator1.BindingSource = BindingSource1
            ConfigureInvoiceGridView()
        Catch ex As Exception
            ShowError(NameOf(ShowInvoiceByAGNR), ex)
        End Try
    End Function

    Private Async Function ShowPaymentByNr(sNr As String) As Task
        Try
            If String.IsNullOrEmpty(sNr) Then Return
            ' Unlike the invoice lookups, the number here follows a slash in the path.
            Dim json As String = Await _httpClient.GetStringAsync($"Payment/getPaymentbynrccgc/{sNr}")
            Dim pm As List(Of Payment) = JsonConvert.DeserializeObject(Of List(Of Payment))(json)

            ' The payment grid has its own BindingSource and is not attached to the navigator.
            BindingSource2.Position = 0
            BindingSource2.DataSource = pm
            DataGridView2.DataSource = BindingSource2
            ConfigurePaymentGridView()
        Catch ex As Exception
            ShowError(NameOf(ShowPaymentByNr), ex)
        End Try
    End Function


    ' True once the server has deleted the invoice.
    Private Async Function InvoiceDelete(sID As Integer) As Task(Of Boolean)
        Try
            ' On success the invoice list is reloaded before True is returned, so callers see it
            ' without the deleted row; a non-success status shows its code and falls through to
            ' False, as does an exception.
            Dim response As HttpResponseMessage = Await _httpClient.DeleteAsync($"Invoice/deleteInvoice{sID}")
            If response.IsSuccessStatusCode Then
                Await ShowInvoice()  ' 重新加载 Invoice 数据
                Return True
            Else
                ' 处理错误情况
                MessageBox.Show($"Error deleting invoice: {response.StatusCode}")
            End If
        Catch ex As Exception
            ShowError(NameOf(InvoiceDelete), ex)
        End Try
        Return False
    End Function

    Private Async Function PaymentID(sID As Integer) As Task
        Try
            ' On success, payments are refetched for the invoice selected in DataGridView1 column
            ' 2.
            Dim response As HttpResponseMessage = Await _httpClient.DeleteAsync($"Payment/deleteByID{sID}")
            If response.IsSuccessStatusCode Then
                Dim InvoiceNR = DataGridView1.CurrentRow?.Cells(2).Value?.ToString()
                If Not String.IsNullOrEmpty(InvoiceNR) Then
                    Await ShowPaymentByNr(InvoiceNR)
                End If
            Else
                ' 处理错误情况
                MessageBox.Show($"Error deleting payment: {response.StatusCode}")
            End If
        Catch ex As Exception
            ShowError(NameOf(PaymentID), ex)
        End Try
    End Function

    Private Async Function PaymentDelete(sNr As String) As Task
        Try
            If String.IsNullOrEmpty(sNr) Then Return
            ' Removes every payment carrying this invoice number, then reloads the invoice list; a
            ' non-success status is shown, but the method returns no result.
            Dim response As HttpResponseMessage = Await _httpClient.DeleteAsync($"Payment/deleteByInvoiceNr{sNr}")
            If response.IsSuccessStatusCode Then
                Await ShowInvoice()  ' 重新加载 Invoice 数据
            Else
                ' 处理错误情况
                MessageBox.Show($"Error deleting payments: {response.StatusCode}")
            End If
        Catch ex As Exception
            ShowError(NameOf(PaymentDelete), ex)
        End Try
    End Function
    Private Async Function UpdatePayment(sNr As String, sPayments As Decimal) As Task
        Try
            If String.IsNullOrEmpty(sNr) Then Return
            ' Serialized as {"InvoiceNr": ..., "Payments": ...}, with the amount sent as a JSON
            ' number.
            Dim req = New With {.InvoiceNr = sNr, .Payments = sPayments}

            Dim jsonReq As String = JsonConvert.SerializeObject(req)
            Dim sjReq As New StringContent(jsonReq, System.Text.Encoding.UTF8, "application/json")
            Dim response As HttpResponseMessage = Await _httpClient.PutAsync("Invoice/updateInvoiceQueryCancelAsync", sjReq)
            If Not response.IsSuccessStatusCode Then
                ' 处理错误情况
                MessageBox.Show($"Error updating invoice: {response.StatusCode}")
            End If
        Catch ex As Exception
            ShowError(NameOf(UpdatePayment), ex)
        End Try
    End Function

    Private Async Function UpdateAgreementNew(sNr As String, sAmountPaid As Decimal) As Task
        Try
            If String.IsNullOrEmpty(sNr) Then Return
            ' Serialized as {"AgreementNr": ..., "AmountPaid": ...} and sent with PUT like
            ' UpdatePayment.
            Dim req = New With {.AgreementNr = sNr, .AmountPaid = sAmountPaid}

            Dim jsonReq As String = JsonConvert.SerializeObject(req)
            Dim sjReq As New StringContent(jsonReq, System.Text.Encoding.UTF8, "application/json")
            Dim response As HttpResponseMessage = Await _httpClient.PutAsync("AgreementNew/updatePaymentCancelAsync", sjReq)
            If Not response.IsSuccessStatusCode Then
                ' 处理错误情况
                MessageBox.Show($"Error updating agreement: {response.StatusCode}")
            End If
        Catch ex As Exception
            ShowError(NameOf(UpdateAgreementNew), ex)
        End Try
    End Function
    '点击Search，检索信息，并更新
    Private Async Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The combo text must equal one of the case labels exactly; any other text matches no
            ' case, and the click only toggles the cursor.
            Dim SearchBy As String = Me.ToolStripComboBox1.Text
            Select Case SearchBy
                Case "All"
                    Await ShowInvoice()
                Case "Contract#"
                    If Not String.IsNullOrEmpty(Me.ToolStripTextBox1.Text) Then
                        Await ShowInvoiceByAGNR(Me.ToolStripTextBox1.Text)
                    Else
                        MessageBox.Show("Please enter a contract number", "Input Required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                Case "BillTo"
                    If Not String.IsNullOrEmpty(Me.ToolStripTextBox1.Text) Then
                        Await ShowInvoiceByBillTo(Me.ToolStripTextBox1.Text)
                    Else
                        MessageBox.Show("Please enter a customer name", "Input Required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                Case "Cell"
                    If Not String.IsNullOrEmpty(Me.ToolStripTextBox1.Text) Then
                        Await ShowInvoiceByCell(Me.ToolStripTextBox1.Text)
                    Else
                        MessageBox.Show("Please enter a phone number", "Input Required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                Case "Invoice#"
                    If Not String.IsNullOrEmpty(Me.ToolStripTextBox1.Text) Then
                        Await ShowInvoiceByNR(Me.ToolStripTextBox1.Text)
                    Else
                        MessageBox.Show("Please enter an invoice number", "Input Required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                Case "Date"
                    ' Opens the date dialog modally; ShowInvoiceByDate is Public, unlike the other
                    ' search helpers, so it can be called from outside this form.
                    frmInvoiceShowDate.ShowDialog()
            End Select
        Catch ex As Exception
            ShowError(NameOf(ToolStripButton5_Click), ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    '点击Delete，删除信息，并更新
    Private Async Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click

        Try
            If Me.DataGridView1.Rows.Count = 0 Then
                MessageBox.Show("Content is empty! Deletion cannot be made.", "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim dlgrs As DialogResult
            dlgrs = MessageBox.Show("Are you sure that you want to delete the record?", "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If dlgrs = DialogResult.Yes Then
                Me.Cursor = Cursors.WaitCursor
                Dim result As Integer
                ' Column 0 is InvoiceId, the key for the invoice delete, and column 2 is the
                ' invoice number used for the payment delete and the refresh; both are read before
                ' any Await, so they come from the same row.
                result = CInt(Me.DataGridView1.CurrentRow().Cells(0).Value)
                Dim InvoiceNr As String = Me.DataGridView1.CurrentRow().Cells(2).Value.ToString()

                ' Payments are removed before the invoice. Both helpers report their own failures
                ' and never throw, so the invoice delete runs whatever the payment delete returned,
                ' and the success message only when the invoice delete succeeded.
                Await PaymentDelete(InvoiceNr)

                If Not Await InvoiceDelete(result) Then Exit Sub
                MessageBox.Show("The record was successfully deleted", "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                Await ShowInvoice()


                If Not String.IsNullOrEmpty(InvoiceNr) Then Await ShowPaymentByNr(InvoiceNr) ' 重新加载 Payment 数据
            End If
        Catch ex As Exception
            ShowError(NameOf(ToolStripButton8_Click), ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Async Sub ToolStripButton12_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton12.Click

        Try
            ' 1. 空数据检查
            If Me.DataGridView2.Rows.Count = 0 Then
                MessageBox.Show("Content is empty! Deletion cannot be made.",
                       "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' 2. 设置等待光标
            Me.Cursor = Cursors.WaitCursor

            ' 3. 数据提取
            Dim PaymentNr = Me.DataGridView2.CurrentRow.Cells(1).Value.ToString()
            ' By header order, DataGridView2 column 1 is the payment's invoice number and column 4
            ' its amount; ParseDecimal turns an empty cell into 0.
            Dim paymentsDec As Decimal = ParseDecimal(Me.DataGridView2.CurrentRow.Cells(4).Value)
            ' Column 1 of the invoice grid is the Contract# column, so this holds the selected
            ' invoice's contract number, which is what the agreement update receives.
            Dim InvoiceNr = Me.DataGridView1.CurrentRow.Cells(1).Value.ToString()
            ' Column 0 of the payment grid is the payment ID used by the delete.
            Dim result As Integer = CInt(Me.DataGridView2.CurrentRow.Cells(0).Value)

            ' 4. 执行更新操作
            Await UpdatePayment(PaymentNr, paymentsDec)
            ' The three calls run in order: invoice totals, then the contract, then the payment
            ' delete. Each helper catches and reports its own errors, so a failure in one does not
            ' stop the next.
            Await UpdateAgreementNew(InvoiceNr, paymentsDec)
            Await PaymentID(result)


            ' 5. 刷新显示
            Await ShowInvoice()

            ' Refetches payments by the deleted payment's invoice number, which may differ from
            ' the invoice row that ShowInvoice left current.
            If Not String.IsNullOrEmpty(PaymentNr) Then Await ShowPaymentByNr(PaymentNr) ' 重新加载 Payment 数据
        Catch ex As Exception
            ShowError(NameOf(ToolStripButton12_Click_1), ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    Private Async Function ToolStripButton3_Click(sender As Object, e As EventArgs) As Task Handles ToolStripButton3.Click
        Try
            ' Opens the print form modally; the method contains no Await.
            frmInvoicePrint.ShowDialog()
        Catch ex As Exception
            ShowError(NameOf(ToolStripButton3_Click), ex)
        End Try
    End Function

    Private Async Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click
        Try
            ' Refreshes the payment grid for whichever invoice row is current after the click,
            ' including clicks on headers or empty space that leave the current row unchanged.
            If DataGridView1.CurrentRow IsNot Nothing Then
                Dim InvoiceNR = DataGridView1.CurrentRow.Cells(2).Value?.ToString()
                If Not String.IsNullOrEmpty(InvoiceNR) Then Await ShowPaymentByNr(InvoiceNR)
            End If
        Catch ex As Exception
            ShowError(NameOf(DataGridView1_Click), ex)
        End Try
    End Sub
End Class
