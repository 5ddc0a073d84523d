' Part of the replacement for drabeDex's web API server: AgreementList routes (contract lines).
Imports Newtonsoft.Json.Linq

Class AgreementListRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        Const C = "agreementList", P = "AgreementList/"
        Dim Out = Function(x As JObject) Not Eq(S(x, "status"), "CheckIn")
        Dim Q = Sub(n As String, w As Func(Of JObject, Boolean)) a.Map("GET", P & n, Function(r) Lines(r.Db).Where(w).ToList())
        Q("getAgreementListlist", Function(x) True)
        Q("getAgreementListByOverDue", Function(x) Out(x) AndAlso D(x, "returnDate") < Now)
        Q("getAgreementListByBook", Function(x) Out(x) AndAlso Eq(S(x, "actionType"), "Booking"))
        Q("getAgreementListByRentNow", Function(x) Out(x) AndAlso Eq(S(x, "actionType"), "Rental Now") AndAlso D(x, "returnDate") >= Now)
        a.Map("GET", P & "getAgreementListByAGNR", Function(r) r.Match(C, "agreementNr"))
        a.Map("DELETE", P & "deleteAgreementListByNr", Function(r) r.Del(C, "agreementNr"))
        a.Map("DELETE", P & "deleteAgreementList", Function(r) r.Del(C, "agreementListId"))
        For Each nm In {"AgreementListCheckInAsync", "AgreementCheckInUnDoAsync", "AgreementUpdateQueryChangeEQAsync"}
            a.Map("PUT", P & nm, Function(r) r.Upd(C, "agreementListId"))
        Next
    End Sub

    ' Lines with the customer names and action type of their contract header.
    Private Shared Function Lines(db As Store) As IEnumerable(Of JObject)
        Return db.T("agreementList").OfType(Of JObject).Select(Function(l)
                                                                   Dim x = CType(l.DeepClone(), JObject), h = db.Find("agreementNew", "agreementNr", S(l, "agreementNr"))
                                                                   For Each f In {"fname", "lname", "actionType"}
                                                                       If G(h, f) IsNot Nothing Then Store.Put(x, f, G(h, f))
                                                                   Next
                                                                   Return x
                                                               End Function)
    End Function
End Class
