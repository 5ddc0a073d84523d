' Part of the replacement for drabeDex's web API server: Invoice routes.
Class InvoiceRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        Const C = "invoice", P = "Invoice/"
        a.Map("GET", P & "getInvoicelist", Function(r) r.Db.T(C))
        a.Map("GET", P & "getInvoicebyBillTo", Function(r) r.Contain(C, "billto"))
        a.Map("GET", P & "getInvoicebyDate", Function(r) r.Db.Where(C, Function(x) InRange(D(x, "dateOn"), r.V)))
        a.Map("GET", P & "getInvoicebyCell", Function(r) r.Contain(C, "cell"))
        a.Map("GET", P & "getInvoicebynr", Function(r) r.Db.Find(C, "invoiceNr", r.V))
        a.Map("GET", P & "getInvoicebyAGNR", Function(r) r.Db.Find(C, "agreementNr", r.V))
        a.Map("POST", P & "addInvoice", Function(r) r.Add(C))
        a.Map("PUT", P & "UpdateInvoiceByCheckInAsync", Function(r) r.Upd(C, "agreementNr"))
        a.Map("PUT", P & "updateInvoiceQueryCancelAsync", Function(r) r.Db.Inc(r.Db.Find(C, "invoiceNr", S(r.B, "invoiceNr")), "payments", -N(r.B, "payments"), "balanceDue", N(r.B, "payments")))
        a.Map("DELETE", P & "deleteInvoice", Function(r) r.Del(C, "invoiceId"))
        a.Map("DELETE", P & "deleteByContractNr", Function(r) r.Del(C, "agreementNr"))
    End Sub
End Class
