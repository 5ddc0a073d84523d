' Part of the replacement for drabeDex's web API server: writes to the equipment units of the QCLBK routes (frmEquipment).
Class EquipmentRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("POST", "QCLBK/addQclbkEQ", Function(r) r.Add("qclbk"))
        a.Map("PUT", "QCLBK/updateQclbkEQ", Function(r) r.Upd("qclbk", "qclbkId"))
        a.Map("DELETE", "QCLBK/deleteQclbkEQ", Function(r) r.Del("qclbk", "qclbkId"))
    End Sub
End Class
