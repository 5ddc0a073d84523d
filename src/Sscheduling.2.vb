Imports Newtonsoft.Json

Partial Public Class Sscheduling
    Inherits Form

    ''' <summary>
    ''' Returns True when the booking should be stopped, either because a conflict was found or
    ''' because the check itself failed.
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
            ' Each call starts its request at once with its own HttpClient, so the requests run at
            ' the same time until the WhenAll below.
            Dim overdueTask = CheckOverDueConflicts(equipmentIdentifier, startTime, endTime)
            Dim bookingTask = CheckBookingConflicts(equipmentIdentifier, startTime, endTime)
            Dim reservedTask = CheckReservedConflicts(equipmentIdentifier, startTime, endTime)
            Dim maintenanceTask = CheckMaintenanceConflicts(equipmentIdentifier, startTime, endTime)

            ' Wait for all checks in parallel
            Await Task.WhenAll(rentalTask, overdueTask, bookingTask, reservedTask, maintenanceTask)

            ' Collect results
            If rentalTask.Result IsNot Nothing Then conflictMessages.AddRange(rentalTask.Result)
            If overdueTask.Result IsNot Nothing Then conflictMessages.AddRange(overdueTask.Result)
            If bookingTask.Result IsNot Nothing Then conflictMessages.AddRange(bookingTask.Result)
            If reservedTask.Result IsNot Nothing Then conflictMessages.AddRange(reservedTask.Result)
            If maintenanceTask.Result IsNot Nothing Then conflictMessages.AddRange(maintenanceTask.Result)

            ' Show alert if conflicts found
            If conflictMessages.Count > 0 Then
                ' The message lists one line per conflict between a header and a closing prompt.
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
            ' Treat a failed check like a conflict, so a booking is not allowed through on an
            ' unverified period.
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Any failure here, including a failed request or bad JSON, is only logged, so this check then
    ''' adds no conflict lines.
    ''' </summary>
    Private Async Function CheckOverDueConflicts(equipmentIdentifier As String, startTime As Date, endTime As Date) As Task(Of List(Of String))
        Dim conflicts As New List(Of String)
        Try

            Using client As New Http.HttpClient()
                client.BaseAddress = New Uri(Module2.myUrl)
                client.DefaultRequestHeaders.Accept.Clear()
                client.DefaultRequestHeaders.Accept.Add(New Http.Headers.MediaTypeWithQualityHeaderValue("application/json"))

                ' GetStringAsync throws on a non-success status, which lands in the Catch below.
                Dim response As String = Await client.GetStringAsync("AgreementList/getAgreementListByOverDue")

                Dim jsonResult As String = response
                ' A JSON body of null gives Nothing here, which the next test skips.
                Dim agreements As List(Of AgreementList) = JsonConvert.DeserializeObject(Of List(Of AgreementList))(jsonResult)

                If agreements IsNot Nothing AndAlso agreements.Count > 0 Then
                    For Each agreement In agreements
                        Dim equipmentInfo As String = $"{agreement.VePlateNr} {agreement.VeBrand} {agreement.VeModel}"

                        ' Equipment is matched by rebuilding "plate brand model" with single
                        ' spaces, e.g. "AB-123 Ford Transit", so the identifier passed in must be
                        ' built the same way or nothing matches.
                        If equipmentInfo = equipmentIdentifier AndAlso agreement.ReturnDate.HasValue Then
                            Dim overDueStart As Date = agreement.ReturnDate.Value
                            ' An overdue item is taken to occupy the equipment from its due return
                            ' until the current local time, so this window grows on every check.
                            Dim overDueEnd As Date = Now

                            If IsTimeOverlap(startTime, endTime, overDueStart, overDueEnd) Then
                                ' DateDiff with "h" counts whole hours between the two times, e.g.
                                ' due 08:00 and now 11:45 gives 3.
                                Dim overdueHours As Integer = CInt(DateDiff("h", overDueStart, overDueEnd))
                                Dim conflictInfo As String = $"• Overdue Contract {agreement.AgreementNr}: Should have returned at {overDueStart:yyyy-MM-dd HH:mm} (Currently {overdueHours} hours overdue) - Customer: {agreement.Fname} {agreement.Lname}"
                                conflicts.Add(conflictInfo)
                            End If
                        End If
                    Next
                End If
            End Using
        Catch ex As Exception
            Debug.WriteLine($"Error in CheckOverDueConflicts: {ex.Message}")
        End Try

        Return conflicts
    End Function

    ''' <summary>
    ''' Active rentals occupy the equipment from pickup to planned return; rows missing either date
    ''' are skipped.
    ''' </summary>
    Private Async Function CheckRentalConflicts(equipmentIdentifier As String, startTime As Date, endTime As Date) As Task(Of List(Of String))
        Dim conflicts As New List(Of String)

        Try
            Using client As New Http.HttpClient()
                client.BaseAddress = New Uri(Module2.myUrl)
                client.DefaultRequestHeaders.Accept.Clear()
                client.DefaultRequestHeaders.Accept.Add(New Http.Headers.MediaTypeWithQualityHeaderValue("application/json"))

                Dim response = Await client.GetStringAsync("AgreementList/getAgreementListByRentNow")
                Dim result As String = response
                Dim agreements As List(Of AgreementList) = JsonConvert.DeserializeObject(Of List(Of AgreementList))(result)

                If agreements IsNot Nothing AndAlso agreements.Count > 0 Then
                    For Each agreement In agreements
                        Dim equipmentInfo As String = $"{agreement.VePlateNr} {agreement.VeBrand} {agreement.VeModel}"

                        ' Check if this rental uses our selected equipment
                        If equipmentInfo = equipmentIdentifier _
                    AndAlso agreement.PickupDate.HasValue _
                    AndAlso agreement.ReturnDate.HasValue Then

                            If IsTimeOverlap(startTime, endTime,
                                    agreement.PickupDate.Value,
                                    agreement.ReturnDate.Value) Then

                                Dim conflictInfo As String = $"• Active Rental Contract {agreement.AgreementNr}: {agreement.PickupDate.Value:yyyy-MM-dd HH:mm} to {agreement.ReturnDate.Value:yyyy-MM-dd HH:mm} (Customer: {agreement.Fname} {agreement.Lname})"
                                conflicts.Add(conflictInfo)
                            End If
                        End If
                    Next
                End If
            End Using

        Catch ex As Exception
            Debug.WriteLine($"Error in CheckRentalConflicts: {ex.Message}")
        End Try

        Return conflicts
    End Function

    ''' <summary>
    ''' Bookings use the same pickup-to-return window as active rentals, and are skipped when either
    ''' date is missing.
    ''' </summary>
    Private Async Function CheckBookingConflicts(equipmentIdentifier As String, startTime As Date, endTime As Date) As Task(Of List(Of String))
        Dim conflicts As New List(Of String)
        Try

            Using client As New Http.HttpClient()
                client.BaseAddress = New Uri(Module2.myUrl)
                client.DefaultRequestHeaders.Accept.Clear()
                client.DefaultRequestHeaders.Accept.Add(New Http.Headers.MediaTypeWithQualityHeaderValue("application/json"))

                Dim response As String = Await client.GetStringAsync("AgreementList/getAgreementListByBook")

                Dim jsonResult As String = response
                Dim agreements As List(Of AgreementList) = JsonConvert.DeserializeObject(Of List(Of AgreementList))(jsonResult)

                If agreements IsNot Nothing AndAlso agreements.Count > 0 Then
                    For Each agreement In agreements
                        Dim equipmentInfo As String = $"{agreement.VePlateNr} {agreement.VeBrand} {agreement.VeModel}"

                        If equipmentInfo = equipmentIdentifier _
                    AndAlso agreement.PickupDate.HasValue _
                    AndAlso agreement.ReturnDate.HasValue Then

                            If IsTimeOverlap(startTime, endTime,
                                        agreement.PickupDate.Value, agreement.ReturnDate.Value) Then

                                Dim conflictInfo As String = $"• Booking {agreement.AgreementNr}: {agreement.PickupDate.Value:yyyy-MM-dd HH:mm} to {agreement.ReturnDate.Value:yyyy-MM-dd HH:mm} (Customer: {agreement.Fname} {agreement.Lname})"
                                conflicts.Add(conflictInfo)
                            End If
                        End If
                    Next
                End If
            End Using
        Catch ex As Exception
            Debug.WriteLine($"Error in CheckBookingConflicts: {ex.Message}")
        End Try

        Return conflicts
    End Function

End Class
