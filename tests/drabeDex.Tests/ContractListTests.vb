Imports Newtonsoft.Json.Linq
Imports drabeDex

' The contract list (categories, searches, a contract's lines and charges, delete) and the contract print.
<Collection("App")>
Public Class ContractListTests
    Private ReadOnly fx As AppFixture
    ''' <summary>
    ''' xUnit builds a new instance per test, so each test gets its own random prefix. Shown filters
    ''' the shared list by it, and it is also the customer number of every contract.
    ''' </summary>
    Private ReadOnly Tag As String = "CL" & Guid.NewGuid().ToString("N").Substring(0, 8)

    Public Sub New(fx As AppFixture)
        Me.fx = fx
    End Sub

    ' A contract header stored as frmBooking's AddAgreementNew sends it.
    Private Function AddContract(nr As String, action As String, status As String, pickup As Date, ret As Date, Optional due As Decimal = 0, Optional lname As String = "Smith") As String
        ' AmountPaid is whatever remains of 100 after the due amount: due 40 gives 60 paid, and
        ' the default 0 gives 100 paid.
        fx.SendJson("POST", "AgreementNew/addAgreementNew", New With {.AgreementNr = Tag & nr, .ActionType = action, .Status = status, .PickupDate = pickup,
            .ReturnDate = ret, .InvoiceTotal = 100D, .AmountPaid = 100D - due, .AmountDue = due, .FName = "Acme", .LName = lname, .Cell = "555", .CusNr = Tag})
        Return Tag & nr
    End Function

    Private Sub AddLine(nr As String, model As String)
        ' Each line is a 120 unit out today and due in two days. Its plate is built from the
        ' model, so it is the same on every contract for that model.
        fx.SendJson("POST", "AgreementList/addAgreementList", New With {.AgreementNr = nr, .VeBrand = "Caterpillar", .VeModel = model, .VePlateNr = Tag & model, .PickupDate = Today, .ReturnDate = Today.AddDays(2), .Status = "CheckOut", .F4 = 120D, .InvoiceTotal = 120D})
    End Sub

    Private Sub AddCharge(nr As String, descri As String)
        ' A fixed, applicable charge of 30 under the Charges type.
        fx.SendJson("POST", "ChargesTax/addChargesTax", New With {.AgreementNr = nr, .Descri = descri, .Calculation = "Fixed", .ValuesIn = "Amount", .Rate = 30D, .Applicable = "Yes", .Amount = 30D, .CTType = "Charges"})
    End Sub

    ' A fresh default instance (the one frmReservationsAgreementDate and frmContractPrint read), shown and loaded.
    Private Shared Function Open() As frmContractlist
        ' Assigning Nothing disposes the default instance, so the next read creates a fresh list
        ' loaded with current data.
        Global.drabeDex.My.MyProject.Forms.frmContractlist = Nothing
        Dim f = Global.drabeDex.My.MyProject.Forms.frmContractlist
        f.Show()
        ' The list is loaded once BindingSource4 has a data source.
        AppFixture.WaitUntil(Function() f.BindingSource4.DataSource IsNot Nothing)
        Return f
    End Function

    ' This test's contracts in the list, by the names given to AddContract.
    Private Function Shown(f As frmContractlist) As String
        ' Keeps only this test's numbers, strips the prefix and sorts them, so contracts left by
        ' other tests don't change the result, e.g. "over,pick,rent,ret".
        Return String.Join(",", CType(f.BindingSource4.DataSource, List(Of frmContractlist.AgreementNew)).Select(Function(a) a.AgreementNr).
                           Where(Function(n) n.StartsWith(Tag)).Select(Function(n) n.Substring(Tag.Length)).OrderBy(Function(n) n))
    End Function

    Private Function Click(f As frmContractlist, b As Object) As String
        ' Each command is expected to assign a new list, so the wait is for a different object,
        ' not a changed count. b is late-bound, so it can be a ToolStripButton or a Button.
        Dim before = f.BindingSource4.DataSource
        b.PerformClick()
        AppFixture.WaitUntil(Function() f.BindingSource4.DataSource IsNot before)
        Return Shown(f)
    End Function

    Private Function Search(f As frmContractlist, by As String, v As String) As String
        ' The item text picks the search field, e.g. "Contract #" or "Customer Name".
        f.ToolStripComboBox1.SelectedItem = by
        f.ToolStripTextBox1.Text = v
        Return Click(f, f.ToolStripButton5)
    End Function

    Private Shared Function Rows(bs As BindingSource, field As String) As String
        ' "-" marks a missing or non-list source, while an empty list gives "". Each item's
        ' property is read by name through CallByName.
        Dim l = TryCast(bs.DataSource, IList)
        Return If(l Is Nothing, "-", String.Join(",", l.Cast(Of Object).Select(Function(x) CallByName(x, field, CallType.Get))))
    End Function

    <Fact>
    Sub ContractsAppearUnderTheirCategory()
        Dim t = Today
        AddContract("rent", "Rental Now", "Accept", t.AddDays(-1), t.AddDays(3))
        AddContract("book", "Booking", "Accept", t.AddDays(2), t.AddDays(4))
        AddContract("pick", "Rental Now", "Check Out", Now, t.AddDays(2))
        AddContract("ret", "Rental Now", "Check Out", t.AddDays(-2), t.AddHours(23.9))
        AddContract("over", "Rental Now", "Check Out", t.AddDays(-5), t.AddDays(-1))
        AddContract("due", "Booking", "Accept", t.AddDays(5), t.AddDays(6), 40)
        AddContract("done", "Rental Now", "Complete", t.AddDays(-3), t.AddDays(-1))
        fx.Ui(Sub()
                  Dim f = Open()
                  ' On opening, this test's bookings and its complete contract are left out.
                  Assert.Equal("over,pick,rent,ret", Shown(f))
                  ' Both bookings appear, whatever their amount due.
                  Assert.Equal("book,due", Click(f, f.ToolStripButton7))
                  ' Only the contract picked up now and still checked out.
                  Assert.Equal("pick", Click(f, f.ToolStripButton17))
                  ' Only the contract returning later today, 23.9 hours after midnight.
                  Assert.Equal("ret", Click(f, f.ToolStripButton15))
                  ' Only the contract still checked out whose return was yesterday.
                  Assert.Equal("over", Click(f, f.ToolStripButton18))
                  ' Only the contract with 40 still due.
                  Assert.Equal("due", Click(f, f.ToolStripButton19))
                  Assert.Equal("done", Click(f, f.ToolStripButton20))
              End Sub)
    End Sub

    <Fact>
    Sub SearchByNumberCustomerNameAndDate()
        Dim ln = Tag & "Lee"
        ' s1 is picked up at 3 PM on 10 March, the end day of the date search below.
        AddContract("s1", "Booking", "Accept", #3/10/2031 3:00PM#, #3/12/2031#, lname:=ln)
        AddContract("s2", "Booking", "Accept", #3/20/2031#, #3/22/2031#, lname:=ln)
        fx.Ui(Sub()
                  Dim f = Open()
                  ' The full number, prefix included, finds just that contract.
                  Assert.Equal("s2", Search(f, "Contract #", Tag & "s2"))
                  ' A lowercased name still finds both, so the name search ignores case.
                  Assert.Equal("s1,s2", Search(f, "Customer Name", ln.ToLower()))
                  ' Under en-GB too, where the day comes first.
                  AppFixture.InCulture("en-GB", Sub()
                                                    ' Its search fills the default frmContractlist, the
                                                    ' one Open created, which is why Click waits on f.
                                                    Dim d As New frmReservationsAgreementDate
                                                    d.Show()
                                                    d.DateTimePicker1.Value = #3/1/2031#
                                                    d.DateTimePicker2.Value = #3/10/2031#
                                                    ' 1 to 10 March finds s1 despite its 3 PM pickup on
                                                    ' the last day, and leaves out s2, in a culture
                                                    ' where 3/10 reads as 3 October.
                                                    Assert.Equal("s1", Click(f, d.Button1))
                                                End Sub)
              End Sub)
    End Sub

    <Fact>
    Sub ChoosingAContractShowsItsLinesChargesAndCustomerPicture()
        Dim ln = Tag & "Choi"
        Using ms As New IO.MemoryStream, bmp As New Bitmap(7, 5)
            bmp.Save(ms, Imaging.ImageFormat.Png)
            ' A 7 × 5 PNG in the fixture's file store, named after the prefix, so its width can
            ' identify it later.
            fx.Server.Db.SaveFile(Tag & ".png", ms.ToArray())
        End Using
        ' The customer number equals the prefix, matching the CusNr that AddContract gives both
        ' contracts, and the avatar points at the saved file.
        fx.Server.Db.Add("cus", JObject.FromObject(New With {.CustomerNumber = Tag, .CustomerName = "Choi", .AvatarPath = "avatar\" & Tag & ".png"}))
        Dim a = AddContract("c1", "Rental Now", "Accept", Today, Today.AddDays(2), lname:=ln)
        Dim b = AddContract("c2", "Rental Now", "Accept", Today, Today.AddDays(2), lname:=ln)
        ' a gets two lines and both charges; b gets one line and no charges.
        AddLine(a, "301.7") : AddLine(a, "EU22i") : AddLine(b, "EU22i")
        AddCharge(a, "Delivery") : AddCharge(a, "Cleaning")
        fx.Ui(Sub()
                  Dim f = Open()
                  Search(f, "Customer Name", ln)
                  ' The first match is selected on load and its lines fill BindingSource3.
                  AppFixture.WaitUntil(Function() f.TextBox2.Text = a AndAlso Rows(f.BindingSource3, "VeModel") = "301.7,EU22i")
                  Assert.Equal("Delivery,Cleaning", Rows(f.BindingSource1, "Descri"))
                  ' Width 7 shows that the customer's stored picture was loaded.
                  AppFixture.WaitUntil(Function() f.PictureBox1.Image?.Width = 7)
                  fx.Messages.Clear()
                  ' Lines and charges are moved to their second rows before the contract changes
                  ' to one with fewer lines and no charges.
                  f.BindingSource3.Position = 1
                  f.BindingSource1.Position = 1
                  f.BindingSource4.Position = 1
                  AppFixture.WaitUntil(Function() f.TextBox2.Text = b AndAlso Rows(f.BindingSource3, "VeModel") = "EU22i")
                  ' An empty list, not "-", because b has no charges.
                  Assert.Equal("", Rows(f.BindingSource1, "Descri"))
                  ' Changing the contract from those positions raised no message.
                  Assert.Empty(fx.Messages)
              End Sub)
    End Sub

    <Fact>
    Sub DeleteRemovesACompleteContractWithItsLinesInvoiceAndPayments()
        Dim done = AddContract("d1", "Rental Now", "Complete", Today, Today), active = AddContract("d2", "Rental Now", "Check Out", Today, Today)
        ' Each contract gets a line, plus an invoice and a payment linked by invoice number.
        For Each nr In {done, active}
            AddLine(nr, "301.7")
            fx.SendJson("POST", "Invoice/addInvoice", New With {.agreementNr = nr, .invoiceNr = nr & "inv"})
            fx.SendJson("POST", "Payment/addPayment", New With {.InvoiceNr = nr & "inv", .PaymentAmount = 50D})
        Next
        fx.Ui(Sub()
                  Dim f = Open()
                  For Each nr In {done, active}
                      Search(f, "Contract #", nr)
                      AppFixture.WaitUntil(Function() f.TextBox2.Text = nr)
                      ' The queued Yes answers each contract's delete confirmation.
                      fx.Answers.Enqueue(DialogResult.Yes)
                      ' Only the complete contract is deleted and the list reloaded, so only it
                      ' can wait for a new list; for the other, that wait would never end.
                      If nr = done Then Click(f, f.ToolStripButton8) Else f.ToolStripButton8.PerformClick()
                  Next
              End Sub)
        Assert.Contains("Message|The record was successfully deleted", fx.Messages)
        Assert.Contains("Message|This contract is not yet complete, The deletion cannot be made.", fx.Messages)
        ' The refused contract keeps its lines, invoice and payments.
        Assert.Equal({1, 1}, {"AgreementList/getAgreementListByAGNR", "Payment/getPaymentbyAgreementNr/"}.Select(Function(r) fx.GetJson(r & active).Count()))
        Assert.NotEqual(JTokenType.Null, fx.GetJson("Invoice/getInvoicebyAGNR" & active).Type)
        ' The complete contract is gone, along with its lines, payments and invoice.
        Assert.Equal(0, fx.GetJson("AgreementNew/getByNr" & done).Count())
        Assert.Equal(0, fx.GetJson("AgreementList/getAgreementListByAGNR" & done).Count())
        Assert.Equal(0, fx.GetJson("Payment/getPaymentbyAgreementNr/" & done).Count())
        Assert.Equal(JTokenType.Null, fx.GetJson("Invoice/getInvoicebyAGNR" & done).Type)
        Assert.Equal(1, fx.GetJson("AgreementNew/getByNr" & active).Count())
    End Sub

    <Fact>
    Sub PrintShowsTheContractOfItsOpener()
        Dim a = AddContract("p1", "Rental Now", "Accept", Today, Today.AddDays(2))
        Dim b = AddContract("p2", "Booking", "Accept", Today, Today.AddDays(2))
        AddLine(a, "301.7") : AddCharge(a, "Delivery")
        fx.SendJson("POST", "Payment/addPayment", New With {.AgreementNr = a, .PaymentAmount = 50D})
        fx.Ui(Sub()
                  ' Leaves the list's default instance showing contract a.
                  Search(Open(), "Contract #", a)
                  Global.drabeDex.My.MyProject.Forms.frmBooking.TextBox2.Text = b
                  ' frmAgreementPrint is handled here as a frmContractPrint.
                  For Each p As frmContractPrint In {New frmContractPrint, New frmAgreementPrint}
                      p.Show()
                      ' Load is complete once the report has its five data sources.
                      AppFixture.WaitUntil(Function() p.ReportViewer1.LocalReport.DataSources.Count = 5)
                      Dim ds = p.ReportViewer1.Tables.ToDictionary(Function(x) x.TableName)
                      ' n is 1 for the contract print, which reads a from the list, and 0 for the
                      ' agreement print, which reads b from frmBooking.
                      Dim n = If(TypeOf p Is frmAgreementPrint, 0, 1)
                      Assert.Equal(If(n = 1, a, b), ds("DataSet8").Rows(0)("agreementNr"))
                      Assert.Equal("drabeDex Equipment Rental", ds("DataSet2").Rows(0)("companyName"))
                      ' a has one line, one charge and one payment, and b has none, so each of
                      ' these tables holds n rows.
                      Assert.Equal({n, n, n}, {ds("DataSet7").Rows.Count, ds("DataSet3").Rows.Count, ds("DataSet4").Rows.Count})
                      If n = 1 Then Assert.Equal({"301.7", "Delivery"}, {ds("DataSet7").Rows(0)("veModel"), ds("DataSet3").Rows(0)("descri")})
                      p.Close()
                  Next
              End Sub)
    End Sub
End Class
