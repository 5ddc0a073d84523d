Imports System.ComponentModel
Imports System.Net.Http
Imports Newtonsoft.Json

' Takes a payment against a contract and its invoice; the names below differ only in the opener they read.
Public Class frmPayment1
    ''' <summary>
    ''' Runs once per form instance at construction, so each payment form gets its own client from
    ''' frmBooking1's helper.
    ''' </summary>
    Private ReadOnly _httpClient As HttpClient = frmBooking1.InitializeHttpClient()
    ''' <summary>
    ''' Filled on Load by PaymentFor: index 0 is the contract number, 1 the invoice number and 2 the
    ''' amount offered; Button1_Click sends only the first two from here and reads the amount from
    ''' TextBox1.
    ''' </summary>
    Private nr As String()

    ' Contract number, invoice number and the amount offered.
    Protected Overridable Function PaymentFor() As String()
        ' Reads the selected row of frmInvoiceShow's grid, taking cells 1, 2 and 14; with no row
        ' selected r is Nothing and the NullReferenceException ends up in the Load handler's
        ' message box.
        Dim r = frmInvoiceShow.DataGridView1.CurrentRow
        Return New String() {r.Cells(1).Value, r.Cells(2).Value, r.Cells(14).Value}
    End Function

    Private Async Sub frmPayment1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Runs before the payment-type fetch, so the label and amount are already filled even
            ' if that request fails.
            nr = PaymentFor()
            Label8.Text = $"Contract# {nr(0)}   Invoice# {nr(1)}"
            TextBox1.Text = nr(2)
            ' Only the Mc names of the payment types go into ComboBox1; a failed request leaves
            ' the list empty.
            Dim lx = JsonConvert.DeserializeObject(Of List(Of frmGYSLX.Gyslx))(Await _httpClient.GetStringAsync("Gyslx/getgyslxlist"))
            ComboBox1.Items.AddRange(lx.Select(Function(x) x.Mc).ToArray())
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim amount As Decimal
        ' Rejects an empty payment type, text that does not parse as a Decimal in the current
        ' culture, and zero or negative amounts, e.g. "abc", "0" and "-5" all stop here while
        ' "12.50" passes.
        If ComboBox1.Text = "" OrElse Not Decimal.TryParse(TextBox1.Text, amount) OrElse amount <= 0 Then
            MessageBox.Show("Please choose the payment type and enter an amount above 0", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        Try
            ' Serialized with the property names as written; the subclasses that have no invoice
            ' number send an empty InvoiceNr.
            Dim req = New With {.AgreementNr = nr(0), .InvoiceNr = nr(1), .DateOn = DateTimePicker1.Value, .PaymentType = ComboBox1.Text,
                .PaymentAmount = amount, .Details = TextBox2.Text, .Cct = TextBox3.Text, .Noc = TextBox4.Text, .Ccnr = TextBox5.Text}
            Dim response = Await _httpClient.PostAsync("Payment/addPayment", New StringContent(JsonConvert.SerializeObject(req), System.Text.Encoding.UTF8, "application/json"))
            If response.IsSuccessStatusCode Then
                MessageBox.Show("The payment was saved", "Message")
                ' The form closes only on a success status; on any other status or exception it
                ' stays open so the entries can be sent again.
                Close()
            Else
                MessageBox.Show("Error saving payment: " & response.StatusCode)
            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    ''' <summary>
    ''' Disposing on Closing means this instance cannot be shown again once closed.
    ''' </summary>
    Private Sub frmPayment1_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        Me.Dispose()
    End Sub
End Class

''' <summary>
''' Pays a contract opened in frmBooking, with TextBox2 as the contract, TextBox42 as the amount and
''' no invoice number.
''' </summary>
Public Class frmInvoice1
    Inherits frmPayment1
    Protected Overrides Function PaymentFor() As String()
        Return New String() {frmBooking.TextBox2.Text, "", frmBooking.TextBox42.Text}
    End Function
End Class

''' <summary>
''' Same as frmInvoice1 but reads frmBooking1, with the amount in TextBox40.
''' </summary>
Public Class frmInvoice2
    Inherits frmPayment1
    Protected Overrides Function PaymentFor() As String()
        Return New String() {frmBooking1.TextBox2.Text, "", frmBooking1.TextBox40.Text}
    End Function
End Class

''' <summary>
''' Reads the contract and amount from frmContractlist, with no invoice number.
''' </summary>
Public Class frmInvoice
    Inherits frmPayment1
    Protected Overrides Function PaymentFor() As String()
        Return New String() {frmContractlist.TextBox2.Text, "", frmContractlist.TextBox40.Text}
    End Function
End Class

''' <summary>
''' The invoice number comes from Check_InNew.Label42, or from Label46 when Label42 is empty.
''' </summary>
Public Class frmPaymentNew
    Inherits frmPayment1
    Protected Overrides Function PaymentFor() As String()
        Return New String() {Check_InNew.TextBox2.Text, If(Check_InNew.Label42.Text <> "", Check_InNew.Label42.Text, Check_InNew.Label46.Text), Check_InNew.TextBox40.Text}
    End Function
End Class
