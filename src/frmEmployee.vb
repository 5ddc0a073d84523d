' Keeps a list of employee records held by a web service, read and written over HTTP as JSON
' relative to myUrl. ShowEmployee loads the list into BindingSource1, and that one source drives
' the grid, the navigator and every detail box, so selecting a row fills the boxes. The toolbar
' starts an add, which shows Command1/Command2, or an edit, which shows Button1/Button2; each pair
' saves or cancels, and cancel reloads from the server. Add and delete reload the list after a
' successful request, but update does not. On load, codes in the login form's comma list enable
' toolbar buttons, and export copies the grid into a new Excel workbook through COM.
Imports System.Data.Odbc
Imports System.Net.Http
Imports DevComponents.DotNetBar
Imports Microsoft.VisualBasic.ApplicationServices
Imports Newtonsoft.Json
Imports System.Text
Imports System.Threading.Tasks

Public Class frmEmployee

    ''' <summary>
    ''' Orders ListViewItems by the text of one subitem column, using culture-aware String.Compare;
    ''' the parameterless constructor picks column 0.
    ''' </summary>
    Class ListViewItemComparer
        Implements IComparer

        Private col As Integer

        Public Sub New()
            col = 0
        End Sub

        Public Sub New(ByVal column As Integer)
            col = column
        End Sub

        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
            ' Both arguments must be ListViewItems with at least col+1 subitems, or the cast or
            ' index throws.
            Return [String].Compare(DirectCast(x, ListViewItem).SubItems(col).Text, DirectCast(y, ListViewItem).SubItems(col).Text)
        End Function
    End Class

    ''' <summary>
    ''' Despite its name, this only ever enables buttons. Only codes 150, 148, 147 and 146 map to a
    ''' button, and any other code does nothing.
    ''' </summary>
    Private Sub DisableMenu(i As Integer)
        If i = 150 Then
            ToolStripButton1.Enabled = True
        ElseIf i = 148 Then

            ToolStripButton2.Enabled = True
        ElseIf i = 147 Then

            ToolStripButton3.Enabled = True
        ElseIf i = 146 Then

            ToolStripButton8.Enabled = True


        End If
    End Sub

    ''' <summary>
    ''' ShowEmployee is not awaited, so the permission loop runs while the list is still
    ''' downloading.
    ''' </summary>
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ShowEmployee()
        Dim str As String = LoginForm.Label5.Text

        ' Every code from 143 to 155 is searched with commas on both sides. For ",147,150," this
        ' enables ToolStripButton3 and then ToolStripButton1. A code at the very start or end only
        ' matches if the string also has a comma there.
        For i = 143 To 155
            If InStr(1, str, "," & i & ",", CompareMethod.Text) > 0 Then
                DisableMenu(i)
            Else
            End If
        Next
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Dispose()
    End Sub

    ' Search: lists the employees whose name or place of work holds the text, or whose gender is
    ' the text; All lists every one.
    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        Dim s As String = ToolStripTextBox1.Text
        Dim match As Predicate(Of Employee), what As String
        ' Name and location match any substring, and gender must match the whole text; all three
        ' ignore case. Any other combo text does nothing, and All ignores the search box.
        Select Case ToolStripComboBox1.Text
            Case "All"
                ShowEmployee()
                Return
            Case "Employee name"
                what = "an employee name" : match = Function(x) InStr(x.EmployeeName, s, CompareMethod.Text) > 0
            Case "Gender"
                what = "a gender" : match = Function(x) StrComp(x.Gender, s, CompareMethod.Text) = 0
            Case "Location"
                what = "a location" : match = Function(x) InStr(x.Posi, s, CompareMethod.Text) > 0
            Case Else
                Return
        End Select
        ' An empty search text with a filter chosen shows a warning instead of listing everything.
        If Not String.IsNullOrEmpty(s) Then
            ShowEmployee(match)
        Else
            MessageBox.Show("Please enter " & what, "Input Required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Starts an add. The bindings are removed before the boxes are blanked so the blank values are
    ''' not pushed into the employee currently selected. They stay unbound until a save or cancel
    ''' calls ShowEmployee.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Command1.Visible = True
        Command2.Visible = True

        Button1.Visible = False
        Button2.Visible = False

        Text1.DataBindings.Clear()
        Combo1.DataBindings.Clear()
        Text5.DataBindings.Clear()
        DateTimePicker1.DataBindings.Clear()
        Text3.DataBindings.Clear()
        DateTimePicker2.DataBindings.Clear()
        Text4.DataBindings.Clear()
        Combo4.DataBindings.Clear()
        Text8.DataBindings.Clear()
        ComboBox1.DataBindings.Clear()

        Text1.Text = ""
        Text3.Text = ""
        Text5.Text = ""
        Text4.Text = ""
        Text8.Text = ""
        Combo1.Text = ""
        Combo4.Text = ""
        ComboBox1.Text = ""
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
    End Sub

    ''' <summary>
    ''' Property names match the JSON keys, which Json.NET maps without regard to case. Their order
    ''' sets the grid's column order, and ShowEmployee renames headers by index, so reordering these
    ''' moves the wrong headers onto columns.
    ''' </summary>
    Public Class Employee
        Public Property EmployeeId As Integer
        Public Property EmployeeName As String
        Public Property Birthday As Date
        Public Property Gender As String
        Public Property Phone As String
        Public Property Address As String
        Public Property PyTime As Date
        Public Property Posi As String
        Public Property Status As String
        Public Property Descri As String
    End Class
    Public Class Rshop
        Public Property RshopName As String
    End Class

    Private Sub frmEmployee_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Dispose()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Alternates row colours by index: even rows such as 0 and 2 are AntiqueWhite, odd rows
        ' are PowderBlue.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Async Sub Command1_Click(sender As System.Object, e As System.EventArgs) Handles Command1.Click

        ' Checks name, then phone, then gender. The first empty one gets an error mark and stops
        ' the save, and each field that passes has any earlier mark cleared.
        If String.IsNullOrEmpty(Text1.Text) Then
            ErrorProvider1.SetError(Text1, "Please enter Employee name")
        Else
            ErrorProvider1.SetError(Text1, "")
            If String.IsNullOrEmpty(Text5.Text) Then
                ErrorProvider1.SetError(Text5, "Please enter Cell Phone")
            Else
                ErrorProvider1.SetError(Text5, "")
                If String.IsNullOrEmpty(Combo1.Text) Then
                    ErrorProvider1.SetError(Combo1, "Please enter Gender")
                Else
                    ErrorProvider1.SetError(Combo1, "")

                    ' Awaited, with AddEmployee's own reload, so the two reloads don't bind the
                    ' boxes at the same time. AddEmployee reloads only when the server reports
                    ' success.
                    Await AddEmployee()


                    ShowEmployee()
                    Command1.Visible = False
                    Command2.Visible = False
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' UpdateEmployee is not awaited, so the buttons hide at once. Because the boxes are still
    ''' bound, the edits are already in the local list, and no reload follows the update.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        UpdateEmployee()
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Deletes the employee whose ID is in Text3, which is bound to the selected row's EmployeeId.
    ''' </summary>
    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        EmployeeDelete()
    End Sub

    Private Sub Combo4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo4.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Fetches the shop list again each time the box gets focus.
    ''' </summary>
    Private Sub Combo4_GotFocus(sender As Object, e As EventArgs) Handles Combo4.GotFocus
        ShowRshop()
    End Sub

    ''' <summary>
    ''' Starts an edit without touching the bindings, so typing changes the selected row in the
    ''' local list until a save or cancel.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Command1.Visible = False
        Command2.Visible = False

        Button1.Visible = True
        Button2.Visible = True
    End Sub

    ''' <summary>
    ''' Cancelling an add reloads from the server, which also restores the bindings that
    ''' ToolStripButton1 removed.
    ''' </summary>
    Private Sub Command2_Click(sender As Object, e As EventArgs) Handles Command2.Click
        ShowEmployee()


        Command1.Visible = False
        Command2.Visible = False
    End Sub

    ''' <summary>
    ''' Cancelling an edit reloads from the server, discarding changes the bound boxes pushed into
    ''' the local list.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ShowEmployee()

        Button1.Visible = False
        Button2.Visible = False
    End Sub


    Private Sub Text3_TextChanged(sender As Object, e As EventArgs) Handles Text3.TextChanged

    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        Try
            Using sfd As New SaveFileDialog()
                ' Set dialog options
                sfd.Filter = "Excel File (.xls)|*.xls|Excel File (.xlsx)|*.xlsx"
                sfd.Title = "Export to Excel"
                ' The default name carries a 14-digit yyyyMMddHHmmss timestamp.
                sfd.FileName = $"Employees_{DateTime.Now:yyyyMMddHHmmss}"

                ' Cancelling the dialog leaves before any grid data is read or Excel is started.
                If sfd.ShowDialog() <> DialogResult.OK Then
                    Exit Sub
                End If

                Dim exportPath As String = sfd.FileName
                Dim headers As New List(Of String)
                Dim rows As New List(Of List(Of String))

                ' Collect column headers and row data (thread-safe)
                If DataGridView1.InvokeRequired Then
                    ' Both branches collect the same headers and rows; only the thread that runs
                    ' the loop differs.
                    DataGridView1.Invoke(Sub()
                                             For Each col As DataGridViewColumn In DataGridView1.Columns
                                                 headers.Add(col.HeaderText)
                                             Next
                                             For Each row As DataGridViewRow In DataGridView1.Rows
                                                 ' The placeholder row for new entries is skipped,
                                                 ' and empty cells become "".
                                                 If Not row.IsNewRow Then
                                                     Dim cellValues As New List(Of String)
                                                     For Each cell As DataGridViewCell In row.Cells
                                                         cellValues.Add(If(cell.Value IsNot Nothing, cell.Value.ToString(), ""))
                                                     Next
                                                     rows.Add(cellValues)
                                                 End If
                                             Next
                                         End Sub)
                Else
                    For Each col As DataGridViewColumn In DataGridView1.Columns
                        headers.Add(col.HeaderText)
                    Next

                    For Each row As DataGridViewRow In DataGridView1.Rows
                        If Not row.IsNewRow Then
                            Dim cellValues As New List(Of String)
                            For Each cell As DataGridViewCell In row.Cells
                                cellValues.Add(If(cell.Value IsNot Nothing, cell.Value.ToString(), ""))
                            Next
                            rows.Add(cellValues)
                        End If
                    Next
                End If

                ' Validate data existence
                If rows.Count = 0 Then
                    ' An empty grid stops here, before an Excel instance is created.
                    MessageBox.Show("No data available to export.", "Information",
                                   MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If

                Dim excelApp As Object = Nothing
                Dim workbook As Object = Nothing
                Dim worksheet As Object = Nothing

                Try
                    ' Create Excel instance
                    excelApp = CreateObject("Excel.Application")
                    excelApp.DisplayAlerts = False
                    excelApp.Visible = False

                    ' Create workbook and worksheet
                    workbook = excelApp.Workbooks.Add()
                    worksheet = workbook.Worksheets(1)

                    ' Write header row
                    For col As Integer = 0 To headers.Count - 1
                        ' Excel cells are 1-based. Headers go in row 1, and grid row r goes in
                        ' sheet row r+2, so rows(0)(0) lands in Cells(2, 1).
                        worksheet.Cells(1, col + 1) = headers(col)
                    Next

                    ' Write data rows
                    For row As Integer = 0 To rows.Count - 1
                        For col As Integer = 0 To headers.Count - 1
                            worksheet.Cells(row + 2, col + 1) = rows(row)(col)
                        Next
                    Next

                    ' Save file
                    SaveWorkbookAs(workbook, exportPath)
                    MessageBox.Show("Data exported successfully!", "Completed",
                                   MessageBoxButtons.OK, MessageBoxIcon.Information)
                Finally
                    ' Resource cleanup
                    If workbook IsNot Nothing Then
                        ' The workbook is closed and Excel quit before the COM references are
                        ' released. The references are then dropped and a collection forced so the
                        ' Excel process can end.
                        workbook.Close()
                    End If
                    If excelApp IsNot Nothing Then
                        excelApp.Quit()
                    End If
                    If worksheet IsNot Nothing Then
                        If System.Runtime.InteropServices.Marshal.IsComObject(worksheet) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(worksheet)
                    End If
                    If workbook IsNot Nothing Then
                        If System.Runtime.InteropServices.Marshal.IsComObject(workbook) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(workbook)
                    End If
                    If excelApp IsNot Nothing Then
                        If System.Runtime.InteropServices.Marshal.IsComObject(excelApp) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(excelApp)
                    End If
                    worksheet = Nothing
                    workbook = Nothing
                    excelApp = Nothing
                    GC.Collect()
                    GC.WaitForPendingFinalizers()
                End Try

            End Using
        Catch ex As Exception
            ' Dialog, COM and save errors all end here as one message.
            MessageBox.Show($"Export failed: {ex.Message}", "Error",
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The optional predicate filters the full downloaded list on the client, so a search still
    ''' fetches every employee. Request and parse errors are not caught here; they go to whoever
    ''' awaits the returned task.
    ''' </summary>
    Private Async Function ShowEmployee(Optional match As Predicate(Of Employee) = Nothing) As Task(Of Task)
        ' Adding a second binding to the same property throws, so each call drops the old bindings
        ' first.
        Text1.DataBindings.Clear()
        Combo1.DataBindings.Clear()
        Text5.DataBindings.Clear()
        DateTimePicker1.DataBindings.Clear()
        Text3.DataBindings.Clear()
        DateTimePicker2.DataBindings.Clear()
        Text4.DataBindings.Clear()
        Combo4.DataBindings.Clear()
        Text8.DataBindings.Clear()
        ComboBox1.DataBindings.Clear()

        Dim client As New HttpClient()
        ' Each call builds its own HttpClient on the shared base address.
        client.BaseAddress = New Uri(myUrl)

        client.DefaultRequestHeaders.Accept.Clear()
        client.DefaultRequestHeaders.Accept.Add(New Headers.MediaTypeWithQualityHeaderValue("application/json"))

        Dim data = Await client.GetStringAsync("Employee/getemployeelist")
        Dim employees As List(Of Employee) = JsonConvert.DeserializeObject(Of List(Of Employee))(data)
        If match IsNot Nothing Then employees = employees.FindAll(match)
        ' Under Mono a new list keeps the old row number, which throws past the end of a shorter list.
        BindingSource1.Position = 0
        ' After this line, the grid, navigator and boxes all follow BindingSource1's current
        ' position.
        BindingSource1.DataSource = employees

        DataGridView1.DataSource = BindingSource1

        BindingNavigator1.BindingSource = BindingSource1

        Text3.DataBindings.Add("text", BindingSource1, "EmployeeId")
        Text1.DataBindings.Add("text", BindingSource1, "EmployeeName")
        Combo1.DataBindings.Add("text", BindingSource1, "Gender")
        Text5.DataBindings.Add("text", BindingSource1, "Phone")
        ' DateTimePicker1 holds PyTime and DateTimePicker2 holds Birthday; AddEmployee and
        ' UpdateEmployee read them the same way.
        DateTimePicker1.DataBindings.Add("Value", BindingSource1, "PyTime")
        DateTimePicker2.DataBindings.Add("Value", BindingSource1, "Birthday")
        Text4.DataBindings.Add("text", BindingSource1, "Address")
        Combo4.DataBindings.Add("text", BindingSource1, "Posi")
        Text8.DataBindings.Add("text", BindingSource1, "Descri")
        ComboBox1.DataBindings.Add("text", BindingSource1, "Status")

        ' These headers rely on the columns being generated in Employee's property order, 0 being
        ' EmployeeId through 9 being Descri.
        DataGridView1.Columns(0).HeaderText = "ID"

        DataGridView1.Columns(1).HeaderText = "Employee Name"
        DataGridView1.Columns(2).HeaderText = "Birthday"

        DataGridView1.Columns(3).HeaderText = "Gender"
        DataGridView1.Columns(4).HeaderText = "Phone Number" 'Phone
        DataGridView1.Columns(5).HeaderText = "Address"
        DataGridView1.Columns(6).HeaderText = "Duration of hire"
        DataGridView1.Columns(7).HeaderText = "Place of work"
        DataGridView1.Columns(8).HeaderText = "Status"
        DataGridView1.Columns(9).HeaderText = "Note"

    End Function

    Private Async Function EmployeeDelete() As Task(Of Task)
        Try
            ' Does nothing on an empty grid. An empty or non-numeric Text3 makes CInt throw, and
            ' the Catch reports it.
            If DataGridView1.RowCount > 0 Then

                Dim empid As Integer = CInt(Text3.Text)
                Dim client As New HttpClient()
                client.BaseAddress = New Uri(myUrl)

                ' The ID is appended with no separator, so ID 42 requests
                ' "Employee/deleteEmployee42".
                Dim response = Await client.DeleteAsync($"Employee/deleteEmployee{empid}")

                If response.IsSuccessStatusCode Then
                    Dim updateMyStore As String = Await response.Content.ReadAsStringAsync()

                    ' The reload is not awaited, so this method finishes before the list is
                    ' refreshed.
                    ShowEmployee()

                Else
                    ' A failed request shows only the numeric status, such as 404.
                    MessageBox.Show("Error: " & CInt(response.StatusCode))
                End If

            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try

    End Function

    Private Async Function AddEmployee() As Task(Of Task)
        Try


            ' No EmployeeId is sent. Json.NET writes the two dates in ISO 8601 form by default,
            ' and the properties go out under these names.
            Dim insertemployee = New With {
                .EmployeeName = Text1.Text,
                .Address = Text4.Text,
                .Phone = Text5.Text,
                .Gender = Combo1.Text,
                .Birthday = DateTimePicker2.Value,
                .PyTime = DateTimePicker1.Value,
                .Descri = Text8.Text,
                .Posi = Combo4.Text,
                .Status = ComboBox1.Text
            }
            Dim jsonString As String = JsonConvert.SerializeObject(insertemployee)
            Dim content As StringContent = New StringContent(jsonString, Encoding.UTF8, "application/json")
            Dim client As New HttpClient()
            client.BaseAddress = New Uri(myUrl)

            Dim response = Await client.PostAsync("Employee/addemployee", content)

            If response.IsSuccessStatusCode Then
                Dim updateMyStore As String = Await response.Content.ReadAsStringAsync()

                ' The reload only runs after a success status; on failure the boxes stay unbound
                ' with the entered values.
                Await ShowEmployee()
            Else
                MessageBox.Show("Error: " & CInt(response.StatusCode))
            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try

    End Function

    Private Async Function UpdateEmployee() As Task(Of Task)
        Try
            ' The ID is sent as the text in Text3, not as a number, and the same text ends the
            ' URL, so ID 42 gives "Employee/updateEmployee42".
            Dim updatemployee = New With {
                .EmployeeID = Text3.Text,
                .EmployeeName = Text1.Text,
                .Address = Text4.Text,
                .Phone = Text5.Text,
                .Gender = Combo1.Text,
                .Birthday = DateTimePicker2.Value,
                .PyTime = DateTimePicker1.Value,
                .Descri = Text8.Text,
                .Posi = Combo4.Text,
                .Status = ComboBox1.Text
            }

            Dim jsonString As String = JsonConvert.SerializeObject(updatemployee)

            Dim content As StringContent = New StringContent(jsonString, Encoding.UTF8, "application/json")
            Dim client As New HttpClient()
            client.BaseAddress = New Uri(myUrl)

            Dim response = Await client.PutAsync($"Employee/updateEmployee{Text3.Text}", content)

            ' A success only reads the body, and the grid keeps the edited local values rather
            ' than reloading.
            If response.IsSuccessStatusCode Then
                Dim updateMyStore As String = Await response.Content.ReadAsStringAsync()

            Else
                MessageBox.Show("Error: " & CInt(response.StatusCode))
            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Unlike ShowEmployee, this has no filter and no bindings to clear.
    ''' </summary>
    Private Async Function ShowRshop() As Task(Of Task)
        Dim client As New HttpClient()
        client.BaseAddress = New Uri(myUrl)

        client.DefaultRequestHeaders.Accept.Clear()
        client.DefaultRequestHeaders.Accept.Add(New Headers.MediaTypeWithQualityHeaderValue("application/json"))

        Dim data = Await client.GetStringAsync("Rshop/getRshoplist") 'pass the Action URI of the WebAPI
        Dim shops As List(Of Rshop) = JsonConvert.DeserializeObject(Of List(Of Rshop))(data)
        ' This replaces Combo4's item list with the fetched shops; its text stays bound to the
        ' selected employee's Posi.
        Combo4.DataSource = shops
    End Function


End Class
