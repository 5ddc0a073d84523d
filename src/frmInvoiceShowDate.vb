' Asks a date range and lists the invoices dated in it on frmInvoiceShow.
Public Class frmInvoiceShowDate
    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Await frmInvoiceShow.ShowInvoiceByDate(DateTimePicker1.Value.ToString("yyyy-MM-dd"), DateTimePicker2.Value.ToString("yyyy-MM-dd"))
        Close()
    End Sub
End Class
