' Part of the replacement for drabeDex's web API server: payments dated in a date range (the summary report).
Class PaymentByDateRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("GET", "Payment/getPaymentbyDate", Function(r) r.Db.Where("payment", Function(x) InRange(D(x, "dateOn"), r.V)))
    End Sub
End Class
