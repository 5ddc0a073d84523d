Imports Newtonsoft.Json.Linq
Imports drabeDex

' Check-in of a contract's lines, undo, renewal re-rating and settling (Check_InNew).
' Lines use the seed model 301.7: 20 an hour, 120 a day, 600 a week.
<Collection("App")>
Public Class CheckInTests
    Private ReadOnly fx As AppFixture
    ''' <summary>
    ''' The time of day down to milliseconds keeps contract numbers from this run apart from those
    ''' left in the store by earlier runs. Being Shared, it is one prefix for every test in the
    ''' class, and tests differ only by the name passed to Contract.
    ''' </summary>
    Private Shared ReadOnly Tag As String = "CI" & DateTime.Now.ToString("HHmmssfff")

    ''' <summary>
    ''' xUnit hands in the one fixture shared by the "App" collection, with its server calls,
    ''' UI-thread runner, collected messages and queued answers.
    ''' </summary>
    Public Sub New(fx As AppFixture)
        Me.fx = fx
    End Sub

    ' A contract as frmBooking saves it (no exceeded or renewal charges yet), total 700.
    Private Function Contract(name As String, paid As Decimal) As String
        ' AmountDue is derived from the payment: paid 100 gives 600 due, and paid 700 gives 0. The
        ' returned number, prefix plus name, is what every later lookup uses.
        fx.SendJson("POST", "AgreementNew/addAgreementNew", New With {.AgreementNr = Tag & name, .ActionType = "Rental Now", .FName = "Co", .LName = "Cust",
            .Cell = "555", .DepositAmount = 0D, .ChangesTotal = 0D, .TaxTotal = 0D, .DiscountTotal = 0D, .InvoiceTotal = 700D, .AmountPaid = paid, .AmountDue = 700D - paid, .Status = "Check Out"})
        Return Tag & name
    End Function

    ''' <summary>
    ''' Pickup is three days back and the plate a fresh GUID, so each line is its own unit. F4 and
    ''' InvoiceTotal both take the line total. Passing before marks the line as a renewal and stores
    ''' the original return date that re-rating starts from.
    ''' </summary>
    Private Sub AddLine(nr As String, ret As Date, total As Decimal, Optional status As String = "CheckOut", Optional before As Date? = Nothing)
        fx.SendJson("POST", "AgreementList/addAgreementList", New With {.AgreementNr = nr, .VeBrand = "Caterpillar", .VeModel = "301.7", .VePlateNr = "SN" & Guid.NewGuid().ToString("N"),
            .PickupDate = Now.AddDays(-3), .ReturnDate = ret, .F4 = total, .InvoiceTotal = total, .Status = status, .Renewal = If(before.HasValue, "Yes", "No"), .BeforeRenewalDate = before})
    End Sub

    Private Function Lines(nr As String) As JArray
        ' The contract number is appended straight to the route, with no separator.
        Return fx.GetJson("AgreementList/getAgreementListByAGNR" & nr)
    End Function

    Private Function Header(nr As String) As JToken
        ' Takes the first stored header, and throws if the number matches none.
        Return fx.GetJson("AgreementNew/getByNr" & nr)(0)
    End Function

    Private Shared Function Amounts(x As JToken, ParamArray fields As String()) As Decimal()
        ' Fields are read case-insensitively, so the camelCase names in replies match, and a
        ' missing field counts as 0. For a line with ethcharges 100 and no renewalCharges,
        ' Amounts(line, "ethcharges", "renewalCharges") gives {100, 0}.
        Return fields.Select(Function(n) CDec(If(CType(x, JObject).GetValue(n, StringComparison.OrdinalIgnoreCase), 0))).ToArray()
    End Function

    ' As frmContractlist "Check In" opens it: the contract number is read from the list's TextBox2.
    Private Shared Function Open(nr As String) As Check_InNew
        ' Set before the form is created, since the check-in form takes its contract number from
        ' this box when it loads.
        Global.drabeDex.My.MyProject.Forms.frmContractlist.TextBox2.Text = nr
        ' Assigning Nothing to a My.Forms default instance disposes it, so the next read builds a
        ' fresh form for this contract instead of reusing one left by another test.
        Global.drabeDex.My.MyProject.Forms.Check_InNew = Nothing
        Dim f = Global.drabeDex.My.MyProject.Forms.Check_InNew
        f.Show()
        ' Load is complete once the number has been copied in and the lines grid has rows.
        AppFixture.WaitUntil(Function() f.TextBox2.Text = nr AndAlso f.DataGridView2.RowCount > 0)
        Return f
    End Function

    Private Sub CheckIn(f As Check_InNew, nr As String, row As Integer)
        ' Check-in acts on the line at the BindingSource3 position, so the row must be selected
        ' before Button6 is clicked.
        f.BindingSource3.Position = row
        f.Button6.PerformClick()
        ' Waits for both the stored status and grid column 21, so the assertions that follow see
        ' the reloaded form and not just the server.
        AppFixture.WaitUntil(Function() CStr(Lines(nr)(row)("status")) = "CheckIn" AndAlso CStr(f.DataGridView2.Rows(row).Cells(21).Value) = "CheckIn")
    End Sub

    <Fact>
    Sub CheckInChargesTheExceededTimeOfOneLineAndUndoTakesItBack()
        Dim nr = Contract("in", 100D)
        ' Due back 5 h 10 min ago: 5 exceeded hours at 20 = 100, and the 10 minutes add nothing.
        ' The second line is not due for two days and stays out.
        AddLine(nr, Now.AddHours(-5).AddMinutes(-10), 300D)
        AddLine(nr, Now.AddDays(2), 400D)
        fx.Ui(Sub()
                  Dim f = Open(nr)
                  AppFixture.WaitUntil(Function() f.TextBox65.Text = "100")
                  ' A picture name with no file in the Vehicle folder leaves the picture as it was.
                  Dim picture = f.PictureBox2.Image
                  f.TextBox33.Text = "no such picture.jpg"
                  Assert.Same(picture, f.PictureBox2.Image)
                  CheckIn(f, nr, 0)
                  Dim l = Lines(nr)
                  Assert.Equal("5", CStr(l(0)("eth")))
                  ' Line total 300 + 100 = 400. The line is not a renewal, so it has no renewal
                  ' charge.
                  Assert.Equal({100D, 0D, 400D}, Amounts(l(0), "ethcharges", "renewalCharges", "invoiceTotal"))
                  Assert.Equal("CheckOut", CStr(l(1)("status")))
                  ' Header: 700 + 100 = 800 invoiced, the 100 paid unchanged, and 800 − 100 = 700
                  ' due.
                  Assert.Equal({100D, 800D, 100D, 700D}, Amounts(Header(nr), "ethcharges", "invoiceTotal", "amountPaid", "amountDue"))
                  Assert.True(f.Button7.Enabled)
                  f.Button7.PerformClick()
                  AppFixture.WaitUntil(Function() f.TextBox63.Text = "CheckOut")
                  Assert.Equal("CheckOut", CStr(Lines(nr)(0)("status")))
                  Assert.Equal(300D, Amounts(Lines(nr)(0), "invoiceTotal")(0))
                  ' Undo takes the 100 back everywhere: the line is 300 again, and the header
                  ' shows 700 invoiced and 700 − 100 = 600 due.
                  Assert.Equal({0D, 700D, 600D}, Amounts(Header(nr), "ethcharges", "invoiceTotal", "amountDue"))
                  f.Button4.PerformClick()
                  ' The contract list's Check In shows it as a dialog.
                  f = Global.drabeDex.My.MyProject.Forms.Check_InNew
                  ' Shown modally, the form must fill its grid and close on Button4. The helper
                  ' must return True and the form must end up disposed.
                  Assert.True(AppFixture.OpenerEnabledAfter(AddressOf f.ShowDialog, Function() f.DataGridView2.RowCount > 0, AddressOf f.Button4.PerformClick) AndAlso f.IsDisposed)
              End Sub)
    End Sub

    <Fact>
    Sub SettlingIsRefusedWhileALineIsOutAndOnceAllAreInMakesTheInvoiceAndCompletes()
        Dim nr = Contract("settle", 700D)
        ' One line is already in and the other still out, which is why the first settle attempt is
        ' refused.
        AddLine(nr, Now.AddDays(1), 300D, "CheckIn")
        AddLine(nr, Now.AddDays(2), 400D)
        fx.Ui(Sub()
                  Dim f = Open(nr)
                  fx.Messages.Clear()
                  f.Button3.PerformClick()
                  Assert.Equal({"Message|There is also equipment that has not been checkin, and the contract cannot be settled."}, fx.Messages)
                  ' A refused settle stores no invoice.
                  Assert.Equal(JTokenType.Null, fx.GetJson("Invoice/getInvoicebyAGNR" & nr).Type)
                  ' Row 1 is due in two days, so checking it in adds no exceeded charge and the
                  ' total stays 700.
                  CheckIn(f, nr, 1)
                  ' The queued Yes answers the confirmation that settling asks.
                  fx.Answers.Enqueue(DialogResult.Yes)
                  f.Button3.PerformClick()
                  AppFixture.WaitUntil(Function() fx.GetJson("Invoice/getInvoicebyAGNR" & nr).Type <> JTokenType.Null AndAlso CStr(Header(nr)("status")) = "Complete")
                  Dim inv = fx.GetJson("Invoice/getInvoicebyAGNR" & nr)
                  Assert.Equal(f.Label46.Text, CStr(inv("invoiceNr")))
                  ' 700 paid against 700 invoiced leaves no balance.
                  Assert.Equal({700D, 0D}, Amounts(inv, "subTotal", "balanceDue"))
                  Assert.Equal({700D, 700D, 0D}, Amounts(Header(nr), "invoiceTotal", "amountPaid", "amountDue"))
                  Assert.Contains("Message|The operation has been completed.", fx.Messages)
                  Assert.False(f.Button3.Enabled)
                  f.Button4.PerformClick()
              End Sub)
    End Sub

    ' The invoice is found when Check In takes the focus (losing it reloads the form); check-in and settling then update it,
    ' with the others charges typed.
    <Fact>
    Sub CheckInAndSettlingUpdateTheInvoiceTheContractAlreadyHas()
        Dim nr = Contract("inv", 750D)
        AddLine(nr, Now.AddDays(1), 700D)
        ' A subtotal of 1 differs from every value the form writes, so a later 700 or 750 shows
        ' this invoice was updated.
        fx.SendJson("POST", "Invoice/addInvoice", New With {.agreementNr = nr, .invoiceNr = nr & "I", .SubTotal = 1D})
        Dim inv = Function() fx.GetJson("Invoice/getInvoicebyAGNR" & nr)
        fx.Ui(Sub()
                  Dim f = Open(nr)
                  f.Activate()
                  ' Giving Check In the focus on the activated form triggers the invoice lookup,
                  ' which puts its number in Label42.
                  f.Button6.Focus()
                  AppFixture.WaitUntil(Function() f.Label42.Text = nr & "I")
                  f.TextBox42.Text = ""
                  ' TextBox42 was just cleared, so it fills again only if losing the focus
                  ' reloaded the form.
                  f.TextBox58.Focus()
                  AppFixture.WaitUntil(Function() f.TextBox42.Text <> "")
                  CheckIn(f, nr, 0)
                  ' Check-in writes the line total, 700, into the existing invoice.
                  AppFixture.WaitUntil(Function() Amounts(inv(), "subTotal")(0) = 700D)
                  ' 50 is typed as other charges. Settling gives 700 + 50 = 750, which matches the
                  ' 750 paid and leaves a balance of 0.
                  f.TextBox58.Text = "50"
                  fx.Answers.Enqueue(DialogResult.Yes)
                  f.Button3.PerformClick()
                  AppFixture.WaitUntil(Function() CStr(Header(nr)("status")) = "Complete" AndAlso Amounts(inv(), "subTotal")(0) = 750D)
                  Assert.Equal({50D, 750D, 0D}, Amounts(inv(), "others", "payments", "balanceDue"))
                  Assert.Equal({50D, 750D, 0D}, Amounts(Header(nr), "otherCharges", "invoiceTotal", "amountDue"))
                  ' Settling changed the one invoice rather than adding a second.
                  Assert.Single(fx.GetJson("Invoice/getInvoicelist").Where(Function(x) CStr(x("agreementNr")) = nr))
                  f.Button4.PerformClick()
              End Sub)
    End Sub

    ' From the original return date to the return: 10 days = 1 week + 3 days; 5 days = 5 days, with no week left over.
    <Fact>
    Sub RenewalLinesAreReRatedFromTheirOriginalReturnDate()
        Dim t = Now, nr = Contract("renew", 0D)
        ' Original return 2 days ago, new return in 8 days and an hour: 10 days = 600 + 3 × 120 =
        ' 960 renewal, and the hour adds nothing. The line becomes 500 + 960 = 1460.
        AddLine(nr, t.AddDays(8).AddHours(1), 500D, before:=t.AddDays(-2))
        ' Original return 1 day ago, new return in 4 days and an hour: 5 × 120 = 600, so the line
        ' becomes 300 + 600 = 900.
        AddLine(nr, t.AddDays(4).AddHours(1), 300D, before:=t.AddDays(-1))
        fx.Ui(Sub()
                  fx.Messages.Clear()
                  Dim f = Open(nr)
                  ' The first line's renewal charge is shown before any check-in.
                  AppFixture.WaitUntil(Function() f.TextBox67.Text = "960")
                  CheckIn(f, nr, 0)
                  CheckIn(f, nr, 1)
                  Dim l = Lines(nr)
                  Assert.Equal({960D, 1460D}, Amounts(l(0), "renewalCharges", "invoiceTotal"))
                  Assert.Equal({600D, 900D}, Amounts(l(1), "renewalCharges", "invoiceTotal"))
                  ' Header renewal is 960 + 600 = 1560 and the invoice 700 + 1560 = 2260, all due
                  ' since nothing was paid.
                  Assert.Equal({1560D, 2260D, 2260D}, Amounts(Header(nr), "renewalCharges", "invoiceTotal", "amountDue"))
                  ' Re-rating raised no message.
                  Assert.Empty(fx.Messages)
                  f.Button4.PerformClick()
              End Sub)
    End Sub
End Class
