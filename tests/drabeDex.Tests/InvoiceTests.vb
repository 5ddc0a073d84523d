Imports System.Reflection
Imports drabeDex.My

<Collection("App")>
Public Class InvoiceTests
    Private ReadOnly fx As AppFixture

    Public Sub New(fx As AppFixture)
        Me.fx = fx
    End Sub

    ' A contract with its invoice (balance 300) and the payments taken against it; returns the invoice number.
    Private Function Seed(billTo As String, dateOn As Date, ParamArray paid As Decimal()) As String
        ' The invoice number is "I" followed by the agreement number, so tests recover the
        ' agreement with Substring(1).
        Dim nr = "CN" & Guid.NewGuid().ToString("N").Substring(0, 8), inv = "I" & nr
        ' The contract and the invoice both start with 300 due and nothing paid. The checks later
        ' expect the payments posted below to be reflected in both.
        fx.SendJson("POST", "AgreementNew/addAgreementNew", New With {.AgreementNr = nr, .FName = billTo, .InvoiceTotal = 300, .AmountPaid = 0, .AmountDue = 300})
        fx.SendJson("POST", "Invoice/addInvoice", New With {.agreementNr = nr, .invoiceNr = inv, .Billto = billTo, .dateOn = dateOn, .Payments = 0, .BalanceDue = 300})
        For Each m In paid
            fx.SendJson("POST", "Payment/addPayment", New With {.InvoiceNr = inv, .PaymentType = "Cash", .PaymentAmount = m})
        Next
        Return inv
    End Function

    ' Opens the invoice list with every invoice permission and waits for its first load.
    Private Shared Function Open() As frmInvoiceShow
        ' These codes enable every toolbar button the tests press; Click fails on any button left
        ' disabled.
        MyProject.Forms.LoginForm.Label5.Text = ",207,208,209,211,"
        Dim f = MyProject.Forms.frmInvoiceShow
        f.Show()
        ' The form shows a non-default cursor while it loads, so the default cursor marks the end
        ' of the load.
        AppFixture.WaitUntil(Function() f.Cursor Is Cursors.Default)
        Return f
    End Function

    Private Shared Sub Search(f As frmInvoiceShow, by As String, Optional text As String = "")
        f.ToolStripComboBox1.SelectedItem = by
        f.ToolStripTextBox1.Text = text
        Click(f.ToolStripButton5)
        AppFixture.WaitUntil(Function() f.Cursor Is Cursors.Default)
    End Sub

    ' A click as the user can make it: only on a button the permissions enabled.
    Private Shared Sub Click(b As ToolStripButton)
        ' The button text is the failure message, so a failure names the button that was disabled.
        Assert.True(b.Enabled, b.Text)
        b.PerformClick()
    End Sub

    ' Shows the invoice's payments as a click on its row does.
    Private Shared Sub ShowPayments(f As frmInvoiceShow, inv As String)
        Search(f, "Invoice#", inv)
        ' OnClick is protected, so it is invoked by reflection to load the payments of the
        ' selected row.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1, {EventArgs.Empty})
        ' All is true on an empty grid, so the row count check is needed to wait for the payments
        ' to arrive.
        AppFixture.WaitUntil(Function() f.DataGridView2.Rows.Cast(Of DataGridViewRow).All(Function(r) r.Cells(1).Value = inv) AndAlso f.DataGridView2.RowCount > 0)
    End Sub

    ' Acts once on the first open form picked, from inside the modal loop that shows it.
    Private Shared Sub OnForm(pick As Func(Of Form, Boolean), act As Action(Of Form))
        ' The chosen form is shown modally and blocks the caller. A 1 ms timer keeps ticking
        ' inside that modal loop and finds the form there.
        Dim t As New Timer With {.Interval = 1}
        AddHandler t.Tick, Sub()
                               Dim m = Application.OpenForms.Cast(Of Form).FirstOrDefault(pick)
                               If m Is Nothing Then Return
                               ' The timer is disposed before acting, so the action runs once even
                               ' if it opens another modal form.
                               t.Dispose()
                               act(m)
                           End Sub
        t.Start()
    End Sub

    Private Function Inv(nr As String) As Newtonsoft.Json.Linq.JToken
        ' The invoice number is appended straight to the route with no separator.
        Return fx.GetJson("Invoice/getInvoicebynr" & nr)
    End Function

    <Fact>
    Public Sub FiltersInvoicesByBillToAndByDateRange()
        Dim who = "Bill" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' b is dated 3/5 at 11:30 PM, so a range ending 3/5 must cover that whole day. c falls the
        ' day after and is billed to someone else.
        Dim a = Seed(who & " Ltd", #3/1/2031#), b = Seed(who & " Inc", #3/5/2031 11:30:00 PM#), c = Seed("Other", #3/6/2031#)
        fx.Ui(Sub()
                  Dim f = Open()
                  Dim shown = Function() f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(2).Value)).ToArray()
                  Search(f, "BillTo", who)
                  Assert.Equal({a, b}, shown())
                  ' The handler is registered before the search because the date form opens
                  ' modally inside the search click.
                  OnForm(Function(m) TypeOf m Is frmInvoiceShowDate, Sub(m)
                                                                        Dim d = CType(m, frmInvoiceShowDate)
                                                                        d.DateTimePicker1.Value = #3/1/2031#
                                                                        d.DateTimePicker2.Value = #3/5/2031#
                                                                        d.Button1.PerformClick()
                                                                    End Sub)
                  Search(f, "Date")
                  ' Date results are bound through BindingSource3, so the wait ends when the grid
                  ' switches to it.
                  AppFixture.WaitUntil(Function() f.DataGridView1.DataSource Is f.BindingSource3)
                  Assert.Equal({a, b}, shown())
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAPaymentRemovesItAndRestoresTheBalance()
        ' Paid 100+50, so the balance is 150 before the delete.
        Dim nr = Seed("Pay Delete", Today, 100D, 50D)
        fx.Ui(Sub()
                  Dim f = Open()
                  ShowPayments(f, nr)
                  Assert.Equal(2, f.DataGridView2.RowCount)
                  ' Selects the 50 payment; column 4 holds the amount.
                  f.DataGridView2.CurrentCell = f.DataGridView2.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(4).Value = 50D).Cells(1)
                  fx.Messages.Clear()
                  Click(f.ToolStripButton12)
                  AppFixture.WaitUntil(Function() f.Cursor Is Cursors.Default AndAlso f.DataGridView2.RowCount = 1)
                  Assert.Equal(100D, CDec(f.DataGridView2.Rows(0).Cells(4).Value))
                  ' Deleting a payment asks for no confirmation.
                  Assert.Empty(fx.Messages)
                  f.Close()
              End Sub)
        Assert.Equal(100D, CDec(fx.GetJson("Payment/getPaymentbynrccgc/" & nr).Single()("paymentAmount")))
        Dim c = fx.GetJson("AgreementNew/getByNr" & nr.Substring(1))(0)
        ' After removing 50, the paid total is 100 and the balance is 300 - 100 = 200, on both the
        ' invoice and the contract.
        Assert.Equal({100D, 200D, 100D, 200D}, {Inv(nr)("payments"), Inv(nr)("balanceDue"), c("amountPaid"), c("amountDue")}.Select(Function(v) CDec(v)))
    End Sub

    <Fact>
    Public Sub DeletingAnInvoiceRemovesItsPaymentsOnlyWhenConfirmed()
        Dim nr = Seed("Inv Delete", Today, 100D, 50D)
        fx.Ui(Sub()
                  Dim f = Open()
                  ' The newest invoice is the last row, which is the one just seeded.
                  f.DataGridView1.CurrentCell = f.DataGridView1.Rows(f.DataGridView1.RowCount - 1).Cells(2)
                  Assert.Equal(nr, f.DataGridView1.CurrentCell.Value)
                  fx.Messages.Clear()
                  Click(f.ToolStripButton8)
                  AppFixture.WaitUntil(Function() f.Cursor Is Cursors.Default)
                  ' With no answer queued, the first confirmation is not accepted, so the invoice
                  ' and both payments remain.
                  Assert.Equal({"Confirm Delete|Are you sure that you want to delete the record?"}, fx.Messages)
                  Assert.Equal(2, fx.GetJson("Payment/getPaymentbynrccgc/" & nr).Count())
                  fx.Answers.Enqueue(DialogResult.Yes)
                  Click(f.ToolStripButton8)
                  ' Three messages are expected: the first confirmation, the second one answered
                  ' Yes, and the success message.
                  AppFixture.WaitUntil(Function() f.Cursor Is Cursors.Default AndAlso fx.Messages.Count = 3)
                  Assert.Equal("Message|The record was successfully deleted", fx.Messages(2))
                  Assert.DoesNotContain(nr, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(2).Value)))
                  f.Close()
              End Sub)
        ' A deleted invoice reads back as a JSON null.
        Assert.Equal(Newtonsoft.Json.Linq.JTokenType.Null, Inv(nr).Type)
        Assert.Empty(fx.GetJson("Payment/getPaymentbynrccgc/" & nr))
    End Sub

    <Fact>
    Public Sub PaymentTakenInTheDialogAppearsInThePaymentsList()
        Dim nr = Seed("List Payer", Today)
        fx.Ui(Sub()
                  Dim f = Open()
                  Search(f, "Invoice#", nr)
                  ' The dialog is filled only once its payment type list is loaded.
                  OnForm(Function(m) TypeOf m Is frmPayment1 AndAlso CType(m, frmPayment1).ComboBox1.Items.Count > 0,
                         Sub(m)
                             Dim p = CType(m, frmPayment1)
                             p.ComboBox1.SelectedIndex = 0
                             p.TextBox1.Text = "75"
                             p.TextBox5.Text = "4111"
                             p.Button1.PerformClick()
                         End Sub)
                  Click(f.ToolStripButton6)
                  ' The invoice list is reloaded with the paid and balance figures the payment changed.
                  Dim shown = Function() f.DataGridView1.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) CStr(r.Cells(2).Value) = nr)
                  ' The invoice grid reloads: column 13 holds paid 75 and column 14 the balance,
                  ' 300 - 75 = 225.
                  AppFixture.WaitUntil(Function() shown() IsNot Nothing AndAlso CDec(shown().Cells(14).Value) = 225D)
                  Assert.Equal(75D, CDec(shown().Cells(13).Value))
                  f.Close()
                  Dim l = MyProject.Forms.frmPaymentsList
                  l.Show()
                  AppFixture.WaitUntil(Function() l.DataGridView1.RowCount > 0)
                  Dim row = l.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(1).Value) = nr)
                  ' Column 4 holds the amount and column 8 the card number.
                  Assert.Equal({75D, 4111D}, {CDec(row.Cells(4).Value), CDec(row.Cells(8).Value)})
                  Assert.Equal("Invoice#", l.DataGridView1.Columns(1).HeaderText)
                  l.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub InvoicePrintShowsTheChosenInvoicesLines()
        Dim nr = Seed("Print Me", Today), other = Seed("Not Me", Today)
        ' The chosen invoice gets two lines and the other invoice one. The lines are keyed by
        ' agreement number, which is the invoice number without its "I".
        For Each x In {nr, nr, other}
            fx.SendJson("POST", "AgreementList/addAgreementList", New With {.AgreementNr = x.Substring(1), .VeBrand = "Bobcat", .VePlateNr = "PL-" & Guid.NewGuid().ToString("N").Substring(0, 6)})
        Next
        Dim plates = fx.GetJson("AgreementList/getAgreementListByAGNR" & nr.Substring(1)).Select(Function(l) CStr(l("vePlateNr"))).ToArray()
        Dim shown As String() = Nothing
        fx.Ui(Sub()
                  Dim f = Open()
                  Search(f, "Invoice#", nr)
                  ' The print view is a plain Form titled "Invoice", with its line grid as the
                  ' first control.
                  OnForm(Function(m) m.GetType() Is GetType(Form) AndAlso m.Text = "Invoice",
                         Sub(m)
                             shown = CType(m.Controls(0), DataGridView).Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("vePlateNr").Value)).ToArray()
                             m.Close()
                         End Sub)
                  Click(f.ToolStripButton3)
                  f.Close()
              End Sub)
        Assert.Equal(plates, shown)
        ' Only the two lines of the chosen invoice may be printed, not the other invoice's.
        Assert.Equal(2, plates.Length)
    End Sub
End Class
