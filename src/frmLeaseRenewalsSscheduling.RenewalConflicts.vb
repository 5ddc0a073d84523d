' Checks whether a proposed renewal period for one piece of equipment collides with other
' agreements, and reloads the scheduler's appointments. Each check fetches a JSON agreement list
' over HTTP, skips the agreement whose number is in frmContractlist.TextBox2, and matches
' equipment by a plate-brand-model string. The overlap test goes to
' IsTimeOverlapExcludingOriginal, which also receives the original start and end. Each hit becomes
' a bullet line, and any error is logged and rethrown to the caller.
Imports System.Net.Http
Imports Newtonsoft.Json

Partial Public Class frmLeaseRenewalsSscheduling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns one text line per overdue agreement whose late period overlaps the new window; the
    ''' list is empty when nothing matches.
    ''' </summary>
    Private Async Function CheckOverDueConflictsForRenewal(equipmentIdentifier As String, newStartTime As DateTime, newEndTime As DateTime, originalStartTime As DateTime, originalEndTime As DateTime) As Task(Of List(Of String))
        Dim conflicts As New List(Of String)

        Try
            Using client As HttpClient = CreateHttpClient()
                Dim jsonResponse As String = Await client.GetStringAsync("AgreementList/getAgreementListByOverDue")
                Dim agreementLists As List(Of AgreementList) = JsonConvert.DeserializeObject(Of List(Of AgreementList))(jsonResponse)
                If agreementLists IsNot Nothing AndAlso agreementLists.Count > 0 Then
                    For Each agreement As AgreementList In agreementLists
                        ' The agreement shown in frmContractlist.TextBox2 is never reported
                        ' against itself.
                        If agreement.AgreementNr = frmContractlist.TextBox2.Text Then Continue For
                        ' Matching is an exact string comparison, so equipmentIdentifier must use
                        ' the same plate, brand, model order with single spaces, or no agreement
                        ' matches.
                        Dim veIdentifier As String = $"{agreement.VePlateNr} {agreement.VeBrand} {agreement.VeModel}"
                        If veIdentifier = equipmentIdentifier AndAlso agreement.ReturnDate.HasValue Then
                            Dim originalReturnDate As DateTime = agreement.ReturnDate.Value
                            ' An overdue agreement is treated as occupying the equipment from its
                            ' due return date up to the current moment.
                            Dim actualReturnDate As DateTime = Now
                            If IsTimeOverlapExcludingOriginal(newStartTime, newEndTime, originalReturnDate, actualReturnDate, originalStartTime, originalEndTime) Then
                                Dim overdueHours As Integer = CInt(DateDiff("h", originalReturnDate, actualReturnDate))
                                Dim conflictDetails As String = $"• Overdue Contract {agreement.AgreementNr}: Should have returned at {originalReturnDate:yyyy-MM-dd HH:mm} (Currently {overdueHours} hours overdue) - Customer: {agreement.Fname} {agreement.Lname}"
                                conflicts.Add(conflictDetails)
                            End If
                        End If
                    Next
                End If
            End Using
        Catch ex As Exception
            ' Any failure, whether from the request or from JSON parsing, is written to debug
            ' output and passed on to the caller, which blocks the renewal.
            Debug.WriteLine($"Error in CheckOverDueConflictsForRenewal: {ex.Message}")
            Throw
        End Try

        ' An empty or null response ends up here as an empty list, not an error.
        Return conflicts
    End Function

    ''' <summary>
    ''' Works like the overdue check, but each booking's occupied period is its own pickup-to-return
    ''' range.
    ''' </summary>
    Private Async Function CheckBookingConflictsForRenewal(equipmentIdentifier As String, newStartTime As DateTime, newEndTime As DateTime, originalStartTime As DateTime, originalEndTime As DateTime) As Task(Of List(Of String))
        Dim conflicts As New List(Of String)

        Try
            Using client As HttpClient = CreateHttpClient()
                Dim jsonResponse As String = Await client.GetStringAsync("AgreementList/getAgreementListByBook")
                Dim agreementLists As List(Of AgreementList) = JsonConvert.DeserializeObject(Of List(Of AgreementList))(jsonResponse)
                If agreementLists IsNot Nothing AndAlso agreementLists.Count > 0 Then
                    For Each agreement As AgreementList In agreementLists
                        If agreement.AgreementNr = frmContractlist.TextBox2.Text Then Continue For
                        Dim veIdentifier As String = $"{agreement.VePlateNr} {agreement.VeBrand} {agreement.VeModel}"
                        ' Bookings missing either the pickup or the return date are skipped,
                        ' because no interval can be formed.
                        If veIdentifier = equipmentIdentifier AndAlso agreement.PickupDate.HasValue AndAlso agreement.ReturnDate.HasValue Then
                            If IsTimeOverlapExcludingOriginal(newStartTime, newEndTime, agreement.PickupDate.Value, agreement.ReturnDate.Value, originalStartTime, originalEndTime) Then
                                Dim conflictDetails As String = $"• Booking {agreement.AgreementNr}: {agreement.PickupDate.Value:yyyy-MM-dd HH:mm} to {agreement.ReturnDate.Value:yyyy-MM-dd HH:mm} (Customer: {agreement.Fname} {agreement.Lname})"
                                conflicts.Add(conflictDetails)
                            End If
                        End If
                    Next
                End If
            End Using
        Catch ex As Exception
            ' Rethrowing means a failed fetch is never mistaken for "no conflicts".
            Debug.WriteLine($"Error in CheckBookingConflictsForRenewal: {ex.Message}")
            Throw
        End Try

        Return conflicts
    End Function



    Private Async Function RefreshEventsAsync() As Task
        Try
            ' A new list is filled before being bound, so the scheduler never sees a half-loaded
            ' source. If loading fails, the previous DataSource stays in place.
            Dim eventList As New CustomEventList()
            Await LoadAllEventsAsync(eventList) ' Load data within eventList
            SchedulerDataStorage1.Appointments.DataSource = eventList ' Set DataSource after loading
        Catch ex As Exception
            ShowError("RefreshEventsAsync", ex)
        End Try
    End Function

End Class
