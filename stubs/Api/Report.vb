' Part of the replacement for drabeDex's web API server: the date-range lists the report forms read that no other
' route gives (contract lines by their pickup date, payments by their date).
Class ReportRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("GET", "AgreementList/getAgreementListbyDate", Function(r) r.Db.Where("agreementList", Function(x) InRange(D(x, "pickupDate"), r.V)))
        a.Map("GET", "Payment/getPaymentbyDate", Function(r) r.Db.Where("payment", Function(x) InRange(D(x, "dateOn"), r.V)))
    End Sub
End Class
