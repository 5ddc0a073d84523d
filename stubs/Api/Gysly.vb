' Part of the replacement for drabeDex's web API server: Gysly (deposit methods) and Gyslx (payment methods) name lists.
Imports Newtonsoft.Json.Linq

Class GyslyRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        For Each c In {"gysly", "gyslx"}
            a.Map("GET", $"{c}/get{c}list", Function(r) r.Db.T(c))
            a.Map("POST", $"{c}/addgyslx", Function(r) r.Db.Add(c, New JObject From {{"mc", If(TypeOf r.B Is JObject, r.B.First?.First, r.B)}}))
            a.Map("DELETE", $"{c}/delete{c}", Function(r) r.Del(c, "mc"))
        Next
    End Sub
End Class
