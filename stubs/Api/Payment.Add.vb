' Part of the replacement for drabeDex's web API server: taking a payment (the payment dialog frmPayment1 and its
' other names). It is stored and raises AmountPaid / lowers AmountDue of its contract and Payments / BalanceDue of
' the contract's invoice.
Class PaymentAddRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("POST", "Payment/addPayment", Function(r)
                                                 Dim m = N(r.B, "paymentAmount"), nr = S(r.B, "agreementNr")
                                                 Dim inv = If(S(r.B, "invoiceNr") <> "", r.Db.Find("invoice", "invoiceNr", S(r.B, "invoiceNr")), r.Db.Find("invoice", "agreementNr", nr))
                                                 If inv IsNot Nothing Then
                                                     If nr = "" Then nr = S(inv, "agreementNr")
                                                     Store.Put(r.B, "invoiceNr", S(inv, "invoiceNr"))
                                                     r.Db.Inc(inv, "payments", m, "balanceDue", -m)
                                                 End If
                                                 Store.Put(r.B, "agreementNr", nr)
                                                 Dim ag = r.Db.Find("agreementNew", "agreementNr", nr)
                                                 If ag IsNot Nothing Then r.Db.Inc(ag, "amountPaid", m, "amountDue", -m)
                                                 Return r.Add("payment")
                                             End Function)
    End Sub
End Class
