Imports DevExpress.XtraScheduler
Imports System.Net.Http
Imports System.Net.Http.Headers

Partial Public Class frmLeaseRenewalsSscheduling
    Inherits System.Windows.Forms.Form

    Private resourceCache As New Dictionary(Of String, Resource)

    Private isDataLoaded As Boolean = False

    Public Sub New()
        InitializeComponent()
        InitializeScheduler()

    End Sub

    Private Sub InitializeScheduler()
        Try
            schedulerControl1.Start = Today
            schedulerControl1.ActiveViewType = SchedulerViewType.Timeline
            schedulerControl1.Views.TimelineView.ResourcesPerPage = 15
            schedulerControl1.Appearance.Appointment.ForeColor = System.Drawing.Color.Black
            ' With Never, appointments are drawn at their exact times instead of being stretched
            ' to whole cells, so return times show where they fall.
            schedulerControl1.TimelineView.AppointmentDisplayOptions.SnapToCellsMode = AppointmentSnapToCellsMode.Never
            schedulerControl1.TimelineView.AppointmentDisplayOptions.StatusDisplayType = AppointmentStatusDisplayType.Bounds
            schedulerControl1.DayView.AppointmentDisplayOptions.SnapToCellsMode = AppointmentSnapToCellsMode.Never
            schedulerControl1.DayView.AppointmentDisplayOptions.StatusDisplayType = AppointmentStatusDisplayType.Bounds
            ' After this no timeline scales remain, so any scale the view needs must be added
            ' later.
            schedulerControl1.TimelineView.Scales.Clear()

        Catch ex As Exception
            ' Errors are reported and then swallowed, so the constructor still finishes with
            ' whatever settings were applied.
            ShowError("InitializeScheduler", ex)
        End Try
    End Sub

    Private Sub SetupDateTimePickers()
        DateTimePicker5.ShowUpDown = True
        DateTimePicker3.ShowUpDown = True
        DateTimePicker7.ShowUpDown = True
        DateTimePicker1.ShowUpDown = True
        ' Together these make the default end tomorrow at the current time of day, once the two
        ' pickers are combined into one value.
        DateTimePicker2.Value = Today.AddDays(1)
        DateTimePicker1.Value = Now
    End Sub

    Private Sub ConfigureAppointmentMappings()
        With SchedulerDataStorage1.Appointments.Mappings
            .Start = "StartTime"
            .End = "EndTime"
            .Subject = "Subject"
            .AllDay = "AllDay"
            .Description = "Description"
            .Label = "Label"
            .Location = "Location"
            .RecurrenceInfo = "RecurrenceInfo"
            .ReminderInfo = "ReminderInfo"
            ' "OwnerId" matches the property that CreateEvent sets from resourceId. Each mapped
            ' name must exist on the bound items.
            .ResourceId = "OwnerId"
            .Status = "Status"
            .Type = "EventType"
        End With
    End Sub


    Public Class QclbkEQ
        Public Property Qclbkid As Integer            ' Qclbk id
        Public Property Dtype As String
        Public Property Brand As String
        Public Property Model As String
        Public Property SerialNumber As String
        Public Property Ck As String
        Public Property Nmd As Date?
        Public Property DOM As Date?
        Public Property Descri As String
    End Class

    Public Class Reservation
        Public Property ReservationId As Integer
        Public Property ReservationNr As String
        Public Property [Class] As String
        Public Property Year As String
        Public Property Make As String
        Public Property Model As String
        Public Property PlateNumber As String
        Public Property Location As String
        Public Property PickupDate As Date?
        Public Property ReturnDate As Date?
    End Class

    ''' <summary>
    ''' Each call builds a new client, and the caller owns its disposal. Requests that run past 30
    ''' seconds are cancelled with an exception.
    ''' </summary>
    Private Function CreateHttpClient() As HttpClient
        Dim httpClient As New HttpClient With {
    .BaseAddress = New Uri(myUrl)
    }
        httpClient.DefaultRequestHeaders.Accept.Clear()
        httpClient.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))
        httpClient.Timeout = TimeSpan.FromSeconds(30)
        Return httpClient
    End Function

    Private Sub SetupDataBindings()
        ' Bindings are cleared first because adding a second Text binding to the same control
        ' throws. This lets the method run more than once.
        ClearDataBindings()
        ' Each data member must name a property of the items in BindingSource1, as QclbkEQ has.
        TextBox9.DataBindings.Add("text", BindingSource1, "Dtype")
        TextBox4.DataBindings.Add("text", BindingSource1, "Brand")
        TextBox5.DataBindings.Add("text", BindingSource1, "Model")
        TextBox6.DataBindings.Add("text", BindingSource1, "SerialNumber")
        TextBox7.DataBindings.Add("text", BindingSource1, "Ck")
        TextBox8.DataBindings.Add("text", BindingSource1, "DOM")
        DescriTextBox.DataBindings.Add("text", BindingSource1, "Descri")
    End Sub

    Private Sub ClearDataBindings()
        TextBox9.DataBindings.Clear()
        TextBox4.DataBindings.Clear()
        TextBox5.DataBindings.Clear()
        TextBox6.DataBindings.Clear()
        TextBox7.DataBindings.Clear()
        TextBox8.DataBindings.Clear()
        DescriTextBox.DataBindings.Clear()
    End Sub

    ''' <summary>
    ''' This returns Nothing for a caption that is not cached. Lookups use the dictionary's default
    ''' comparer, which is case-sensitive.
    ''' </summary>
    Private Function FindResourceByCaption(ByVal caption As String) As Resource
        If resourceCache.ContainsKey(caption) Then
            Return resourceCache(caption)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' This returns Nothing when construction fails, and the error goes only to the debug output,
    ''' so callers must check the result.
    ''' </summary>
    Private Function CreateEvent(eventList As CustomEventList, subject As String, resourceId As Object, startTime As DateTime, endTime As DateTime, status As Integer, label As Integer) As CustomEvent
        Try
            Dim appointment As New CustomEvent(eventList) With {
        .Subject = subject,
        .OwnerId = resourceId,
        .StartTime = startTime,
        .EndTime = endTime,
        .Status = status,
        .Label = label
    }
            Return appointment
        Catch ex As Exception
            Debug.WriteLine($"CreateEvent Error: {ex.Message}")
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' A proposed period never counts as overlapping when either it or the other booking lies
    ''' entirely inside the original period. For example, with a check of 10:00–12:00, a target of
    ''' 11:00–13:00 and an original of 09:00–11:30, neither lies inside the original, and 10:00 &lt;
    ''' 13:00 and 12:00 &gt; 11:00 give True.
    ''' </summary>
    Private Function IsTimeOverlapExcludingOriginal(checkStart As DateTime, checkEnd As DateTime,
                                              targetStart As DateTime, targetEnd As DateTime,
                                              originalStart As DateTime, originalEnd As DateTime) As Boolean
        ' If the check times fall within the original period, they're not overlapping
        If checkStart >= originalStart AndAlso checkEnd <= originalEnd Then
            Return False
        End If

        ' If the target times fall within the original period, they're not overlapping
        If targetStart >= originalStart AndAlso targetEnd <= originalEnd Then
            Return False
        End If

        ' Check for overlap: the intervals overlap if each starts before the other ends
        Return (checkStart < targetEnd) AndAlso (checkEnd > targetStart)
    End Function

    ''' <summary>
    ''' Equal start and end times pass, and only a start later than the end is rejected. The start
    ''' comes from DateTimePicker6 (date) and DateTimePicker7 (time), and the end from
    ''' DateTimePicker2 (date) and DateTimePicker1 (time).
    ''' </summary>
    Private Function ValidateDates() As Boolean
        Dim startTime As DateTime = CombineDateAndTime(DateTimePicker6.Value, DateTimePicker7.Value)
        Dim endTime As DateTime = CombineDateAndTime(DateTimePicker2.Value, DateTimePicker1.Value)

        If startTime > endTime Then
            MsgBox("The new time cannot be less than the original return time", MsgBoxStyle.Exclamation, "Validation")
            DateTimePicker2.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Only the calendar day of datePart and the time of day of timePart are kept. A datePart at
    ''' 08:00 with a timePart at 17:30 gives datePart's day at 17:30.
    ''' </summary>
    Private Function CombineDateAndTime(ByVal datePart As DateTime, ByVal timePart As DateTime) As DateTime
        Return datePart.Date.Add(timePart.TimeOfDay)
    End Function

    Private Sub schedulerControl1_EditAppointmentFormShowing(ByVal sender As Object,
    ByVal e As AppointmentFormEventArgs) Handles schedulerControl1.EditAppointmentFormShowing
        e.Handled = True ' Prevent the default edit form from showing
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Dispose()
    End Sub


    Private Sub frmLeaseRenewalsSscheduling_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub

    Private Sub frmLeaseRenewalsSscheduling_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Me.Dispose()
    End Sub


    Private Sub TextBox34_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox34.KeyPress
        ' Allow digits and Backspace
        If Char.IsDigit(e.KeyChar) OrElse e.KeyChar = ControlChars.Back Then
            e.Handled = False
            ' Allow only one decimal point
        ElseIf e.KeyChar = "." Then
            e.Handled = TextBox34.Text.Contains(".")
        Else
            e.Handled = True
        End If
    End Sub


    Private Sub ShowError(ByVal methodName As String, ByVal ex As Exception)
        MessageBox.Show($"Error in {methodName}: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub schedulerControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles schedulerControl1.DoubleClick

    End Sub

    Private Sub frmLeaseRenewalsSscheduling_MenuStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MenuStart

    End Sub

    Private Sub TextBox34_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged

    End Sub
End Class
