' Part of the replacement for drabeDex's web API server: read-only lists Reservation, Rshop, CCLX and CanIn.
Class ReferenceRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("GET", "Reservation/getReservationlist", Function(r) r.Db.T("reservation"))
        a.Map("GET", "Rshop/getRshoplist", Function(r) r.Db.T("rshop"))
        a.Map("GET", "BasicInf/CCLX/getCclxlist", Function(r) r.Db.T("cclx"))
        a.Map("GET", "CanIn/getCanInfor", Function(r) r.Db.T("canIn"))
    End Sub
End Class
