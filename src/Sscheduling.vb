' A Windows Forms scheduler that shows rental units as resources with their events, filtered by
' four combo boxes, and prices a hire period from per-unit rates. Loading the form and both filter
' buttons fill the scheduler's storage through LoadAllDataAsync. Clicking a resource fetches its
' equipment record over HTTP into the detail boxes. Writing the model box there starts a second
' lookup that fills the hour, day, week and month rate boxes, and RateCalculations then prices the
' From/To span. The _veNameRequest counter is shared by that lookup and the model box handler so
' that only the newest reply writes its rates.
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Web.UI
Imports System.Web
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports System.Data.OleDb
Imports drabeDex.frmLeaseRenewalsSscheduling

Partial Public Class Sscheduling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bumped by each vehicle lookup and by clearing the model box; a reply is applied only if the
    ''' counter still holds the value that lookup captured.
    ''' </summary>
    Private _veNameRequest As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Async Sub Sscheduling_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        schedulerControl1.Start = Today
        DateTimePicker1.Value = Now
        DateTimePicker3.Value = Now
        ' To starts a day after From at the same clock time, so a first calculation gives 1 day, 0
        ' weeks, 0 months and 0 hours.
        DateTimePicker2.Value = Now.AddDays(1)
        DateTimePicker4.Value = Now
        ' Filters are filled before the first load so that LoadAllDataAsync reads the combo boxes
        ' after they are populated.
        Await FillFilters(ComboBox1, ComboBox2, ComboBox3, ComboBox4)
        ' Reusing the Apply handler gives the first load the same error message and cursor reset.
        Button2_Click(sender, e)
    End Sub

    ' The units that pass the filters that are set, and their rentals, bookings and maintenance.
    Private Async Function LoadAllDataAsync() As Task
        Dim f = {ComboBox1.Text, ComboBox2.Text, ComboBox3.Text, ComboBox4.Text}
        ' A unit passes when, for each index i, filter i is empty or equals field i of {Dtype, Ck,
        ' Brand, Model}; with only Brand set, every unit of that brand is kept whatever its type,
        ' Ck or model.
        Await FillResourcesBase(SchedulerDataStorage1, "QCLBK/getQclbkEQlist", Function(q) Enumerable.Range(0, 4).All(Function(i) f(i) = "" OrElse f(i) = {q.Dtype, q.Ck, q.Brand, q.Model}(i)))
        ConfigureAppointmentMappings(SchedulerDataStorage1)
        Dim eventList As New CustomEventList
        Await LoadAllEventsAsync(eventList)
        ' A fresh list is built fully and then assigned, so each reload replaces the earlier
        ' appointments as a whole.
        SchedulerDataStorage1.Appointments.DataSource = eventList
    End Function

    Private Async Sub schedulerControl1_Click(sender As Object, e As EventArgs) Handles schedulerControl1.Click
        ' The resource caption is the key sent to the equipment lookup; nothing happens when no
        ' resource is selected.
        If schedulerControl1.SelectedResource IsNot Nothing Then Await ShowEquimentByStr(schedulerControl1.SelectedResource.Caption)
    End Sub

    ' Rent over From to To as Check_InNew rates a renewal: under a day by the hour, under a week by
    ' the day, under 30 days by the week and the days left, else by 30-day months and the days left.
    Private Sub RateCalculations()
        ' Each end joins one picker's date with another picker's clock time, so changing a time
        ' picker alone moves the span.
        Dim startTime = DateTimePicker1.Value.Date + DateTimePicker3.Value.TimeOfDay, endTime = DateTimePicker2.Value.Date + DateTimePicker4.Value.TimeOfDay
        Dim days = DateDiff("d", startTime, endTime), hours = DateDiff("h", startTime, endTime), total = 0.0
        ' Months and weeks exclude each other: at 30 days or more, weeks stay 0, so 40 days give 1
        ' month and 10 days, not 1 month, 1 week and 3 days.
        Dim months = If(days >= 30, days \ 30, 0), weeks = If(days >= 7 And days < 30, days \ 7, 0)
        ' part writes "N/A" for a zero count, sets the amount to count times the numeric value of
        ' the rate box, and adds it to total, which the lambda shares with the enclosing method.
        Dim part = Sub(n As Long, unit As String, rate As TextBox, text As TextBox, amount As TextBox)
                       text.Text = If(n = 0, "N/A", $"{n}{unit}(s) @{rate.Text}")
                       amount.Text = n * Val(rate.Text)
                       total += n * Val(rate.Text)
                   End Sub
        TextBox23.Text = days
        part(months, "month", TextBox22, TextBox24, TextBox13)
        part(weeks, "week", TextBox21, TextBox3, TextBox2)
        ' Under 24 hours only hours are charged; 10 days give 1 week plus 10 - 7 = 3 days, and 5
        ' hours give 0 days and 5 hours.
        part(If(hours < 24, 0, days - months * 30 - weeks * 7), "day", TextBox19, TextBox15, TextBox11)
        part(If(hours < 24, hours, 0), "hour", TextBox20, TextBox14, TextBox10)
        TextBox12.Text = total
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Close()
    End Sub

    Private Async Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Cursor = Cursors.WaitCursor
            Await LoadAllDataAsync()
        Catch ex As Exception
            MessageBox.Show($"Error in Button2_Click: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Cursor = Cursors.WaitCursor

            ' With all four filters empty, the predicate in LoadAllDataAsync keeps every unit.
            ComboBox1.Text = ""
            ComboBox2.Text = ""
            ComboBox3.Text = ""
            ComboBox4.Text = ""

            Await LoadAllDataAsync()
        Catch ex As Exception
            MessageBox.Show($"Error in Button1_Click: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Any failure is reported to the user, and the detail boxes keep their earlier text.
    ''' </summary>
    Private Async Function ShowEquimentByStr(sStr As String) As Task
        Try
            If String.IsNullOrEmpty(sStr) Then
                Return
            End If

            Using client As New HttpClient()
                client.BaseAddress = New Uri(myUrl)
                client.DefaultRequestHeaders.Accept.Clear()
                client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))

                ' The caption is appended straight after the route, with no separator or escaping,
                ' unlike the vehicle lookup.
                Dim response = Await client.GetStringAsync($"QCLBK/getQclbkEQByStrlist{sStr}")


                Dim qclbkList As List(Of QclbkEQ) = JsonConvert.DeserializeObject(Of List(Of QclbkEQ))(response)

                ' Only the first match is shown; a null or empty reply leaves the boxes as they
                ' were.
                If qclbkList IsNot Nothing AndAlso qclbkList.Count > 0 Then
                    Dim qclbk = qclbkList(0)
                    TextBox6.Text = qclbk.SerialNumber
                    TextBox4.Text = qclbk.Brand
                    ' Setting the model box raises TextBox5_TextChanged, which looks up that
                    ' unit's rates and reprices the span.
                    TextBox5.Text = qclbk.Model
                    DescriTextBox.Text = qclbk.Descri
                    TextBox9.Text = qclbk.Dtype
                    TextBox7.Text = qclbk.Ck
                    ' A unit without a date of manufacture shows a blank box.
                    TextBox8.Text = If(qclbk.DOM.HasValue, CStr(qclbk.DOM.Value), "")
                End If
            End Using

        Catch ex As Exception
            MessageBox.Show($"Error in ShowEquimentByStr: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
    Private Async Function ShowByVeName(sName As String) As Task
        Try
            Dim client As HttpClient
            If String.IsNullOrEmpty(sName) Then Exit Function
            _veNameRequest += 1
            Dim request = _veNameRequest

            client = New HttpClient()
            Using client
                client.BaseAddress = New Uri(myUrl)
                client.DefaultRequestHeaders.Accept.Clear()
                client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))


                Dim response = Await client.GetStringAsync($"Vehicle/getVeByVeName{Uri.EscapeDataString(sName)}")
                ' If another lookup started or the model box was cleared while this one waited,
                ' its reply is dropped without touching any box.
                If request <> _veNameRequest Then Exit Function
                Dim vehicleList As List(Of Vehicle) = JsonConvert.DeserializeObject(Of List(Of Vehicle))(response)

                ' The image box is cleared first, so with no match it is left empty while the rate
                ' boxes keep their earlier values.
                TextBox33.Text = ""

                If vehicleList IsNot Nothing AndAlso vehicleList.Count > 0 Then
                    Dim vehicle = vehicleList(0)
                    ' These are the day, month, hour and week boxes that RateCalculations reads;
                    ' TextBox16 holds the deposit, which is not priced.
                    TextBox19.Text = vehicle.DailyHireCharge
                    TextBox22.Text = vehicle.MonthHireCharge
                    TextBox16.Text = vehicle.Deposit
                    TextBox20.Text = vehicle.HourHireCharge
                    TextBox21.Text = vehicle.WeekHireCharge
                    TextBox33.Text = vehicle.VehicleMakeImage

                End If
            End Using

        Catch ex As Exception
            MessageBox.Show($"Error in ShowByVeName: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function


    Private Async Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        Try
            If TextBox5.Text = "" Then
                ' Bumping the counter discards any lookup still in flight, so its late reply can't
                ' overwrite the zeroed rates.
                _veNameRequest += 1
                ' Rates drop to 0, but RateCalculations is not called here, so the price boxes
                ' keep their last figures.
                TextBox19.Text = "0"
                TextBox22.Text = "0"
                TextBox16.Text = "0"
                TextBox20.Text = "0"
                TextBox21.Text = "0"
            Else
                Await ShowByVeName(TextBox5.Text)

                ' ShowByVeName reports its own errors and drops stale replies, so the price is
                ' recomputed after every lookup from whatever rates the boxes hold.
                RateCalculations()
            End If
        Catch ex As Exception
            MessageBox.Show($"Error in TextBox5_TextChanged: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
