' Part of the replacement for drabeDex's web API server: saving the one company record (frmCompanyInf).
Class CanInRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("PUT", "CanIn/updateCanInfor", Function(r) If(r.Db.T("canIn").Count > 0, r.Db.Merge("canIn", r.Db.T("canIn")(0), r.B), r.Add("canIn")))
    End Sub
End Class
