' Event handlers for a contract list form: they reformat amount fields, keep a running invoice
' total, drive a three-step progress indicator and decide which dialogs may open. Edits to the
' four charge boxes (TextBox9, 10, 11, 13) pass through FormatTextBox and then UpdateInvoiceTotal,
' which writes the sum into TextBox7. TextBox40 and TextBox42 feed the StepItem progress values,
' while the status strings in TextBox4, TextBox6 and TextBox36 gate the invoice, check-in,
' renewal, vehicle-change and check-out actions. The toolbar picks which contract query to run,
' and DataGridView3 can be exported to Excel through late-bound COM automation.
Imports System.ComponentModel
Imports System.IO
Imports System.Net.Http

Partial Public Class frmContractlist
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to these controls. If a field is
    ''' assigned a different control, VB moves the attached handlers to that new control.
    ''' </summary>
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripButton11 As ToolStripButton
    Friend WithEvents ToolStripComboBox1 As ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents StepItem2 As DevComponents.DotNetBar.StepItem
    Friend WithEvents StepItem3 As DevComponents.DotNetBar.StepItem
    Friend WithEvents StepItem5 As DevComponents.DotNetBar.StepItem
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents TextBox42 As TextBox

    ''' <summary>
    ''' Clips PictureBox1 to the ellipse inscribed in its current ClientRectangle. If the box is
    ''' resized later, the clip keeps its old size until this runs again.
    ''' </summary>
    Private Sub MakePictureRound()
        Try
            Dim gp As New System.Drawing.Drawing2D.GraphicsPath()
            gp.AddEllipse(PictureBox1.ClientRectangle)
            Dim rg As New Region(gp)
            PictureBox1.Region = rg
            ' The GraphicsPath is only needed to build the Region, so it is disposed once the
            ' Region exists.
            gp.Dispose()
        Catch ex As Exception
            ' Failures are only written to the debug output, and the picture box keeps its earlier
            ' shape.
            Debug.WriteLine($"Error in MakePictureRound: {ex.Message}")
        End Try
    End Sub


    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Most amount boxes only reformat their own text on each change. The ones that also feed
    ''' totals or progress have longer handlers below.
    ''' </summary>
    Private Sub TextBox26_TextChanged(sender As Object, e As EventArgs) Handles TextBox26.TextChanged
        FormatTextBox(sender)
    End Sub

    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        FormatTextBox(sender)
    End Sub

    Private Sub TextBox58_TextChanged(sender As Object, e As EventArgs) Handles TextBox58.TextChanged
        FormatTextBox(sender)
    End Sub

    Private Sub TextBox28_TextChanged(sender As Object, e As EventArgs) Handles TextBox28.TextChanged
        FormatTextBox(sender)
    End Sub

    Private Sub TextBox48_TextChanged(sender As Object, e As EventArgs) Handles TextBox48.TextChanged
        FormatTextBox(sender)
    End Sub

    Private Sub TextBox30_TextChanged(sender As Object, e As EventArgs) Handles TextBox30.TextChanged
        FormatTextBox(sender)
    End Sub

    ''' <summary>
    ''' Refreshes the progress steps from the current balance (TextBox40) and agreement amount
    ''' (TextBox42). The values change only when TextBox42 changes, not when TextBox40 alone is
    ''' edited.
    ''' </summary>
    Private Sub TextBox42_TextChanged(sender As Object, e As EventArgs) Handles TextBox42.TextChanged
        Try
            FormatTextBox(sender)

            Dim end_num As Single = 0
            Dim agre_num = ParseCurrencyValue(TextBox42.Text)
            ' The guard against zero or negative agreement amounts avoids a division by zero. In
            ' that case end_num stays 0, so StepItem2 shows 100.
            If agre_num > 0 Then
                Dim num = ParseCurrencyValue(TextBox40.Text)
                ' Fraction of the agreement still outstanding. For example, balance 250 with
                ' agreement 1000 gives 0.25.
                end_num = num / agre_num
            End If
            ' Each exact status string sets the later steps. "Accept" leaves both at 0, "Check
            ' Out" fills StepItem3, and "Complete" fills StepItem3 and StepItem5. Any other status
            ' leaves all steps unchanged.
            Dim status = TextBox4.Text
            If status = "Accept" Then

                StepItem3.SymbolSize = 13
                StepItem3.Value = 0
                StepItem5.SymbolSize = 13
                StepItem5.Value = 0
                StepItem2.SymbolSize = 13
                ' Percent paid. With end_num 0.25 this gives 100 - 25 = 75.
                StepItem2.Value = 100 - end_num * 100

            End If
            If status = "Check Out" Then

                StepItem3.SymbolSize = 13
                StepItem3.Value = 100
                StepItem5.SymbolSize = 13
                StepItem5.Value = 0
                StepItem2.SymbolSize = 13
                StepItem2.Value = 100 - end_num * 100

            End If
            If status = "Complete" Then

                StepItem3.SymbolSize = 13
                StepItem3.Value = 100
                StepItem5.SymbolSize = 13
                StepItem5.Value = 100
                StepItem2.SymbolSize = 13
                StepItem2.Value = 100 - end_num * 100

            End If

        Catch ex As Exception
        End Try

    End Sub

    Private Sub TextBox41_TextChanged(sender As Object, e As EventArgs) Handles TextBox41.TextChanged
        FormatTextBox(sender)

    End Sub

    ''' <summary>
    ''' A positive parsed balance disables ToolStripButton11. This handler never turns the button
    ''' back on, even if the balance later drops to zero.
    ''' </summary>
    Private Sub TextBox40_TextChanged(sender As Object, e As EventArgs) Handles TextBox40.TextChanged
        Try
            FormatTextBox(sender)

            Dim num = ParseCurrencyValue(TextBox40.Text)
            If num > 0 Then
                ToolStripButton11.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        FormatTextBox(sender)
    End Sub

    Private Sub TextBox61_TextChanged(sender As Object, e As EventArgs) Handles TextBox61.TextChanged
        FormatTextBox(sender)
    End Sub

    Private Sub TextBox34_TextChanged(sender As Object, e As EventArgs) Handles TextBox34.TextChanged
        FormatTextBox(sender)
    End Sub

    ''' <summary>
    ''' The four charge boxes each recompute the invoice total after formatting. Any exception is
    ''' discarded, so TextBox7 keeps its previous value.
    ''' </summary>
    Private Sub TextBox11_TextChanged(sender As Object, e As EventArgs) Handles TextBox11.TextChanged
        Try
            FormatTextBox(sender)
            UpdateInvoiceTotal()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox10_TextChanged(sender As Object, e As EventArgs) Handles TextBox10.TextChanged
        Try
            FormatTextBox(sender)
            UpdateInvoiceTotal()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged
        Try
            FormatTextBox(sender)
            UpdateInvoiceTotal()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox13_TextChanged(sender As Object, e As EventArgs) Handles TextBox13.TextChanged
        Try
            FormatTextBox(sender)
            UpdateInvoiceTotal()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox12_TextChanged(sender As Object, e As EventArgs) Handles TextBox12.TextChanged
        FormatTextBox(sender)
    End Sub

    Private Sub TextBox25_TextChanged(sender As Object, e As EventArgs) Handles TextBox25.TextChanged
        FormatTextBox(sender)
    End Sub

    Private Sub TextBox18_TextChanged(sender As Object, e As EventArgs) Handles TextBox18.TextChanged
        FormatTextBox(sender)
    End Sub

    ''' <summary>
    ''' TextBox7 receives the computed total from UpdateInvoiceTotal, so every recalculation also
    ''' runs FormatTextBox on it through this handler.
    ''' </summary>
    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged
        FormatTextBox(sender)
    End Sub

    ''' <summary>
    ''' Sums the four charge fields as Decimal, which avoids binary rounding on money. For example,
    ''' 100 + 20 + 5 + 0 = 125 is passed to FormatCurrencyValue and written to TextBox7.
    ''' </summary>
    Private Sub UpdateInvoiceTotal()
        Try
            Dim total As Decimal = ParseCurrencyValue(TextBox10.Text) +
                              ParseCurrencyValue(TextBox11.Text) +
                              ParseCurrencyValue(TextBox9.Text) +
                              ParseCurrencyValue(TextBox13.Text)
            TextBox7.Text = FormatCurrencyValue(total)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs the query chosen in ToolStripComboBox1. "All" and "Date" ignore the search text. The
    ''' other choices run only when ToolStripTextBox1 is non-empty, and any unmatched combo text
    ''' does nothing.
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        Dim searchBy = ToolStripComboBox1.Text
        Select Case searchBy
            Case "All"

                ' Only the "All" choice retitles the form. The other search choices leave the
                ' title from the previous view.
                Me.Text = "Contract-OnRent"
                ShowContractlist()
            Case "Date"

                ' The date filter is collected in a modal dialog, so this handler waits until that
                ' dialog closes.
                frmReservationsAgreementDate.ShowDialog()
            Case "Contract #"
                If Not String.IsNullOrEmpty(ToolStripTextBox1.Text) Then
                    ShowContractNr(ToolStripTextBox1.Text)
                End If
            Case "Company Name"
                If Not String.IsNullOrEmpty(ToolStripTextBox1.Text) Then
                    ShowContractFname(ToolStripTextBox1.Text)
                End If
            Case "Status"
                If Not String.IsNullOrEmpty(ToolStripTextBox1.Text) Then
                    ShowContractStatus(ToolStripTextBox1.Text)
                End If

            Case "Cell"
                If Not String.IsNullOrEmpty(ToolStripTextBox1.Text) Then
                    ShowContractCell(ToolStripTextBox1.Text)
                End If
            Case "Customer Name"
                If Not String.IsNullOrEmpty(ToolStripTextBox1.Text) Then
                    ShowContractLname(ToolStripTextBox1.Text)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Each quick-filter button sets the window title to name the view and then reloads the list
    ''' through its own query method.
    ''' </summary>
    Private Sub ToolStripButton18_Click(sender As Object, e As EventArgs) Handles ToolStripButton18.Click

        Me.Text = "Contract-OverDue"
        ShowContractOverDue()
    End Sub

    Private Sub ToolStripButton19_Click(sender As Object, e As EventArgs) Handles ToolStripButton19.Click
        Me.Text = "Contract-Pending Payment"
        ShowContractPendPay()
    End Sub

    Private Sub ToolStripButton17_Click(sender As Object, e As EventArgs) Handles ToolStripButton17.Click
        Me.Text = "Contract-Today's PickUp"
        ShowContractTodayPickup()
    End Sub

    Private Sub ToolStripButton15_Click(sender As Object, e As EventArgs) Handles ToolStripButton15.Click
        Me.Text = "Contract-Today's Return"
        ShowContractTodayReturn()
    End Sub

    ''' <summary>
    ''' The null-conditional call skips disposal when no HttpClient was ever created.
    ''' </summary>
    Private Sub frmContractlist_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        httpClient?.Dispose()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the invoice dialog only when a balance is present and not zero. An empty box and a
    ''' zero amount each get their own message, and the empty check comes first.
    ''' </summary>
    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click
        If String.IsNullOrEmpty(TextBox40.Text) Then
            MsgBox("The contract can't be empty.", vbExclamation + vbDefaultButton1, "Message")
            Return
        End If
        Dim num = ParseCurrencyValue(TextBox40.Text)
        If num = 0 Then
            MsgBox("The contract has been settled.", vbExclamation + vbDefaultButton1, "Message")
            Return
        End If
        frmInvoice.ShowDialog()
    End Sub

    ''' <summary>
    ''' Check-in is refused once the contract status in TextBox4 reads exactly "Complete". Any other
    ''' status, including an empty one, opens Check_InNew modally.
    ''' </summary>
    Private Sub ToolStripButton13_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton13.Click

        Dim status = TextBox4.Text
        If status = "Complete" Then
            MsgBox("The operation has been completed.", vbExclamation + vbDefaultButton1, "Message")
            Return
        End If
        Check_InNew.ShowDialog()
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click

        Me.Text = "Contract-Booking"
        ShowContractBook()
    End Sub

    Private Sub ToolStripButton16_Click(sender As Object, e As EventArgs) Handles ToolStripButton16.Click

        Me.Text = "Contract-OnRent"
        ShowContractlist()
    End Sub

    ''' <summary>
    ''' Entering either Button2 or Button4 reloads the item list for the value in TextBox2. This
    ''' gives the dialogs the click opens the current items, and an empty TextBox2 skips the reload.
    ''' </summary>
    Private Sub Button2_GotFocus(sender As Object, e As EventArgs) Handles Button2.GotFocus
        If Not String.IsNullOrEmpty(TextBox2.Text) Then
            ShowItemlist(TextBox2.Text)
        End If
    End Sub

    Private Sub Button4_GotFocus(sender As Object, e As EventArgs) Handles Button4.GotFocus
        If Not String.IsNullOrEmpty(TextBox2.Text) Then
            ShowItemlist(TextBox2.Text)
        End If
    End Sub

    ''' <summary>
    ''' The equipment status check comes before the contract status check. When both apply, the
    ''' "CheckIn" message is the one shown.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        Dim equstatus = TextBox6.Text
        If equstatus = "CheckIn" Then
            MsgBox("The operation has been CheckIn.", vbExclamation + vbDefaultButton1, "Message")
            Return
        End If
        Dim status = TextBox4.Text
        If status = "Complete" Then
            MsgBox("The operation has been completed.", vbExclamation + vbDefaultButton1, "Message")
            Return
        End If

        ' Both checks must pass before the renewal scheduling dialog opens modally.
        frmLeaseRenewalsSscheduling.ShowDialog()
    End Sub

    ''' <summary>
    ''' Uses the same two gates as Button4, in the same order, before opening the vehicle-change
    ''' dialog.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim equstatus = TextBox6.Text
        If equstatus = "CheckIn" Then
            MsgBox("The operation has been CheckIn.", vbExclamation + vbDefaultButton1, "Message")
            Return
        End If
        Dim status = TextBox4.Text
        If status = "Complete" Then
            MsgBox("The operation has been completed.", vbExclamation + vbDefaultButton1, "Message")
            Return
        End If
        frmChangeVehicle.ShowDialog()
    End Sub

    ''' <summary>
    ''' The check-out button is enabled only while TextBox36 reads exactly "Accept". Any other text,
    ''' including empty, disables it.
    ''' </summary>
    Private Sub TextBox36_TextChanged(sender As Object, e As EventArgs) Handles TextBox36.TextChanged
        Try
            ToolStripButton1.Enabled = TextBox36.Text = "Accept"

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Re-checks the "Accept" status because the button's Enabled state may not match the current
    ''' text. vbDefaultButton2 makes "No" the default answer. Confirming only shows a completion
    ''' message.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click

        If TextBox36.Text = "Accept" Then
            If String.IsNullOrEmpty(TextBox2.Text) Then
                MsgBox("Content is empty!", vbExclamation + vbDefaultButton1, "Message")
                Return
            End If
            Dim returned = MsgBox("Are you sure that you want to Check Out the Contract?", vbCritical + vbYesNo + vbDefaultButton2, "Message")
            If returned = vbYes Then
                MsgBox("The operation is complete.", vbExclamation + vbDefaultButton1, "Message")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Show rather than ShowDialog opens the print form modelessly, so this form stays usable while
    ''' it is open.
    ''' </summary>
    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        frmContractPrint.Show()
    End Sub

    ''' <summary>
    ''' CellFormatting fires for each cell as it is painted, and the colour follows the row's
    ''' displayed index. After sorting or filtering, the stripes still alternate by screen position
    ''' rather than by record.
    ''' </summary>
    Private Sub DataGridView3_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView3.CellFormatting
        ' Check if the row index is even or odd
        If e.RowIndex Mod 2 = 0 Then
            ' Even row: set a different background color
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            ' Odd row: set a different background color
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Uses the same row striping as DataGridView3, so all three grids look the same.
    ''' </summary>
    Private Sub DataGridView2_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        ' Check if the row index is even or odd
        If e.RowIndex Mod 2 = 0 Then
            ' Even row: set a different background color
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            ' Odd row: set a different background color
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Uses the same alternating row colours for the third grid.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Check if the row index is even or odd
        If e.RowIndex Mod 2 = 0 Then
            ' Even row: set a different background color
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            ' Odd row: set a different background color
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click

    End Sub

    Private Sub DataGridView3_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub CustomerNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles CustomerNameTextBox.TextChanged

    End Sub

    Private Sub TextBox59_TextChanged(sender As Object, e As EventArgs) Handles TextBox59.TextChanged

    End Sub

    ''' <summary>
    ''' Looks for the image first by file name in the avatar folder under the startup directory,
    ''' then at the given path, and otherwise falls back to the default image. For example, a stored
    ''' path ending in photo.jpg is tried as StartupPath\avatar\photo.jpg first.
    ''' </summary>
    Private Sub LoadCustomerImageFromLocal(imagePath As String)
        Try
            If Not String.IsNullOrEmpty(imagePath) Then
                ' Extract just the filename from the path
                Dim fileName As String = Path.GetFileName(imagePath)

                ' Build path to look in avatar folder
                Dim avatarPath As String = Path.Combine(Application.StartupPath, "avatar", fileName)

                ' Check if file exists in avatar folder
                If File.Exists(avatarPath) Then
                    ' Image.FromFile keeps the file open while the Image is alive, so the file
                    ' stays locked while PictureBox1 shows it.
                    PictureBox1.Image = Image.FromFile(avatarPath)
                ElseIf File.Exists(imagePath) Then
                    ' Try the original path as fallback
                    PictureBox1.Image = Image.FromFile(imagePath)
                Else
                    ' Neither location exists, so the default image replaces whatever picture was
                    ' shown before.
                    LoadDefaultCustomerImage()
                End If
            Else
                LoadDefaultCustomerImage()
            End If
        Catch ex As Exception
            ' Errors such as an unreadable or non-image file are logged and replaced by the
            ' default image, so the picture box never keeps a stale customer photo.
            Debug.WriteLine($"Error loading local customer image: {ex.Message}")
            LoadDefaultCustomerImage()
        End Try
    End Sub

    ''' <summary>
    ''' Exports DataGridView3 to an Excel workbook. The grid is copied into plain string lists
    ''' first, Excel is then started through COM, and every COM object is released in the Finally
    ''' block whether or not saving succeeds.
    ''' </summary>
    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Try
            Using dlgSave As New SaveFileDialog()
                dlgSave.Filter = "Excel File (.xls)|*.xls|Excel File (.xlsx)|*.xlsx"
                dlgSave.Title = "Export to Excel"
                ' Suggests a file name built from a timestamp down to the second, so repeated
                ' exports get distinct default names.
                dlgSave.FileName = $"Export_{DateTime.Now:yyyyMMddHHmmss}"

                If dlgSave.ShowDialog() <> DialogResult.OK Then
                    Return
                End If

                Dim filePath As String = dlgSave.FileName

                ' Create lists to store data
                Dim headers As New List(Of String)()
                ' Each inner list holds one grid row with one string per column, in column order.
                Dim data As New List(Of List(Of String))()

                ' Read data from DataGridView synchronously in UI thread
                If DataGridView3.InvokeRequired Then
                    ' Both branches copy the grid the same way. Invoke runs the copy on the UI
                    ' thread when this code is called from another thread, because grid contents
                    ' may only be read there.
                    DataGridView3.Invoke(Sub()
                                             ' Get headers
                                             For Each column As DataGridViewColumn In DataGridView3.Columns
                                                 ' Every column is copied, including hidden ones, so
                                                 ' the sheet can have more columns than the grid
                                                 ' shows.
                                                 headers.Add(column.HeaderText)
                                             Next

                                             ' Get data
                                             For Each row As DataGridViewRow In DataGridView3.Rows
                                                 ' The placeholder row used for adding new records is
                                                 ' skipped so it doesn't become an empty line in the
                                                 ' file.
                                                 If Not row.IsNewRow Then
                                                     Dim rowData As New List(Of String)()
                                                     For Each cell As DataGridViewCell In row.Cells
                                                         ' Empty cells become empty strings, so each row has
                                                         ' exactly one entry per column for the write loop.
                                                         rowData.Add(If(cell.Value IsNot Nothing, cell.Value.ToString(), ""))
                                                     Next
                                                     data.Add(rowData)
                                                 End If
                                             Next
                                         End Sub)
                Else
                    ' Get headers
                    For Each column As DataGridViewColumn In DataGridView3.Columns
                        headers.Add(column.HeaderText)
                    Next

                    ' Get data
                    For Each row As DataGridViewRow In DataGridView3.Rows
                        If Not row.IsNewRow Then
                            Dim rowData As New List(Of String)()
                            For Each cell As DataGridViewCell In row.Cells
                                rowData.Add(If(cell.Value IsNot Nothing, cell.Value.ToString(), ""))
                            Next
                            data.Add(rowData)
                        End If
                    Next
                End If

                ' Stops before Excel is started when the grid has no real rows, so no Excel
                ' process is created for an empty export.
                If data.Count = 0 Then
                    MessageBox.Show("No data available to export.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return
                End If

                ' Initialize objects to nothing
                Dim xlApp = Nothing, xlWorkbook = Nothing, xlWorksheet = Nothing

                ' The variables are inferred as Object, so every Excel call below is late-bound
                ' and checked only at run time.
                Try
                    ' Create Excel application
                    xlApp = CreateObject("Excel.Application")
                    ' With alerts off, Excel doesn't show prompts such as overwrite confirmations
                    ' that would block a hidden instance.
                    xlApp.DisplayAlerts = False
                    xlApp.Visible = False

                    ' Create new workbook and worksheet
                    xlWorkbook = xlApp.Workbooks.Add()
                    ' Excel collections and cells are 1-based, so the first sheet is index 1.
                    xlWorksheet = xlWorkbook.Worksheets(1)

                    ' Write headers
                    For i As Integer = 0 To headers.Count - 1
                        ' Headers go in row 1, column i + 1.
                        xlWorksheet.Cells(1, i + 1) = headers(i)
                    Next

                    ' Write data
                    For i As Integer = 0 To data.Count - 1
                        ' Each write is a separate COM call, so export time grows with rows times
                        ' columns.
                        For j As Integer = 0 To headers.Count - 1
                            ' Grid row i goes to sheet row i + 2, below the header. For example,
                            ' the first data row lands in row 2.
                            xlWorksheet.Cells(i + 2, j + 1) = data(i)(j)
                        Next
                    Next

                    ' Save workbook
                    SaveWorkbookAs(xlWorkbook, filePath)
                    MessageBox.Show("Data exported successfully!", "Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Finally
                    ' Release COM objects in order
                    If xlWorkbook IsNot Nothing Then
                        ' Close and Quit run before the references are released, so Excel can shut
                        ' down its process.
                        xlWorkbook.Close()
                    End If

                    If xlApp IsNot Nothing Then
                        xlApp.Quit()
                    End If

                    ' Release COM objects
                    If xlWorksheet IsNot Nothing Then
                        ' Releases the worksheet first, then the workbook, then the application,
                        ' which is the reverse of their creation order.
                        If System.Runtime.InteropServices.Marshal.IsComObject(xlWorksheet) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(xlWorksheet)
                    End If
                    If xlWorkbook IsNot Nothing Then
                        If System.Runtime.InteropServices.Marshal.IsComObject(xlWorkbook) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(xlWorkbook)
                    End If
                    If xlApp IsNot Nothing Then
                        If System.Runtime.InteropServices.Marshal.IsComObject(xlApp) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
                    End If

                    ' Set to nothing and force garbage collection
                    xlWorksheet = Nothing
                    ' Clearing the references lets the collection below reclaim the COM wrappers.
                    xlWorkbook = Nothing
                    xlApp = Nothing

                    ' Force garbage collection
                    GC.Collect()
                    ' Waiting for finalizers makes any remaining COM wrappers release their Excel
                    ' references before the handler returns.
                    GC.WaitForPendingFinalizers()
                End Try
            End Using
        Catch ex As Exception
            ' Failures from COM creation, writing or saving reach this handler only after the
            ' Finally cleanup has run, and the user sees the exception message.
            MessageBox.Show($"Export failed: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
