' Part of the replacement for drabeDex's web API server: storing one contract line (AgreementList).
Class AgreementListAddRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("POST", "AgreementList/addAgreementList", Function(r) r.Add("agreementList"))
    End Sub
End Class
