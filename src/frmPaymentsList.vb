Imports Newtonsoft.Json

' Lists every payment taken, with the invoice it pays.
Public Class frmPaymentsList
    Private Async Sub frmPaymentsList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' A client is created for this one request and disposed by the Using block once the
            ' list has been read.
            Using c = frmBooking1.InitializeHttpClient()
                DataGridView1.DataSource = JsonConvert.DeserializeObject(Of List(Of frmInvoiceShow.Payment))(Await c.GetStringAsync("Payment/getPaymentlist"))
            End Using
            ' Headers are set by position, so they must match the order of the columns generated
            ' from Payment's properties; with fewer than nine columns the loop throws and the
            ' message below is shown.
            Dim h = {"ID", "Invoice#", "Date", "Payment Type", "Payment Amount", "Details", "Credit Card Type", "Name On Card", "Credit Card Number"}
            For i = 0 To h.Length - 1
                DataGridView1.Columns(i).HeaderText = h(i)
            Next
            ' Column 4 is the payment amount, shown as currency with two decimals, e.g. 1234.5 as
            ' "$1,234.50" in a US culture.
            DataGridView1.Columns(4).DefaultCellStyle.Format = "C2"
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub
End Class
