' Part of the replacement for drabeDex's web API server: adding and changing models with their rates (frmCLSZ).
Class VehicleModelRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("POST", "Vehicle/addVehicle", Function(r) r.Add("vehicle"))
        a.Map("PUT", "Vehicle/updateVehicle", Function(r) r.Upd("vehicle", "vehicleId"))
    End Sub
End Class
