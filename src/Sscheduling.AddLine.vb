' Validates a chosen equipment unit and period, then posts it as a line of the owner form's
' agreement. CheckTimeConflicts runs five conflict checks concurrently, merges their messages and
' shows one warning. The click handler needs a False result from it before posting to the service.
' After a successful post, it asks the owner to reload its list for that agreement number, then
' closes this form.
Imports Newtonsoft.Json
Imports System.Net.Http

Partial Public Class Sscheduling
    Inherits Form

    ''' <summary>
    ''' Returns True when any check reports a conflict or when an error occurs, so the caller treats
    ''' both as a reason to stop.
    ''' </summary>
    Private Async Function CheckTimeConflicts(equipmentIdentifier As String, startTime As Date, endTime As Date) As Task(Of Boolean)
        Try
            Dim conflictMessages As New List(Of String)

            Dim conflictChecks As New List(Of Task(Of List(Of String)))

            ' Check Active Rentals
            conflictChecks.Add(CheckRentalConflicts(equipmentIdentifier, startTime, endTime))

            ' Check Overdue Returns
            conflictChecks.Add(CheckOverDueConflicts(equipmentIdentifier, startTime, endTime))

            ' Check Bookings
            conflictChecks.Add(CheckBookingConflicts(equipmentIdentifier, startTime, endTime))

            ' Check Reserved
            conflictChecks.Add(CheckReservedConflicts(equipmentIdentifier, startTime, endTime))

            ' Check Maintenance/Malfunctions
            conflictChecks.Add(CheckMaintenanceConflicts(equipmentIdentifier, startTime, endTime))

            ' Run all checks in parallel
            Dim rentalTask = CheckRentalConflicts(equipmentIdentifier, startTime, endTime)
            ' Each call starts its check at once, so the five checks run concurrently until the
            ' WhenAll below.
            Dim overdueTask = CheckOverDueConflicts(equipmentIdentifier, startTime, endTime)
            Dim bookingTask = CheckBookingConflicts(equipmentIdentifier, startTime, endTime)
            Dim reservedTask = CheckReservedConflicts(equipmentIdentifier, startTime, endTime)
            Dim maintenanceTask = CheckMaintenanceConflicts(equipmentIdentifier, startTime, endTime)

            ' Wait for all checks in parallel
            Await Task.WhenAll(rentalTask, overdueTask, bookingTask, reservedTask, maintenanceTask)

            ' Collect results
            If rentalTask.Result IsNot Nothing Then conflictMessages.AddRange(rentalTask.Result)
            ' A check that returns Nothing adds no messages, so the results only need to be
            ' non-null lists.
            If overdueTask.Result IsNot Nothing Then conflictMessages.AddRange(overdueTask.Result)
            If bookingTask.Result IsNot Nothing Then conflictMessages.AddRange(bookingTask.Result)
            If reservedTask.Result IsNot Nothing Then conflictMessages.AddRange(reservedTask.Result)
            If maintenanceTask.Result IsNot Nothing Then conflictMessages.AddRange(maintenanceTask.Result)

            ' Show alert if conflicts found
            If conflictMessages.Count > 0 Then
                ' All messages go into one dialog, one per line, between a header and a closing
                ' instruction.
                Dim alertMessage As String = "The following time conflicts were found:" & vbCrLf & vbCrLf
                alertMessage &= String.Join(vbCrLf, conflictMessages)
                alertMessage &= vbCrLf & vbCrLf & "Please select a different equipment or time period."

                MessageBox.Show(alertMessage, _
                              "Time Conflict", _
                              MessageBoxButtons.OK, _
                              MessageBoxIcon.Warning)
                Return True
            End If

            Return False

        Catch ex As Exception
            Debug.WriteLine($"Error in CheckTimeConflicts: {ex.Message}")
            MessageBox.Show($"Error checking for conflicts: {ex.Message}", _
                          "Error", _
                          MessageBoxButtons.OK, _
                          MessageBoxIcon.Error)
            ' A failed check counts as a conflict, so nothing is saved when conflicts could not be
            ' ruled out.
            Return True
        End Try
    End Function

    ' Stores the chosen unit and period as a line of the opener's contract (frmBooking or frmBooking1)
    ' and has the opener show it.
    Private Async Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click, Button3.Click
        ' TextBox6 holds the plate number, which is only filled once a unit has been chosen in the
        ' schedule.
        If TextBox6.Text = "" Then
            MessageBox.Show("Please choose the equipment in the schedule first", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        Try
            Cursor = Cursors.WaitCursor
            RateCalculations()
            ' Each end takes its date from one picker and its time of day from another, so a date
            ' picked at midnight plus 09:30 gives that day at 09:30.
            Dim startTime = DateTimePicker1.Value.Date + DateTimePicker3.Value.TimeOfDay, endTime = DateTimePicker2.Value.Date + DateTimePicker4.Value.TimeOfDay
            ' The conflict checks get the plate, brand and model joined by spaces as the equipment
            ' identifier.
            If Await CheckTimeConflicts($"{TextBox6.Text} {TextBox4.Text} {TextBox5.Text}", startTime, endTime) Then Return
            ' Owner is typed Object so ShowItemlist can be called late-bound on either booking
            ' form; Find throws if no TextBox2 exists, and the Catch below handles it.
            Dim opener As Object = Owner, nr = Owner.Controls.Find("TextBox2", True)(0).Text
            ' CInt throws on non-numeric day text, while Val turns unreadable amounts into 0;
            ' ActionType depends on which form opened this one.
            Dim line = New With {.AgreementNr = nr, .VeClass = TextBox9.Text, .VeYear = TextBox8.Text, .VeBrand = TextBox4.Text, .VeModel = TextBox5.Text,
                .VePlateNr = TextBox6.Text, .PickupDate = startTime, .ReturnDate = endTime, .Totaldays = CInt(TextBox23.Text),
                .MonthRate = TextBox24.Text, .F2 = Val(TextBox13.Text), .WeekRate = TextBox3.Text, .F3 = Val(TextBox2.Text), .DailyRate = TextBox15.Text,
                .F4 = Val(TextBox11.Text), .HourlyRate = TextBox14.Text, .F5 = Val(TextBox10.Text), .ChangesTotal = Val(TextBox16.Text),
                .InvoiceTotal = Val(TextBox12.Text), .Status = "CheckOut", .ActionType = If(TypeOf Owner Is frmBooking1, "Booking", "Rental Now")}
            Using client = CreateHttpClient()
                ' The path is relative, so it resolves against the client's BaseAddress.
                Dim response = Await client.PostAsync("AgreementList/addAgreementList", New StringContent(JsonConvert.SerializeObject(line), System.Text.Encoding.UTF8, "application/json"))
                ' A non-success status throws, so the form stays open and the owner is not
                ' refreshed.
                response.EnsureSuccessStatusCode()
            End Using
            Await opener.ShowItemlist(nr)
            Close()
        Catch ex As Exception
            MessageBox.Show($"Error in Button4_Click: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs even after the early Return on a conflict inside the Try, so the wait cursor
            ' never sticks.
            Cursor = Cursors.Default
        End Try
    End Sub
End Class
