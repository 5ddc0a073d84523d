' Handles a lease renewal from the form's button: it reads dates and times from pairs of pickers,
' checks the equipment for clashes, and then sends the renewal to the web service. Button6_Click
' first validates the dates, then builds the equipment identifier and time windows and passes them
' to CheckTimeConflictsForRenewal. That method runs five category checks at once and merges their
' message lists. Only when no clash is reported does the click call Renewal or Renewal1, which
' both go through PostDataAsync, and then refresh the events. The agreement number and line id are
' read from frmContractlist text boxes, so that form must hold the current agreement.
Imports DevComponents.DotNetBar.Controls
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports drabeDex.frmRenewalHistory
Partial Public Class frmLeaseRenewalsSscheduling
    Inherits Form

    ''' <summary>
    ''' Serializes the payload to JSON and sends it with the HttpClient from CreateHttpClient. An
    ''' error status only shows a message box and the task still completes normally, while
    ''' exceptions propagate to the caller.
    ''' </summary>
    Private Async Function PostDataAsync(url As String, data As Object, method As HttpMethod) As Task
        Try
            Dim jsonData As String = JsonConvert.SerializeObject(data)
            Dim content As New StringContent(jsonData, Encoding.UTF8, "application/json")
            Using client As HttpClient = CreateHttpClient()
                Dim response As HttpResponseMessage
                ' Any method other than Post, such as Get or Delete, is sent as a PUT.
                If method = HttpMethod.Post Then
                    response = Await client.PostAsync(url, content)
                Else
                    response = Await client.PutAsync(url, content)
                End If

                ' The caller cannot tell a rejected request from a successful one, so
                ' Button6_Click still goes on to refresh the events.
                If Not response.IsSuccessStatusCode Then
                    MessageBox.Show($"Error: {response.StatusCode}")
                End If
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function


    ' The first renewal also keeps the original return date, from which check-in re-rates the line.
    Private Function Renewal(agreementListId As Integer, startTime As Date, endTime As Date, certificateEnd As Date, notes As String, amount As Single, agreementNr As String) As Task
        ' Sends certificateEnd as BeforeRenewalDate and marks the line with Renewal "Yes", next to
        ' the new return date, notes and charges.
        Return PostDataAsync("AgreementList/AgreementListRenewalAsync", New With {.AgreementListID = agreementListId, .AgreementNr = agreementNr, .ReturnDate = endTime,
                             .BeforeRenewalDate = certificateEnd, .Renewal = "Yes", .RenewalDescription = notes, .RenewalCharges = amount}, HttpMethod.Put)
    End Function

    ''' <summary>
    ''' Uses the same endpoint but leaves out BeforeRenewalDate and the Renewal flag. Button6_Click
    ''' picks it when Label4 already reads "Yes", so the date saved by the first renewal is not sent
    ''' again.
    ''' </summary>
    Private Function Renewal1(agreementListId As Integer, startTime As Date, endTime As Date, notes As String, amount As Single, agreementNr As String) As Task
        Return PostDataAsync("AgreementList/AgreementListRenewalAsync", New With {.AgreementListID = agreementListId, .AgreementNr = agreementNr, .ReturnDate = endTime,
                             .RenewalDescription = notes, .RenewalCharges = amount}, HttpMethod.Put)
    End Function

    ''' <summary>
    ''' The button stays disabled while the work runs. It is enabled again on a validation failure,
    ''' a clash or an exception, but it stays disabled after a successful renewal.
    ''' </summary>
    Private Async Sub Button6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.Button6.Enabled = False
            ' First validate the dates
            If Not ValidateDates() Then
                Me.Button6.Enabled = True
                Return
            End If
            Dim agreementNr As String = frmContractlist.TextBox2.Text
            ' CombineDateAndTime pairs a date picker with a time picker: 8 with 5 gives the start,
            ' 2 with 1 gives the new end, and 6 with 7 gives the certificate end.
            Dim originalStart As DateTime = CombineDateAndTime(Me.DateTimePicker8.Value, Me.DateTimePicker5.Value)
            Dim originalEnd As DateTime = CombineDateAndTime(Me.DateTimePicker2.Value, Me.DateTimePicker1.Value)
            Dim originalCertificateEnd As DateTime = CombineDateAndTime(Me.DateTimePicker6.Value, Me.DateTimePicker7.Value)
            ' These parts are written without zero padding, so 9:05:00 becomes "9:5:0". CDate then
            ' parses the joined text using the current culture.
            Dim dateTimePicker5Time As String = $"{Me.DateTimePicker5.Value.Hour}:{Me.DateTimePicker5.Value.Minute}:{Me.DateTimePicker5.Value.Second}"
            Dim originalStartDate As String = $"{Me.DateTimePicker8.Value.Year}/{Me.DateTimePicker8.Value.Month}/{Me.DateTimePicker8.Value.Day}"
            Dim dateTimePicker1Time As String = $"{Me.DateTimePicker1.Value.Hour}:{Me.DateTimePicker1.Value.Minute}:{Me.DateTimePicker1.Value.Second}"
            Dim originalDate As String = $"{Me.DateTimePicker2.Value.Year}/{Me.DateTimePicker2.Value.Month}/{Me.DateTimePicker2.Value.Day}"

            Dim finalDateStart As Date = CDate($"{originalStartDate} {dateTimePicker5Time}")
            Dim finalDate As Date = CDate($"{originalDate} {dateTimePicker1Time}")
            ' Plate, brand and model are joined with single spaces, and the result must match the
            ' identifier built in the rental check character for character.
            Dim newEquipmentIdentifier As String = $"{Me.TextBox6.Text} {Me.TextBox4.Text} {Me.TextBox5.Text}"
            ' The old window runs from the start to the certificate end. It is passed along so
            ' that the current booking's own time can be told apart from real clashes.
            Dim originalRenewalStart As DateTime = CombineDateAndTime(Me.DateTimePicker8.Value, Me.DateTimePicker5.Value)
            Dim originalRenewalEnd As DateTime = CombineDateAndTime(Me.DateTimePicker6.Value, Me.DateTimePicker7.Value)

            Dim hasConflict As Boolean = Await CheckTimeConflictsForRenewal(
           newEquipmentIdentifier,
           finalDateStart, finalDate,
           originalRenewalStart, originalRenewalEnd)

            ' CheckTimeConflictsForRenewal has already shown its detailed list or error by this
            ' point, so the user sees a second, generic warning here. A failed check also returns
            ' True, so it lands here as well.
            If hasConflict Then
                MessageBox.Show("This equipment has time conflicts with existing reservations, rentals, or maintenance in the selected time period." & vbCrLf & "Please select a different equipment or time period.", "Time Conflict", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.Button6.Enabled = True
                Return
            End If
            ' The note records the new end in the fixed "yyyy-MM-dd HH:mm" form, whatever the
            ' culture.
            Dim notes As String = $"Renew the lease to {originalEnd:yyyy-MM-dd HH:mm}"
            If Me.Label4.Text = "Yes" Then
                ' CInt and CSng throw on empty or non-numeric text, and the Catch below reports
                ' that.
                Await Renewal1(
    CInt(frmContractlist.TextBox27.Text),
    originalStart,
               originalEnd,
               notes,
               CSng(Me.TextBox34.Text),
      agreementNr)
            Else
                Await Renewal(
    CInt(frmContractlist.TextBox27.Text),
    originalStart,
                originalEnd,
                originalCertificateEnd,
                notes,
                CSng(Me.TextBox34.Text),
              agreementNr)
            End If
            Await RefreshEventsAsync()

        Catch ex As Exception
            ShowError("Button6_Click", ex)
            ' The button is re-enabled only on failure, so a finished renewal cannot be submitted
            ' twice.
            Me.Button6.Enabled = True
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' All five checks are started before any of them is awaited, so their requests run at the same
    ''' time. If any check throws, Task.WhenAll rethrows, and the Catch blocks the renewal by
    ''' returning True.
    ''' </summary>
    Private Async Function CheckTimeConflictsForRenewal(
    ByVal equipmentIdentifier As String,
    ByVal newStartTime As DateTime,
    ByVal newEndTime As DateTime,
    ByVal originalStartTime As DateTime,
    ByVal originalEndTime As DateTime) As Task(Of Boolean)

        Try
            Dim conflicts As New List(Of String)

            Dim rentalTask = CheckRentalConflictsForRenewal(
            equipmentIdentifier, newStartTime, newEndTime,
            originalStartTime, originalEndTime)

            Dim overdueTask = CheckOverDueConflictsForRenewal(
             equipmentIdentifier, newStartTime, newEndTime,
             originalStartTime, originalEndTime)

            Dim bookingTask = CheckBookingConflictsForRenewal(
             equipmentIdentifier, newStartTime, newEndTime,
             originalStartTime, originalEndTime)

            Dim reservedTask = CheckReservedConflictsForRenewal(
             equipmentIdentifier, newStartTime, newEndTime,
             originalStartTime, originalEndTime)

            Dim maintenanceTask = CheckMaintenanceConflictsForRenewal(
             equipmentIdentifier, newStartTime, newEndTime,
             originalStartTime, originalEndTime)

            Await Task.WhenAll(
            rentalTask,
            overdueTask,
            bookingTask,
            reservedTask,
            maintenanceTask)
            ' Process results
            If rentalTask.Result IsNot Nothing Then conflicts.AddRange(rentalTask.Result)
            ' A check that returns Nothing adds nothing, and the remaining lists are joined in a
            ' fixed order: rental, overdue, booking, reserved, maintenance.
            If overdueTask.Result IsNot Nothing Then conflicts.AddRange(overdueTask.Result)
            If bookingTask.Result IsNot Nothing Then conflicts.AddRange(bookingTask.Result)
            If reservedTask.Result IsNot Nothing Then conflicts.AddRange(reservedTask.Result)
            If maintenanceTask.Result IsNot Nothing Then conflicts.AddRange(maintenanceTask.Result)

            ' One message box lists every clash, one per line. For example, two rental clashes and
            ' one maintenance clash give three bullet lines between the header and the footer.
            If conflicts.Count > 0 Then
                Dim message As String = "The following time conflicts were found:" & vbCrLf & vbCrLf
                message &= String.Join(vbCrLf, conflicts)
                message &= vbCrLf & vbCrLf & "Please select a different equipment or time period."
                MessageBox.Show(message, "Time Conflict", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                Return True
            End If

            Return False

        Catch ex As Exception
            Debug.WriteLine($"Error in CheckTimeConflictsForRenewal: {ex.Message}")
            MessageBox.Show($"Error checking for conflicts: {ex.Message}", "Error",
                      MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return True  ' Return true to prevent proceeding after error
        End Try
    End Function
    ''' <summary>
    ''' Fetches every agreement from the rent-now endpoint and keeps those for the same equipment
    ''' whose time overlaps the new window. It returns one bullet line per clash, with the contract
    ''' number, period and customer name.
    ''' </summary>
    Private Async Function CheckRentalConflictsForRenewal(
      ByVal equipmentIdentifier As String,
      ByVal newStartTime As DateTime,
      ByVal newEndTime As DateTime,
      ByVal originalStartTime As DateTime,
      ByVal originalEndTime As DateTime) As Task(Of List(Of String))

        Dim conflicts As New List(Of String)
        Try
            Using client As HttpClient = CreateHttpClient()
                Dim response = Await client.GetStringAsync("AgreementList/getAgreementListByRentNow")
                Dim agreements = JsonConvert.DeserializeObject(Of List(Of AgreementList))(response)
                If agreements IsNot Nothing AndAlso agreements.Count > 0 Then
                    For Each ag In agreements
                        ' Skips the agreement being renewed, matched by its number on
                        ' frmContractlist, so its own rental is not reported as a clash.
                        If ag.AgreementNr = frmContractlist.TextBox2.Text Then Continue For

                        Dim agreementEquipmentIdentifier As String = $"{ag.VePlateNr} {ag.VeBrand} {ag.VeModel}"
                        If agreementEquipmentIdentifier = equipmentIdentifier AndAlso
                       ag.PickupDate.HasValue AndAlso ag.ReturnDate.HasValue Then
                            ' The overlap test receives the new window, the agreement's pickup and
                            ' return times, and the original window of the renewed line.
                            If IsTimeOverlapExcludingOriginal(
                            newStartTime, newEndTime,
                            ag.PickupDate.Value, ag.ReturnDate.Value,
                            originalStartTime, originalEndTime) Then
                                Dim conflictMessage As String =
                                $"• Active Rental Contract {ag.AgreementNr}: {ag.PickupDate.Value:yyyy-MM-dd HH:mm} to {ag.ReturnDate.Value:yyyy-MM-dd HH:mm} " &
                                $"(Customer: {ag.Fname} {ag.Lname})"
                                conflicts.Add(conflictMessage)
                            End If
                        End If
                    Next
                End If
            End Using
        Catch ex As Exception
            ' A failed request or parse is passed on to the caller, which blocks the renewal.
            Debug.WriteLine($"Error in CheckRentalConflictsForRenewal: {ex.Message}")
            Throw
        End Try
        ' Returns an empty list when the service returns no agreements or none of them clash.
        Return conflicts
    End Function

End Class
