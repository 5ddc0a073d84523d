' Part of the replacement for drabeDex's web API server: Payment routes. A payment belongs to a contract by its
' own agreementNr or through its invoice (invoiceNr).
Imports Newtonsoft.Json.Linq

Class PaymentRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        Const C = "payment", P = "Payment/"
        Dim OfContract = Function(r As Req) Function(x As JObject) Eq(S(x, "agreementNr"), r.V) OrElse Eq(S(r.Db.Find("invoice", "invoiceNr", S(x, "invoiceNr")), "agreementNr"), r.V)
        a.Map("GET", P & "getPaymentbynrccgc", Function(r) r.Match(C, "invoiceNr"))
        a.Map("GET", P & "getPaymentbyAgreementNr", Function(r) r.Db.Where(C, OfContract(r)))
        a.Map("DELETE", P & "deleteByID", Function(r) r.Del(C, "paymentId"))
        a.Map("DELETE", P & "deleteByInvoiceNr", Function(r) r.Del(C, "invoiceNr"))
        a.Map("DELETE", P & "deleteByContractNr", Function(r) r.Db.Delete(C, OfContract(r)))
    End Sub
End Class
