' Part of the replacement for drabeDex's web API server: the routes Check_InNew settles a contract with.
Class CheckInRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("PUT", "Invoice/UpdateQueryByCheckInAsync", Function(r) r.Upd("invoice", "invoiceNr"))
        a.Map("PUT", "AgreementNew/UpdateQueryCompleteAsync", Function(r) r.Upd("agreementNew", "agreementNr"))
    End Sub
End Class
