' Saves a booking to a web API through the shared _httpClient and refreshes the form's two grids
' from it. Button6 validates, posts the agreement header, then posts one record per checked row of
' the tax-and-charges grid, and marks the order as submitted. ShowTC fills that grid and puts a
' checkbox column in front of the bound columns, and AddChargesTax reads the row cells by that
' column order. ShowItemlist reloads the agreement's line items into DataGridView2 and rebinds the
' detail controls. Errors are shown with ShowError or a message box, not rethrown.
Imports System.Net.Http
Imports DevExpress.XtraPrinting.BarCode
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Partial Public Class frmBooking1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the delete only when DataGridView2 has rows. The id is appended to the route with no
    ''' separator, so id 15 gives "AgreementList/deleteAgreementList15". A non-success status shows
    ''' no message.
    ''' </summary>
    Private Async Function AgListDelete(ByVal id As Integer) As Task
        Try
            If DataGridView2.RowCount > 0 Then
                Dim response = Await _httpClient.DeleteAsync($"AgreementList/deleteAgreementList{id}")

                ' ✅ **Handle API response**
                If response.IsSuccessStatusCode Then
                    Dim result = Await response.Content.ReadAsStringAsync()
                    MsgBox("The record was successfully deleted", vbExclamation, "Message")
                End If
            End If
        Catch ex As Exception
            ShowError("AgListDelete", ex)
        End Try
    End Function

    ''' <summary>
    ''' Its failures are only written to the debug output. The Closing handler awaits it, so the
    ''' HTTP client is released after the deletion.
    ''' </summary>
    Private Async Function DeleteUnsubmittedData() As Task
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The agreement number comes from TextBox2, the same field that ShowItemlist and the
            ' posts use.
            Await AgListDeleteByNr(TextBox2.Text)
        Catch ex As Exception
            System.Diagnostics.Debug.WriteLine($"Error deleting unsubmitted data: {ex.Message}")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Function


    Private Async Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' The header is posted before the charges. Each call catches its own errors, so the
        ' submitted flag is set once both finish, whatever their outcome.
        If Not ValidateOrder() Then Return
        Await AddAgreementNew()
        Await AddChargesTax()
        _isOrderSubmitted = True
        UpdateButtonStates()
    End Sub

    Private Async Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        ' Cell 0 of the current row holds the line's id.
        If DataGridView2.CurrentRow Is Nothing Then Return
        Await AgListDelete(CInt(DataGridView2.CurrentRow.Cells(0).Value))
        ' Reloads the list so the grid and totals no longer show the deleted line.
        Await ShowItemlist(TextBox2.Text)
    End Sub

    Private Async Function AddAgreementNew() As Task
        Try
            ' Pickup takes its date from DateTimePicker4 and its time from DateTimePicker2. Return
            ' takes its date from DateTimePicker3 and its time from DateTimePicker1.
            Dim newd As Date = CombineDateAndTime(DateTimePicker4.Value, DateTimePicker2.Value)
            Dim newd2 As Date = CombineDateAndTime(DateTimePicker3.Value, DateTimePicker1.Value)

            ' The property names become the JSON keys. InvoiceTotal and AmountDue both read
            ' TextBox42. OtherCharges and OthersChanges both read TextBox58. AgreementNewID is
            ' sent as 22 on every submission.
            Dim agreementNew = New With {
        .AgreementNewID = 22,
        .AgreementNr = TextBox2.Text,
        .ActionType = "Booking",
        .CusNr = CustomerNumberTextBox.Text,
        .FName = LicenceTextBox.Text,
        .LName = CustomerNameTextBox.Text,
        .Cell = Phone1TextBox.Text,
        .Address = AddressTextBox.Text,
        .PickupDate = newd,
        .ReturnDate = newd2,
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
        .Notes = TextBox32.Text
}

            Dim json As String = Newtonsoft.Json.JsonConvert.SerializeObject(agreementNew)
            Dim response = Await _httpClient.PostAsync("AgreementNew/addAgreementNew", New StringContent(json, System.Text.Encoding.UTF8, "application/json"))
            ' A non-success status only shows the numeric status code. The charges are still
            ' posted afterwards.
            If Not response.IsSuccessStatusCode Then
                MessageBox.Show("Error submitting order: " & response.StatusCode)
            End If
        Catch ex As Exception
            ShowError("AddAgreementNew", ex)
        End Try
    End Function


    Private Async Function AddChargesTax() As Task
        Try
            For i As Integer = 0 To DataGridView1.RowCount - 1
                ' Column 0 is the "Check" column from ShowTC. A row that was never ticked holds
                ' Nothing, and that does not equal True.
                If DataGridView1.Rows(i).Cells(0).Value = True Then

                    Dim name As String = DataGridView1.Rows(i).Cells(1).Value.ToString()
                    Dim calc As String = DataGridView1.Rows(i).Cells(2).Value.ToString()
                    Dim valInt As String = DataGridView1.Rows(i).Cells(3).Value.ToString()
                    Dim rate As Decimal = ParseDecimal(DataGridView1.Rows(i).Cells(4).Value)
                    Dim appPer As String = DataGridView1.Rows(i).Cells(5).Value.ToString()
                    ' The match ignores case, so "Sales Tax" becomes Tax and "Airport Fee" becomes
                    ' Charges.
                    Dim cc As String = If(name.ToLower().Contains("tax"), "Tax", "Charges")

                    ' A "Per Day" rate is multiplied by the day count in TextBox23. Rate 12.50
                    ' over "3" days gives 37.50. Any other calculation uses the rate as a flat
                    ' amount. If TextBox23 is not numeric, CInt throws, and the loop ends for the
                    ' remaining rows. Rows that were already posted stay posted.
                    Dim overall As Decimal = If(calc = "Per Day", rate * CInt(TextBox23.Text), rate)

                    Dim chargesTax = New With {
                        .AgreementNr = TextBox2.Text,
                        .Descri = name,
                        .Calculation = calc,
                        .ValuesIn = valInt,
                        .Rate = rate,
                        .Applicable = appPer,
                        .Amount = overall,
                        .CTType = cc
                    }

                    Dim json As String = Newtonsoft.Json.JsonConvert.SerializeObject(chargesTax)
                    Dim response = Await _httpClient.PostAsync("ChargesTax/addChargesTax", New StringContent(json, System.Text.Encoding.UTF8, "application/json"))

                    ' A failed post shows its status code and the loop moves on to the next
                    ' checked row.
                    If Not response.IsSuccessStatusCode Then
                        MessageBox.Show("Error adding charge/tax: " & response.StatusCode)
                    End If
                End If
            Next
        Catch ex As Exception
            ShowError("AddChargesTax", ex)
        End Try
    End Function

    Public Async Function ShowItemlist(ByVal sNr As String) As Task
        Try
            ' Like the delete route, the agreement number is appended with no separator.
            Dim jsonString = Await _httpClient.GetStringAsync($"AgreementList/getAgreementListByAGNR{sNr}")
            Dim AgreementList = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of AgreementList))(jsonString)
            ' Under Mono a new list keeps the old row number, which throws past the end of a shorter list.
            BindingSource3.Position = 0
            BindingSource3.DataSource = AgreementList
            ' Assigning the same BindingSource to the grid and to the navigator keeps them on the
            ' same current row.
            DataGridView2.DataSource = BindingSource3
            BindingNavigator1.BindingSource = BindingSource3

            ' Rebind controls after data refresh
            ClearDataBindings()
            AddDataBindings()
            ConfigureDataGridViewColumns()

            ' Totals are recalculated only before submission, so a refresh after saving keeps the
            ' totals that were sent.
            If DataGridView2.RowCount > 0 AndAlso Not _isOrderSubmitted Then
                CalculateTotals()
            End If

            ' Update button states
            UpdateButtonStates()
        Catch ex As Exception
            ShowError("ShowItemlist", ex)
        End Try
    End Function

    Private Async Function ShowTC() As Task
        Try
            ' Setup DataGridView.
            If DataGridView1.Columns("Check") Is Nothing Then
                ' This column is added only once, before the first bind. Later calls reuse it
                ' instead of adding duplicates, and it stays at index 0 ahead of the bound
                ' columns.
                Dim ddgC As New System.Windows.Forms.DataGridViewCheckBoxColumn
                ddgC.Width = 70
                ddgC.Name = "Check"
                ddgC.HeaderText = ""
                DataGridView1.Columns.Add(ddgC)
            End If
            Dim jsonString = Await _httpClient.GetStringAsync("TaxAndCharges/getTaxAndChargeslist")
            Dim taxAndChargesList = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of TaxAndCharges))(jsonString)
            BindingSource1.DataSource = taxAndChargesList
            DataGridView1.DataSource = BindingSource1
            Dim columnHeadersTaxCharges As String() = {"", "Description", "Calculation", "ValuesIn", "Rate", "Applicable"}
            ' The loop stops at the shorter of the header list and the column count, so a list
            ' with fewer columns does not go out of range. Columns beyond the sixth keep their
            ' default headers.
            For colNo As Integer = 0 To Math.Min(columnHeadersTaxCharges.Length - 1, DataGridView1.Columns.Count - 1)
                DataGridView1.Columns(colNo).HeaderText = columnHeadersTaxCharges(colNo)
            Next

        Catch ex As Exception
            ShowError("ShowTC", ex)
        End Try
    End Function


End Class
