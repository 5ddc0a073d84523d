' Part of the replacement for drabeDex's web API server: Customer routes (frmCus, frmCusSe). Pictures are stored through
' vehicleType/uploadmodel and served by VehicleType?fileroad=.
Class CustomerRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        Const C = "cus", P = "Customer/"
        a.Map("GET", P & "getCustomerlist", Function(r) r.Db.T(C))
        a.Map("GET", P & "getCustomerByStr", Function(r) r.Db.Where(C, Function(x) r.V <> "" AndAlso {"customerNumber", "customerName", "licence", "phone", "phone1"}.Any(Function(f) Has(S(x, f), r.V))))
        a.Map("POST", P & "addCustomer", Function(r) r.Add(C))
        a.Map("PUT", P & "updateCustomer", Function(r) r.Upd(C, "cusId"))
        a.Map("DELETE", P & "deleteCustomer", Function(r) r.Del(C, "cusId"))
    End Sub
End Class
