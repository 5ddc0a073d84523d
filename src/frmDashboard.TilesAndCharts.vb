Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Charts
Imports Newtonsoft.Json.Linq

Partial Public Class frmDashboard

    Public Class AgreementList
        Public Property AgreementNr As String
        Public Property VeClass As String
        Public Property VeBrand As String
        Public Property VeModel As String
        Public Property VePlateNr As String
        Public Property PickupDate As Date?
        Public Property InvoiceTotal As Decimal?
        Public Property Fname As String
        Public Property Lname As String
    End Class

    Public Class QclbkEQ
        Public Property Dtype As String
        Public Property Ck As String
        Public Property SerialNumber As String
        Public Status As String = "Available"
    End Class

    ' The last request for each chart; an answer that arrives after a later request is dropped.
    Private ReadOnly Asked As New Dictionary(Of ChartContainer, Object)
    Private total, avail As Integer?

    Private Async Function GetList(Of T)(route As String) As Task(Of List(Of T))
        Try
            Return Await WebApi.GetList(Of T)(route)
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
            Return New List(Of T)
        End Try
    End Function

    ' Fills a filter box with "All" and the names in field of the records whose key field holds value.
    Private Async Sub Fill(box As ComboBox, route As String, field As String, Optional key As String = "", Optional value As String = "All")
        Dim f = Function(x As JObject, n As String) CStr(x.GetValue(n, StringComparison.OrdinalIgnoreCase))
        Dim names = (From x In Await GetList(Of JObject)(route) Where value = "All" OrElse f(x, key) = value Select f(x, field)).Distinct().Where(Function(n) n <> "").ToArray()
        box.Items.Clear()
        box.Items.Add("All")
        box.Items.AddRange(names)
    End Sub

    Private Sub GYSDJShow()
        Fill(ComboBox1, "BasicInf/CCLX/getCclxlist", "Mc")
    End Sub

    Private Sub ClassShow()
        Fill(EmployeeNameComboBox, "BasicInf/CCLX/getCclxlist", "Mc")
    End Sub

    Private Sub RshopShow()
        Fill(RShopNameComboBox, "Rshop/getRshoplist", "RshopName")
    End Sub

    Private Sub ShowBrand(Optional type As String = "All")
        Fill(ComboBox2, "QCLBK/getQclbkEQlist", "Brand", "Dtype", type)
    End Sub

    Private Sub ModelShow(make As String)
        Fill(ComboBox3, "QCLBK/getQclbkEQlist", "Model", "Brand", make)
    End Sub

    Private Async Sub Count(tile As BaseItem, caption As String, route As String)
        tile.Text = caption & "<br/>" & (Await GetList(Of Object)(route)).Count
    End Sub

    Private Sub ShowCusCount()
        Count(MetroTileItem9, "Customers", "Customer/getCustomerlist")
    End Sub

    Private Sub LocationCount()
        Count(MetroTileItem4, "Locations", "Rshop/getRshoplist")
    End Sub

    Private Sub TodayPickupShow()
        Count(MetroTileItem5, "Today's PickUp", "AgreementNew/getByTodayspickup")
    End Sub

    Private Sub TodayReturnShow()
        Count(MetroTileItem6, "Today's Return", "AgreementNew/getByTodaysreturn")
    End Sub

    Private Sub OverDuesShow()
        Count(MetroTileItem7, "OverDue", "AgreementNew/getByOverDue")
    End Sub

    Private Sub PendingPaymentShow()
        Count(MetroTileItem8, "Pending Payment", "AgreementNew/getByPendPay")
    End Sub

    Private Sub BookingShow()
        Count(MetroTileItem2, "Booking", "AgreementNew/getByBook")
    End Sub

    ' Every unit with its status: out on a rental line that is overdue or still running, else available.
    Private Async Function Fleet() As Task(Of List(Of QclbkEQ))
        Dim units = Await GetList(Of QclbkEQ)("QCLBK/getQclbkEQlist")
        For Each r In {"RentNow", "OverDue"}
            For Each l In Await GetList(Of AgreementList)("AgreementList/getAgreementListBy" & r)
                For Each u In units.Where(Function(x) x.SerialNumber = l.VePlateNr)
                    u.Status = If(r = "OverDue", "Overdue", "On Rent")
                Next
            Next
        Next
        Return units
    End Function

    Private Async Sub TotalCars()
        total = (Await Fleet()).Count
        ShowCars()
    End Sub

    Private Async Sub AviCars()
        avail = (Await Fleet()).Where(Function(u) u.Status = "Available").Count
        ShowCars()
    End Sub

    Private Sub ShowCars()
        If total.HasValue And avail.HasValue Then MetroTileItem1.Text = "Equipment: " & total & "<br/>Available: " & avail
    End Sub

    Private Sub AddSeriesNew(chart As PieChart)
        AddSeriesByLocationClass(chart)
    End Sub

    Private Sub AddSeriesByLocation(chart As PieChart, location As String)
        AddSeriesByLocationClass(chart, location)
    End Sub

    Private Sub AddSeriesByClass(chart As PieChart, type As String)
        AddSeriesByLocationClass(chart, , type)
    End Sub

    ' Units per status, of one location and one type when given.
    Private Async Sub AddSeriesByLocationClass(chart As PieChart, Optional location As String = Nothing, Optional type As String = Nothing)
        Dim ask As New Object
        Asked(chart) = ask
        Dim units = Await Fleet()
        If Asked(chart) IsNot ask Then Return
        Dim s As New PieSeries("Status")
        For Each g In units.Where(Function(u) (location Is Nothing OrElse u.Ck = location) AndAlso (type Is Nothing OrElse u.Dtype = type)).GroupBy(Function(u) u.Status).OrderBy(Function(x) x.Key)
            s.SeriesPoints.Add(New SeriesPoint(g.Key, g.Count()))
        Next
        chart.ChartSeries.Clear()
        chart.ChartSeries.Add(s)
    End Sub

    Private Function Xy(c As ChartControl) As ChartXy
        Return CType(c.ChartPanel.ChartContainers(0), ChartXy)
    End Function

    ' Revenue and number of agreements of the contract lines, per key.
    Private Async Sub Revenue(chart As ChartXy, key As Func(Of AgreementList, String), Optional where As Func(Of AgreementList, Boolean) = Nothing)
        Dim ask As New Object
        Asked(chart) = ask
        Dim lines = Await GetList(Of AgreementList)("AgreementList/getAgreementListlist")
        If Asked(chart) IsNot ask Then Return
        Dim rev As New ChartSeries("Revenue", SeriesType.VerticalBar), nr As New ChartSeries("Agreements", SeriesType.VerticalBar)
        For Each g In lines.Where(Function(l) where Is Nothing OrElse where(l)).GroupBy(key).OrderBy(Function(x) x.Key)
            rev.SeriesPoints.Add(New SeriesPoint(g.Key, g.Sum(Function(l) l.InvoiceTotal.GetValueOrDefault())))
            nr.SeriesPoints.Add(New SeriesPoint(g.Key, g.Select(Function(l) l.AgreementNr).Distinct().Count()))
        Next
        chart.ChartSeries.Clear()
        chart.ChartSeries.Add(rev)
        chart.ChartSeries.Add(nr)
    End Sub

    Private Sub InitChartCus()
        Revenue(Xy(ChartControl4), Function(l) Trim(l.Fname & " " & l.Lname))
    End Sub

    ' Revenue per brand, of the type chosen in ComboBox1 when one is.
    Private Sub InitChartMakeAll()
        Dim type = ComboBox1.Text
        Revenue(Xy(ChartControl2), Function(l) l.VeBrand, Function(l) type = "All" OrElse type = "" OrElse l.VeClass = type)
    End Sub

    Private Sub InitChartMake(make As String)
        Revenue(Xy(ChartControl2), Function(l) l.VeModel, Function(l) l.VeBrand = make)
    End Sub

    Private Sub InitChartMakeAndModel(make As String, model As String)
        Revenue(Xy(ChartControl2), Function(l) l.VePlateNr, Function(l) l.VeBrand = make AndAlso l.VeModel = model)
    End Sub

    Private Sub AddSeriesRevenuesPlateAll(chart As ChartXy)
        Revenue(chart, Function(l) l.VePlateNr)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim f = {ComboBox1.Text, ComboBox2.Text, ComboBox3.Text}
        Revenue(Xy(ChartControl2), Function(l) l.VePlateNr, Function(l) {l.VeClass, l.VeBrand, l.VeModel}.Where(Function(v, i) f(i) = "All" OrElse f(i) = v).Count = 3)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim type = ComboBox1.Text
        If type = "All" Then
            InitChartMakeAll()
        Else
            Revenue(Xy(ChartControl2), Function(l) l.VeBrand, Function(l) l.VeClass = type)
        End If
    End Sub

    Private Sub ComboBox1_LostFocus(sender As Object, e As EventArgs) Handles ComboBox1.LostFocus
        ComboBox1_SelectedIndexChanged(sender, e)
        ShowBrand(ComboBox1.Text)
    End Sub

    Private Sub InitChartDay()
        Statistics(0)
    End Sub

    ' Revenue per day, week, month or quarter of the year in DateTimePicker1, or per year (p = 0 to 4).
    Private Sub Statistics(p As Integer)
        Dim y = DateTimePicker1.Value.Year
        Revenue(Xy(ChartControl3), Function(l) Period(l.PickupDate.Value, p), Function(l) l.PickupDate.HasValue AndAlso (p = 4 OrElse l.PickupDate.Value.Year = y))
    End Sub

    Private Shared Function Period(d As Date, p As Integer) As String
        Return {d.ToString("yyyy-MM-dd"), d.Year & " W" & DatePart(DateInterval.WeekOfYear, d).ToString("00"), d.ToString("yyyy-MM"), d.Year & " Q" & DatePart(DateInterval.Quarter, d), CStr(d.Year)}(p)
    End Function

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click
        Statistics(Array.IndexOf({Button3, Button4, Button5, Button6, Button7}, sender))
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        frmDBPrint.Show()
    End Sub

    Private Function Child(Of T As Form)(f As T, Optional title As String = Nothing) As T
        f.MdiParent = MdiParent
        f.Show()
        If title IsNot Nothing Then f.Text = title
        Return f
    End Function

    Private Sub MetroTileItem5_Click(sender As Object, e As EventArgs) Handles MetroTileItem5.Click
        Child(frmContractlist, "Contract-Today's PickUp").ShowContractTodayPickup()
    End Sub

    Private Sub MetroTileItem6_Click(sender As Object, e As EventArgs) Handles MetroTileItem6.Click
        Child(frmReturnSummary)
    End Sub

    Private Sub MetroTileItem7_Click(sender As Object, e As EventArgs) Handles MetroTileItem7.Click
        Child(frmContractlist, "Contract-OverDue").ShowContractOverDue()
    End Sub

    Private Sub MetroTileItem8_Click(sender As Object, e As EventArgs) Handles MetroTileItem8.Click
        Child(frmContractlist, "Contract-Pending Payment").ShowContractPendPay()
    End Sub

    Private Sub MetroTileItem2_Click(sender As Object, e As EventArgs) Handles MetroTileItem2.Click
        Child(frmContractlist, "Contract-Booking").ShowContractBook()
    End Sub

    Private Sub MetroTileItem9_Click(sender As Object, e As EventArgs) Handles MetroTileItem9.Click
        Child(frmCus)
    End Sub

    Private Sub MetroTileItem5_MouseEnter(sender As Object, e As EventArgs) Handles MetroTileItem5.MouseEnter, MetroTileItem6.MouseEnter
        MetroTilePanel2.Cursor = Cursors.Hand
    End Sub
End Class
