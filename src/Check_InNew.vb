' A Windows Forms screen checks rented equipment back in and settles the contract. Changing the
' vehicle box reloads data for that vehicle. When Label8 reads "Yes", a tiered hourly, daily,
' weekly or monthly charge is computed from the elapsed rental time. Numeric boxes recompute their
' totals and reformat themselves through TextChanged handlers that feed one another. Settling
' requires every equipment row to be checked in, then either creates an invoice or updates an
' existing one, and marks the contract complete.
Imports System.Drawing.Printing
Imports System.IO

Imports System.ComponentModel

Imports Microsoft.VisualBasic.FileIO

Imports System.Net.Mail

Imports System.Data.OleDb


Imports System.Drawing.Imaging
Imports System.Text
Imports System.Drawing


Imports System.Security.Cryptography

Partial Public Class Check_InNew
    Inherits System.Windows.Forms.Form

    Private Sub TextBox33_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox33.TextChanged
        If TextBox33.Text <> "" Then
            Dim path As String
            Dim img As String
            ' Only the file name after the last backslash is kept, and the image is loaded from
            ' the Vehicle folder under the startup path; a missing file leaves the picture as it was.
            path = Mid(TextBox33.Text, (InStrRev(TextBox33.Text, "\") + 1))
            img = Application.StartupPath & "\Vehicle\" + path
            If File.Exists(img) Then Me.PictureBox2.Image = Image.FromFile(img)

        Else

            ' An empty box shows a fixed fallback image from the same Vehicle folder, loaded
            ' without the existence check used above.
            Dim img As String
            img = Application.StartupPath & "\Vehicle\" + "20240409103048.jpg"
            Me.PictureBox2.Image = Image.FromFile(img)

        End If

    End Sub

    ''' <summary>
    ''' An empty vehicle box zeroes five amount boxes instead of querying; otherwise both lookups
    ''' run with the entered text.
    ''' </summary>
    Private Sub TextBox50_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox50.TextChanged


        If TextBox50.Text = "" Then
            TextBox19.Text = 0
            TextBox22.Text = 0
            TextBox16.Text = 0
            TextBox20.Text = 0
            TextBox21.Text = 0
        Else
            ShowByVeName(TextBox50.Text)
            ModelShow(TextBox50.Text)
        End If


    End Sub


    ''' <summary>
    ''' Label8 acts as a flag; only the exact text "Yes" reveals the start-time box and its label,
    ''' unlocks three inputs and recalculates the rental charge.
    ''' </summary>
    Private Sub Label8_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label8.TextChanged
        If Label8.Text = "Yes" Then
            TextBox29.Visible = True
            Label2.Visible = True
            TextBox7.Enabled = True
            TextBox25.Enabled = True
            TextBox60.Enabled = True
            ' The returned Task is not awaited, so this handler returns at the first Await inside
            ' RateCalculations2 and the remaining updates run later on the UI thread.
            RateCalculations2()
        Else
            TextBox29.Visible = False
            Label2.Visible = False
        End If
        If TextBox29.Visible = False Then

        Else

        End If
    End Sub
    ''' <summary>
    ''' Picks exactly one rate tier from the time between the start in TextBox29 and the chosen end,
    ''' and fills the per-tier description and amount boxes. It then writes the grand total to
    ''' TextBox67 as TextBox46 plus the monthly, weekly, daily and hourly amounts. Nothing happens
    ''' when the start box is empty.
    ''' </summary>
    Private Async Function RateCalculations2() As Task
        If TextBox29.Text = "" Then

        Else


            ' The monthly tier multiplies by TextBox39, so an empty box is set to 0 first to keep
            ' CSng from failing.
            If TextBox39.Text = "" Then
                TextBox39.Text = 0
            End If

            ' ShowByVeName is awaited here, so it finishes before the rate boxes are read.
            Await ShowByVeName(TextBox50.Text)

            ' The end moment combines the calendar date from DateTimePicker3 with the time of day
            ' from DateTimePicker1.
            Dim time As String = DateTimePicker1.Value.Hour & ":" & DateTimePicker1.Value.Minute & ":" & DateTimePicker1.Value.Second
            Dim endDateText As String = DateTimePicker3.Value.Year & "/" & DateTimePicker3.Value.Month & "/" & DateTimePicker3.Value.Day
            Dim endDate As Date = CDate(endDateText + " " + time)

            ' CDate parses the start text using the current culture; unparseable text throws here,
            ' outside the Try, so the exception reaches the returned Task rather than the message
            ' box.
            Dim startDate As Date = CDate(TextBox29.Text)

            '------DATE DIFFERENCES TO GET TOTAL HOURLY, DAILY, WEEKLY AND MONTHLY--------------------

            Try
                '--Hourly to hourly 

                If DateDiff("h", startDate, endDate) < 24 Then
                    ' Hourly tier: under 24 hours charges hours times TextBox51. For example, 5
                    ' hours at 10 gives 50, and the weekly, daily and monthly amounts are zeroed.
                    TextBox35.Text = DateDiff("h", startDate, endDate) & "Hourly(s) @" & TextBox51.Text

                    TextBox44.Text = (DateDiff("h", startDate, endDate) * CSng(TextBox51.Text))

                    TextBox38.Text = "N/A"
                    TextBox34.Text = "N/A"
                    TextBox36.Text = "N/A"
                    TextBox37.Text = "N/A"
                    TextBox43.Text = 0 : TextBox45.Text = 0 : TextBox47.Text = 0
                    TextBox67.Text = CSng(TextBox46.Text) + CSng(TextBox47.Text) + CSng(TextBox43.Text) + CSng(TextBox45.Text) + CSng(TextBox44.Text)
                End If
                '--daily to hourly

                If DateDiff("d", startDate, endDate) < 7 And DateDiff("h", startDate, endDate) >= 24 Then

                    ' Daily tier, from 24 hours up to 6 days: days times the rate in TextBox52.
                    ' For example, 3 days at 40 gives 120, and the hourly, weekly and monthly
                    ' amounts are 0.
                    TextBox37.Text = DateDiff("d", startDate, endDate)
                    TextBox38.Text = "N/A"

                    TextBox34.Text = "N/A"
                    TextBox35.Text = "N/A"
                    TextBox44.Text = 0
                    TextBox43.Text = 0 : TextBox47.Text = 0

                    TextBox36.Text = TextBox37.Text & "day(s) @" & TextBox52.Text
                    TextBox45.Text = (CDbl(TextBox37.Text) * CSng(TextBox52.Text))
                    TextBox67.Text = CSng(TextBox46.Text) + CSng(TextBox47.Text) + CSng(TextBox43.Text) + CSng(TextBox45.Text) + CSng(TextBox44.Text)
                End If

                '-------WEEKLY TO DAILY 


                If DateDiff("d", startDate, endDate) >= 7 And DateDiff("d", startDate, endDate) < 30 Then
                    ' Weekly tier, from 7 to 29 days: whole weeks times TextBox49, plus leftover
                    ' days (days Mod 7) times the daily rate. For example, 10 days gives 1 week
                    ' and 3 days.
                    TextBox35.Text = "N/A"
                    TextBox38.Text = "N/A"
                    TextBox47.Text = 0


                    Dim day As Integer

                    TextBox37.Text = DateDiff("d", startDate, endDate)

                    TextBox34.Text = DateDiff("w", startDate, endDate)

                    day = CDbl(TextBox37.Text) Mod 7

                    TextBox36.Text = day

                    TextBox44.Text = 0

                    TextBox36.Text = day & "day(s) @" & TextBox52.Text

                    TextBox34.Text = DateDiff("w", startDate, endDate) & "week(s) @" & TextBox49.Text
                    TextBox43.Text = DateDiff("w", startDate, endDate) * CSng(TextBox49.Text)
                    TextBox45.Text = (day * CSng(TextBox52.Text))
                    TextBox67.Text = CSng(TextBox46.Text) + CSng(TextBox47.Text) + CSng(TextBox43.Text) + CSng(TextBox45.Text) + CSng(TextBox44.Text)
                End If



                '---WEEKLY TO MONTHLY


                If DateDiff("d", startDate, endDate) >= 30 Then

                    ' Monthly tier, from 30 days up: months are Int(days / 30) rather than
                    ' DateDiff("m"), whose value in TextBox38 is overwritten below. Leftover days
                    ' are days Mod 30 at the daily rate. For example, 45 days gives 1 month times
                    ' TextBox39 plus 15 days times TextBox52.
                    TextBox37.Text = DateDiff("d", startDate, endDate)

                    TextBox35.Text = "N/A"

                    TextBox34.Text = "N/A"
                    Dim days As Integer

                    TextBox44.Text = 0
                    TextBox43.Text = 0

                    TextBox32.Text = DateDiff("d", startDate, endDate)
                    TextBox38.Text = DateDiff("m", startDate, endDate)

                    days = CDbl(TextBox32.Text) Mod 30
                    TextBox36.Text = days
                    TextBox36.Text = days & "day(s) @" & TextBox52.Text
                    Dim rent As Decimal
                    rent = DateDiff("d", startDate, endDate) / 30
                    Dim formatedRent As Integer = Format(rent.ToString("0"), "")
                    TextBox38.Text = Int(rent) & "month(s) @" & TextBox39.Text
                    TextBox47.Text = Convert.ToSingle(Int(rent)) * CSng(TextBox39.Text)
                    TextBox45.Text = (days * CSng(TextBox52.Text))
                    TextBox67.Text = CSng(TextBox46.Text) + CSng(TextBox47.Text) + CSng(TextBox43.Text) + CSng(TextBox45.Text) + CSng(TextBox44.Text)
                End If
            Catch ex As Exception
                ' Any conversion failure in the rate boxes, such as empty or non-numeric text,
                ' lands here as a message box, and the amounts written so far stay as they are.
                MsgBox(ex.Message)
            End Try
        End If


    End Function

    ''' <summary>
    ''' Applies the same visibility rule as the Label8 handler, without enabling inputs or
    ''' recalculating.
    ''' </summary>
    Private Sub TextBox53_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox53.TextChanged

        If Label8.Text = "Yes" Then
            TextBox29.Visible = True
            Label2.Visible = True

        Else
            TextBox29.Visible = False
            Label2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Lets through only digits, backspace (Chr(8)) and a single decimal point, and suppresses
    ''' every other key. TextBox18 and TextBox58 use the same filter.
    ''' </summary>
    Private Sub TextBox25_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox25.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then

            If e.KeyChar = "." And InStr(TextBox25.Text, ".") > 0 Then
                e.Handled = True
            Else



                e.Handled = False

            End If


        Else

            e.Handled = True
        End If

    End Sub

    Private Sub TextBox18_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox18.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then

            If e.KeyChar = "." And InStr(TextBox18.Text, ".") > 0 Then
                e.Handled = True
            Else



                e.Handled = False

            End If


        Else

            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' When TextBox58 changes, it is added to TextBox70 to give TextBox42 and to TextBox72 to give
    ''' TextBox40. Conversion errors from empty boxes are swallowed and leave both results
    ''' unchanged.
    ''' </summary>
    Private Sub TextBox58_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox58.TextChanged
        Try
            ' Setting TextBox42 fires its own handler, which writes TextBox42 minus TextBox41 into
            ' TextBox40. The next line then replaces that value.
            TextBox42.Text = CSng(TextBox70.Text) + CSng(TextBox58.Text)
            TextBox40.Text = CSng(TextBox72.Text) + CSng(TextBox58.Text)
        Catch ex As Exception

        End Try


    End Sub

    Private Sub TextBox58_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox58.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then

            If e.KeyChar = "." And InStr(TextBox58.Text, ".") > 0 Then
                e.Handled = True
            Else



                e.Handled = False

            End If


        Else

            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' FormatNumber with IncludeLeadingDigit set gives two decimals, so ".5" becomes "0.50".
    ''' Reassigning Text can re-enter the handler, but an already formatted value formats to the
    ''' same text. Non-numeric text is left as typed.
    ''' </summary>
    Private Sub TextBox26_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox26.TextChanged
        Try
            TextBox26.Text = FormatNumber(TextBox26.Text, 2, TriState.True)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' TextBox1, TextBox11, TextBox9 and TextBox13 share this pattern: each formats itself, then
    ''' refreshes TextBox7 with the sum of all four. If any of the four cannot be converted,
    ''' TextBox7 keeps its old value.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            TextBox1.Text = FormatNumber(TextBox1.Text, 2, TriState.True)
            TextBox7.Text = CSng(TextBox1.Text) + CSng(TextBox11.Text) + CSng(TextBox9.Text) + CSng(TextBox13.Text)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TextBox11_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox11.TextChanged
        Try
            TextBox11.Text = FormatNumber(TextBox11.Text, 2, TriState.True)
            TextBox7.Text = CSng(TextBox1.Text) + CSng(TextBox11.Text) + CSng(TextBox9.Text) + CSng(TextBox13.Text)
        Catch ex As Exception

        End Try

    End Sub


    Private Sub TextBox9_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox9.TextChanged
        Try
            TextBox9.Text = FormatNumber(TextBox9.Text, 2, TriState.True)
            TextBox7.Text = CSng(TextBox1.Text) + CSng(TextBox11.Text) + CSng(TextBox9.Text) + CSng(TextBox13.Text)
        Catch ex As Exception

        End Try

    End Sub


    Private Sub TextBox13_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox13.TextChanged
        Try
            TextBox13.Text = FormatNumber(TextBox13.Text, 2, TriState.True)
            TextBox7.Text = CSng(TextBox1.Text) + CSng(TextBox11.Text) + CSng(TextBox9.Text) + CSng(TextBox13.Text)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Recomputes TextBox40 as TextBox42 minus TextBox41 each time TextBox42 changes, including
    ''' changes made by the TextBox58 handler.
    ''' </summary>
    Private Sub TextBox42_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox42.TextChanged
        Try
            TextBox40.Text = CSng(TextBox42.Text) - CSng(TextBox41.Text)
        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Four bytes from the cryptographic generator are read as an Int32, so the result can be any
    ''' value in the Int32 range, negative ones included.
    ''' </summary>
    Private Shared Function GetRandomSeed() As Integer
        Dim bytes As Byte() = New Byte(3) {}
        Dim rng As New RNGCryptoServiceProvider()
        rng.GetBytes(bytes)
        Return BitConverter.ToInt32(bytes, 0)
    End Function

    ''' <summary>
    ''' Settles the contract. Every row of DataGridView2 must be checked in, the user must confirm,
    ''' and then the contract is recorded and marked complete. A payment dialog follows when an
    ''' amount remains in TextBox40.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If (DataGridView2.RowCount = 0) Then
            MsgBox("The equipment  cannot be empty.", MsgBoxStyle.Exclamation, Title:="Message")

        Else
            Dim lvNo As Integer = 0
            Dim lvOrderType As String
            ' Column 21 holds the row's order state; a single "CheckOut" row stops settlement
            ' before any data is written.
            For lvNo = 0 To DataGridView2.RowCount - 1 Step +1
                lvOrderType = DataGridView2.Rows(lvNo).Cells(21).Value
                If lvOrderType = "CheckOut" Then
                    MsgBox("There is also equipment that has not been checkin, and the contract cannot be settled.", MsgBoxStyle.Exclamation, Title:="Message")
                    Exit Sub
                End If
            Next
            ' DefaultButton2 makes No the default, so pressing Enter does not settle.
            Dim result2 As Object = MsgBox("Are you sure you want to settle the contract?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, Title:="Message")
            If result2 = MsgBoxResult.Yes Then
                ' An empty Label42 means there is no invoice yet, so a new invoice number is
                ' generated and shown in Label46. Otherwise the existing invoice named by Label42
                ' is updated.
                If Label42.Text = "" Then
                    Dim result = Math.Abs(GetRandomSeed()).ToString()
                    Label46.Text = result
                    Dim ContractNo = ContractTextBox.Text + " " + CustomerNameTextBox.Text
                    Dim lvRemark As String = TextBox50.Text & " " & TextBox59.Text & " rental from" & DateTimePicker4.Value & "to" & DateTimePicker3.Value

                    Dim lvAMT As Single = 0.0 : lvAMT = CSng(TextBox42.Text) + CSng(TextBox58.Text) 'back Amount
                    Dim lvFinalAMT As Single = 0.0 : lvFinalAMT = CSng(TextBox48.Text) 'balance Amount

                    Dim lvDiscount As Single = 0.0 : lvDiscount = CSng(TextBox58.Text) 'Discount
                    Dim lvinsuranceFee As Single = 0.0 : lvinsuranceFee = CSng(TextBox30.Text) 'insurance Fee

                    Dim lvCashInDeposit As Single = 0.0 : lvCashInDeposit = 0.0  'CashInDeposit
                    Dim lvCashBalance As Single = 0.0 : lvCashBalance = CSng(TextBox3.Text) 'CashBalance
                    Dim lvTotalRent As Single = 0.0 : lvTotalRent = CSng(TextBox28.Text) 'TotalRent

                    Dim lvTotalPaid As Single = 0.0 : lvTotalPaid = CSng(TextBox42.Text)

                    Dim lvbackDeposit As Single = 0.0 : lvbackDeposit = CSng(TextBox61.Text) 'back Deposit

                    Dim lvAMTPaid As Single = 0.0 : lvAMTPaid = CSng(TextBox40.Text)

                    ' AddInvoice's Task(Of Task) is not awaited; execution continues to
                    ' UpdateQueryComplete without waiting for the insert.
                    Dim mResult As Task(Of Task) = AddInvoice(TextBox2.Text, result, ContractNo, AddressTextBox.Text, DPhoneTextBox.Text, "", Now, lvRemark, lvAMT, lvFinalAMT, lvTotalPaid, lvTotalRent, lvDiscount, lvinsuranceFee, lvCashInDeposit, lvCashBalance, 0, lvAMTPaid, lvbackDeposit, 0, 0, CSng(TextBox4.Text))
                Else
                    UpdateQueryByCheckIn(Label42.Text, CSng(TextBox28.Text), CSng(TextBox58.Text), CSng(TextBox61.Text), CSng(TextBox30.Text), CSng(TextBox42.Text), CSng(TextBox48.Text), CSng(TextBox40.Text), CSng(TextBox4.Text), CSng(TextBox41.Text))
                End If
                ' Runs on both branches and marks the contract "Complete" with the same amounts
                ' passed above.
                UpdateQueryComplete(TextBox2.Text, CSng(TextBox61.Text), CSng(TextBox4.Text), CSng(TextBox42.Text), CSng(TextBox41.Text), CSng(TextBox40.Text), "Complete", CSng(TextBox58.Text), CSng(TextBox48.Text), CSng(TextBox30.Text), CSng(TextBox28.Text))
                ' Disabling the button keeps the contract from being settled twice from this form.
                Button3.Enabled = False


                ' A positive TextBox40 opens the payment form modally; otherwise only a completion
                ' message is shown.
                If CSng(TextBox40.Text) > 0 Then
                    frmPaymentNew.ShowDialog()
                Else

                    MsgBox("The operation has been completed.", MsgBoxStyle.Exclamation, Title:="Message")

                End If


            Else

            End If


        End If


    End Sub

    ''' <summary>
    ''' Closes the form and then disposes it explicitly.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Carries no Handles clause, so it runs only if it is attached to an event elsewhere.
    ''' </summary>
    Private Sub Check_InNew_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs)
        Me.Dispose()
    End Sub

    Private Sub TextBox58_LostFocus(sender As Object, e As System.EventArgs) Handles TextBox58.LostFocus

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

    End Sub

    ''' <summary>
    ''' Keeps the computed sum in two-decimal form; text that cannot be formatted is left unchanged.
    ''' </summary>
    Private Sub TextBox7_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox7.TextChanged
        Try
            TextBox7.Text = FormatNumber(TextBox7.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub
End Class
