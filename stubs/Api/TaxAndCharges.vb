' Part of the replacement for drabeDex's web API server: TaxAndCharges writes (frmTaxandCharges).
Class TaxAndChargesRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("POST", "TaxAndCharges/addTaxAndCharges", Function(r) r.Add("taxAndCharges"))
        a.Map("PUT", "TaxAndCharges/updateTaxAndCharges", Function(r) r.Upd("taxAndCharges", "taxAndChargesId"))
        a.Map("DELETE", "TaxAndCharges/deleteTaxAndCharges", Function(r) r.Del("taxAndCharges", "taxAndChargesId"))
    End Sub
End Class
