Imports System.Globalization
Imports Newtonsoft.Json.Linq

<Collection("App")>
Public Class ReportTests
    Private ReadOnly fx As AppFixture
    ''' <summary>
    ''' The range D1..D2 spans six days, and the seed data sits just inside and just outside both
    ''' ends.
    ''' </summary>
    Private Shared ReadOnly D1 As New Date(1999, 3, 10), D2 As Date = D1.AddDays(6)
    ''' <summary>
    ''' xUnit builds a new instance for every test, so this shared flag makes the store get seeded
    ''' only once per run.
    ''' </summary>
    Private Shared seeded As Boolean

    Public Sub New(fx As AppFixture)
        Me.fx = fx
        If seeded Then Return
        seeded = True
        ' RP-0 is one minute before D1, and RP-4 is the day after D2. RP-3 at D2 plus 15.5 hours
        ' must fall inside the range, so the range covers all of D2's day.
        Rental("RP-0", "C1", D1.AddMinutes(-1), 0D, "RPU1", 9D)
        Rental("RP-1", "C1", D1, 50.5D, "RPU1", 60.5D, "RPU2", 40D)
        Rental("RP-2", "C1", D1.AddDays(3), 0D, "RPU1", 200.25D)
        Rental("RP-3", "C2", D2.AddHours(15.5), 80D, "RPU2", 80D)
        Rental("RP-4", "C2", D2.AddDays(1), 0D, "RPU1", 9D)
        ' Each invoice also gets a payment for its Payments amount. RP-4's invoice and payment
        ' fall after D2, so they stay out of the range totals.
        For Each x In {New With {.InvoiceNr = "RP-1", .DateOn = D1, .Amount = 100.5D, .Payments = 50.5D, .BalanceDue = 50D},
                       New With {.InvoiceNr = "RP-3", .DateOn = D2.AddHours(15), .Amount = 80D, .Payments = 80D, .BalanceDue = 0D},
                       New With {.InvoiceNr = "RP-4", .DateOn = D2.AddDays(1), .Amount = 9D, .Payments = 0D, .BalanceDue = 9D}}
            Put("invoice", x)
            Put("payment", New With {.InvoiceNr = x.InvoiceNr, .DateOn = x.DateOn, .PaymentAmount = x.Payments})
        Next
        For Each x In {New With {.DateOn = D1, .SerialNumber = "RPU1", .Descri = "oil", .Amount = 30.5D},
                       New With {.DateOn = D1, .SerialNumber = "RPU2", .Descri = "tyre", .Amount = 7.25D},
                       New With {.DateOn = D2.AddHours(15), .SerialNumber = "RPU1", .Descri = "filter", .Amount = 12D},
                       New With {.DateOn = D2.AddDays(1), .SerialNumber = "RPU2", .Descri = "mast", .Amount = 99D}}
            Put("otherFee", x)
        Next
    End Sub

    Private Sub Put(c As String, o As Object)
        ' Adds go under the same lock on the store that other code can take, so records are not
        ' added in the middle of another access.
        SyncLock fx.Server.Db
            fx.Server.Db.Add(c, JObject.FromObject(o))
        End SyncLock
    End Sub

    ' A contract picked up at the time, with lines (unit, amount, …); its total is the lines' sum.
    Private Sub Rental(nr As String, cus As String, at As Date, paid As Decimal, ParamArray lines As Object())
        Dim sum = 0D
        For i = 0 To lines.Length - 1 Step 2
            ' VeModel is "H" plus the unit, so RPU1 shows as HRPU1 in the by-unit report.
            Put("agreementList", New With {.AgreementNr = nr, .VePlateNr = lines(i), .VeBrand = "Linde", .VeModel = "H" & lines(i), .PickupDate = at, .InvoiceTotal = lines(i + 1)})
            sum += CDec(lines(i + 1))
        Next
        Put("agreementNew", New With {.AgreementNr = nr, .CusNr = cus, .Fname = cus & " Co", .Lname = cus, .PickupDate = at, .InvoiceTotal = sum, .AmountPaid = paid, .AmountDue = sum - paid})
    End Sub

    ' Opens the report, runs it for the range as the user does and returns the data sets its viewer shows.
    Private Function Run(t As Type, a As Date, b As Date) As DataTable()
        ' The lambda fills r, and the value is read only after fx.Ui returns.
        Dim r As DataTable() = Nothing
        fx.Ui(Sub()
                  Dim f = CType(Activator.CreateInstance(t), drabeDex.frmReportPrint)
                  f.Show()
                  f.DateTimePicker1.Value = a
                  f.DateTimePicker2.Value = b
                  f.Button1.PerformClick()
                  ' Data sources appear once the run has bound the report, so the tables are read
                  ' only after that.
                  AppFixture.WaitUntil(Function() f.ReportViewer1.LocalReport.DataSources.Count > 0)
                  r = f.ReportViewer1.Tables.ToArray()
                  f.Close()
              End Sub)
        Return r
    End Function

    ''' <summary>
    ''' Each row becomes one string joined by "|". With no columns named it uses every column in
    ''' order, and the invariant culture keeps 380.75 from becoming "380,75".
    ''' </summary>
    Private Shared Function Rows(t As DataTable, ParamArray cols As String()) As String()
        Return t.Select().Select(Function(r) String.Join("|", If(cols.Length = 0, r.ItemArray, cols.Select(Function(c) r(c))).Select(Function(v) Convert.ToString(v, CultureInfo.InvariantCulture)))).ToArray()
    End Function

    <Fact>
    Public Sub EquipmentAndCustomerListsShowEveryStoredRecord()
        Put("qclbk", New With {.SerialNumber = "RP-EQ", .Brand = "Linde", .Model = "H25"})
        Put("cus", New With {.CustomerNumber = "RP-C", .CustomerName = "Report Ltd"})
        Dim eq = Run(GetType(drabeDex.frmVehicleAllPrint), D1, D1)(0), cu = Run(GetType(drabeDex.frmCusAllPrint), D1, D1)(0)
        ' The count compares with the whole store, so records added by other tests must appear
        ' too.
        Assert.Equal(fx.Server.Db.T("qclbk").Count, eq.Rows.Count)
        Assert.Contains("RP-EQ", Rows(eq, "serialNumber"))
        Assert.Equal(fx.Server.Db.T("cus").Count, cu.Rows.Count)
        Assert.Contains("RP-C|Report Ltd", Rows(cu, "customerNumber", "customerName"))
    End Sub

    <Fact>
    Public Sub RentalReportsListTheRangeAndTotalPerCustomerAndUnit()
        Dim byDate = Run(GetType(drabeDex.frmRentalsByDatePrint), D1, D2)
        Assert.Equal({"RP-1", "RP-2", "RP-3"}, Rows(byDate(0), "agreementNr"))
        ' The totals come from RP-1, RP-2 and RP-3: the amounts 100.5+200.25+80 = 380.75, paid
        ' 50.5+0+80 = 130.5, due 50+200.25+0 = 250.25.
        Assert.Equal({"3|380.75|130.5|250.25"}, Rows(byDate(1)))
        Dim byCus = Run(GetType(drabeDex.frmRentalsGroupByCustomerPrint), D1, D2)
        ' C1 has RP-1 and RP-2: 300.75 in total, 50.5 paid, 250.25 due. C2 has only RP-3, paid in
        ' full.
        Assert.Equal({"C1|C1 Co|C1|2|300.75|50.5|250.25", "C2|C2 Co|C2|1|80|80|0"}, Rows(byCus(0)))
        Assert.Equal(3, byCus(1).Rows.Count)
        Dim byUnit = Run(GetType(drabeDex.frmRentalsByVehiclePrint), D1, D2)
        ' RPU1 has 60.5 (RP-1) + 200.25 (RP-2) = 260.75, and RPU2 has 40 + 80 = 120. The 9.00
        ' lines of RP-0 and RP-4 fall outside the range.
        Assert.Equal({"RPU1|Linde|HRPU1|2|260.75", "RPU2|Linde|HRPU2|2|120"}, Rows(byUnit(0)))
        Assert.Equal(4, byUnit(1).Rows.Count)
    End Sub

    <Fact>
    Public Sub InvoiceExpenseAndSummaryReportsTotalTheRange()
        Dim inv = Run(GetType(drabeDex.frmInvoiceByDatePrint), D1, D2)
        Assert.Equal({"RP-1", "RP-3"}, Rows(inv(0), "invoiceNr"))
        ' 100.5 + 80 = 180.5 invoiced, 50.5 + 80 = 130.5 paid, and 50 due.
        Assert.Equal({"2|180.5|130.5|50"}, Rows(inv(1)))
        Dim ex = Run(GetType(drabeDex.frmExpensesPrint), D1, D2)
        Assert.Equal({"oil", "tyre", "filter"}, Rows(ex(0), "descri"))
        ' RPU1 gets oil 30.5 + filter 12 = 42.5. The mast fee is dated after D2, so it is left
        ' out.
        Assert.Equal({"RPU1|2|42.5", "RPU2|1|7.25"}, Rows(ex(1)))
        Dim sum = Run(GetType(drabeDex.frmDBPrint), D1, D2)
        Assert.Equal({"Rentals|3|380.75", "Invoices|2|180.5", "Payments|2|130.5"}, Rows(sum(0)))
        Assert.Equal({3, 2, 2}, sum.Skip(1).Select(Function(t) t.Rows.Count))
    End Sub

    <Fact>
    Public Sub AReportWhoseDefinitionIsMissingShowsTheViewersError()
        fx.Ui(Sub()
                  Dim f As New drabeDex.frmCusAllPrint
                  ' No resource has this name, so the viewer has no definition to render.
                  f.ReportViewer1.LocalReport.ReportEmbeddedResource = "drabeDex.Removed.rdlc"
                  f.Show()
                  AppFixture.WaitUntil(Function() f.ReportViewer1.LocalReport.DataSources.Count > 0)
                  Assert.Equal("The report definition for report 'drabeDex.Removed.rdlc' has not been specified.", f.ReportViewer1.ErrorText)
                  Assert.Empty(f.ReportViewer1.Tables)
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub ARangeWithNoDataGivesEmptyReportsWithoutError()
        fx.Messages.Clear()
        ' A month in 1980 lies well before every seeded date.
        Dim a As New Date(1980, 1, 1), b = a.AddMonths(1)
        For Each t In {GetType(drabeDex.frmExpensesPrint), GetType(drabeDex.frmRentalsByDatePrint), GetType(drabeDex.frmRentalsByVehiclePrint),
                       GetType(drabeDex.frmRentalsGroupByCustomerPrint), GetType(drabeDex.frmInvoiceByDatePrint)}
            Assert.All(Run(t, a, b), Sub(x) Assert.Equal(0, x.Rows.Count))
        Next
        Dim sum = Run(GetType(drabeDex.frmDBPrint), a, b)
        ' The summary still gives one row per kind, each with zero.
        Assert.Equal({"Rentals|0|0", "Invoices|0|0", "Payments|0|0"}, Rows(sum(0)))
        Assert.All(sum.Skip(1), Sub(x) Assert.Equal(0, x.Rows.Count))
        Assert.Empty(fx.Messages)
    End Sub
End Class
