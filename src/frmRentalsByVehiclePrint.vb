' Rentals By Equipment: per unit, the number and total of its contract lines picked up in the period; then the lines.
Public Class frmRentalsByVehiclePrint
    Inherits frmReportPrint

    Public Sub New()
        Text = "Rentals By Equipment"
        ReportViewer1.LocalReport.ReportEmbeddedResource = "drabeDex.RentalsByVehicle.rdlc"
    End Sub

    Protected Overrides Async Function GetReportAsync(d1 As Date, d2 As Date) As Task(Of DataTable())
        Dim t = Await ByDate("AgreementList/getAgreementListbyDate", d1, d2)
        Return {Total(t, {"vePlateNr", "veBrand", "veModel"}, "invoiceTotal"), t}
    End Function
End Class
