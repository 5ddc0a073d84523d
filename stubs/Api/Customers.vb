' Part of the replacement for drabeDex's web API server: the customer list (the customer routes of the customer forms
' replace this file).
Class CustomerRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("GET", "Customer/getCustomerlist", Function(r) r.Db.T("cus"))
    End Sub
End Class
