' Binds the booking form's detail boxes to the current record of BindingSource3, sums the
' equipment grid into rent and deposit totals, and keeps the money boxes in step through a chain
' of TextChanged handlers. Deposit (TextBox28), extra charges (TextBox58) and rent (TextBox5) add
' up to the subtotal TextBox27. A discount (TextBox48) and a tax (TextBox30), chosen in the
' charges grid, are derived from that subtotal, and the grand total TextBox42 is the subtotal plus
' tax minus discount. Whether discount and tax are active, and their rates as fractions, are kept
' in the texts of Label7, Label21, Label18 and Label8, which the update handlers read back. While
' _isOrderSubmitted is set, adding items and changing charges are refused, and the invoice and
' agreement dialogs open only then.
Option Strict On
Imports System.IO
Imports System.Math
Imports System.Drawing.Drawing2D
Imports drabeDex.ePEREntities
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.Runtime.CompilerServices
Imports DevComponents.DotNetBar


Partial Public Class frmBooking
    Inherits System.Windows.Forms.Form

    ' Default image file name

    Public Class TaxAndCharges

        Public Property Descri As String
        Public Property Calculation As String
        Public Property ValuesIn As String
        Public Property Rate As String
        Public Property Applicable As String
    End Class

    Public Class Gysly
        Public Property Gyslyid As Integer
        Public Property Mc As String
    End Class


    ''' <summary>
    ''' Clearing first lets AddDataBindings run again: WinForms throws when a second binding is
    ''' added for a property that is already bound on the same control.
    ''' </summary>
    Private Sub ClearDataBindings()
        Me.TextBox4.DataBindings.Clear()
        Me.DateTimePicker4.DataBindings.Clear() ' Pickup Date
        Me.DateTimePicker3.DataBindings.Clear() ' Return Date
        Me.TextBox54.DataBindings.Clear() 'Veh brand
        Me.TextBox50.DataBindings.Clear() 'Veh model
        Me.TextBox56.DataBindings.Clear() 'Veh class
        Me.TextBox59.DataBindings.Clear() 'Plate Number
        Me.TextBox55.DataBindings.Clear() 'Veh year

        Me.TextBox23.DataBindings.Clear()
        Me.TextBox12.DataBindings.Clear()
        Me.TextBox24.DataBindings.Clear()
        Me.TextBox13.DataBindings.Clear()
        Me.TextBox8.DataBindings.Clear()
        Me.TextBox9.DataBindings.Clear()
        Me.TextBox15.DataBindings.Clear()
        Me.TextBox11.DataBindings.Clear()
        Me.TextBox14.DataBindings.Clear()
        Me.TextBox10.DataBindings.Clear()

        Me.TextBox26.DataBindings.Clear()
        Me.TextBox6.DataBindings.Clear()

    End Sub


    ''' <summary>
    ''' Each control follows the current item of BindingSource3, so a change of position rewrites
    ''' all these boxes at once and fires their TextChanged handlers.
    ''' </summary>
    Private Sub AddDataBindings()
        Me.TextBox4.DataBindings.Add("text", Me.BindingSource3, "AgreementListId")
        Me.DateTimePicker4.DataBindings.Add("Value", Me.BindingSource3, "PickupDate")
        Me.DateTimePicker3.DataBindings.Add("Value", Me.BindingSource3, "ReturnDate")
        Me.TextBox54.DataBindings.Add("text", Me.BindingSource3, "VeBrand")
        Me.TextBox50.DataBindings.Add("text", Me.BindingSource3, "VeModel")
        Me.TextBox56.DataBindings.Add("text", Me.BindingSource3, "VeClass")
        Me.TextBox59.DataBindings.Add("text", Me.BindingSource3, "VePlateNr")
        Me.TextBox55.DataBindings.Add("text", Me.BindingSource3, "VeYear")

        Me.TextBox23.DataBindings.Add("text", Me.BindingSource3, "Totaldays")
        Me.TextBox12.DataBindings.Add("text", Me.BindingSource3, "F1")
        Me.TextBox24.DataBindings.Add("text", Me.BindingSource3, "MonthRate")
        Me.TextBox13.DataBindings.Add("text", Me.BindingSource3, "F2")
        Me.TextBox8.DataBindings.Add("text", Me.BindingSource3, "WeekRate")
        Me.TextBox9.DataBindings.Add("text", Me.BindingSource3, "F3")
        Me.TextBox15.DataBindings.Add("text", Me.BindingSource3, "DailyRate")
        Me.TextBox11.DataBindings.Add("text", Me.BindingSource3, "F4")
        Me.TextBox14.DataBindings.Add("text", Me.BindingSource3, "HourlyRate")
        Me.TextBox10.DataBindings.Add("text", Me.BindingSource3, "F5")

        Me.TextBox26.DataBindings.Add("text", Me.BindingSource3, "InvoiceTotal")
        Me.TextBox6.DataBindings.Add("text", Me.BindingSource3, "Status")
    End Sub

    Private Sub ConfigureDataGridViewColumns()
        ' Header texts go to DataGridView2 columns by position. CalculateTotals relies on the same
        ' order, reading Deposit at index 19 and Total rent at index 20.
        Dim columnNames As String() = {
            "ID", "Contract#", "Equipment Type", "Date of manufacture", "Brand", "Model",
            "SerialNumber", "Pickup-Date", "Return-Date", "Totaldays", "F1",
            "Month Rate", "F2", "Week Rate", "F3", "Daily Rate", "F4",
            "Hourly Rate", "F5", "Deposit", "Total rent", "Status"
        }

        ' Both sides are last indexes, so headers are set only as far as both the list and the
        ' grid reach. With 22 names and a 20-column grid, columns 0 to 19 get the first 20 names.
        ' With no columns the bound is -1 and the loop does not run.
        Dim columnsToConfig As Integer = Math.Min(columnNames.Length - 1,
                                                  DataGridView2.Columns.Count - 1)
        For i As Integer = 0 To columnsToConfig
            DataGridView2.Columns(i).HeaderText = columnNames(i)
        Next
    End Sub

    ' 日期组合方法
    Private Function CombineDateAndTime(datePart As DateTime, timePart As DateTime) As DateTime
        ' Keeps the calendar day of datePart and the time of day of timePart, dropping any time
        ' datePart carried. A date at midnight combined with a picker showing 14:30 gives that
        ' date at 14:30.
        Return datePart.Date.Add(timePart.TimeOfDay)
    End Function

    ' Helper methods
    Private Function ParseDecimal(value As Object) As Decimal
        ' Nothing, blank text and unparsable text all come back as 0, because TryParse leaves
        ' result at 0 on failure. A cell holds a number or the service's text, both written in the
        ' invariant culture, where "." is the decimal point: "1,234.50" reads as 1234.50.
        If value Is Nothing Then Return 0

        Dim strValue As String = Convert.ToString(value, CultureInfo.InvariantCulture)
        If String.IsNullOrWhiteSpace(strValue) Then Return 0

        Dim result As Decimal = 0
        Decimal.TryParse(strValue, NumberStyles.Any, CultureInfo.InvariantCulture, result)
        Return result
    End Function

    ''' <summary>
    ''' Control text, written in the current culture, is read in it: "12,5" is 12.5 under de-DE.
    ''' TextBox.Text arguments resolve to this overload.
    ''' </summary>
    Private Function ParseDecimal(value As String) As Decimal
        If String.IsNullOrWhiteSpace(value) Then Return 0

        Dim result As Decimal = 0
        ' NumberStyles.Any also admits the culture's currency symbol, group separators and
        ' parentheses, so "(1,000.00)" under en-US reads as -1000. Text that still fails leaves
        ' result at 0.
        Decimal.TryParse(value, NumberStyles.Any, CultureInfo.CurrentCulture, result)
        Return result
    End Function

    ' Totals calculation
    Private Sub CalculateTotals()
        Try
            ' Both sums start at zero, so an empty grid writes "0.00" to both boxes.
            Dim subtotalRent As Decimal = 0
            Dim subtotal As Decimal = 0

            For i As Integer = 0 To DataGridView2.RowCount - 1
                ' Cells 20 and 19 are the Total rent and Deposit columns, as headed in
                ' ConfigureDataGridViewColumns. Blank or unparsable cells add nothing.
                subtotalRent += ParseDecimal(DataGridView2.Rows(i).Cells(20).Value)
                subtotal += ParseDecimal(DataGridView2.Rows(i).Cells(19).Value)
            Next

            ' Writing TextBox5 fires TextBox5_TextChanged, which rebuilds the subtotal and grand
            ' total and, through TextBox27, any active discount and tax.
            TextBox5.Text = subtotalRent.ToString("F2")
            TextBox3.Text = subtotal.ToString("F2")

        Catch ex As Exception
            ' A failure, such as a grid with fewer than 21 columns, is only logged. Both boxes
            ' keep what they held, because they are written only after the loop completes.
            Debug.WriteLine($"Error calculating totals: {ex.Message}")
        End Try
    End Sub

    ' 添加 MakePictureRound 方法
    Private Sub MakePictureRound()
        ' The ellipse fills PictureBox1's client rectangle as sized at the time of the call, so a
        ' square box becomes a circle and a wider one an oval. Painting and mouse input outside
        ' the ellipse are clipped away.
        Using ellipsePath As New GraphicsPath()
            ellipsePath.AddEllipse(PictureBox1.ClientRectangle)
            PictureBox1.Region = New Region(ellipsePath)
        End Using
    End Sub

    Private Shared Function GetRandomSeed() As Integer
        ' Four bytes from the cryptographic generator become one Int32, so the seed spans the
        ' whole Integer range, negatives included.
        Dim bytes As Byte() = New Byte(3) {}
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            rng.GetBytes(bytes)
            Return BitConverter.ToInt32(bytes, 0)
        End Using
    End Function


    ' Standard error handling method
    Private Sub ShowError(methodName As String, ex As Exception)
        ' The user sees only the message, while the debug output gets ex.ToString(), which adds
        ' the exception type and stack trace.
        MessageBox.Show($"Error in {methodName}: {ex.Message}",
                       "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Debug.WriteLine($"Error in {methodName}: {ex.ToString()}")
    End Sub

    Private Sub LoadDefaultImage()
        ' Looks only in the MakeImage folder under the startup folder. A missing file or a load
        ' error leaves PictureBox2 as it was.
        Try
            Dim defaultImagePath As String = Path.Combine(
            Application.StartupPath,
            "MakeImage",
            DEFAULT_IMAGE
        )

            If File.Exists(defaultImagePath) Then
                PictureBox2.Image = Image.FromFile(defaultImagePath)
            End If
        Catch ex As Exception
            Debug.WriteLine($"LoadDefaultImage error: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in this order and stop at the first failure, showing one message each. Only the
    ''' customer name check moves focus to its box.
    ''' </summary>
    Private Function ValidateOrder() As Boolean
        ' Validate customer selection
        If String.IsNullOrWhiteSpace(CustomerNumberTextBox.Text) Then
            MessageBox.Show("Please select the customer first",
                          "Validation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        ' Validate equipment selection
        If DataGridView2.RowCount = 0 Then
            MessageBox.Show("Please select the Equipment first",
                          "Validation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        ' Validate customer name
        If String.IsNullOrWhiteSpace(CustomerNameTextBox.Text) Then
            MessageBox.Show("Customer Name cannot be empty!",
                          "Validation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            CustomerNameTextBox.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' The invoice dialog opens modally only after submission. Before that, the click shows a
    ''' message and does nothing else.
    ''' </summary>
    Private Sub Button9_Click_1(sender As Object, e As EventArgs) Handles Button9.Click
        ' 检查是否已提交
        If Not _isOrderSubmitted Then
            MessageBox.Show("Please submit the order first",
                      "Order Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        ' 显示invoice
        My.Forms.frmInvoice1.ShowDialog()
    End Sub


    ''' <summary>
    ''' The row check reads DataGridView2, so it has to run before the form closes.
    ''' </summary>
    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        ' 如果未提交且表格中有数据，删除数据库中的未提交记录
        If Not _isOrderSubmitted AndAlso DataGridView2.RowCount > 0 Then
            ' Only an unsubmitted order that still has rows in the grid calls
            ' DeleteUnsubmittedData. A submitted order, or an empty grid, just closes.
            DeleteUnsubmittedData()
        End If

        ' 关闭窗口
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click

        ' Adding items is refused once the order is submitted, and then a customer number is
        ' required. The scheduling dialog opens with this form as owner and blocks until it
        ' closes.
        If _isOrderSubmitted Then
            MessageBox.Show("Order has been submitted, cannot add more items.",
                                          "Order Submitted", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        If String.IsNullOrWhiteSpace(CustomerNumberTextBox.Text) Then
            MessageBox.Show("Please select the customer first",
                          "Validation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If

        My.Forms.Sscheduling.ShowDialog(Me)
    End Sub

    Private Sub Button10_Click_1(sender As Object, e As EventArgs) Handles Button10.Click
        ' 检查是否已提交
        If Not _isOrderSubmitted Then
            MessageBox.Show("Please submit the order first",
                      "Order Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        My.Forms.frmAgreementPrint.ShowDialog()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        My.Forms.frmCusSe.ShowDialog()
    End Sub


    ' Update the vehicle details when selecting a vehicle by name
    Private Sub TextBox50_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox50.TextChanged
        ' An empty model text zeroes the five rate boxes, and any other text is passed to
        ' ShowByVeName and ModelShow. Because TextBox50 is bound to VeModel, this also runs
        ' whenever BindingSource3 changes record.
        If String.IsNullOrEmpty(TextBox50.Text) Then
            ResetVehicleRates()
        Else
            ShowByVeName(TextBox50.Text)
            ModelShow(TextBox50.Text)
        End If
    End Sub

    Private Sub ResetVehicleRates()
        TextBox19.Text = "0" ' Hourly
        TextBox22.Text = "0" ' Daily
        TextBox16.Text = "0" ' Weekly
        TextBox20.Text = "0" ' Monthly
        TextBox21.Text = "0" ' Deposit
    End Sub


    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        ' Mirrors TextBox2 into the barcode control on every keystroke or assignment.
        AxBarCodeWiz3.Barcode = TextBox2.Text
    End Sub

    Private Sub TextBox33_TextChanged(sender As Object, e As EventArgs) Handles TextBox33.TextChanged
        LoadVehicleImage()
    End Sub

    Private Sub LoadVehicleImage()
        Try
            If String.IsNullOrEmpty(TextBox33.Text) Then
                LoadDefaultVehicleImage()
                Return
            End If

            ' Keeps only what follows the last backslash, so "pics\car.jpg" becomes "car.jpg".
            ' With no backslash, InStrRev gives 0 and Mid from position 1 keeps the whole text.
            ' The file is then looked up in the Vehicle folder under the startup folder, whatever
            ' folder the stored text named.
            Dim imageFileName As String = Mid(TextBox33.Text, InStrRev(TextBox33.Text, "\") + 1)
            Dim imagePath As String = Path.Combine(Application.StartupPath, "Vehicle", imageFileName)

            If File.Exists(imagePath) Then
                PictureBox2.Image = Image.FromFile(imagePath)
            Else
                LoadDefaultVehicleImage()
            End If
        Catch ex As Exception
            ' Any load error also falls back to the default vehicle image.
            LoadDefaultVehicleImage()
            Debug.WriteLine($"LoadVehicleImage error: {ex.Message}")
        End Try
    End Sub

    Private Sub LoadDefaultVehicleImage()
        ' Same lookup as LoadDefaultImage but in the Vehicle folder. A missing default file leaves
        ' the previous image in place.
        Try
            Dim defaultImagePath As String = Path.Combine(
            Application.StartupPath,
            "Vehicle",
            DEFAULT_IMAGE
        )

            If File.Exists(defaultImagePath) Then
                PictureBox2.Image = Image.FromFile(defaultImagePath)
            End If
        Catch ex As Exception
            Debug.WriteLine($"LoadDefaultVehicleImage error: {ex.Message}")
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Only a click on a row toggles it; a column header click changes nothing.
        If e.RowIndex < 0 Then Return
        ' Checks run in order: a submitted order first, then an empty TextBox23 (bound to
        ' Totaldays), then an empty charges grid.
        If _isOrderSubmitted Then
            MessageBox.Show("Order has been submitted, cannot modify charges.",
                                               "Order Submitted", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        If String.IsNullOrEmpty(TextBox23.Text) Then
            MessageBox.Show("The Equipment cannot be empty", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If

        If DataGridView1.RowCount = 0 Then
            Return
        End If

        ProcessChargeSelection()
    End Sub

    Private Sub ProcessChargeSelection()
        If DataGridView1.CurrentRow Is Nothing Then
            Return
        End If

        ' Cells are read by position: 0 the selected flag, 2 the calculation kind, 3 values-in, 4
        ' the rate and 5 the applicable text. The rate goes through the Object overload of
        ' ParseDecimal, so it is read in the invariant culture.
        Dim isSelected As Boolean = CBool(DataGridView1.CurrentRow.Cells(0).Value)
        Dim calculation As String = DataGridView1.CurrentRow.Cells(2).Value.ToString()
        Dim valuesIn As String = DataGridView1.CurrentRow.Cells(3).Value.ToString()
        Dim applicable As String = DataGridView1.CurrentRow.Cells(5).Value.ToString()
        Dim rate As Decimal = ParseDecimal(DataGridView1.CurrentRow.Cells(4).Value)

        ' Each click flips the flag and applies or removes the charge to match, so a second click
        ' on the same row removes what the first applied.
        If Not isSelected Then
            DataGridView1.CurrentRow.Cells(0).Value = True
            ApplyCharge(calculation, valuesIn, applicable, rate, True)
        Else
            DataGridView1.CurrentRow.Cells(0).Value = False
            ApplyCharge(calculation, valuesIn, applicable, rate, False)
        End If
    End Sub

    Private Sub ApplyCharge(calculation As String, valuesIn As String, applicable As String,
                           rate As Decimal, isAdding As Boolean)
        ' Only "Discount" and "Tax" rows change anything; any other calculation text leaves the
        ' totals alone. The rate is a percentage stored as a fraction: a rate of 10 puts "0.1" in
        ' Label18, and with a subtotal of 500.00 in TextBox27 the discount is 50.00.
        If calculation = "Discount" Then
            Label7.Text = If(isAdding, "yes", "no")
            If isAdding Then
                ' CStr writes in the current culture, and the String overload of ParseDecimal
                ' reads Label18 back in that same culture, so the fraction survives the round
                ' trip.
                Label18.Text = CStr(rate / 100)
                TextBox48.Text = (ParseDecimal(TextBox27.Text) * ParseDecimal(Label18.Text)).ToString("F2")
            Else
                ' Setting the discount to "0" fires TextBox48_TextChanged. That refreshes the
                ' grand total and, if tax is active, recomputes it on the full subtotal.
                TextBox48.Text = "0"
            End If

        ElseIf calculation = "Tax" Then
            ' Tax is charged on the subtotal after discount. With subtotal 500.00, discount 50.00
            ' and a rate of 5, Label8 holds "0.05" and the tax is 0.05 × 450 = 22.50.
            Label21.Text = If(isAdding, "yes", "no")
            If isAdding Then
                Label8.Text = CStr(rate / 100)
                Dim taxBase As Decimal = ParseDecimal(TextBox27.Text) - ParseDecimal(TextBox48.Text)
                TextBox30.Text = (ParseDecimal(Label8.Text) * taxBase).ToString("F2")
            Else
                TextBox30.Text = "0"
            End If
        End If
    End Sub


    ' Extra Charges
    Private Sub TextBox58_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox58.KeyPress
        ' Allow only numbers, backspace, and the current culture's decimal point for TextBox58
        Dim point As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        ' The key Char is compared as a one-character string with the culture's decimal separator,
        ' so under de-DE the comma passes and the period is swallowed.
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> point Then
            e.Handled = True
            Return
        End If

        ' Prevent multiple decimal points in TextBox58
        If e.KeyChar = point AndAlso TextBox58.Text.Contains(point) Then
            e.Handled = True
        End If
    End Sub

    Private Sub ComboBox2_GotFocus(sender As Object, e As EventArgs) Handles ComboBox2.GotFocus
        ShowRshopP() ' Pickup Location
    End Sub

    Private Sub ComboBox1_GotFocus(sender As Object, e As EventArgs) Handles ComboBox1.GotFocus
        ShowRshopR() ' Return Location
    End Sub

    Private Sub TextBox58_LostFocus(sender As Object, e As EventArgs) Handles TextBox58.LostFocus
        Try
            ParseDecimal(TextBox58.Text)

            ' Leaving the box recomputes the grand total from the current box values.
            RecalculateTotals()
        Catch
            TextBox58.Text = "0"
            MessageBox.Show("The data type is incorrect, please re-enter it",
                          "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            RecalculateTotals()
        End Try
    End Sub

    Private Sub RecalculateTotals()
        ' Grand total is deposit + extra charges + rent + tax − discount. With 100 + 20 + 380 +
        ' 22.50 − 50 it shows 472.50.
        TextBox42.Text = (ParseDecimal(TextBox28.Text) + ParseDecimal(TextBox58.Text) + ParseDecimal(TextBox5.Text) +
                         ParseDecimal(TextBox30.Text) - ParseDecimal(TextBox48.Text)).ToString("F2")
    End Sub
    ''' <summary>
    ''' Each money box has its own update path. Rent and extra charges rebuild the subtotal and
    ''' grand total, the deposit rebuilds the subtotal, and discount and tax rebuild the grand
    ''' total.
    ''' </summary>
    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        UpdateTotalsFromRent()
    End Sub

    Private Sub TextBox58_TextChanged(sender As Object, e As EventArgs) Handles TextBox58.TextChanged
        UpdateTotalsFromCharges()
    End Sub

    Private Sub TextBox28_TextChanged(sender As Object, e As EventArgs) Handles TextBox28.TextChanged
        UpdateTotalsFromDeposit()
    End Sub

    Private Sub TextBox48_TextChanged(sender As Object, e As EventArgs) Handles TextBox48.TextChanged
        UpdateTotalsFromDiscount()
    End Sub

    Private Sub TextBox30_TextChanged(sender As Object, e As EventArgs) Handles TextBox30.TextChanged
        UpdateTotalsFromTax()
    End Sub

    Private Sub UpdateTotalsFromRent()
        ' Subtotal is deposit + extra charges + rent, for example 100 + 20 + 380 = 500.00.
        ' Assigning it fires TextBox27_TextChanged, which refreshes an active discount and tax.
        TextBox27.Text = (ParseDecimal(TextBox28.Text) + ParseDecimal(TextBox58.Text) +
                         ParseDecimal(TextBox5.Text)).ToString("F2")

        ' By the time this runs, the handlers fired by the TextBox27 assignment have already
        ' updated an active discount and tax, so the total uses their new values.
        TextBox42.Text = (ParseDecimal(TextBox28.Text) + ParseDecimal(TextBox58.Text) +
                         ParseDecimal(TextBox5.Text) + ParseDecimal(TextBox30.Text) -
                         ParseDecimal(TextBox48.Text)).ToString("F2")
    End Sub

    Private Sub UpdateTotalsFromCharges()
        TextBox27.Text = (ParseDecimal(TextBox28.Text) + ParseDecimal(TextBox58.Text) +
                         ParseDecimal(TextBox5.Text)).ToString("F2")

        TextBox42.Text = (ParseDecimal(TextBox28.Text) + ParseDecimal(TextBox58.Text) +
                         ParseDecimal(TextBox5.Text) + ParseDecimal(TextBox30.Text) -
                         ParseDecimal(TextBox48.Text)).ToString("F2")

        ' 如果折扣和税费为 "yes"，重新计算它们的 TextBox 值
        If Label7.Text = "yes" Then
            TextBox48.Text = (ParseDecimal(TextBox27.Text) * ParseDecimal(Label18.Text)).ToString("F2")
        End If
        If Label21.Text = "yes" Then
            Dim taxBase As Decimal = ParseDecimal(TextBox27.Text) - ParseDecimal(TextBox48.Text)
            TextBox30.Text = (ParseDecimal(Label8.Text) * taxBase).ToString("F2")
        End If
    End Sub
    Private Sub UpdateTotalsFromDeposit()
        TextBox27.Text = (ParseDecimal(TextBox28.Text) + ParseDecimal(TextBox58.Text) +
                         ParseDecimal(TextBox5.Text)).ToString("F2")
        ' The TextBox27 assignment above fires TextBox27_TextChanged before RecalculateTotals
        ' runs, so an active discount and tax are already current.
        RecalculateTotals()
    End Sub

    Private Sub UpdateTotalsFromDiscount()
        TextBox42.Text = (ParseDecimal(TextBox28.Text) + ParseDecimal(TextBox58.Text) +
                         ParseDecimal(TextBox5.Text) + ParseDecimal(TextBox30.Text) -
                         ParseDecimal(TextBox48.Text)).ToString("F2")

        ' A changed discount changes the tax base, so an active tax is recomputed. That assignment
        ' fires UpdateTotalsFromTax, and the grand total is rebuilt once more.
        If Label21.Text = "yes" Then
            Dim taxBase As Decimal = ParseDecimal(TextBox27.Text) - ParseDecimal(TextBox48.Text)
            TextBox30.Text = (ParseDecimal(Label8.Text) * taxBase).ToString("F2")
        End If
    End Sub


    Private Sub UpdateTotalsFromTax()
        TextBox42.Text = (ParseDecimal(TextBox28.Text) + ParseDecimal(TextBox58.Text) +
                         ParseDecimal(TextBox5.Text) + ParseDecimal(TextBox30.Text) -
                         ParseDecimal(TextBox48.Text)).ToString("F2")
    End Sub

    ' New event handler for changes to TextBox27
    Private Sub TextBox27_TextChanged(sender As Object, e As EventArgs) Handles TextBox27.TextChanged
        ' Handle the case where the total rent changes

        If Label7.Text = "yes" Then
            ' Discount is recomputed before tax because the tax base subtracts the discount.
            TextBox48.Text = (ParseDecimal(TextBox27.Text) * ParseDecimal(Label18.Text)).ToString("F2")
        End If
        If Label21.Text = "yes" Then
            Dim taxBase As Decimal = ParseDecimal(TextBox27.Text) - ParseDecimal(TextBox48.Text)
            TextBox30.Text = (ParseDecimal(Label8.Text) * taxBase).ToString("F2")
        End If

    End Sub

    ' Add this event handler for the Deposit TextBoxs
    Private Sub TextBox18_TextChanged(sender As Object, e As EventArgs) Handles TextBox18.TextChanged
        ' The deposit shown in TextBox28 is the sum of TextBox25 and TextBox18, rebuilt when
        ' either changes. The assignment starts the deposit update chain.
        TextBox28.Text = (ParseDecimal(TextBox25.Text) + ParseDecimal(TextBox18.Text)).ToString("F2")
    End Sub

    Private Sub TextBox25_TextChanged(sender As Object, e As EventArgs) Handles TextBox25.TextChanged
        TextBox28.Text = (ParseDecimal(TextBox25.Text) + ParseDecimal(TextBox18.Text)).ToString("F2")
    End Sub

    ' Add handlers for all numeric textboxes
    Private Sub TextBox12_TextChanged(sender As Object, e As EventArgs) Handles TextBox12.TextChanged
        ' These boxes are bound in AddDataBindings, so their handlers run both on typing and
        ' whenever BindingSource3 moves to another record.
        FormatNumericTextBox(sender)
    End Sub

    Private Sub TextBox13_TextChanged(sender As Object, e As EventArgs) Handles TextBox13.TextChanged
        FormatNumericTextBox(sender)
    End Sub

    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged
        FormatNumericTextBox(sender)
    End Sub

    Private Sub TextBox11_TextChanged(sender As Object, e As EventArgs) Handles TextBox11.TextChanged
        FormatNumericTextBox(sender)
    End Sub

    Private Sub TextBox10_TextChanged(sender As Object, e As EventArgs) Handles TextBox10.TextChanged
        FormatNumericTextBox(sender)
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged
        FormatNumericTextBox(sender)
    End Sub

    Private Sub TextBox26_TextChanged(sender As Object, e As EventArgs) Handles TextBox26.TextChanged
        FormatNumericTextBox(sender)
    End Sub

    Private Sub FormatNumericTextBox(sender As Object)
        Try
            ' DirectCast throws for a sender that is not a TextBox, and the empty Catch absorbs
            ' it.
            Dim currentTextBox = DirectCast(sender, TextBox)
            Dim text As String = currentTextBox.Text
            Dim value As Decimal = 0

            If Decimal.TryParse(text, value) Then
            End If
        Catch
            ' Silently handle any conversion errors
        End Try
    End Sub

    Private Sub DataGridView2_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles DataGridView2.RowsAdded
        ' UpdateButtonStates runs whether rows are added, removed or replaced through a new data
        ' source.
        UpdateButtonStates()
    End Sub

    Private Sub DataGridView2_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles DataGridView2.RowsRemoved
        UpdateButtonStates()
    End Sub

    Private Sub DataGridView2_DataSourceChanged(sender As Object, e As EventArgs) Handles DataGridView2.DataSourceChanged
        UpdateButtonStates()
    End Sub


    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub TextBox32_TextChanged(sender As Object, e As EventArgs) Handles TextBox32.TextChanged

    End Sub

    Private Sub TextBox20_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox20.TextChanged

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click

    End Sub

    Private Sub Label21_Click(sender As Object, e As EventArgs) Handles Label21.Click

    End Sub

    Private Sub DataGridView1_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick


    End Sub

End Class
