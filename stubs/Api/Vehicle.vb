' Part of the replacement for drabeDex's web API server: Vehicle (models), VehicleType (brands) and image routes.
Class VehicleRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        Const C = "vehicleType", P = "VehicleType/"
        a.Map("GET", "Vehicle/getVehiclelist", Function(r) r.Db.T("vehicle"))
        a.Map("GET", "Vehicle/getVeByVeName", Function(r) r.Match("vehicle", "vehicleName"))
        a.Map("GET", P & "getVehicleTypelist", Function(r) r.Db.T(C))
        a.Map("GET", P & "getVehicleTypeByNM", Function(r) r.Match(C, "vehicleTypeName"))
        a.Map("GET", "VehicleType", Function(r) r.Db.ReadFile(r.Q("fileroad")))
        a.Map("POST", P & "upload2", Function(r) r.Files.Select(Function(f) r.Db.SaveFile(f.File, f.Data)).ToList())
        a.Map("POST", P & "uploadmodel", Function(r) r.Files.Select(Function(f) r.Db.SaveFile(Stamp(f), f.Data)).ToList())
        a.Map("PUT", P & "updateBrand", Function(r)
                                             If S(r.B, "vehicleTypeId") <> r.V Then Throw New ArgumentException("The body's ID is not the one in the URL.")
                                             For Each f In r.Files
                                                 r.B("makeImage") = "MakeImage\" & r.Db.SaveFile(Stamp(f), f.Data)
                                             Next
                                             Return r.Db.Merge(C, r.Db.Find(C, "vehicleTypeId", r.V), r.B)
                                         End Function)
    End Sub

    Private Shared Function Stamp(f As Part) As String
        Return Now.ToString("yyyyMMddHHmmssfff") & IO.Path.GetExtension(f.File)
    End Function
End Class
