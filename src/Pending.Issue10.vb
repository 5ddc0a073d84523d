' Temporary declarations so the build compiles while this issue is worked on; replaced by the real members.
Partial Class Check_InNew
    Private Sub UpdateQueryByCheckIn(invoiceNr As String, changesTotal As Single, others As Single, ethcharges As Single, taxTotal As Single, invoiceTotal As Single, discountTotal As Single, amountDue As Single, renewalCharges As Single, amountPaid As Single)
    End Sub
    Private Sub UpdateQueryComplete(agreementNr As String, ethcharges As Single, renewalCharges As Single, invoiceTotal As Single, amountPaid As Single, amountDue As Single, status As String, others As Single, discountTotal As Single, taxTotal As Single, changesTotal As Single)
    End Sub
    Private Function RefreshFormData() As Task
        Return Task.CompletedTask
    End Function
End Class
