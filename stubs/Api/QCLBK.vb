' Part of the replacement for drabeDex's web API server: QCLBK routes (equipment units).
Class QclbkRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        Const C = "qclbk", P = "QCLBK/"
        a.Map("GET", P & "getQclbkEQlist", Function(r) r.Db.T(C))
        a.Map("GET", P & "getQclbkEQByBrandlist", Function(r) r.Match(C, "brand"))
        a.Map("GET", P & "getQclbkEQByTypelist", Function(r) r.Match(C, "dtype"))
        a.Map("GET", P & "getQclbkEQByLocalist", Function(r) r.Match(C, "ck"))
        a.Map("GET", P & "getQclbkEQByStrlist", Function(r) r.Db.Where(C, Function(x) Eq($"{S(x, "serialNumber")} {S(x, "brand")} {S(x, "model")}", r.V)))
    End Sub
End Class
