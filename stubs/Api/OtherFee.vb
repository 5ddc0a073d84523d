' Part of the replacement for drabeDex's web API server: the maintenance records of the equipment units (the routes of
' frmOtherFee replace this file).
Class OtherFeeRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("GET", "OtherFee/getOtherFeelist", Function(r) r.Db.T("otherFee"))
    End Sub
End Class
