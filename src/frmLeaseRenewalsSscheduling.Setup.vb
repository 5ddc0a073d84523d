' Sets up a lease-renewal scheduling form built on a DevExpress scheduler. The constructor builds
' the controls and then configures the scheduler's timeline and day views. Helper routines prepare
' the date/time pickers and bind detail text boxes to BindingSource1. Two plain data classes
' describe equipment and reservation rows. A validation step merges separate date and time pickers
' into a start and an end moment and rejects an end that comes before the start.
Imports DevExpress.XtraScheduler
Imports System.Net.Http
Imports System.Net.Http.Headers

Partial Public Class frmLeaseRenewalsSscheduling
    Inherits System.Windows.Forms.Form

    Private isDataLoaded As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' Must run after InitializeComponent, because schedulerControl1 only exists once the
        ' designer code has created it.
        InitializeScheduler()

    End Sub

    Private Sub InitializeScheduler()
        ' Any exception is passed to ShowError with this method's name instead of propagating, so
        ' a configuration failure does not stop the constructor.
        Try
            schedulerControl1.Start = Today
            schedulerControl1.ActiveViewType = SchedulerViewType.Timeline
            schedulerControl1.Views.TimelineView.ResourcesPerPage = 15
            schedulerControl1.Appearance.Appointment.ForeColor = System.Drawing.Color.Black
            ' Never makes appointments draw at their exact start and end times instead of
            ' stretching to whole cell boundaries.
            schedulerControl1.TimelineView.AppointmentDisplayOptions.SnapToCellsMode = AppointmentSnapToCellsMode.Never
            schedulerControl1.TimelineView.AppointmentDisplayOptions.StatusDisplayType = AppointmentStatusDisplayType.Bounds
            schedulerControl1.DayView.AppointmentDisplayOptions.SnapToCellsMode = AppointmentSnapToCellsMode.Never
            schedulerControl1.DayView.AppointmentDisplayOptions.StatusDisplayType = AppointmentStatusDisplayType.Bounds
            ' Removes the timeline's default scales, so the timeline shows only the scales that
            ' are added to it later.
            schedulerControl1.TimelineView.Scales.Clear()

        Catch ex As Exception
            ShowError("InitializeScheduler", ex)
        End Try
    End Sub

    Private Sub SetupDateTimePickers()
        ' ShowUpDown turns these pickers into spin controls, which suits pickers that are used for
        ' the time of day.
        DateTimePicker5.ShowUpDown = True
        DateTimePicker3.ShowUpDown = True
        DateTimePicker7.ShowUpDown = True
        DateTimePicker1.ShowUpDown = True
        ' DateTimePicker2 and DateTimePicker1 are the end date and end time that ValidateDates
        ' reads, so the end defaults to tomorrow's date with the current time of day.
        DateTimePicker2.Value = Today.AddDays(1)
        DateTimePicker1.Value = Now
    End Sub


    Public Class QclbkEQ
        Public Property Qclbkid As Integer            ' Qclbk id
        Public Property Dtype As String
        Public Property Brand As String
        Public Property Model As String
        Public Property SerialNumber As String
        Public Property Ck As String
        ''' <summary>
        ''' Nullable, so rows without a date can be held and bound.
        ''' </summary>
        Public Property Nmd As Date?
        Public Property DOM As Date?
        Public Property Descri As String
    End Class

    Public Class Reservation
        Public Property ReservationId As Integer
        Public Property ReservationNr As String
        ''' <summary>
        ''' Bracketed because Class is a Visual Basic keyword.
        ''' </summary>
        Public Property [Class] As String
        Public Property Year As String
        Public Property Make As String
        Public Property Model As String
        Public Property PlateNumber As String
        Public Property Location As String
        Public Property PickupDate As Date?
        Public Property ReturnDate As Date?
    End Class

    Private Sub SetupDataBindings()
        ' Clearing first keeps repeated calls safe, because WinForms throws when a second binding
        ' targets the same control property.
        ClearDataBindings()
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

    Private Function FindResourceByCaption(ByVal caption As String) As Resource
        ' Returns Nothing for an unknown caption, so callers must check the result before using
        ' it.
        If resourceCache.ContainsKey(caption) Then
            Return resourceCache(caption)
        Else
            Return Nothing
        End If
    End Function


    Private Function ValidateDates() As Boolean
        ' The start takes its date from DateTimePicker6 and its time from DateTimePicker7, and the
        ' end pairs DateTimePicker2 with DateTimePicker1.
        Dim startTime As DateTime = CombineDateAndTime(DateTimePicker6.Value, DateTimePicker7.Value)
        Dim endTime As DateTime = CombineDateAndTime(DateTimePicker2.Value, DateTimePicker1.Value)

        ' Only a strictly later start fails, so equal start and end times pass validation.
        If startTime > endTime Then
            MsgBox("The new time cannot be less than the original return time", MsgBoxStyle.Exclamation, "Validation")
            DateTimePicker2.Focus()
            Return False
        End If

        Return True
    End Function

    Private Function CombineDateAndTime(ByVal datePart As DateTime, ByVal timePart As DateTime) As DateTime
        ' Keeps the calendar day of datePart and the clock time of timePart. For example, a date
        ' picker at midnight combined with a time picker showing 14:30 gives that day at 14:30.
        Return datePart.Date.Add(timePart.TimeOfDay)
    End Function

    Private Sub schedulerControl1_EditAppointmentFormShowing(ByVal sender As Object,
    ByVal e As AppointmentFormEventArgs) Handles schedulerControl1.EditAppointmentFormShowing
        e.Handled = True ' Prevent the default edit form from showing
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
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
            ' A dot is let through only when the text has none yet. With "12.5" in the box another
            ' "." is blocked, but "3" is still accepted.
            e.Handled = TextBox34.Text.Contains(".")
        Else
            ' Every other key, including letters and minus, is discarded.
            e.Handled = True
        End If
    End Sub


    Private Sub schedulerControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles schedulerControl1.DoubleClick

    End Sub

    Private Sub frmLeaseRenewalsSscheduling_MenuStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MenuStart

    End Sub

    Private Sub TextBox34_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged

    End Sub
End Class
