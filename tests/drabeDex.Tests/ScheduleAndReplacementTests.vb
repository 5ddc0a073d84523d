Imports Newtonsoft.Json.Linq
Imports drabeDex

' The schedules and the Sscheduling picker that the booking forms open: Form7, frmChangeVehicle, frmLeaseRenewalsSscheduling, Sscheduling.
' Periods lie years ahead, each test in its own weeks, so no other test's lines clash with them.
<Collection("App")>
Public Class ScheduleAndReplacementTests
    Private ReadOnly fx As AppFixture
    ''' <summary>
    ''' Every agreement number this class adds starts with this tag, so lookups by number find only
    ''' its own lines.
    ''' </summary>
    Private Shared ReadOnly Tag As String = "SC" & DateTime.Now.ToString("HHmmssfff")
    ''' <summary>
    ''' Base is three years ahead at 09:00. Each test adds its own day offset to it.
    ''' </summary>
    Private Shared ReadOnly Base As Date = Today.AddYears(3).AddHours(9)
    ''' <summary>
    ''' Each unit is "SerialNumber Brand Model" with exactly two spaces, because the helpers split
    ''' on spaces and read three parts.
    ''' </summary>
    Private Const Cat1 = "CAT-0001 Caterpillar 301.7", Cat2 = "CAT-0002 Caterpillar 301.7", Hon = "HON-0001 Honda EU22i"

    Public Sub New(fx As AppFixture)
        Me.fx = fx
    End Sub

    ' A line as Sscheduling stores it; unit is "SerialNumber Brand Model". Returns its id.
    Private Function AddLine(nr As String, action As String, unit As String, pickup As Date, ret As Date) As Integer
        Dim u = unit.Split(" "c)
        ' The server's reply is parsed, and its agreementListId is returned as the line's id.
        Return JObject.Parse(fx.SendJson("POST", "AgreementList/addAgreementList", New With {.AgreementNr = Tag & nr, .ActionType = action, .Status = "CheckOut",
            .VePlateNr = u(0), .VeBrand = u(1), .VeModel = u(2), .PickupDate = pickup, .ReturnDate = ret}))("agreementListId")
    End Function

    Private Function Line(nr As String) As JObject
        ' The agreement number is appended to the path with no separator. Single throws unless
        ' exactly one line matches.
        Return fx.GetJson("AgreementList/getAgreementListByAGNR" & Tag & nr).Single()
    End Function

    ' The contract list's current line, as frmChangeVehicle and frmLeaseRenewalsSscheduling read it.
    Private Shared Sub SelectLine(nr As String, id As Integer, sn As String, ret As Date)
        ' Setting a My.Forms instance to Nothing disposes it, so the next access builds a new
        ' contract list with none of the values left by earlier tests.
        Global.drabeDex.My.MyProject.Forms.frmContractlist = Nothing
        Dim c = Global.drabeDex.My.MyProject.Forms.frmContractlist
        c.TextBox2.Text = Tag & nr
        c.TextBox27.Text = id
        c.TextBox59.Text = sn
        c.DateTimePicker3.Value = ret
    End Sub

    Private Shared Sub Period(from As DateTimePicker, fromTime As DateTimePicker, [to] As DateTimePicker, toTime As DateTimePicker, a As Date, b As Date)
        ' Each date picker and its time picker get the same Date.
        from.Value = a : fromTime.Value = a : [to].Value = b : toTime.Value = b
    End Sub

    <Fact>
    Sub ScheduleShowsEachUnitWithItsRentalAndTheFiltersNarrowIt()
        AddLine("rent", "Rental Now", Cat2, Base, Base.AddDays(2))
        fx.Ui(Sub()
                  Dim f As New Form7
                  f.Show()
                  Dim events = Function() TryCast(f.SchedulerDataStorage1.Appointments.DataSource, CustomEventList)
                  AppFixture.WaitUntil(Function() events() IsNot Nothing)
                  ' An appointment's subject starts with the agreement number, so the tag picks
                  ' out this test's rental.
                  Dim ev = events().Single(Function(x) x.Subject.StartsWith(Tag & "rent"))
                  Assert.Equal({Cat2, Base, Base.AddDays(2)}, {ev.OwnerId, ev.StartTime, ev.EndTime})
                  ' The captions are sorted and joined, so a filter that leaves one unit can be
                  ' compared with that unit's name.
                  Dim units = Function() String.Join(",", f.SchedulerDataStorage1.Resources.Items.Select(Function(r) r.Caption).OrderBy(Function(c) c))
                  Assert.Contains(Cat2, units())
                  ' The type "Generator" leaves only the Honda. Clearing it before setting the
                  ' location lets "Harbour Depot" alone leave only CAT-0002.
                  f.ComboBox1.Text = "Generator"
                  AppFixture.WaitUntil(Function() units() = Hon)
                  f.ComboBox1.Text = ""
                  f.ComboBox2.Text = "Harbour Depot"
                  AppFixture.WaitUntil(Function() units() = Cat2)
                  f.Close()
                  ' Home > Schedule shows the one Form7 modally; opened twice, its filters list each name once.
                  Dim g = Global.drabeDex.My.MyProject.Forms.Form7
                  For i = 1 To 2
                      ' The data source is reset each time, so the timer waits for the load of
                      ' this opening before closing the dialog.
                      g.SchedulerDataStorage1.Appointments.DataSource = Nothing
                      Dim t As New Timer With {.Interval = 50, .Enabled = True}
                      AddHandler t.Tick, Sub()
                                             If g.SchedulerDataStorage1.Appointments.DataSource IsNot Nothing Then t.Stop() : g.Close()
                                         End Sub
                      ' ShowDialog blocks here until the timer's Close.
                      g.ShowDialog()
                  Next
                  ' No duplicates means the second opening did not add the location names again.
                  Assert.Equal(g.ComboBox2.Items.Cast(Of Object).Distinct().Count(), g.ComboBox2.Items.Count)
              End Sub)
    End Sub

    ' Opens the picker for the opener, chooses the unit and period and clicks Add.
    Private Shared Function Pick(opener As Form, unit As String, a As Date, b As Date) As Sscheduling
        ' The opener is passed as Owner. The tests give a frmBooking1 whose TextBox2 holds the
        ' contract number the line is stored under.
        Dim s As New Sscheduling With {.Owner = opener}
        s.Show()
        Dim u = unit.Split(" "c)
        s.TextBox6.Text = u(0) : s.TextBox4.Text = u(1) : s.TextBox5.Text = u(2)
        ' The shown rate changes from its blank state once the unit is found: 45.00 for the EU22i,
        ' 120.00 for the others.
        AppFixture.WaitUntil(Function() s.TextBox19.Text = If(u(2) = "EU22i", "45.00", "120.00"))
        Period(s.DateTimePicker1, s.DateTimePicker3, s.DateTimePicker2, s.DateTimePicker4, a, b)
        s.Button4.PerformClick()
        Return s
    End Function

    <Fact>
    Sub AddedLinesAreStoredForTheOpenersContractWithTheirRent()
        ' Each pick moves the start 50 days on, so the four periods never overlap.
        Dim d = Base.AddDays(20)
        fx.Ui(Sub()
                  Dim b As New frmBooking1
                  b.TextBox2.Text = Tag & "add"
                  ' Under a day by the hour, a few days by the day, weeks and days, 30-day months and days.
                  For Each p In {(Cat1, 5 / 24), (Cat2, 3.0), (Hon, 9.0), (Cat1, 41.0)}
                      Dim s = Pick(b, p.Item1, d, d.AddDays(p.Item2))
                      ' The picker closes itself after a successful add, so IsDisposed marks that
                      ' the line was stored.
                      AppFixture.WaitUntil(Function() s.IsDisposed)
                      d = d.AddDays(50)
                  Next
                  AppFixture.WaitUntil(Function() b.DataGridView2.RowCount = 4)
              End Sub)
        Dim lines = fx.GetJson("AgreementList/getAgreementListByAGNR" & Tag & "add")
        ' The Honda's 9 days are 1 week at 220 plus 2 days at 45, so 220 + 90 = 310. CAT-0002's 3
        ' days at 120 give 360.
        Assert.Equal({100D, 360D, 310D, 3320D}, lines.Select(Function(l) CDec(l("invoiceTotal"))))
        Dim w = lines(2)
        Assert.Equal({"HON-0001", "Honda", "EU22i", "1week(s) @220.00", "2day(s) @45.00", "N/A", "150", "Booking"},
                     {"vePlateNr", "veBrand", "veModel", "weekRate", "dailyRate", "hourlyRate", "changesTotal", "actionType"}.Select(Function(k) CStr(w(k))))
    End Sub

    <Fact>
    Sub AddingALineThatOverlapsABookingIsRefused()
        Dim d = Base.AddDays(300)
        ' The booking runs d..d+3, and the pick below runs d+2..d+5, so they share a day.
        AddLine("booked", "Booking", Cat1, d, d.AddDays(3))
        fx.Ui(Sub()
                  Dim b As New frmBooking1
                  b.TextBox2.Text = Tag & "clash"
                  fx.Messages.Clear()
                  Dim s = Pick(b, Cat1, d.AddDays(2), d.AddDays(5))
                  AppFixture.WaitUntil(Function() fx.Messages.Count > 0)
                  Assert.StartsWith("Time Conflict|", fx.Messages(0))
                  Assert.Contains($"Booking {Tag}booked", fx.Messages(0))
                  ' A refused pick stays open, so the test closes it itself.
                  Assert.False(s.IsDisposed)
                  s.Close()
              End Sub)
        ' Nothing may be stored under the contract that the refused pick was for.
        Assert.Empty(fx.GetJson("AgreementList/getAgreementListByAGNR" & Tag & "clash"))
    End Sub

    <Fact>
    Sub ReplacementIsRefusedIntoAnOccupiedPeriodAndOtherwiseMovesTheLine()
        Dim d = Base.AddDays(400)
        ' The line to replace runs d..d+4. CAT-0002 is booked d+3..d+6, so it overlaps the last
        ' day.
        Dim id = AddLine("repl", "Rental Now", Cat1, d, d.AddDays(4))
        AddLine("occupied", "Booking", Cat2, d.AddDays(3), d.AddDays(6))
        fx.Ui(Sub()
                  SelectLine("repl", id, "CAT-0001", d.AddDays(4))
                  Dim f As New frmChangeVehicle
                  f.Show()
                  AppFixture.WaitUntil(Function() f.ComboBox1.Items.Count > 0)
                  Assert.Equal("CAT-0001", f.TextBox6.Text)
                  ' Type and location together go through Form7's filter.
                  f.ComboBox1.Text = "Excavator" : f.ComboBox2.Text = "Main Street Shop"
                  f.Button2.PerformClick()
                  AppFixture.WaitUntil(Function() f.SchedulerDataStorage1.Resources.Items.Select(Function(x) x.Caption).SequenceEqual({Cat1}))
                  f.DateTimePicker1.Value = d : f.DateTimePicker3.Value = d
                  ' CAT-0002 is refused because of the booking named in the message. The Honda is
                  ' free, so it replaces the unit.
                  For Each u In {(Cat2, $"Booking {Tag}occupied"), (Hon, "The Equipment has been replaced!")}
                      fx.Messages.Clear()
                      f.Label8.Text = u.Item1
                      ' Setting Label8 chooses the unit, and TextBox12 shows its serial once the
                      ' choice is read.
                      AppFixture.WaitUntil(Function() f.TextBox12.Text = u.Item1.Split(" "c)(0))
                      f.Button4.PerformClick()
                      AppFixture.WaitUntil(Function() fx.Messages.Any(Function(m) m.Contains(u.Item2)))
                      ' After the refusal the line must still hold the old unit.
                      If u.Item1 = Cat2 Then Assert.Equal("CAT-0001", CStr(Line("repl")("vePlateNr")))
                  Next
                  f.Close()
              End Sub)
        Assert.Equal({"HON-0001", "Honda", "EU22i", "Generator"}, {"vePlateNr", "veBrand", "veModel", "veClass"}.Select(Function(k) CStr(Line("repl")(k))))
        ' The replacement leaves one record with both the old and the new serial.
        Dim r = fx.Server.Db.Where("replaceVe", Function(x) CStr(x("agreementNr")) = Tag & "repl").Single()
        Assert.Equal({"CAT-0001", "HON-0001"}, {CStr(r("currentSN")), CStr(r("replaceSN"))})
    End Sub

    <Fact>
    Sub RenewalOverlappingABookingIsRefusedWhileAFreeOneMovesTheReturn()
        Dim d = Base.AddDays(500)
        ' The rental returns at d+2, and the same Honda is booked from d+5, so a renewal up to d+5
        ' is free.
        Dim id = AddLine("renew", "Rental Now", Hon, d, d.AddDays(2))
        AddLine("later", "Booking", Hon, d.AddDays(5), d.AddDays(7))
        Dim renew = Sub(newEnd As Date, amount As String, expect As String)
                        fx.Ui(Sub()
                                  SelectLine("renew", id, "HON-0001", d.AddDays(2))
                                  Dim f As New frmLeaseRenewalsSscheduling
                                  f.Show()
                                  ' Without a window manager the shown form is never activated: raise it as activation would.
                                  GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
                                  AppFixture.WaitUntil(Function() f.TextBox6.Text = "HON-0001")
                                  f.DateTimePicker2.Value = newEnd : f.DateTimePicker1.Value = newEnd
                                  f.TextBox34.Text = amount
                                  fx.Messages.Clear()
                                  f.Button6.PerformClick()
                                  ' An empty expect marks a renewal that should succeed, so the
                                  ' wait is on the stored return date, not on a message.
                                  If expect = "" Then AppFixture.WaitUntil(Function() Line("renew")("returnDate").ToObject(Of Date) = newEnd) _
                                  Else AppFixture.WaitUntil(Function() fx.Messages.Any(Function(m) m.Contains(expect)))
                                  f.Close()
                              End Sub)
                    End Sub
        ' A return at d+6 runs into the booking from d+5, so it is refused and the return stays at
        ' d+2.
        renew(d.AddDays(6), "50", $"Booking {Tag}later")
        Assert.Equal(d.AddDays(2), Line("renew")("returnDate").ToObject(Of Date))
        renew(d.AddDays(4), "50", "")
        ' A second renewal follows the first. Its charge adds to the first, giving 50 + 30 = 80.
        renew(d.AddDays(4.5), "30", "")
        fx.Ui(Sub()
                  Dim f As New frmLeaseRenewalsSscheduling
                  ' The dialog is shown modally, and Button4 is clicked once its data has loaded.
                  ' The test expects the opener enabled again and the dialog disposed.
                  Assert.True(AppFixture.OpenerEnabledAfter(AddressOf f.ShowDialog, Function() f.SchedulerDataStorage1.Appointments.DataSource IsNot Nothing, AddressOf f.Button4.PerformClick) AndAlso f.IsDisposed)
              End Sub)
        Dim l = Line("renew")
        ' beforeRenewalDate keeps the original d+2, not the d+4 of the first renewal.
        Assert.Equal({"Yes", "80", d.AddDays(2).ToString("s")}, {CStr(l("renewal")), CStr(l("renewalCharges")), l("beforeRenewalDate").ToObject(Of Date).ToString("s")})
    End Sub
End Class
