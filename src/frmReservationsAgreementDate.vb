''' <summary>
''' Passes the chosen date range, dates only, to frmContractlist.ShowContractDate, then closes.
''' </summary>
Public Class frmReservationsAgreementDate
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        frmContractlist.ShowContractDate(DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
        Close()
    End Sub
End Class
