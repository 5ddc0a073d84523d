' Part of the replacement for drabeDex's web API server: the list of all payments (frmPaymentsList).
Class PaymentListRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("GET", "Payment/getPaymentlist", Function(r) r.Db.T("payment"))
    End Sub
End Class
