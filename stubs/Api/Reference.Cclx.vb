' Part of the replacement for drabeDex's web API server: CCLX (equipment types) writes (frmCCLX).
Class CclxRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("POST", "BasicInf/CCLX/addCclx", Function(r)
                                                  r.B("id") = CLng(r.Db.T("cclx").Select(Function(x) N(x, "id")).DefaultIfEmpty(0).Max()) + 1
                                                  Return r.Add("cclx")
                                              End Function)
        a.Map("DELETE", "BasicInf/CCLX/deleteCclx", Function(r) r.Del("cclx", "id"))
    End Sub
End Class
