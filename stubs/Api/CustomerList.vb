' Part of the replacement for drabeDex's web API server: the customer list the contract list reads (customerNumber,
' avatarPath). The customer resource itself (add, update, delete) belongs with the customer forms.
Class CustomerListRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("GET", "Customer/getCustomerlist", Function(r) r.Db.T("customer"))
    End Sub
End Class
