' Part of the replacement for drabeDex's web API server: AgreementNew routes (contract headers).
Imports Newtonsoft.Json.Linq

Class AgreementNewRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        Const C = "agreementNew", P = "AgreementNew/"
        Dim Open = Function(x As JObject) Not Eq(S(x, "status"), "Complete")
        Dim Q = Sub(n As String, w As Func(Of JObject, Boolean)) a.Map("GET", P & n, Function(r) r.Db.Where(C, w))
        Q("getByOnRent", Function(x) Eq(S(x, "actionType"), "Rental Now") AndAlso Open(x))
        Q("getByComplete", Function(x) Not Open(x))
        Q("getByOverDue", Function(x) Open(x) AndAlso D(x, "returnDate") < Now)
        Q("getByTodayspickup", Function(x) D(x, "pickupDate").Date = Today)
        Q("getByTodaysreturn", Function(x) D(x, "returnDate").Date = Today AndAlso Open(x))
        Q("getByPendPay", Function(x) N(x, "amountDue") > 0)
        Q("getByBook", Function(x) Eq(S(x, "actionType"), "Booking") AndAlso Open(x))
        a.Map("GET", P & "getByNr", Function(r) r.Match(C, "agreementNr"))
        a.Map("GET", P & "getByCell", Function(r) r.Contain(C, "cell"))
        a.Map("GET", P & "getByFname", Function(r) r.Contain(C, "fname"))
        a.Map("GET", P & "getByLname", Function(r) r.Contain(C, "lname"))
        a.Map("GET", P & "getByStatus", Function(r) r.Match(C, "status"))
        a.Map("GET", P & "getAgreementNewbyDate", Function(r) r.Db.Where(C, Function(x) InRange(D(x, "pickupDate"), r.V)))
        a.Map("POST", P & "addAgreementNew", Function(r) r.Add(C))
        a.Map("DELETE", P & "deleteAgreementNew", Function(r) r.Del(C, "agreementNewId"))
        a.Map("PUT", P & "UpdatePaymentByCheckInAsync", Function(r) CheckIn(r, 1))
        a.Map("PUT", P & "UpdatePaymentUndoAsync", Function(r) CheckIn(r, -1))
        a.Map("PUT", P & "updatePaymentCancelAsync", Function(r) r.Db.Inc(r.Db.Find(C, "agreementNr", S(r.B, "agreementNr")), "amountPaid", -N(r.B, "amountPaid"), "amountDue", N(r.B, "amountPaid")))
    End Sub

    ' Check-in adds the line's exceeded-time and renewal charges to the contract totals; undo (k = -1) takes them off.
    Private Shared Function CheckIn(r As Req, k As Integer) As JObject
        Dim e = k * N(r.B, "ethCharges"), rc = k * N(r.B, "renewalCharges")
        Dim x = r.Db.Inc(r.Db.Find("agreementNew", "agreementNr", S(r.B, "agreementNr")), "ethcharges", e, "renewalCharges", rc, "invoiceTotal", e + rc)
        Store.Put(x, "amountDue", N(x, "invoiceTotal") - N(x, "amountPaid"))
        r.Db.Save()
        Return x
    End Function
End Class
