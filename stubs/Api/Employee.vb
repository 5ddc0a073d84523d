' Part of the replacement for drabeDex's web API server: Employee routes.
Class EmployeeRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("GET", "Employee/getemployeelist", Function(r) r.Db.T("employee"))
        a.Map("POST", "Employee/addemployee", Function(r) r.Add("employee"))
        a.Map("PUT", "Employee/updateEmployee", Function(r) r.Upd("employee", "employeeId"))
        a.Map("DELETE", "Employee/deleteEmployee", Function(r) r.Del("employee", "employeeId"))
    End Sub
End Class
