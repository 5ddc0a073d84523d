' Part of the replacement for drabeDex's web API server: ChargesTax (per contract) and TaxAndCharges (catalogue) routes.
Class ChargesTaxRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("POST", "ChargesTax/addChargesTax", Function(r) r.Add("chargesTax"))
        a.Map("GET", "ChargesTax/getChargesTaxesByAGNR", Function(r) r.Match("chargesTax", "agreementNr"))
        a.Map("GET", "TaxAndCharges/getTaxAndChargeslist", Function(r) r.Db.T("taxAndCharges"))
    End Sub
End Class
