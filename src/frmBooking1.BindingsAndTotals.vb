' Binds the selected-equipment grid's current item to detail controls and keeps a chain of money
' text boxes in step. Ticking a row in the charges grid goes through ProcessChargeSelection and
' ApplyCharge, which write per-day, fixed, discount or tax amounts. TextChanged handlers then
' cascade these amounts. TextBox18 and TextBox25 sum into TextBox28, and TextBox28, TextBox58 and
' TextBox5 sum into the subtotal TextBox27. The grand total goes to TextBox42 and is mirrored into
' TextBox40. Discount and tax state lives in labels: Label7 and Label21 hold "yes"/"no", and
' Label18 and Label8 hold the rates as fractions. _isOrderSubmitted blocks further edits and gates
' printing.
Imports System.Windows.Forms.VisualStyles
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Web
Imports Newtonsoft.Json
Imports System.Security.Cryptography

Partial Public Class frmBooking1
    Inherits Form

    ''' <summary>
    ''' Must run before AddDataBindings whenever the controls are rebound, because adding a second
    ''' binding for the same control property raises an ArgumentException.
    ''' </summary>
    Private Sub ClearDataBindings()
        Me.TextBox4.DataBindings.Clear()
        Me.DateTimePicker4.DataBindings.Clear()
        Me.DateTimePicker3.DataBindings.Clear()
        Me.TextBox54.DataBindings.Clear()
        Me.TextBox50.DataBindings.Clear()
        Me.TextBox56.DataBindings.Clear()
        Me.TextBox59.DataBindings.Clear()
        Me.TextBox55.DataBindings.Clear()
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
    ''' Every binding follows the current item of BindingSource3, so moving its position refreshes
    ''' all of these controls together.
    ''' </summary>
    Private Sub AddDataBindings()
        Me.TextBox4.DataBindings.Add("text", BindingSource3, "AgreementListId")
        Me.DateTimePicker4.DataBindings.Add("Value", BindingSource3, "PickupDate")
        Me.DateTimePicker3.DataBindings.Add("Value", BindingSource3, "ReturnDate")
        Me.TextBox54.DataBindings.Add("text", BindingSource3, "VeBrand")
        ' TextBox50 also has a TextChanged handler, so each change of current item here triggers
        ' ShowByVeName and ModelShow for the new value.
        Me.TextBox50.DataBindings.Add("text", BindingSource3, "VeModel")
        Me.TextBox56.DataBindings.Add("text", BindingSource3, "VeClass")
        Me.TextBox59.DataBindings.Add("text", BindingSource3, "VePlateNr")
        Me.TextBox55.DataBindings.Add("text", BindingSource3, "VeYear")
        ' TextBox23 gets Totaldays; DataGridView1_CellClick refuses to apply charges while this
        ' box is empty.
        Me.TextBox23.DataBindings.Add("text", BindingSource3, "Totaldays")
        Me.TextBox12.DataBindings.Add("text", BindingSource3, "F1")
        Me.TextBox24.DataBindings.Add("text", BindingSource3, "MonthRate")
        Me.TextBox13.DataBindings.Add("text", BindingSource3, "F2")
        Me.TextBox8.DataBindings.Add("text", BindingSource3, "WeekRate")
        Me.TextBox9.DataBindings.Add("text", BindingSource3, "F3")
        Me.TextBox15.DataBindings.Add("text", BindingSource3, "DailyRate")
        Me.TextBox11.DataBindings.Add("text", BindingSource3, "F4")
        Me.TextBox14.DataBindings.Add("text", BindingSource3, "HourlyRate")
        Me.TextBox10.DataBindings.Add("text", BindingSource3, "F5")
        Me.TextBox26.DataBindings.Add("text", BindingSource3, "InvoiceTotal")
        Me.TextBox6.DataBindings.Add("text", BindingSource3, "Status")

    End Sub

    ''' <summary>
    ''' Headers are assigned by position, so the grid's column order must match this list.
    ''' CalculateTotals and ApplyCharge read columns 9, 19 and 20 by index.
    ''' </summary>
    Private Sub ConfigureDataGridViewColumns()
        Dim headerNames() As String = {
            "ID", "Contract#", "Equipment Type", "Date of manufacture",
            "Brand", "Model", "SerialNumber", "Pickup-Date", "Return-Date",
            "Totaldays", "F1", "Month Rate", "F2", "Week Rate",
            "F3", "Daily Rate", "F4", "Hourly Rate", "F5",
            "Deposit", "Total rent", "Status"
        }

        ' The Math.Min bound covers a grid with fewer columns: with 15 columns only names 0 to 14
        ' are used. Columns past the 22nd keep their own headers.
        For headerIndex As Integer = 0 To Math.Min(headerNames.Length - 1, DataGridView2.Columns.Count - 1)
            DataGridView2.Columns(headerIndex).HeaderText = headerNames(headerIndex)
        Next
    End Sub

    ''' <summary>
    ''' Keeps the calendar day of the first value and the clock time of the second. A date part at
    ''' 17:00 and a time part at 09:30 give that day at 09:30.
    ''' </summary>
    Private Function CombineDateAndTime(datePart As DateTime, timePart As DateTime) As DateTime
        Return datePart.Date.Add(timePart.TimeOfDay)
    End Function

    ''' <summary>
    ''' The overload for object values such as grid cells reads them with the invariant culture.
    ''' Nothing or blank text returns 0. Text TryParse can't read also returns 0, because TryParse
    ''' sets result to 0 on failure. NumberStyles.Any also accepts currency symbols, group
    ''' separators and parentheses.
    ''' </summary>
    Private Function ParseDecimal(value As Object) As Decimal
        If value Is Nothing Then Return 0
        Dim strValue As String = Convert.ToString(value, CultureInfo.InvariantCulture)
        If String.IsNullOrWhiteSpace(strValue) Then Return 0

        Dim result As Decimal = 0
        Decimal.TryParse(strValue, NumberStyles.Any, CultureInfo.InvariantCulture, result)
        Return result
    End Function

    ' Control text is written in the current culture, so it is read in it.
    Private Function ParseDecimal(value As String) As Decimal
        ' Any String argument, such as a control's .Text, selects this overload. Text written with
        ' ToString("F2") uses the current culture's decimal separator, so reading it back in that
        ' culture round-trips the value.
        If String.IsNullOrWhiteSpace(value) Then Return 0

        Dim result As Decimal = 0
        Decimal.TryParse(value, NumberStyles.Any, CultureInfo.CurrentCulture, result)
        Return result
    End Function

    ''' <summary>
    ''' Sums column 20 and column 19 over every grid row. Rows of 150 and 200.5 in column 20 give
    ''' "350.50", and an empty grid gives "0.00" in both boxes.
    ''' </summary>
    Private Sub CalculateTotals()
        Try
            Dim rentSum As Decimal = 0
            Dim discountSum As Decimal = 0

            For i As Integer = 0 To DataGridView2.RowCount - 1
                rentSum += ParseDecimal(DataGridView2.Rows(i).Cells(20).Value)
                discountSum += ParseDecimal(DataGridView2.Rows(i).Cells(19).Value)
            Next

            ' Writing TextBox5 fires TextBox5_TextChanged, which starts the subtotal and
            ' grand-total cascade through UpdateTotalsFromRent.
            TextBox5.Text = rentSum.ToString("F2")
            TextBox3.Text = discountSum.ToString("F2")

        Catch ex As Exception
            Debug.WriteLine($"Error calculating totals: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Clips PictureBox1 to the ellipse inscribed in its current client rectangle. The shape is
    ''' taken from the size at call time, so the call must be repeated if the box is resized.
    ''' </summary>
    Private Sub MakePictureRound()
        Using ellipsePath As New System.Drawing.Drawing2D.GraphicsPath()
            ellipsePath.AddEllipse(PictureBox1.ClientRectangle)
            PictureBox1.Region = New System.Drawing.Region(ellipsePath)
        End Using
    End Sub

    ''' <summary>
    ''' Fills four bytes from the cryptographic generator and reinterprets them as an Int32. The
    ''' result can be any Integer, negative values included.
    ''' </summary>
    Private Shared Function GetRandomSeed() As Integer
        Dim bytes(3) As Byte
        Using rng As New RNGCryptoServiceProvider()
            rng.GetBytes(bytes)
            Return BitConverter.ToInt32(bytes, 0)
        End Using
    End Function

    ''' <summary>
    ''' The message box shows only ex.Message, while the debug output gets ex.ToString(), which
    ''' includes the stack trace.
    ''' </summary>
    Private Sub ShowError(methodName As String, ex As Exception)
        MessageBox.Show(
        $"Error in {methodName}: {ex.Message}",
        "Error",
        MessageBoxButtons.OK,
        MessageBoxIcon.Error
    )
        Debug.WriteLine($"Error in {methodName}: {ex.ToString()}")
    End Sub

    ''' <summary>
    ''' Looks for frmBooking.DEFAULT_IMAGE in a MakeImage folder beside the executable. If the file
    ''' is missing, PictureBox2 keeps its current image. Any load error is only written to debug
    ''' output.
    ''' </summary>
    Private Sub LoadDefaultImage()
        Try
            Dim defaultImagePath As String = Path.Combine(
                Application.StartupPath,
                "MakeImage",
                frmBooking.DEFAULT_IMAGE
            )

            If File.Exists(defaultImagePath) Then
                ' Image.FromFile keeps the file locked until the image is disposed.
                PictureBox2.Image = Image.FromFile(defaultImagePath)
            End If
        Catch ex As Exception
            Debug.WriteLine($"LoadDefaultImage error: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' The checks run in order, and the first failure shows its own warning and returns False. Only
    ''' the empty-name case moves focus, to CustomerNameTextBox.
    ''' </summary>
    Private Function ValidateOrder() As Boolean
        If String.IsNullOrWhiteSpace(CustomerNumberTextBox.Text) Then
            MessageBox.Show("Please select the customer first", "Validation",
                          MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If

        If DataGridView2.RowCount = 0 Then
            MessageBox.Show("Please select the Equipment first", "Validation",
                          MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If

        If String.IsNullOrWhiteSpace(CustomerNameTextBox.Text) Then
            MessageBox.Show("Customer Name cannot be empty!", "Validation",
                          MessageBoxButtons.OK, MessageBoxIcon.Warning)
            CustomerNameTextBox.Focus()
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Invoice printing is available only after _isOrderSubmitted is set. frmInvoice2 is shown
    ''' modally through its default instance.
    ''' </summary>
    Private Sub Button9_Click_1(sender As Object, e As EventArgs) Handles Button9.Click
        If Not _isOrderSubmitted Then
            MessageBox.Show("Please submit the order first", "Order Required",
            MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        frmInvoice2.ShowDialog()
    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        ' Closing removes the equipment added to an order that was never submitted.
        Me.Close()
    End Sub

    '添加设备
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Adding equipment is refused once the order is submitted. It also requires a customer
        ' number, and the submitted check comes first.
        If _isOrderSubmitted Then
            MessageBox.Show("Order has been submitted, cannot add more items.", "Order Submitted",
                      MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        If String.IsNullOrWhiteSpace(CustomerNumberTextBox.Text) Then
            MessageBox.Show("Please select the customer first", "Validation",
                      MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' Sscheduling is shown modally with this form as owner, so this form waits until it
        ' closes.
        Sscheduling.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Gated the same way as Button9: the agreement print form opens only for a submitted order.
    ''' </summary>
    Private Sub Button10_Click_1(sender As Object, e As EventArgs) Handles Button10.Click
        If Not _isOrderSubmitted Then
            MessageBox.Show("Please submit the order first", "Order Required",
                      MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        frmAgreementPrint2.ShowDialog()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        frmCusSe1.ShowDialog()

    End Sub
    ''' <summary>
    ''' Binding navigation also fires this handler, not only typing. An empty value zeroes the five
    ''' rate boxes; any other value reloads data for that text.
    ''' </summary>
    Private Sub TextBox50_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox50.TextChanged
        If String.IsNullOrEmpty(TextBox50.Text) Then
            ResetVehicleRates()
        Else
            ShowByVeName(TextBox50.Text)
            ModelShow(TextBox50.Text)
        End If
    End Sub
    ''' <summary>
    ''' Writes "0" rather than an empty string, so later ParseDecimal reads of these boxes see zero.
    ''' </summary>
    Private Sub ResetVehicleRates()
        TextBox19.Text = "0"
        TextBox22.Text = "0"
        TextBox16.Text = "0"
        TextBox20.Text = "0"
        TextBox21.Text = "0"
    End Sub

    ''' <summary>
    ''' The barcode control is updated on every keystroke, so it always shows the box's full current
    ''' text.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        AxBarCodeWiz3.Barcode = TextBox2.Text
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Only a click on a row toggles it; a column header click changes nothing.
        If e.RowIndex < 0 Then Return
        ' Guards run in order: submitted order, empty TextBox23, then an empty charges grid. Each
        ' guard that fails leaves all totals untouched.
        If _isOrderSubmitted Then
            MessageBox.Show("Order has been submitted, cannot modify charges.",
                      "Order Submitted", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        If String.IsNullOrEmpty(TextBox23.Text) Then
            MessageBox.Show("The Equipment cannot be empty", "Validation",
                      MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        If DataGridView1.RowCount = 0 Then Return

        ProcessChargeSelection()
    End Sub

    ''' <summary>
    ''' Reads the current row: cell 0 is the tick, 2 the calculation kind, 3 the "values in" kind, 4
    ''' the rate and 5 the applicable sign. Flipping the tick and calling ApplyCharge with the new
    ''' state makes a second click reverse the first. Adding then subtracting the same amount leaves
    ''' the totals unchanged if days and rent haven't changed in between.
    ''' </summary>
    Private Sub ProcessChargeSelection()
        If DataGridView1.CurrentRow Is Nothing Then Return

        Dim isSelected As Boolean = CBool(DataGridView1.CurrentRow.Cells(0).Value)
        Dim calculation As String = DataGridView1.CurrentRow.Cells(2).Value.ToString()
        Dim valuesIn As String = DataGridView1.CurrentRow.Cells(3).Value.ToString()
        Dim applicable As String = DataGridView1.CurrentRow.Cells(5).Value.ToString()
        Dim rate As Decimal = ParseDecimal(DataGridView1.CurrentRow.Cells(4).Value)

        If Not isSelected Then
            DataGridView1.CurrentRow.Cells(0).Value = True
            ApplyCharge(calculation, valuesIn, applicable, rate, True)
        Else
            DataGridView1.CurrentRow.Cells(0).Value = False
            ApplyCharge(calculation, valuesIn, applicable, rate, False)
        End If
    End Sub

    ''' <summary>
    ''' Dispatches on exact calculation text: "Discount", "Tax", "Per Day" or "Fixed". Any other
    ''' text, or an unmatched valuesIn or applicable, changes nothing. Each write below fires
    ''' TextChanged handlers, so one call can ripple through the whole total chain.
    ''' </summary>
    Private Sub ApplyCharge(calculation As String, valuesIn As String, applicable As String, rate As Decimal, isAdding As Boolean)
        If calculation = "Discount" Then
            ' Label7 is written before Label18, so Label7_TextChanged can recompute tax with the
            ' previous fraction. The TextBox48 write that follows fires UpdateTotalsFromDiscount,
            ' which recomputes tax with the new discount.
            Label7.Text = If(isAdding, "yes", "no")
            If isAdding Then
                ' Stores the percentage as a fraction in the label's text; rate 10 gives "0.1".
                ' UpdateTotalsFromCharges, TextBox27_TextChanged and Label7_TextChanged read it
                ' back from there.
                Label18.Text = rate / 100
                ' Discount is taken on the subtotal; a 500 subtotal at 0.1 gives TextBox48
                ' "50.00".
                TextBox48.Text = (ParseDecimal(TextBox27.Text) * ParseDecimal(Label18.Text)).ToString("F2")
            Else
                TextBox48.Text = "0"
            End If

        ElseIf calculation = "Tax" Then
            Label21.Text = If(isAdding, "yes", "no")
            If isAdding Then
                Label8.Text = rate / 100
                ' Tax is charged on the subtotal after discount: 500 minus 50 at rate 5 gives 0.05
                ' × 450 = "22.50".
                Dim taxBase As Decimal = ParseDecimal(TextBox27.Text) - ParseDecimal(TextBox48.Text)
                TextBox30.Text = (ParseDecimal(Label8.Text) * taxBase).ToString("F2")
            Else
                TextBox30.Text = "0"
            End If

        ElseIf calculation = "Per Day" Then
            ' "Amount" adds rate × days for every equipment row, with days read from column 9.
            ' Rate 20 over rows of 3 and 5 days adds 60 and then 100, 160 in all. Each row's write
            ' to TextBox18 fires the cascade once.
            If valuesIn = "Amount" Then
                For i As Integer = 0 To DataGridView2.RowCount - 1
                    Dim days As Decimal = ParseDecimal(DataGridView2.Rows(i).Cells(9).Value)
                    Dim adjustment As Decimal = rate * days

                    ' "+" adds on tick and subtracts on untick. "-" does the reverse, so a
                    ' deduction ticked and then unticked returns TextBox18 to its earlier value.
                    If applicable = "+" Then
                        If isAdding Then
                            TextBox18.Text = (ParseDecimal(TextBox18.Text) + adjustment).ToString("F2")
                        Else
                            TextBox18.Text = (ParseDecimal(TextBox18.Text) - adjustment).ToString("F2")
                        End If
                    ElseIf applicable = "-" Then
                        If isAdding Then
                            TextBox18.Text = (ParseDecimal(TextBox18.Text) - adjustment).ToString("F2")
                        Else
                            TextBox18.Text = (ParseDecimal(TextBox18.Text) + adjustment).ToString("F2")
                        End If
                    End If
                Next

            ElseIf valuesIn = "Perc(%)" Then
                For i As Integer = 0 To DataGridView2.RowCount - 1
                    Dim days As Decimal = ParseDecimal(DataGridView2.Rows(i).Cells(9).Value)
                    Dim rentPercent As Decimal = ParseDecimal(DataGridView2.Rows(i).Cells(20).Value)
                    ' "Perc(%)" takes a percentage of each row's column 20 amount, scaled by days:
                    ' rate 2, 3 days and a 300 row give 2 × 3 × 300 / 100 = 18.
                    Dim adjustment As Decimal = (rate * days * rentPercent) / 100

                    If applicable = "+" Then
                        If isAdding Then
                            TextBox18.Text = (ParseDecimal(TextBox18.Text) + adjustment).ToString("F2")
                        Else
                            TextBox18.Text = (ParseDecimal(TextBox18.Text) - adjustment).ToString("F2")
                        End If
                    ElseIf applicable = "-" Then
                        If isAdding Then
                            TextBox18.Text = (ParseDecimal(TextBox18.Text) - adjustment).ToString("F2")
                        Else
                            TextBox18.Text = (ParseDecimal(TextBox18.Text) + adjustment).ToString("F2")
                        End If
                    End If
                Next
            End If

        ElseIf calculation = "Fixed" Then
            ' A fixed charge is applied once, not per row, and goes into TextBox25 rather than
            ' TextBox18. Only the "Amount" kind is handled.
            If valuesIn = "Amount" Then
                If applicable = "+" Then
                    If isAdding Then
                        TextBox25.Text = (ParseDecimal(TextBox25.Text) + rate).ToString("F2")
                    Else
                        TextBox25.Text = (ParseDecimal(TextBox25.Text) - rate).ToString("F2")
                    End If
                ElseIf applicable = "-" Then
                    If isAdding Then
                        TextBox25.Text = (ParseDecimal(TextBox25.Text) - rate).ToString("F2")
                    Else
                        TextBox25.Text = (ParseDecimal(TextBox25.Text) + rate).ToString("F2")
                    End If
                End If
            End If


        End If
    End Sub
    Private Sub TextBox58_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox58.KeyPress
        ' Allows digits, backspace and a single decimal point of the current culture.
        Dim point As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        ' Setting Handled discards the keystroke. Any character other than a digit, backspace or
        ' the culture's decimal separator is dropped, and so is a second separator.
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> point Then
            e.Handled = True
        ElseIf e.KeyChar = point AndAlso TextBox58.Text.Contains(point) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Runs ShowRshopR every time the combo box receives focus, not only on the first time.
    ''' </summary>
    Private Sub ComboBox1_GotFocus(sender As Object, e As EventArgs) Handles ComboBox1.GotFocus
        ShowRshopR()
    End Sub
    Private Sub ComboBox2_GotFocus(sender As Object, e As EventArgs) Handles ComboBox2.GotFocus
        ShowRshopP()
    End Sub


    ''' <summary>
    ''' Recomputes the grand total when the user leaves the box. If anything in the block throws,
    ''' the box is reset to "0", a warning is shown, and the total is recomputed from the reset
    ''' value.
    ''' </summary>
    Private Sub TextBox58_LostFocus(sender As Object, e As EventArgs) Handles TextBox58.LostFocus
        Try
            ParseDecimal(TextBox58.Text)
            RecalculateTotals()

        Catch
            TextBox58.Text = "0"
            MessageBox.Show("The data type is incorrect, please re-enter it", "Input Error",
                          MessageBoxButtons.OK, MessageBoxIcon.Warning)
            RecalculateTotals()
        End Try
    End Sub

    ''' <summary>
    ''' Normalises the text to two decimals on entry, so an empty box becomes "0.00". The write
    ''' fires TextBox58_TextChanged and therefore UpdateTotalsFromCharges.
    ''' </summary>
    Private Sub TextBox58_GotFocus(sender As Object, e As EventArgs) Handles TextBox58.GotFocus
        TextBox58.Text = ParseDecimal(TextBox58.Text).ToString("F2")
    End Sub

    ''' <summary>
    ''' The grand total is TextBox28 + TextBox58 + TextBox5 + tax − discount. Take 100 + 50 + 350 =
    ''' 500, 22.50 tax and 50 discount: the total is "472.50".
    ''' </summary>
    Private Sub RecalculateTotals()
        TextBox42.Text = (ParseDecimal(TextBox28.Text) +
                        ParseDecimal(TextBox58.Text) +
                        ParseDecimal(TextBox5.Text) +
                        ParseDecimal(TextBox30.Text) -
                        ParseDecimal(TextBox48.Text)).ToString("F2")
    End Sub
    ''' <summary>
    ''' Each TextChanged handler here starts one part of the recalculation. Writes inside the called
    ''' methods fire further handlers synchronously, so the order of those writes decides which
    ''' intermediate values each step reads.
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


    ''' <summary>
    ''' Mirrors the grand total into TextBox40 at two decimals; empty or unreadable text shows
    ''' "0.00".
    ''' </summary>
    Private Sub TextBox42_TextChanged(sender As Object, e As EventArgs) Handles TextBox42.TextChanged
        Try
            TextBox40.Text = ParseDecimal(TextBox42.Text).ToString("F2")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writing TextBox27 first lets TextBox27_TextChanged refresh any ticked discount and tax. The
    ''' grand total is then written last, from the updated values.
    ''' </summary>
    Private Sub UpdateTotalsFromRent()
        TextBox27.Text = (ParseDecimal(TextBox28.Text) + ParseDecimal(TextBox58.Text) + ParseDecimal(TextBox5.Text)).ToString("F2")
        TextBox42.Text = (ParseDecimal(TextBox28.Text) + ParseDecimal(TextBox58.Text) + ParseDecimal(TextBox5.Text) + ParseDecimal(TextBox30.Text) - ParseDecimal(TextBox48.Text)).ToString("F2")
    End Sub

    Private Sub UpdateTotalsFromCharges()
        TextBox27.Text = (ParseDecimal(TextBox28.Text) + ParseDecimal(TextBox58.Text) + ParseDecimal(TextBox5.Text)).ToString("F2")
        TextBox42.Text = (ParseDecimal(TextBox28.Text) + ParseDecimal(TextBox58.Text) + ParseDecimal(TextBox5.Text) + ParseDecimal(TextBox30.Text) - ParseDecimal(TextBox48.Text)).ToString("F2")

        ' Discount is recomputed before tax because the tax base subtracts the current discount.
        If Label7.Text = "yes" Then
            TextBox48.Text = (ParseDecimal(TextBox27.Text) * ParseDecimal(Label18.Text)).ToString("F2")
        End If

        If Label21.Text = "yes" Then
            TextBox30.Text = ((ParseDecimal(TextBox27.Text) - ParseDecimal(TextBox48.Text)) * ParseDecimal(Label8.Text)).ToString("F2")
        End If
    End Sub

    ''' <summary>
    ''' Updates the subtotal, whose handler refreshes discount and tax, then rebuilds the grand
    ''' total through RecalculateTotals.
    ''' </summary>
    Private Sub UpdateTotalsFromDeposit()
        TextBox27.Text = (ParseDecimal(TextBox28.Text) + ParseDecimal(TextBox58.Text) + ParseDecimal(TextBox5.Text)).ToString("F2")
        RecalculateTotals()
    End Sub

    ''' <summary>
    ''' When the discount changes, the total is rebuilt first. A ticked tax is then recomputed on
    ''' the new after-discount base, and that write fires UpdateTotalsFromTax, which rebuilds the
    ''' total again.
    ''' </summary>
    Private Sub UpdateTotalsFromDiscount()
        TextBox42.Text = (ParseDecimal(TextBox28.Text) + ParseDecimal(TextBox58.Text) + ParseDecimal(TextBox5.Text) + ParseDecimal(TextBox30.Text) - ParseDecimal(TextBox48.Text)).ToString("F2")

        If Label21.Text = "yes" Then
            Dim taxBase As Decimal = ParseDecimal(TextBox27.Text) - ParseDecimal(TextBox48.Text)
            TextBox30.Text = (ParseDecimal(Label8.Text) * taxBase).ToString("F2")
        End If
    End Sub

    ''' <summary>
    ''' Tax is the last link in the chain, so only the grand total depends on it.
    ''' </summary>
    Private Sub UpdateTotalsFromTax()
        TextBox42.Text = (ParseDecimal(TextBox28.Text) + ParseDecimal(TextBox58.Text) + ParseDecimal(TextBox5.Text) + ParseDecimal(TextBox30.Text) - ParseDecimal(TextBox48.Text)).ToString("F2")
    End Sub
    ''' <summary>
    ''' Whenever the subtotal changes, a ticked discount and a ticked tax are both recalculated from
    ''' it, discount first. With a 500 subtotal, 0.1 and 0.05 give 50.00 and 22.50.
    ''' </summary>
    Private Sub TextBox27_TextChanged(sender As Object, e As EventArgs) Handles TextBox27.TextChanged
        If Label7.Text = "yes" Then
            TextBox48.Text = (ParseDecimal(TextBox27.Text) * ParseDecimal(Label18.Text)).ToString("F2")
        End If

        If Label21.Text = "yes" Then
            Dim taxBase As Decimal = ParseDecimal(TextBox27.Text) - ParseDecimal(TextBox48.Text)
            TextBox30.Text = (ParseDecimal(Label8.Text) * taxBase).ToString("F2")
        End If
    End Sub

    '每天 小计+每次的change
    Private Sub TextBox18_TextChanged(sender As Object, e As EventArgs) Handles TextBox18.TextChanged
        ' TextBox28 is always the sum of the per-day total TextBox18 and the fixed total
        ' TextBox25. Both boxes' handlers use the same formula, so a change to either keeps it
        ' current.
        TextBox28.Text = (ParseDecimal(TextBox25.Text) + ParseDecimal(TextBox18.Text)).ToString("F2")
    End Sub

    Private Sub TextBox25_TextChanged(sender As Object, e As EventArgs) Handles TextBox25.TextChanged
        TextBox28.Text = (ParseDecimal(TextBox25.Text) + ParseDecimal(TextBox18.Text)).ToString("F2")
    End Sub

    Private Sub TextBox12_TextChanged(sender As Object, e As EventArgs) Handles TextBox12.TextChanged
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
            Dim targetBox As TextBox = CType(sender, TextBox)
            Dim value As String = targetBox.Text
            Dim result As Decimal = 0

            If Decimal.TryParse(value, result) Then
            End If
        Catch
            ' Ignore formatting errors
        End Try
    End Sub

    ''' <summary>
    ''' Button states are refreshed whenever rows are added or removed, or the data source is
    ''' replaced, so they follow the grid's contents.
    ''' </summary>
    Private Sub DataGridView2_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles DataGridView2.RowsAdded
        UpdateButtonStates()
    End Sub

    Private Sub DataGridView2_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles DataGridView2.RowsRemoved
        UpdateButtonStates()
    End Sub

    Private Sub DataGridView2_DataSourceChanged(sender As Object, e As EventArgs) Handles DataGridView2.DataSourceChanged
        UpdateButtonStates()
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
    End Sub

    Private Sub TextBox19_TextChanged(sender As Object, e As EventArgs) Handles TextBox19.TextChanged

    End Sub

    Private Sub TextBox20_TextChanged(sender As Object, e As EventArgs) Handles TextBox20.TextChanged

    End Sub

    Private Sub TextBox20_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox20.TextChanged

    End Sub

    Private Sub TextBox21_TextChanged(sender As Object, e As EventArgs) Handles TextBox21.TextChanged

    End Sub

    Private Sub TextBox22_TextChanged(sender As Object, e As EventArgs) Handles TextBox22.TextChanged

    End Sub

    Private Sub TextBox16_TextChanged(sender As Object, e As EventArgs) Handles TextBox16.TextChanged

    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub TextBox41_TextChanged(sender As Object, e As EventArgs) Handles TextBox41.TextChanged

    End Sub

    Private Sub TextBox40_TextChanged(sender As Object, e As EventArgs) Handles TextBox40.TextChanged

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click

    End Sub

    Private Sub Label21_Click(sender As Object, e As EventArgs) Handles Label21.Click

    End Sub

    Private Sub Label21_TextChanged(sender As Object, e As EventArgs) Handles Label21.TextChanged

    End Sub

    ''' <summary>
    ''' When the discount is ticked or unticked while tax is ticked, the tax is recomputed. "no"
    ''' taxes the full subtotal: 500 × 0.05 = 25.00. "yes" taxes the subtotal less its discount:
    ''' (500 − 500 × 0.1) × 0.05 = 22.50. Any other label text leaves TextBox30 as it is.
    ''' </summary>
    Private Sub Label7_TextChanged(sender As Object, e As EventArgs) Handles Label7.TextChanged
        Try
            ' Only a tax that is ticked is recomputed; a removed tax stays at 0.
            If Label21.Text <> "yes" Then Return
            If Label7.Text = "no" Then
                TextBox30.Text = (ParseDecimal(TextBox27.Text) * ParseDecimal(Label8.Text)).ToString("F2")
            ElseIf Label7.Text = "yes" Then
                TextBox30.Text = ((ParseDecimal(TextBox27.Text) -
                   (ParseDecimal(TextBox27.Text) * ParseDecimal(Label18.Text))) *
                   ParseDecimal(Label8.Text)).ToString("F2")
            End If
        Catch ex As Exception
            ' Ignore calculation errors
        End Try
    End Sub

    Private Sub TextBox27_LostFocus(sender As Object, e As EventArgs) Handles TextBox27.LostFocus

    End Sub

    Private Sub DataGridView1_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView2_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub frmBooking1_MinimumSizeChanged(sender As Object, e As EventArgs) Handles Me.MinimumSizeChanged

    End Sub

    Private Sub CustomerNumberTextBox_TextChanged(sender As Object, e As EventArgs) Handles CustomerNumberTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' A record of five String properties; Rate is held as text, so numeric use has to parse it,
    ''' for example with ParseDecimal.
    ''' </summary>
    Public Class TaxAndCharges
        Public Property Descri As String
        Public Property Calculation As String
        Public Property ValuesIn As String
        Public Property Rate As String
        Public Property Applicable As String
    End Class
End Class
