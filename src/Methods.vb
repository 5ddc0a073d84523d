' Scheduler members shared by Form7, frmChangeVehicle, frmLeaseRenewalsSscheduling and Sscheduling.
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json
Imports DevExpress.XtraScheduler
Imports drabeDex.frmLeaseRenewalsSscheduling

Module Methods
    ''' <summary>
    ''' Treats periods as half-open, so back-to-back bookings do not clash: 10:00–12:00 and
    ''' 12:00–14:00 gives False, while 10:00–12:00 and 11:59–14:00 gives True.
    ''' </summary>
    Function IsTimeOverlap(ByVal start1 As DateTime, ByVal end1 As DateTime, ByVal start2 As DateTime, ByVal end2 As DateTime) As Boolean
        Return start1 < end2 AndAlso end1 > start2
    End Function

    Friend resourceCache As New Dictionary(Of String, Resource)

    Sub ConfigureAppointmentMappings(storage As SchedulerDataStorage)
        With storage.Appointments.Mappings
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

    ''' <summary>
    ''' Each call builds a new client, and the caller owns its disposal. Requests that run past 30
    ''' seconds are cancelled with an exception.
    ''' </summary>
    Function CreateHttpClient() As HttpClient
        Dim httpClient As New HttpClient With {
    .BaseAddress = New Uri(myUrl)
    }
        httpClient.DefaultRequestHeaders.Accept.Clear()
        httpClient.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))
        httpClient.Timeout = TimeSpan.FromSeconds(30)
        Return httpClient
    End Function

    ''' <summary>
    ''' This returns Nothing when construction fails, and the error goes only to the debug output,
    ''' so callers must check the result.
    ''' </summary>
    Function CreateEvent(eventList As CustomEventList, subject As String, resourceId As Object, startTime As DateTime, endTime As DateTime, status As Integer, label As Integer) As CustomEvent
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
    Function IsTimeOverlapExcludingOriginal(checkStart As DateTime, checkEnd As DateTime,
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

    Sub ShowError(ByVal methodName As String, ByVal ex As Exception)
        MessageBox.Show($"Error in {methodName}: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ' Saves an Excel workbook in the format its extension asks for: 56 is xlExcel8, the 97-2003
    ' format that .xls requires; any other extension keeps Excel's default format.
    Sub SaveWorkbookAs(workbook As Object, path As String)
        If IO.Path.GetExtension(path).Equals(".xls", StringComparison.OrdinalIgnoreCase) Then
            workbook.SaveAs(path, 56)
        Else
            workbook.SaveAs(path)
        End If
    End Sub

    Async Function CheckReservedConflictsForRenewal(equipmentIdentifier As String, newStartTime As DateTime, newEndTime As DateTime, originalStartTime As DateTime, originalEndTime As DateTime) As Task(Of List(Of String))
        Dim conflicts As New List(Of String)

        Try
            Using client As HttpClient = CreateHttpClient()
                Dim jsonResponse As String = Await client.GetStringAsync("Reservation/getReservationlist")
                Dim reservations As List(Of Reservation) = JsonConvert.DeserializeObject(Of List(Of Reservation))(jsonResponse)
                If reservations IsNot Nothing AndAlso reservations.Count > 0 Then
                    For Each reservation As Reservation In reservations
                        Dim veIdentifier As String = $"{reservation.PlateNumber} {reservation.Make} {reservation.Model}"
                        If veIdentifier = equipmentIdentifier AndAlso reservation.PickupDate.HasValue AndAlso reservation.ReturnDate.HasValue Then
                            If IsTimeOverlapExcludingOriginal(newStartTime, newEndTime, reservation.PickupDate.Value, reservation.ReturnDate.Value, originalStartTime, originalEndTime) Then
                                Dim conflictDetails As String = $"• Reservation {reservation.ReservationNr}: {reservation.PickupDate.Value:yyyy-MM-dd HH:mm} to {reservation.ReturnDate.Value:yyyy-MM-dd HH:mm} (Location: {reservation.Location})"
                                conflicts.Add(conflictDetails)
                            End If
                        End If
                    Next
                End If
            End Using
        Catch ex As Exception
            Debug.WriteLine($"Error in CheckReservedConflictsForRenewal: {ex.Message}")
        End Try

        Return conflicts
    End Function

    Async Function CheckMaintenanceConflictsForRenewal(equipmentIdentifier As String, newStartTime As DateTime, newEndTime As DateTime, originalStartTime As DateTime, originalEndTime As DateTime) As Task(Of List(Of String))
        Dim conflicts As New List(Of String)

        Try
            Using client As HttpClient = CreateHttpClient()
                Dim jsonResponse As String = Await client.GetStringAsync("QCLBK/getQclbkEQlist")
                Dim qclbkList As List(Of QclbkEQ) = JsonConvert.DeserializeObject(Of List(Of QclbkEQ))(jsonResponse)
                If qclbkList IsNot Nothing AndAlso qclbkList.Count > 0 Then
                    For Each qc As QclbkEQ In qclbkList
                        ' Here the serial number takes the place the plate number has in the other
                        ' checks.
                        Dim veIdentifier As String = $"{qc.SerialNumber} {qc.Brand} {qc.Model}"
                        If veIdentifier = equipmentIdentifier AndAlso qc.Nmd.HasValue Then
                            ' Maintenance blocks the 24 hours before Nmd. For example, an Nmd of
                            ' 09:00 gives a window from 09:00 the previous day up to 09:00 on that
                            ' day.
                            Dim maintenanceStartTime As DateTime = qc.Nmd.Value.AddDays(-1)
                            Dim maintenanceEndTime As DateTime = qc.Nmd.Value
                            If IsTimeOverlapExcludingOriginal(newStartTime, newEndTime, maintenanceStartTime, maintenanceEndTime, originalStartTime, originalEndTime) Then
                                Dim conflictDetails As String = $"• Scheduled Maintenance: {maintenanceStartTime:yyyy-MM-dd HH:mm} to {maintenanceEndTime:yyyy-MM-dd HH:mm}"
                                conflicts.Add(conflictDetails)
                            End If
                        End If
                    Next
                End If
            End Using
        Catch ex As Exception
            Debug.WriteLine($"Error in CheckMaintenanceConflictsForRenewal: {ex.Message}")
        End Try

        Return conflicts
    End Function

    ''' <summary>
    ''' Any failure here, including a failed request or bad JSON, is logged and passed on, so the
    ''' caller treats the period as taken.
    ''' </summary>
    Async Function CheckOverDueConflicts(equipmentIdentifier As String, startTime As Date, endTime As Date) As Task(Of List(Of String))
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
            Throw
        End Try

        Return conflicts
    End Function

    ''' <summary>
    ''' Active rentals occupy the equipment from pickup to planned return; rows missing either date
    ''' are skipped.
    ''' </summary>
    Async Function CheckRentalConflicts(equipmentIdentifier As String, startTime As Date, endTime As Date) As Task(Of List(Of String))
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
            Throw
        End Try

        Return conflicts
    End Function

    ''' <summary>
    ''' Bookings use the same pickup-to-return window as active rentals, and are skipped when either
    ''' date is missing.
    ''' </summary>
    Async Function CheckBookingConflicts(equipmentIdentifier As String, startTime As Date, endTime As Date) As Task(Of List(Of String))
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
            Throw
        End Try

        Return conflicts
    End Function

    Async Function LoadAllEventsAsync(eventList As CustomEventList) As Task
        Dim tasks As List(Of Task) = New List(Of Task)()

        ' All five generators run at the same time and add into the same list. WhenAll waits for
        ' every one, and the first failure is rethrown to the caller's handler.
        tasks.Add(GenerateEvents(eventList))
        tasks.Add(GenerateEventsOverDue(eventList))
        tasks.Add(GenerateEventsBook(eventList))
        tasks.Add(GenerateService(eventList))
        tasks.Add(GenerateEventsReserved(eventList))

        Await Task.WhenAll(tasks)
    End Function

    Async Function FillResourcesBase(storage As SchedulerDataStorage, url As String, Optional keep As Func(Of QclbkEQ, Boolean) = Nothing) As Task
        Try
            ' Storage and cache are cleared together so they stay in step. If the request fails
            ' afterwards, both stay empty.
            storage.Resources.Items.Clear()
            resourceCache.Clear() ' Clear cache when resources are reset

            Using client As HttpClient = CreateHttpClient()
                Dim json As String = Await client.GetStringAsync(url)
                Dim units As List(Of QclbkEQ) = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of QclbkEQ))(json)
                If units IsNot Nothing Then
                    For Each item In units.Where(If(keep, Function(q) True))
                        ' The same text is used as resource id and caption, e.g. serial "A12",
                        ' brand "Ford", model "Transit" gives "A12 Ford Transit".
                        Dim resourceName As String = $"{item.SerialNumber} {item.Brand} {item.Model}"
                        Dim unit As Resource = storage.CreateResource(resourceName, resourceName)
                        storage.Resources.Items.Add(unit)
                        ' A repeated name still adds a second resource, but the cache keeps only
                        ' the first.
                        If Not resourceCache.ContainsKey(resourceName) Then
                            resourceCache.Add(resourceName, unit)
                        End If
                    Next
                End If
            End Using
        Catch ex As Exception
            ShowError("FillResourcesBase", ex)
        End Try
    End Function

    ' The plain checks are the renewal checks with no original period to leave out.
    Function CheckReservedConflicts(equipmentIdentifier As String, startTime As Date, endTime As Date) As Task(Of List(Of String))
        Return CheckReservedConflictsForRenewal(equipmentIdentifier, startTime, endTime, Date.MaxValue, Date.MaxValue)
    End Function

    Function CheckMaintenanceConflicts(equipmentIdentifier As String, startTime As Date, endTime As Date) As Task(Of List(Of String))
        Return CheckMaintenanceConflictsForRenewal(equipmentIdentifier, startTime, endTime, Date.MaxValue, Date.MaxValue)
    End Function

    ' One appointment per record that has both times: f gives subject, resource id, start and end.
    Private Async Function AddEvents(Of T)(eventList As CustomEventList, url As String, label As Integer, f As Func(Of T, Object())) As Task
        Using client = CreateHttpClient()
            For Each x In JsonConvert.DeserializeObject(Of List(Of T))(Await client.GetStringAsync(url))
                Dim v = f(x)
                If v(2) IsNot Nothing AndAlso v(3) IsNot Nothing Then CreateEvent(eventList, v(0), v(1), v(2), v(3), 0, label)
            Next
        End Using
    End Function

    Function GenerateEvents(eventList As CustomEventList) As Task
        Return AddEvents(Of AgreementList)(eventList, "AgreementList/getAgreementListByRentNow", 2, Function(a) {$"{a.AgreementNr} {a.Fname} {a.Lname}", $"{a.VePlateNr} {a.VeBrand} {a.VeModel}", a.PickupDate, a.ReturnDate})
    End Function

    Function GenerateEventsOverDue(eventList As CustomEventList) As Task
        Return AddEvents(Of AgreementList)(eventList, "AgreementList/getAgreementListByOverDue", 1, Function(a) {$"Overdue {a.AgreementNr} {a.Fname} {a.Lname}", $"{a.VePlateNr} {a.VeBrand} {a.VeModel}", a.ReturnDate, Now})
    End Function

    Function GenerateEventsBook(eventList As CustomEventList) As Task
        Return AddEvents(Of AgreementList)(eventList, "AgreementList/getAgreementListByBook", 3, Function(a) {$"Booking {a.AgreementNr} {a.Fname} {a.Lname}", $"{a.VePlateNr} {a.VeBrand} {a.VeModel}", a.PickupDate, a.ReturnDate})
    End Function

    Function GenerateService(eventList As CustomEventList) As Task
        Return AddEvents(Of QclbkEQ)(eventList, "QCLBK/getQclbkEQlist", 5, Function(q) {"Maintenance", $"{q.SerialNumber} {q.Brand} {q.Model}", q.Nmd?.AddDays(-1), q.Nmd})
    End Function

    Function GenerateEventsReserved(eventList As CustomEventList) As Task
        Return AddEvents(Of Reservation)(eventList, "Reservation/getReservationlist", 6, Function(r) {$"Reservation {r.ReservationNr}", $"{r.PlateNumber} {r.Make} {r.Model}", r.PickupDate, r.ReturnDate})
    End Function

    ' The type, location, brand and model filter lists, from the units there are.
    Async Function FillFilters(ParamArray boxes As ComboBox()) As Task
        Try
            Using client = CreateHttpClient()
                Dim units = JsonConvert.DeserializeObject(Of List(Of QclbkEQ))(Await client.GetStringAsync("QCLBK/getQclbkEQlist"))
                For i = 0 To 3
                    Dim n = i
                    boxes(i).Items.Clear()
                    boxes(i).Items.AddRange(units.Select(Function(q) {q.Dtype, q.Ck, q.Brand, q.Model}(n)).Where(Function(s) s <> "").Distinct().ToArray())
                Next
            End Using
        Catch ex As Exception
            ShowError("FillFilters", ex)
        End Try
    End Function
End Module
