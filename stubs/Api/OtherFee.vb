' Part of the replacement for drabeDex's web API server: maintenance and other costs of the equipment units (frmOtherFee).
Class OtherFeeRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("GET", "OtherFee/getOtherFeelist", Function(r) r.Db.T("otherFee"))
        a.Map("POST", "OtherFee/addOtherFee", Function(r) r.Add("otherFee"))
        a.Map("DELETE", "OtherFee/deleteOtherFee", Function(r) r.Del("otherFee", "otherFeeId"))
    End Sub
End Class
