' Event handlers for a rental check-in form, plus plain data classes for agreement lines,
' agreements and charge or tax rows. Time past the return point flows in one chain: a change in
' TextBox59 turns the picked date and time into whole elapsed hours in TextBox66, and that change
' multiplies the hours by TextBox51 into TextBox65. Button6 then takes TextBox65 as the
' exceeded-time charge and, with an optional renewal amount, awaits in turn the line check-in, the
' payment update, a form refresh and an optional final update. Button7 reverses a check-in with
' the amounts in TextBox25 and TextBox18. The status text in TextBox63 decides which of the two
' buttons is enabled.
Imports drabeDex.Check_InNew.AgreementList
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports System.Net.Mime.MediaTypeNames
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Web

Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Printing

Partial Public Class Check_InNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to these controls' events.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox


    ''' <summary>
    ''' One agreement line: vehicle, pickup and return dates, rates and the totals for that line.
    ''' The nullable Date?, Int32? and Decimal? properties can be Nothing when a value is absent.
    ''' </summary>
    Public Class AgreementList
        Public Property AgreementListId As Decimal
        Public Property AgreementNr As String
        Public Property VeClass As String
        Public Property VeYear As String
        Public Property VeBrand As String
        Public Property VeModel As String
        Public Property VePlateNr As String
        Public Property PickupDate As Date?
        Public Property ReturnDate As Date?
        Public Property Totaldays As Int32?
        Public Property F1 As Decimal?
        Public Property MonthRate As String
        Public Property F2 As Decimal?
        Public Property WeekRate As String
        Public Property F3 As Decimal?
        Public Property DailyRate As String
        Public Property F4 As Decimal?
        Public Property HourlyRate As String
        Public Property F5 As Decimal?
        Public Property ChangesTotal As Decimal?
        Public Property InvoiceTotal As Decimal?
        Public Property Status As String
        Public Property Eth As String
        Public Property Ethcharges As Decimal?
        Public Property OtherCharges As Decimal?
        Public Property RenewalCharges As Decimal?
        Public Property Renewal As String
        Public Property BeforeRenewalDate As Date?
        Public Property RenewalDescription As String
    End Class

    ''' <summary>
    ''' One agreement as a whole: customer, deposit, the charge totals and the amounts paid and due.
    ''' </summary>
    Public Class AgreementNew
        Public Property AgreementNewId As Decimal
        Public Property AgreementNr As String
        Public Property ActionType As String
        Public Property CusNr As String
        Public Property Fname As String
        Public Property Lname As String
        Public Property Cell As String
        Public Property Address As String
        Public Property DepositMethod As String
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

    End Class


    ''' <summary>
    ''' One charge or tax row: a description, how it is calculated, a nullable rate and whether it
    ''' applies.
    ''' </summary>
    Public Class ChargesTax
        Public Property Descri As String
        Public Property Calculation As String
        Public Property ValuesIn As String
        Public Property Rate As Decimal?
        Public Property Applicable As String
    End Class


    Private Sub TextBox12_TextChanged(sender As Object, e As EventArgs) Handles TextBox12.TextChanged
        Try
            ' Rewrites the text with two decimals and digit grouping, so "1234.5" becomes
            ' "1,234.50" under a culture with comma grouping. Setting Text raises TextChanged
            ' again, but the second pass formats an already formatted number to the same string.
            ' Text that is not a number throws, and the catch leaves it as typed.
            TextBox12.Text = FormatNumber(TextBox12.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged
        Try
            ' Same two-decimal formatting as TextBox12, with the same swallowed failure on
            ' non-numeric text.
            TextBox6.Text = FormatNumber(TextBox6.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' ShowDialog is modal, so this handler does not return until the print form closes.
        frmAgreementCheckInPrint.ShowDialog()
    End Sub


    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub DataGridView2_Click(sender As Object, e As EventArgs) Handles DataGridView2.Click
        If DataGridView2.RowCount = 0 Then Exit Sub


    End Sub

    Private Sub TextBox63_TextChanged(sender As Object, e As EventArgs) Handles TextBox63.TextChanged
        ' "CheckOut" enables Button6 (check in) and disables Button7 (undo). Any other text,
        ' including empty, does the reverse, so only one of the two actions is available at a
        ' time. The match is exact and case-sensitive.
        If TextBox63.Text = "CheckOut" Then
            Button6.Enabled = True
            Button7.Enabled = False
        Else
            Button6.Enabled = False
            Button7.Enabled = True
        End If
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click

    End Sub

    Private Sub TextBox60_TextChanged(sender As Object, e As EventArgs) Handles TextBox60.TextChanged

    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub TextBox60_LostFocus(sender As Object, e As EventArgs) Handles TextBox60.LostFocus

    End Sub

    Private Sub Button6_GotFocus(sender As Object, e As EventArgs) Handles Button6.GotFocus
        ' The returned task is kept in a local and never awaited, so focusing the button starts
        ' the invoice lookup and returns at once. Button7_GotFocus does the same.
        Dim invoiceTask = ShowInvoiceByAGNR(frmContractlist.TextBox2.Text)
    End Sub

    Private Sub Button7_GotFocus(sender As Object, e As EventArgs) Handles Button7.GotFocus
        Dim invoiceTask = ShowInvoiceByAGNR(frmContractlist.TextBox2.Text)
    End Sub

    ' Checks in the chosen line: the exceeded-time charge and the re-rated renewal are added to the
    ' line, the contract and its invoice, if there is one.
    Private Async Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Awaited before the next line reads TextBox67, and only when Label8 shows "Yes".
        If Label8.Text = "Yes" Then Await RateCalculations2()
        ' Without "Yes" the renewal is 0, so only the exceeded-time charge from TextBox65 is
        ' added. Both texts pass through CSng, so empty or non-numeric text throws here, before
        ' any call is made.
        Dim eth As Decimal = CSng(TextBox65.Text), renewal As Decimal = If(Label8.Text = "Yes", CSng(TextBox67.Text), 0)
        ' The new line total is the current TextBox26 value plus both charges: 100 + 37.5 + 20
        ' gives 157.5.
        Await AgreementListCheckIn(TextBox53.Text, TextBox66.Text, eth, 0, "CheckIn", renewal, CSng(TextBox26.Text) + eth + renewal, Now)
        Await UpdatePaymentByCheckIn(TextBox2.Text, eth, renewal, eth + renewal)
        Await RefreshFormData()
        ' Runs only when Label42 has text. Its three values are read after RefreshFormData has
        ' completed.
        If Label42.Text <> "" Then Await UpdateInByCheckIn(TextBox2.Text, CSng(TextBox61.Text), CSng(TextBox4.Text), CSng(TextBox70.Text))
    End Sub

    Private Async Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Undo reads the charges from TextBox25 and TextBox18, not from TextBox65 and TextBox67 as
        ' check-in does.
        Dim eth As Decimal = CSng(TextBox25.Text), renewal As Decimal = CSng(TextBox18.Text)
        ' Subtracts the same two charges that check-in added, so 157.5 - 37.5 - 20 returns the
        ' total to 100 and the status to "CheckOut".
        Await AgreementListCheckInUndo(TextBox53.Text, "CheckOut", CSng(TextBox26.Text) - eth - renewal)
        Await UpdatePaymentUndo(TextBox2.Text, eth, renewal, eth + renewal)
        Await RefreshFormData()
    End Sub

    Private Sub TextBox60_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox60.KeyPress
        ' Only digits, Backspace and "." get through. Every other key is marked handled and never
        ' reaches the box.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(Keys.Back) Or e.KeyChar = "." Then
            ' Allows a single decimal point: once the text has a ".", a second one is dropped, so
            ' "12.5" cannot become "12.5.".
            If e.KeyChar = "." And InStr(TextBox60.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox65_TextChanged(sender As Object, e As EventArgs) Handles TextBox65.TextChanged

    End Sub

    Private Sub TextBox27_TextChanged(sender As Object, e As EventArgs) Handles TextBox27.TextChanged

    End Sub

    ''' <summary>
    ''' This only recalculates when TextBox59 changes. Changing either picker alone leaves TextBox66
    ''' stale.
    ''' </summary>
    Private Sub TextBox59_TextChanged(sender As Object, e As EventArgs) Handles TextBox59.TextChanged
        Dim ortime As String
        Dim orDate As String
        Dim currentDate As DateTime
        Dim newDate As DateTime

        ' The time of day comes from DateTimePicker1 and the date from DateTimePicker3, so each
        ' picker supplies only its own part.
        ortime = DateTimePicker1.Value.Hour & ":" & DateTimePicker1.Value.Minute & ":" & DateTimePicker1.Value.Second
        orDate = DateTimePicker3.Value.Year & "/" & DateTimePicker3.Value.Month & "/" & DateTimePicker3.Value.Day

        ' CDate parses the joined string under the current culture, for example "2024/3/7 14:5:9"
        ' as year, month, day and time.
        newDate = CDate(orDate & " " & ortime)
        currentDate = Now
        Dim ts = currentDate.Subtract(newDate)
        Dim totalHours = ts.TotalHours
        ' A picked moment in the future gives negative hours, so it is clamped to 0 rather than
        ' producing a negative charge.
        If totalHours < 0 Then
            totalHours = 0
        End If

        ' CInt rounds to the nearest whole hour and sends halves to the even number, so 2.5 hours
        ' becomes 2 and 3.5 hours becomes 4.
        TextBox66.Text = CStr(CInt(totalHours))
    End Sub


    Private Sub TextBox66_TextChanged(sender As Object, e As EventArgs) Handles TextBox66.TextChanged, TextBox51.TextChanged
        Try
            ' This multiplies the two boxes as Single, so 3 times 12.5 gives "37.5". Empty or
            ' non-numeric text in either box throws, and TextBox65 then keeps its old value.
            TextBox65.Text = CStr(CSng(TextBox66.Text) * CSng(TextBox51.Text))
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TextBox69_TextChanged(sender As Object, e As EventArgs) Handles TextBox69.TextChanged

    End Sub

    Partial Public Class Invoice
        ''' <summary>
        ''' Holds only the invoice number as text. Being Partial, Invoice can gain other members in
        ''' another declaration.
        ''' </summary>
        Public Property InvoiceNr As String
    End Class

End Class
