' Part of the replacement for drabeDex's web API server: status names (frmCLZT).
Class StatusRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("GET", "BasicInf/CLZT/getClztlist", Function(r) r.Db.T("clzt"))
        a.Map("POST", "BasicInf/CLZT/addClzt", Function(r) r.Add("clzt"))
        a.Map("DELETE", "BasicInf/CLZT/deleteClzt", Function(r) r.Del("clzt", "mc"))
    End Sub
End Class
