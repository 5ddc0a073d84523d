' Part of the replacement for drabeDex's web API server: the lease renewal of a contract line (frmLeaseRenewalsSscheduling).
Class AgreementListRenewalRoutes
    Inherits Resource

    ' A renewal sets the fields sent and adds its amount to the line's renewal charges.
    Public Overrides Sub Register(a As ApiServer)
        a.Map("PUT", "AgreementList/AgreementListRenewalAsync", Function(r)
                                                                     Dim before = N(r.Db.Find("agreementList", "agreementListId", S(r.B, "agreementListId")), "renewalCharges")
                                                                     Return r.Db.Inc(r.Upd("agreementList", "agreementListId"), "renewalCharges", before)
                                                                 End Function)
    End Sub
End Class
