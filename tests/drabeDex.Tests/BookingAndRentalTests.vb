Imports System.Reflection
Imports drabeDex.My

<Collection("App")>
Public Class BookingAndRentalTests
    Private ReadOnly fx As AppFixture

    Public Sub New(fx As AppFixture)
        Me.fx = fx
    End Sub

    ' Opens a booking form, fills the customer and stores one line per rent through the API, as the picker does.
    Private Function Open(f As Form, ParamArray rents As Decimal()) As String
        ' Searches nested containers by control name and takes the first match, so a missing name
        ' throws here and not at the assertion.
        Dim c = Function(n As String) f.Controls.Find(n, True)(0)
        f.Show()
        ' The form fills its number and its charge grid asynchronously; the test's charge rows are
        ' indexed 0 to 3, so all four must be there before anything is clicked.
        AppFixture.WaitUntil(Function() c("TextBox2").Text <> "" AndAlso CType(c("DataGridView1"), DataGridView).RowCount = 4)
        Dim nr = c("TextBox2").Text
        c("CustomerNumberTextBox").Text = "C" & nr
        c("CustomerNameTextBox").Text = "Booking Customer"
        For Each rent In rents
            ' Each rent becomes one line of the contract through the API; the plate number is made
            ' from the amount, so two rents in one call need different amounts.
            fx.SendJson("POST", "AgreementList/addAgreementList", New With {.AgreementNr = nr, .VeBrand = "Caterpillar", .VeModel = "301.7",
                .VePlateNr = "CAT-" & rent, .PickupDate = Now, .ReturnDate = Now.AddDays(2), .Totaldays = 2, .ChangesTotal = 0, .InvoiceTotal = rent, .Status = "CheckOut"})
        Next
        ' Called late-bound through CObj, since f is typed only as Form and the method is not part
        ' of Form.
        CObj(f).ShowItemlist(nr)
        ' The item grid is filled asynchronously, so the rents can be totalled only once it holds
        ' one row per posted line.
        AppFixture.WaitUntil(Function() CType(c("DataGridView2"), DataGridView).RowCount = rents.Length)
        Return nr
    End Function

    ' Clicks a charge row with the mouse (0 = 25 cleaning fee, 2 = 5% discount, 3 = 10% tax in the seed), or the column
    ' header for row -1.
    Private Shared Sub Tick(grid As DataGridView, row As Integer)
        ' Aims at the middle of the cell in column 1; for row -1 that is the column header. lParam
        ' packs y into the high 16 bits and x into the low 16 bits, as a Windows mouse message
        ' expects.
        Dim r = grid.GetCellDisplayRectangle(1, row, False), at = New IntPtr((r.Y + r.Height \ 2) << 16 Or (r.X + r.Width \ 2))
        ' Sends WM_LBUTTONDOWN, with MK_LBUTTON in wParam, and then WM_LBUTTONUP straight to the
        ' grid's WndProc, so the grid reacts as to a real click rather than to a changed cell
        ' value.
        For Each m In {&H201, &H202}
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {Message.Create(grid.Handle, m, New IntPtr(If(m = &H201, 1, 0)), at)})
        Next
    End Sub

    Private Function Contract(nr As String) As Newtonsoft.Json.Linq.JToken
        ' The route ends in the number itself, and the answer is an array, so the first element is
        ' the contract.
        Return fx.GetJson("AgreementNew/getByNr" & nr)(0)
    End Function

    <Fact>
    Public Sub RentalIsSavedWithItsTotalsAndAPartPaymentLowersTheDue()
        fx.Ui(Sub()
                  Dim f = MyProject.Forms.frmBooking
                  Dim nr = Open(f, 240D)
                  Tick(f.DataGridView1, 2)
                  Tick(f.DataGridView1, 3)
                  ' Rent 240: a 5% discount gives 12.00, 10% tax on 240 - 12 = 228 gives 22.80,
                  ' and the total is 240 - 12 + 22.80 = 250.80.
                  Assert.Equal({"12.00", "22.80", "250.80"}, {f.TextBox48.Text, f.TextBox30.Text, f.TextBox42.Text})
                  ' Button9 must stay off until the contract is stored; the wait below uses it as
                  ' the sign that saving has finished.
                  Assert.False(f.Button9.Enabled)
                  f.Button6.PerformClick()
                  AppFixture.WaitUntil(Function() f.Button9.Enabled)
                  Assert.False(f.Button6.Enabled)
                  Dim c = Contract(nr)
                  Assert.Equal("Rental Now", CStr(c("actionType")))
                  ' Nothing has been paid yet, so the amount due must equal the invoice total,
                  ' which is why TextBox42 is compared twice.
                  Assert.Equal({f.TextBox5, f.TextBox48, f.TextBox30, f.TextBox42, f.TextBox42}.Select(Function(t) CDec(t.Text)),
                               {c("rentTotal"), c("discountTotal"), c("taxTotal"), c("invoiceTotal"), c("amountDue")}.Select(Function(v) CDec(v)))
                  Assert.Single(fx.GetJson("AgreementList/getAgreementListByAGNR" & nr))
                  ' Only the two ticked charges are stored, in grid order; the unticked rows leave
                  ' no record.
                  Assert.Equal({"Loyalty discount", "Sales tax"}, fx.GetJson("ChargesTax/getChargesTaxesByAGNR" & nr).Select(Function(x) CStr(x("descri"))))

                  Dim p As New frmInvoice1()
                  p.Show()
                  AppFixture.WaitUntil(Function() p.ComboBox1.Items.Count > 0)
                  ' The payment form opens with the whole due amount of 250.80, and the payment of
                  ' 100 below must leave 150.80.
                  Assert.Equal("250.80", p.TextBox1.Text)
                  p.ComboBox1.SelectedIndex = 0
                  p.TextBox1.Text = "100"
                  p.Button1.PerformClick()
                  AppFixture.WaitUntil(Function() p.IsDisposed)
                  c = Contract(nr)
                  Assert.Equal({100D, 150.8D}, {CDec(c("amountPaid")), CDec(c("amountDue"))})
                  Assert.Equal(100D, CDec(fx.GetJson("Payment/getPaymentbyAgreementNr/" & nr).Single()("paymentAmount")))
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub BookingStoresTheReturnLocationAndTaxesExtraChargesAfterDiscount()
        fx.Ui(Sub()
                  Dim f = MyProject.Forms.frmBooking1
                  Dim nr = Open(f, 240D)
                  ' Switching the tab and pumping messages lets the tab's handlers run before the
                  ' button states are checked.
                  f.TabControl1.SelectedTab = f.TabPage2
                  Application.DoEvents()
                  Assert.True(f.Button6.Enabled AndAlso f.ToolStripButton8.Enabled)
                  ' The two selections give the pickup and return locations asserted after saving.
                  f.ComboBox2.SelectedIndex = 0
                  f.ComboBox1.SelectedIndex = 1
                  Tick(f.DataGridView1, 2)
                  Tick(f.DataGridView1, 3)
                  ' The 10 entered here raises the base to 250, so the discount is 12.50 and the
                  ' tax is 10% of 250 - 12.50 = 23.75, which shows the extra charge is taxed after
                  ' the discount.
                  f.TextBox58.Text = "10"
                  Assert.Equal({"12.50", "23.75"}, {f.TextBox48.Text, f.TextBox30.Text})
                  f.Button6.PerformClick()
                  AppFixture.WaitUntil(Function() f.Button9.Enabled)
                  Dim c = Contract(nr)
                  Assert.Equal({"Booking", "Main Street Shop", "Harbour Depot", "23.75"},
                               {c("actionType"), c("pickupLocation"), c("returnLocation"), c("taxTotal")}.Select(Function(v) CStr(v)))
                  f.Close()
              End Sub)
    End Sub

    ' A deposit alone reaches the grand total, a header click ticks nothing, and amounts written with a decimal comma read back.
    <Fact>
    Public Sub DepositsHeaderClicksAndACommaCultureKeepTheRentalTotalsRight()
        ' Under de-DE the form must write and read amounts with a decimal comma.
        fx.Ui(Sub() AppFixture.InCulture("de-DE", Sub()
                                                       Dim f = MyProject.Forms.frmBooking
                                                       Open(f, 240D)
                                                       f.TextBox25.Text = "50"
                                                       ' 240 rent plus the 50 deposit gives 290 with
                                                       ' nothing ticked.
                                                       Assert.Equal("290,00", f.TextBox42.Text)
                                                       Tick(f.DataGridView1, 2)
                                                       Tick(f.DataGridView1, -1)
                                                       Tick(f.DataGridView1, 3)
                                                       ' The header click in between adds nothing: the
                                                       ' discount is 5% of 290 = 14.50, the tax is 10% of
                                                       ' 275.50 = 27.55, and the total is 290 - 14.50 +
                                                       ' 27.55 = 303.05.
                                                       Assert.Equal({"14,50", "27,55", "303,05"}, {f.TextBox48.Text, f.TextBox30.Text, f.TextBox42.Text})
                                                       f.Button4.PerformClick()
                                                   End Sub))
    End Sub

    ' A fixed charge alone reaches the grand total, and a tax taken off stays off when a discount is ticked after it.
    <Fact>
    Public Sub AChargeAloneAndARemovedTaxKeepTheBookingTotalsRight()
        fx.Ui(Sub()
                  Dim f = MyProject.Forms.frmBooking1
                  Open(f, 240D)
                  f.TabControl1.SelectedTab = f.TabPage2
                  Application.DoEvents()
                  Tick(f.DataGridView1, 0)
                  ' Only the 25 cleaning fee is ticked: 240 + 25 = 265.
                  Assert.Equal("265.00", f.TextBox42.Text)
                  Tick(f.DataGridView1, 3)
                  ' The second click unticks the tax again, so when the discount follows it the
                  ' tax must stay 0.
                  Tick(f.DataGridView1, 3)
                  Tick(f.DataGridView1, 2)
                  ' The discount is 5% of 265 = 13.25, and with no tax the total is 265 - 13.25 =
                  ' 251.75.
                  Assert.Equal({"13.25", "0", "251.75"}, {f.TextBox48.Text, f.TextBox30.Text, f.TextBox42.Text})
                  f.Close()
              End Sub)
    End Sub

    ' Rental Now closes by its Close button, New Booking by its close box; shown from the main window's tool bar, either
    ' leaves the windows usable and is a new form at the next opening.
    <Fact>
    Public Sub DeleteRemovesTheSelectedLineAndClosingUnsavedRemovesTheRest()
        fx.Ui(Sub()
                  Dim f = MyProject.Forms.frmBooking
                  Dim nr = Open(f, 100D, 200D)
                  ' Cleared so that only the delete confirmation below is counted.
                  fx.Messages.Clear()
                  ' Selects the second line, the 200 rent, so the 100 line must be the one that
                  ' survives.
                  f.DataGridView2.CurrentCell = f.DataGridView2.Rows(1).Cells(1)
                  f.ToolStripButton8.PerformClick()
                  AppFixture.WaitUntil(Function() f.DataGridView2.RowCount = 1)
                  Assert.Equal("100", CStr(fx.GetJson("AgreementList/getAgreementListByAGNR" & nr).Single()("invoiceTotal")))
                  Assert.Equal({"Message|The record was successfully deleted"}, fx.Messages)
                  Assert.True(f.Button6.Enabled)
                  ' Closing without saving must remove the remaining line from the server as well.
                  f.Button4.PerformClick()
                  AppFixture.WaitUntil(Function() Not fx.GetJson("AgreementList/getAgreementListByAGNR" & nr).Any())
                  Dim m = LoginAndMenuTests.LogIn(fx, "admin", "admin")
                  Dim b = MyProject.Forms.frmBooking1
                  nr = Open(b, 300D)
                  b.Close()
                  AppFixture.WaitUntil(Function() Not fx.GetJson("AgreementList/getAgreementListByAGNR" & nr).Any())
                  ' The earlier instances are closed and disposed; reading the My.Forms properties
                  ' again yields new ones, which the opener checks below compare against.
                  f = MyProject.Forms.frmBooking : b = MyProject.Forms.frmBooking1
                  ' Each opening must give a form that fills its number, closes by its own route
                  ' and leaves the main window enabled afterwards.
                  Assert.True(AppFixture.OpenerEnabledAfter(AddressOf m.ToolStripButton1.PerformClick, Function() f.TextBox2.Text <> "", AddressOf f.Button4.PerformClick))
                  Assert.True(AppFixture.OpenerEnabledAfter(AddressOf m.ToolStripButton8.PerformClick, Function() b.TextBox2.Text <> "", AddressOf b.Close))
                  Assert.True(m.Enabled AndAlso f.IsDisposed AndAlso b.IsDisposed)
                  ' Neither closing may raise a message box, since any box shown would have been
                  ' recorded here.
                  Assert.Empty(fx.Messages)
                  m.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub PaymentNeedsATypeAndAmountAndAlsoPaysTheContractsInvoice()
        ' A fresh number per run keeps this contract and its invoice apart from data left by other
        ' tests in the same data file.
        Dim nr = "P8" & Guid.NewGuid().ToString("N").Substring(0, 8), inv = "I" & nr
        fx.SendJson("POST", "AgreementNew/addAgreementNew", New With {.AgreementNr = nr, .InvoiceTotal = 300, .AmountPaid = 0, .AmountDue = 300})
        fx.SendJson("POST", "Invoice/addInvoice", New With {.agreementNr = nr, .invoiceNr = inv, .Payments = 0, .BalanceDue = 300})
        fx.Ui(Sub()
                  Dim f = MyProject.Forms.frmBooking
                  ' The number is put into the booking form, and the payment form is expected to
                  ' take the contract from it.
                  f.TextBox2.Text = nr
                  Dim p As New frmInvoice1()
                  p.Show()
                  AppFixture.WaitUntil(Function() p.ComboBox1.Items.Count > 0)
                  fx.Messages.Clear()
                  p.TextBox1.Text = "120"
                  p.Button1.PerformClick()
                  ' The fixture's timer records and closes the validation box, so the test waits
                  ' for that record instead of a closed form.
                  AppFixture.WaitUntil(Function() fx.Messages.Any())
                  Assert.StartsWith("Validation|", fx.Messages(0))
                  p.ComboBox1.SelectedIndex = 1
                  p.Button1.PerformClick()
                  AppFixture.WaitUntil(Function() p.IsDisposed)
                  f.Dispose()
              End Sub)
        Dim i = fx.GetJson("Invoice/getInvoicebynr" & inv), c = Contract(nr)
        ' The 120 payment must lower the invoice and the contract alike: 300 - 120 = 180 due on
        ' each.
        Assert.Equal({120D, 180D, 120D, 180D}, {CDec(i("payments")), CDec(i("balanceDue")), CDec(c("amountPaid")), CDec(c("amountDue"))})
        Assert.Equal(nr, CStr(fx.GetJson("Payment/getPaymentbynrccgc/" & inv).Single()("agreementNr")))
    End Sub
End Class
