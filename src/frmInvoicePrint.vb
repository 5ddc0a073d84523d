Imports DevExpress.DataAccess.Json

' Shows the Invoice report with the contract header and lines of the invoice chosen in frmInvoiceShow.
Public Class frmInvoicePrint
    Private Async Sub frmInvoicePrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim nr = frmInvoiceShow.DataGridView1.CurrentRow.Cells(1).Value
            Dim r As New Invoice()
            Using c = frmBooking1.InitializeHttpClient()
                r.JsonDataSource2.JsonSource = New CustomJsonSource(Await c.GetStringAsync($"AgreementNew/getByNr{nr}"))
                r.JsonDataSource1.JsonSource = New CustomJsonSource(Await c.GetStringAsync($"AgreementList/getAgreementListByAGNR{nr}"))
            End Using
            r.ShowPreviewDialog()
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
        Close()
    End Sub
End Class
