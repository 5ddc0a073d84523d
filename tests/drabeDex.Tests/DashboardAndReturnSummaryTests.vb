Imports System.Reflection
Imports System.Text.RegularExpressions
Imports DevComponents.DotNetBar.Charts
Imports Newtonsoft.Json.Linq
Imports drabeDex

' The dashboard (tiles, equipment status pie, revenue charts and statistics, the lists the tiles open)
' and the return summary with its export.
<Collection("App")>
Public Class DashboardAndReturnSummaryTests
    Private ReadOnly fx As AppFixture
    ''' <summary>
    ''' Every name seeded here starts with this prefix, which is the time to the millisecond. Points
    ''' keeps only points whose labels start with it, so records that other tests add to the shared
    ''' store stay out of the chart assertions.
    ''' </summary>
    Private Shared ReadOnly Tag As String = "DB" & DateTime.Now.ToString("HHmmssfff")
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this shared flag makes the constructor seed
    ''' the store only once per run. Without it, every test would add the same units again and
    ''' double the expected figures.
    ''' </summary>
    Private Shared seeded As Boolean

    Public Sub New(fx As AppFixture)
        Me.fx = fx
        If seeded Then Return
        seeded = True
        Dim t = Today
        ' Two shops (L1, L2) and two equipment types (T, U) are stored under the fields the
        ' location and type pickers list. Pick later selects them by the same tagged names.
        For Each x In {("rshop", "rshopName", "L1"), ("rshop", "rshopName", "L2"), ("cclx", "mc", "T"), ("cclx", "mc", "U")}
            fx.Server.Db.Add(x.Item1, New JObject From {{x.Item2, Tag & x.Item3}})
        Next
        ' Four units, all of brand B: S1 and S2 at L1 of type T and model M1, S3 at L1 of type T
        ' and model M2, S4 at L2 of type U and model M2. The pie expectations depend on these
        ' exact placements.
        Unit("S1", "L1", "T", "M1")
        Unit("S2", "L1", "T", "M1")
        Unit("S3", "L1", "T", "M2")
        Unit("S4", "L2", "U", "M2")
        ' Each contract feeds one dashboard count. "pick" starts now, "ret" is due back today at
        ' 23:54, "over" was due yesterday, "due" is complete with 40 left unpaid, and "book" is a
        ' booking. Together they make the last five tile counts positive.
        Contract("pick", "Rental Now", "Check Out", Now, t.AddDays(3), 0, "Smith")
        ' S1 is checked out on a contract that is not yet late, so it counts as On Rent. S2 on
        ' "over" counts as Overdue. S3 is checked in on "due", so it stays Available.
        Line("pick", "S1", "M1", 100, Now, t.AddDays(3))
        Contract("ret", "Rental Now", "Check Out", t.AddDays(-2), t.AddHours(23.9), 0, "Brown")
        Contract("over", "Rental Now", "Check Out", t.AddDays(-5), t.AddDays(-1), 0, "Jones")
        Line("over", "S2", "M1", 250, t.AddDays(-5), t.AddDays(-1))
        Contract("due", "Rental Now", "Complete", t.AddDays(-10), t.AddDays(-8), 40, "Smith")
        Line("due", "S3", "M2", 40, t.AddDays(-10), t.AddDays(-8), "CheckIn")
        Contract("book", "Booking", "Accept", t.AddDays(5), t.AddDays(6), 0, "Brown")
        ' Five lines in 2011 for serial S5 and brand Y, spread over four agreements (y1 twice).
        ' They total 100+200+50+70+30 = 450, and both 2011-05-20 lines land on the same day,
        ' giving 100 from two lines.
        For Each y In {("y1", "2011-01-03", 100), ("y1", "2011-01-04", 200), ("y2", "2011-02-15", 50), ("y3", "2011-05-20", 70), ("y4", "2011-05-20", 30)}
            Line(y.Item1, "S5", "M3", y.Item3, CDate(y.Item2), CDate(y.Item2).AddDays(1), "CheckIn", "Y")
        Next
        fx.Server.Db.Add("cus", JObject.FromObject(New With {.CustomerNumber = Tag, .CustomerName = "Dash"}))
    End Sub

    Private Sub Unit(sn As String, location As String, type As String, model As String)
        ' The serial number is stored as SerialNumber and the location as Ck. These are the fields
        ' the tile and pie counts are checked against.
        fx.Server.Db.Add("qclbk", JObject.FromObject(New With {.Dtype = Tag & type, .Brand = Tag & "B", .Model = Tag & model, .SerialNumber = Tag & sn, .Ck = Tag & location}))
    End Sub

    Private Sub Contract(nr As String, action As String, status As String, pickup As Date, ret As Date, due As Decimal, lname As String)
        ' The contract goes through the API rather than straight into the store. The invoice total
        ' is always 100 and the paid amount is 100 minus due, so "due" is stored as paid 60 and
        ' due 40.
        fx.SendJson("POST", "AgreementNew/addAgreementNew", New With {.AgreementNr = Tag & nr, .ActionType = action, .Status = status, .PickupDate = pickup,
            .ReturnDate = ret, .InvoiceTotal = 100D, .AmountPaid = 100D - due, .AmountDue = due, .FName = Tag & "Acme", .LName = lname})
    End Sub

    Private Sub Line(nr As String, sn As String, model As String, total As Decimal, pickup As Date, ret As Date, Optional status As String = "CheckOut", Optional brand As String = "B")
        ' The class follows the brand: brand B lines get type T and any other brand gets type U.
        ' The 2011 Y lines therefore fall under type U when the revenue chart is narrowed by type.
        fx.Server.Db.Add("agreementList", JObject.FromObject(New With {.AgreementNr = Tag & nr, .VeClass = Tag & If(brand = "B", "T", "U"), .VeBrand = Tag & brand, .VeModel = Tag & model,
            .VePlateNr = Tag & sn, .PickupDate = pickup, .ReturnDate = ret, .InvoiceTotal = total, .Status = status}))
    End Sub

    ' A dashboard shown and loaded: every tile counted and every chart drawn.
    Private Shared Function Open() As frmDashboard
        ' Opens a dashboard and waits for it to finish loading.
        Dim f As New frmDashboard
        f.Show()
        ' A tile counts as loaded once its text holds "<br/>". A chart counts as drawn once it has
        ' a first series named anything other than Series1. Both checks are needed before reading
        ' counts or points.
        AppFixture.WaitUntil(Function() {f.MetroTileItem1, f.MetroTileItem4, f.MetroTileItem9, f.MetroTileItem5, f.MetroTileItem6, f.MetroTileItem7, f.MetroTileItem8, f.MetroTileItem2}.All(Function(x) If(x.Text, "").Contains("<br/>")) AndAlso
                                 {Pie(f), Xy(f, "ChartControl2"), Xy(f, "ChartControl3"), Xy(f, "ChartControl4")}.All(Function(c) CObj(c).ChartSeries.Count > 0 AndAlso CObj(c).ChartSeries(0).Name <> "Series1"))
        Return f
    End Function

    Private Shared Function Pie(f As frmDashboard) As PieChart
        ' The status pie is the first container of ChartControl1.
        Return CType(f.ChartControl1.ChartPanel.ChartContainers(0), PieChart)
    End Function

    Private Shared Function Xy(f As frmDashboard, name As String) As ChartXy
        ' The search includes nested children, so the chart is found wherever it sits in the form.
        Return CType(CType(f.Controls.Find(name, True)(0), ChartControl).ChartPanel.ChartContainers(0), ChartXy)
    End Function

    ' label=value of the points of series n whose labels start with prefix, the run's tag taken off.
    Private Shared Function Points(c As ChartContainer, Optional prefix As String = Nothing, Optional n As Integer = 0) As String
        ' ChartSeries is reached late-bound through CObj. An empty prefix keeps every point,
        ' because every label starts with "". Values print with up to two decimals, so 450 gives
        ' "450" and 12.5 gives "12.5".
        Return String.Join(",", From p In CType(CObj(c).ChartSeries(n), BaseSeries).SeriesPoints Let l = CStr(p.ValueX)
                                Where l.StartsWith(If(prefix, Tag)) Select $"{l.Replace(Tag, "")}={p.ValueY(0):0.##}")
    End Function

    ' Runs a user action and waits until the chart is drawn anew.
    Private Shared Function Redraw(c As ChartContainer, act As Action, Optional prefix As String = Nothing, Optional n As Integer = 0) As String
        ' The current first series is kept so the wait can tell a rebuilt series from the old one.
        Dim old = CObj(c).ChartSeries(0)
        act()
        ' The wait needs a different first series object, and at least n+1 series so that series n
        ' can be read afterwards.
        AppFixture.WaitUntil(Function() CObj(c).ChartSeries.Count > n AndAlso CObj(c).ChartSeries(0) IsNot old)
        Return Points(c, prefix, n)
    End Function

    Private Shared Sub Pick(box As ComboBox, item As String)
        ' The combo box items arrive after the form loads, so selecting before they exist would
        ' select nothing.
        AppFixture.WaitUntil(Function() box.Items.Contains(item))
        box.SelectedItem = item
    End Sub

    <Fact>
    Sub TilesCountWhatIsStored()
        Dim n = Function(route As String) fx.GetJson(route).Count()
        ' Serials currently out are those on the rent-now and overdue lists. Units whose serial is
        ' not among them are counted as available.
        Dim out = {"RentNow", "OverDue"}.SelectMany(Function(r) fx.GetJson("AgreementList/getAgreementListBy" & r).Select(Function(l) CStr(l("vePlateNr")))).ToList()
        Dim units = fx.GetJson("QCLBK/getQclbkEQlist")
        ' The nine expected counts, in tile order: units, available units, shops, customers,
        ' today's pickups, today's returns, overdue, pending payment, bookings.
        Dim expected = {units.Count(), units.Count(Function(u) Not out.Contains(CStr(u("serialNumber")))), n("Rshop/getRshoplist"), n("Customer/getCustomerlist"),
            n("AgreementNew/getByTodayspickup"), n("AgreementNew/getByTodaysreturn"), n("AgreementNew/getByOverDue"), n("AgreementNew/getByPendPay"), n("AgreementNew/getByBook")}
        fx.Ui(Sub()
                  Dim f = Open()
                  ' All digit runs from the eight tiles are read in order, so together the tiles
                  ' must show exactly these nine numbers.
                  Dim shown = {f.MetroTileItem1, f.MetroTileItem4, f.MetroTileItem9, f.MetroTileItem5, f.MetroTileItem6, f.MetroTileItem7, f.MetroTileItem8, f.MetroTileItem2}.
                      SelectMany(Function(x) Regex.Matches(x.Text, "\d+").Cast(Of Match).Select(Function(m) CInt(m.Value)))
                  Assert.Equal(expected, shown)
                  ' The last five counts come from the contracts the constructor seeded, so each
                  ' must be above zero.
                  Assert.All(expected.Skip(4), Sub(c) Assert.True(c > 0))
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Sub StatusPieCountsUnitsAndNarrowsByLocationAndType()
        fx.Ui(Sub()
                  Dim f = Open(), p = Pie(f)
                  Dim show = Function(location As String, type As String)
                                 ' "All" is a literal entry in the list; any other choice is
                                 ' matched by its tagged name.
                                 Pick(f.RShopNameComboBox, If(location = "All", location, Tag & location))
                                 Pick(f.EmployeeNameComboBox, If(type = "All", type, Tag & type))
                                 ' The empty prefix keeps every status label, since status names
                                 ' carry no tag.
                                 Return Redraw(p, Sub() f.Button1.PerformClick(), "")
                             End Function
                  ' For L1, S3 is available, S1 is on rent and S2 is overdue, as seeded.
                  Assert.Equal("Available=1,On Rent=1,Overdue=1", show("L1", "All"))
                  Assert.Equal("Available=1", show("L2", "All"))
                  Assert.Equal("Available=1", show("All", "U"))
                  Assert.Equal("Available=1,On Rent=1,Overdue=1", show("L1", "T"))
                  ' No unit is of type U at L1, so the pie has no points at all.
                  Assert.Equal("", show("L1", "U"))
                  ' Summing the status counts with every filter open must give every unit on the
                  ' server. Each unit falls into exactly one status.
                  Dim all = show("All", "All").Split(","c).Sum(Function(s) CInt(s.Split("="c)(1)))
                  Assert.Equal(fx.GetJson("QCLBK/getQclbkEQlist").Count(), all)
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Sub RevenueAndAgreementsByMakeModelSerialAndCustomer()
        fx.Ui(Sub()
                  Dim f = Open(), c = Xy(f, "ChartControl2")
                  ' At first the chart groups revenue by serial. S5 collects all five 2011 lines:
                  ' 450.
                  Assert.Equal("S1=100,S2=250,S3=40,S5=450", Points(c))
                  ' Series 1 counts agreements, not lines. S5's five lines belong to y1, y1, y2,
                  ' y3 and y4, so its count is 4.
                  Assert.Equal("S1=1,S2=1,S3=1,S5=4", Points(c, , 1))
                  ' Customer labels join first and last name. Smith has "pick" 100 plus "due" 40,
                  ' which gives 140. Brown's contracts have no lines, so Brown does not appear.
                  Assert.Equal("Acme Jones=250,Acme Smith=140", Points(Xy(f, "ChartControl4"), Tag & "Acme"))
                  ' Choosing type "All" regroups by brand: B = 100+250+40 = 390 and Y = 450.
                  Assert.Equal("B=390,Y=450", Redraw(c, Sub() Pick(f.ComboBox1, "All")))
                  Assert.Equal("B=3,Y=4", Points(c, , 1))
                  ' Type T drops Y, because the Y lines were stored with type U.
                  Assert.Equal("B=390", Redraw(c, Sub() Pick(f.ComboBox1, Tag & "T")))
                  Assert.Equal("B=390", Redraw(c, Sub() Pick(f.ComboBox2, "All")))
                  ' Brand B regroups by model: M1 = S1 100 + S2 250 = 350, and M2 = S3 40.
                  Assert.Equal("M1=350,M2=40", Redraw(c, Sub() Pick(f.ComboBox2, Tag & "B")))
                  ' The test adds the model entry itself so the selection below has an item to
                  ' take.
                  f.ComboBox3.Items.Add(Tag & "M1")
                  Assert.Equal("S1=100,S2=250", Redraw(c, Sub() f.ComboBox3.SelectedItem = Tag & "M1"))
                  f.ComboBox3.Items.Add("All")
                  Assert.Equal("M1=350,M2=40", Redraw(c, Sub() f.ComboBox3.SelectedItem = "All"))
                  f.ComboBox3.Text = "All"
                  ' With the model text "All", Button2 lists every serial of type T and brand B;
                  ' S5 is absent.
                  Assert.Equal("S1=100,S2=250,S3=40", Redraw(c, Sub() f.Button2.PerformClick()))
                  ' Switching type to U leaves only brand Y.
                  Assert.Equal("Y=450", Redraw(c, Sub() Pick(f.ComboBox1, Tag & "U")))
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Sub RevenueStatisticsPerPeriodOfTheChosenYear()
        fx.Ui(Sub()
                  Dim f = Open(), c = Xy(f, "ChartControl3")
                  ' The chosen year is 2011, the year the S5 lines were seeded in.
                  f.DateTimePicker1.Value = New Date(2011, 6, 1)
                  ' Daily view: both 2011-05-20 lines add up to 70+30 = 100.
                  Assert.Equal("2011-01-03=100,2011-01-04=200,2011-02-15=50,2011-05-20=100", Redraw(c, Sub() f.Button3.PerformClick(), "2011"))
                  Assert.Equal("2011-01-03=1,2011-01-04=1,2011-02-15=1,2011-05-20=2", Points(c, "2011", 1))
                  ' Weekly view: 2011-01-03 and 2011-01-04 fall in the same week as the form
                  ' numbers it, giving 100+200 = 300.
                  Assert.Equal("2011 W02=300,2011 W08=50,2011 W21=100", Redraw(c, Sub() f.Button4.PerformClick(), "2011"))
                  Assert.Equal("2011-01=300,2011-02=50,2011-05=100", Redraw(c, Sub() f.Button5.PerformClick(), "2011"))
                  ' Q1 holds January 300 plus February 50, which is 350. Q2 holds the May 100.
                  Assert.Equal("2011 Q1=350,2011 Q2=100", Redraw(c, Sub() f.Button6.PerformClick(), "2011"))
                  Assert.Equal("2011=450", Redraw(c, Sub() f.Button7.PerformClick(), "2011"))
                  ' The yearly view also lists the current year from the contracts seeded today,
                  ' so it is not limited to the chosen year.
                  Assert.Contains(CStr(Today.Year), Points(c, ""))
                  f.DateTimePicker1.Value = New Date(2012, 6, 1)
                  ' With 2012 chosen, the monthly view keeps no 2011 point.
                  Assert.Equal("", Redraw(c, Sub() f.Button5.PerformClick(), "2011"))
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Sub TilesOpenTheirLists()
        fx.Ui(Sub()
                  Dim f = Open()
                  ' Clears the default instance, so the form read after the click is the one the
                  ' tile opened and not one left from an earlier test.
                  Global.drabeDex.My.MyProject.Forms.frmContractlist = Nothing
                  f.MetroTileItem7.RaiseClick()
                  Dim l = Global.drabeDex.My.MyProject.Forms.frmContractlist
                  Assert.True(l.Visible)
                  Assert.Equal("Contract-OverDue", l.Text)
                  ' The list loads in the background; the overdue contract seeded above must show
                  ' up in it.
                  AppFixture.WaitUntil(Function() If(TryCast(l.BindingSource4.DataSource, List(Of frmContractlist.AgreementNew))?.Any(Function(a) a.AgreementNr = Tag & "over"), False))
                  l.Close()
                  f.MetroTileItem6.RaiseClick()
                  Dim r = Global.drabeDex.My.MyProject.Forms.frmReturnSummary
                  Assert.True(r.Visible)
                  ' Column 1 holds the contract number; "ret" is due back today.
                  AppFixture.WaitUntil(Function() r.DataGridView1.Rows.Cast(Of DataGridViewRow).Any(Function(x) CStr(x.Cells(1).Value) = Tag & "ret"))
                  r.Close()
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Sub ReturnSummaryExportsTodaysReturns()
        ' The current directory is saved here because a file dialog can change it; the Finally
        ' block puts it back for the tests that follow.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Tag & ".xls"), dir = Environment.CurrentDirectory
        Try
            fx.Ui(Sub()
                      Dim r As New frmReturnSummary
                      r.Show()
                      AppFixture.WaitUntil(Function() r.DataGridView1.Rows.Count > 0)
                      fx.Messages.Clear()
                      ' The save dialog is modal and blocks the click below. The timer keeps
                      ' ticking inside its message loop and fills the dialog in from there.
                      Dim answer As New Timer With {.Interval = 50}
                      AddHandler answer.Tick, Sub()
                                                  Dim d = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType().Name = "DialogForm")
                                                  If d Is Nothing Then Return
                                                  ' The timer stops before acting, so the path is
                                                  ' typed and saved only once.
                                                  answer.Stop()
                                                  ' Reflection reaches the dialog's FileDialog through
                                                  ' the owner field. It then sets the private file
                                                  ' name box and presses the save button.
                                                  Dim dlg = d.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d)
                                                  Dim fld = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg)
                                                  fld("fileNameComboBox").Text = file
                                                  fld("openSaveButton").PerformClick()
                                              End Sub
                      answer.Start()
                      r.Button1.PerformClick()
                      ' The export ends by reporting a message that ends with the chosen path.
                      Assert.Contains(fx.Messages, Function(m) m.EndsWith(file))
                      Dim rows = IO.File.ReadAllLines(file)
                      Assert.StartsWith("ID,Contract#,ActionType,", rows(0))
                      ' One line per grid row plus the header line.
                      Assert.Equal(r.DataGridView1.Rows.Count, rows.Length - 1)
                      Assert.Contains(rows, Function(x) x.Contains("," & Tag & "ret,"))
                      r.Close()
                  End Sub)
        Finally
            Environment.CurrentDirectory = dir
        End Try
    End Sub
End Class
