' Part of the replacement for drabeDex's web API server: contract lines picked up in a date range (the report forms).
Class AgreementListByDateRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("GET", "AgreementList/getAgreementListbyDate", Function(r) r.Db.Where("agreementList", Function(x) InRange(D(x, "pickupDate"), r.V)))
    End Sub
End Class
