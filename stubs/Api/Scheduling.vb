' Part of the replacement for drabeDex's web API server: the lines the scheduler forms store (Sscheduling, lease renewal).
Class SchedulingRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        Const C = "agreementList", P = "AgreementList/"
        a.Map("POST", P & "addAgreementList", Function(r) r.Add(C))
        ' A renewal sets the fields sent and adds its amount to the line's renewal charges.
        a.Map("PUT", P & "AgreementListRenewalAsync", Function(r)
                                                          Dim before = N(r.Db.Find(C, "agreementListId", S(r.B, "agreementListId")), "renewalCharges")
                                                          Return r.Db.Inc(r.Upd(C, "agreementListId"), "renewalCharges", before)
                                                      End Function)
    End Sub
End Class
