' Saves a rental booking to a web API and loads the lists this form shows. The submit button first
' posts the agreement header, then posts one record per ticked charge or tax row, then marks the
' order submitted. That flag later stops ShowItemlist from recalculating totals. Each network
' method catches its own errors and reports them through ShowError or a message box, so none of
' them throws to its caller.
Imports System.Data.SqlClient
Imports System.Runtime.CompilerServices
Imports System.Text
Imports System.Web
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Charts
Imports DevComponents.DotNetBar.Controls
Imports Microsoft.VisualBasic.CompilerServices
Imports Newtonsoft.Json
Imports System.Net.Http

Partial Public Class frmBooking
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' An Async Sub has no task for callers to await, so failures are only written to debug output.
    ''' </summary>
    Private Async Sub DeleteUnsubmittedData()
        Try
            Me.Cursor = Cursors.WaitCursor
            Await AgListDeleteByNr(TextBox2.Text)

        Catch ex As Exception
            Debug.WriteLine($"Error deleting unsubmitted data: {ex.Message}")
        Finally
            ' This is in Finally so the wait cursor is restored even when the delete throws.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Async Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' The header post comes before the charges post. Since neither method throws to here, the
        ' submitted flag and button update run whatever the outcome of the posts.
        If Not ValidateOrder() Then Return
        Await AddAgreementNew()
        Await AddChargesTax()
        _isOrderSubmitted = True
        UpdateButtonStates()
    End Sub

    ''' <summary>
    ''' Deletes the item whose key is in column 0 of the selected row. It then reloads the list for
    ''' the agreement number in TextBox2, so the grid and totals match the server.
    ''' </summary>
    Private Async Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        If DataGridView2.CurrentRow Is Nothing Then Return
        Await AgListDelete(CInt(DataGridView2.CurrentRow.Cells(0).Value))
        Await ShowItemlist(TextBox2.Text)
    End Sub

    ''' <summary>
    ''' Builds an anonymous object and serialises it to JSON, so the property names below become the
    ''' JSON field names the endpoint receives.
    ''' </summary>
    Private Async Function AddAgreementNew() As Task
        Try
            ' Each DateTime is built from two separate pickers.
            Dim outgoingDT As DateTime = CombineDateAndTime(DateTimePicker4.Value, DateTimePicker2.Value)
            Dim incomingDT As DateTime = CombineDateAndTime(DateTimePicker3.Value, DateTimePicker1.Value)

            Dim requestData = New With {
                .AgreementNewID = 22,
                .AgreementNr = TextBox2.Text,
                .ActionType = "Rental Now",
                .CusNr = CustomerNumberTextBox.Text,
                .FName = LicenceTextBox.Text,
                .LName = CustomerNameTextBox.Text,
                .Cell = Phone1TextBox.Text,
                .Address = AddressTextBox.Text,
                .PickupDate = outgoingDT,
                .ReturnDate = incomingDT,
                .PickupLocation = ComboBox2.Text,
                .ReturnLocation = ComboBox1.Text,
                .DepositMethod = ComboBox3.Text,
                .DepositAmount = ParseDecimal(TextBox3.Text),
                .CreditCardType = ComboBox4.Text,
                .CreditCardNr = TextBox17.Text,
                .ChangesTotal = ParseDecimal(TextBox28.Text),
                .TaxTotal = ParseDecimal(TextBox30.Text),
                .DiscountTotal = ParseDecimal(TextBox48.Text),
                .InvoiceTotal = ParseDecimal(TextBox42.Text),
                .AmountPaid = ParseDecimal(TextBox41.Text),
                .AmountDue = ParseDecimal(TextBox42.Text),
                .Status = "Accept",
                .CheckoutTime = Now,
                .OtherCharges = ParseDecimal(TextBox58.Text),
                .OthersChanges = ParseDecimal(TextBox58.Text),
                .RentTotal = ParseDecimal(TextBox5.Text),
                .Email = DPhoneTextBox.Text,
                .Notes = TextBox35.Text
            }


            ' Serialize the agreement data to JSON
            Dim jsonData As String = JsonConvert.SerializeObject(requestData)

            ' Create the content for the HTTP request
            Dim httpContent As StringContent = New StringContent(jsonData, Encoding.UTF8, "application/json")

            ' Send the POST request
            Dim response As HttpResponseMessage = Await _httpClient.PostAsync("AgreementNew/addAgreementNew", httpContent)

            ' Check the response
            If Not response.IsSuccessStatusCode Then
                ' A failed status is reported but not thrown, so Button6_Click still goes on to
                ' post the charges.
                MessageBox.Show("Error submitting order: " & response.StatusCode)
            End If
        Catch ex As Exception
            ShowError("AddAgreementNew", ex)
        End Try

    End Function


    ''' <summary>
    ''' Posts each ticked row of DataGridView1 separately. Cells are read by position (1–5), so this
    ''' depends on the column order set up in ShowTC.
    ''' </summary>
    Private Async Function AddChargesTax() As Task
        Try
            ' Loopin ni sa datagrid 
            For i As Integer = 0 To DataGridView1.RowCount - 1
                ' Column 0 is the checkbox column that ShowTC adds; rows not ticked are skipped.
                If DataGridView1.Rows(i).Cells(0).Value = True Then
                    Dim description As String = DataGridView1.Rows(i).Cells(1).Value.ToString()
                    Dim calculation As String = DataGridView1.Rows(i).Cells(2).Value.ToString()
                    Dim valuesIn As String = DataGridView1.Rows(i).Cells(3).Value.ToString()
                    ' Rows with an empty description, calculation, values-in or applicable cell
                    ' throw on ToString. The Catch then ends the loop, and later rows are not
                    ' posted.
                    Dim rate As Decimal = ParseDecimal(DataGridView1.Rows(i).Cells(4).Value)
                    Dim applicable As String = DataGridView1.Rows(i).Cells(5).Value.ToString()
                    ' The match ignores case, so "Sales TAX" gives "Tax" and "Insurance" gives
                    ' "Charges".
                    Dim chargeType As String = If(description.ToLower().Contains("tax"), "Tax", "Charges")
                    ' Calculate the value based on Per Day or Per Agreement
                    Dim value As Decimal
                    If calculation = "Per Day" Then
                        ' A per-day rate is multiplied by the day count, so a rate of 15 over 4
                        ' days gives 60. Text that is not a whole number makes CInt throw, which
                        ' stops all remaining rows.
                        value = rate * CInt(TextBox23.Text) ' Assuming TextBox23 holds the number of days
                    Else
                        ' Any other calculation value posts the rate unchanged as the amount.
                        value = rate
                    End If

                    ' Prepare data to send to the database
                    Dim requestData = New With {
                        .AgreementNr = TextBox2.Text,
                        .Descri = description,
                        .Calculation = calculation,
                        .ValuesIn = valuesIn,
                        .Rate = rate,
                        .Applicable = applicable,
                        .Amount = value,
                        .CTType = chargeType
                    }

                    ' Serialize the data
                    Dim jsonData As String = JsonConvert.SerializeObject(requestData)

                    ' Create the content
                    Dim httpContent As StringContent = New StringContent(jsonData, Encoding.UTF8, "application/json")

                    ' Send the POST request
                    Dim response As HttpResponseMessage = Await _httpClient.PostAsync("ChargesTax/addChargesTax", httpContent)

                    ' Check the response
                    If Not response.IsSuccessStatusCode Then
                        ' A rejected row is reported and the loop moves on to the next row.
                        MessageBox.Show("Error adding charge/tax: " & response.StatusCode)
                    End If

                End If

            Next


        Catch ex As Exception
            ShowError("AddChargesTax", ex)
        End Try

    End Function


    ''' <summary>
    ''' The agreement number is appended directly to the request path.
    ''' </summary>
    Public Async Function ShowItemlist(sNr As String) As Task

        Try
            Dim responseContent As String = Await _httpClient.GetStringAsync($"AgreementList/getAgreementListByAGNR{sNr}")

            ' Deserialize the response content to a list of AgreementList objects
            Dim agreementList As List(Of AgreementList) = JsonConvert.DeserializeObject(Of List(Of AgreementList))(responseContent)

            ' The grid and the navigator share one BindingSource, so their current row stays in
            ' step.
            ' Under Mono a new list keeps the old row number, which throws past the end of a shorter list.
            BindingSource3.Position = 0
            BindingSource3.DataSource = agreementList
            DataGridView2.DataSource = BindingSource3
            BindingNavigator1.BindingSource = BindingSource3

            ' Update data bindings and grid formatting
            ClearDataBindings()
            ' Bindings are cleared first because WinForms throws when a control property is bound
            ' twice.
            AddDataBindings()
            ConfigureDataGridViewColumns()

            ' Calculate totals if there are rows present
            If DataGridView2.RowCount > 0 AndAlso Not _isOrderSubmitted Then
                ' Once the order is submitted, totals are left as they are, so reloading the list
                ' after submit does not recompute them.
                CalculateTotals()
            End If

            ' Update the state of Insert and Delete buttons
            UpdateButtonStates()
        Catch ex As Exception
            ShowError("ShowItemlist", ex)
        End Try


    End Function

    Private Async Function ShowTC() As Task
        Try
            ' The checkbox column is added only once and before the data is bound. This keeps it
            ' at index 0, ahead of the generated columns, across repeated calls.
            If DataGridView1.Columns("Check") Is Nothing Then
                Dim dataGridViewCheckBoxColumn As New DataGridViewCheckBoxColumn()
                dataGridViewCheckBoxColumn.Width = 70
                dataGridViewCheckBoxColumn.Name = "Check"
                dataGridViewCheckBoxColumn.HeaderText = ""
                DataGridView1.Columns.Add(dataGridViewCheckBoxColumn)
            End If

            Dim responseContent As String = Await _httpClient.GetStringAsync("TaxAndCharges/getTaxAndChargeslist")

            ' Deserialize the response content to a list of TaxAndCharges objects
            Dim taxAndChargesList As List(Of TaxAndCharges) = JsonConvert.DeserializeObject(Of List(Of TaxAndCharges))(responseContent)

            BindingSource1.DataSource = taxAndChargesList
            DataGridView1.DataSource = BindingSource1

            ' Renaming columns
            Dim columnOrder As String() = {"", "Description", "Calculation", "ValuesIn", "Rate", "Applicable"}
            ' Math.Min caps the loop at whichever is shorter. With fewer columns than names, the
            ' extra names are ignored; with more columns, the extra headers are left unchanged.
            For i As Integer = 0 To Math.Min(columnOrder.Length - 1, DataGridView1.Columns.Count - 1)
                ' Index 0 gets an empty header because it is the checkbox column.
                DataGridView1.Columns(i).HeaderText = columnOrder(i)
            Next
        Catch ex As Exception
            ShowError("ShowTC", ex)
        End Try
    End Function


    Private Async Function DepositMethodShow() As Task
        Try

            Dim responseContent As String = Await _httpClient.GetStringAsync("Gysly/getgyslylist")

            ' Deserialize the response content to a list of Gysly objects
            Dim gyslyList As List(Of Gysly) = JsonConvert.DeserializeObject(Of List(Of Gysly))(responseContent)

            ' Clearing first keeps repeated loads from adding the same entries twice.
            ComboBox3.Items.Clear()

            For Each item As Gysly In gyslyList
                ' Only the Mc value of each item is shown, so the combo box holds plain text
                ' rather than the objects.
                ComboBox3.Items.Add(item.Mc)
            Next
        Catch ex As Exception
            ' A JSON body of "null" leaves gyslyList as Nothing. The For Each then throws, and
            ' that error is reported here.
            ShowError("DepositMethodShow", ex)
        End Try
    End Function


End Class
