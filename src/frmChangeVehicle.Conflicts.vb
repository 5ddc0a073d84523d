' Handles replacing the equipment on the selected agreement, along with refreshing and filtering
' the equipment list. Button4_Click reads a period from four date/time pickers and builds an
' identifier from three equipment text boxes. It passes both to CheckTimeConflicts, which runs
' five conflict checks side by side and merges their messages. The agreement is updated, a
' replacement record added and the data reloaded only when no conflict is found and no check
' fails. CheckOverDueConflicts shows the pattern a check follows: fetch agreements from the web
' service, match them by identifier, test the overlap and describe each hit.
Imports drabeDex.Module2
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json

Partial Public Class frmChangeVehicle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Changing Label8's text reloads the equipment shown for that text, so any code that sets the
    ''' label also starts this load.
    ''' </summary>
    Private Async Sub Label8_TextChanged(sender As Object, e As EventArgs) Handles Label8.TextChanged
        Await ShowEquimentByStr(Label8.Text)
    End Sub
    Private Async Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Await RefreshDataAsync()
    End Sub
    ''' <summary>
    ''' The four combo boxes are emptied before the reload, so the reload runs with blank combo
    ''' values.
    ''' </summary>
    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ComboBox1.Text = ""
        ComboBox2.Text = ""
        ComboBox3.Text = ""
        ComboBox4.Text = ""
        Await RefreshDataAsync()
    End Sub


    Private Async Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' TextBox12 holds the first part of the equipment identifier; when it is empty, nothing is
        ' checked or changed.
        If String.IsNullOrEmpty(TextBox12.Text) Then
            MsgBox("There are no Equipment available!", MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Disabling Button4 stops a second click from starting another check and update while
            ' this one awaits. It is enabled again only on a conflict or an error, so after a
            ' successful replacement it stays disabled.
            Button4.Enabled = False

            ' Get date/time values
            Dim startTimeStr As String = String.Format("{0}:{1}:{2}", DateTimePicker3.Value.Hour, DateTimePicker3.Value.Minute, DateTimePicker3.Value.Second)
            ' Dates come from DateTimePicker1 and 2 and times from DateTimePicker3 and 4, with no
            ' zero padding; for example, a time of 9:05:00 becomes "9:5:0".
            Dim startDateStr As String = String.Format("{0}/{1}/{2}", DateTimePicker1.Value.Year, DateTimePicker1.Value.Month, DateTimePicker1.Value.Day)
            Dim endTimeStr As String = String.Format("{0}:{1}:{2}", DateTimePicker4.Value.Hour, DateTimePicker4.Value.Minute, DateTimePicker4.Value.Second)
            Dim endDateStr As String = String.Format("{0}/{1}/{2}", DateTimePicker2.Value.Year, DateTimePicker2.Value.Month, DateTimePicker2.Value.Day)

            ' Parse date/time values
            Dim startDateTime As DateTime = CDate(String.Format("{0} {1}", startDateStr, startTimeStr))
            ' CDate parses the combined "y/m/d h:m:s" text back into a DateTime using the current
            ' culture's rules.
            Dim endDateTime As DateTime = CDate(String.Format("{0} {1}", endDateStr, endTimeStr))

            ' Create equipment identifier
            Dim equipmentIdentifier As String = String.Format("{0} {1} {2}", TextBox12.Text, TextBox14.Text, TextBox13.Text)

            ' Check for time conflicts
            Dim hasConflicts As Boolean = Await CheckTimeConflicts(equipmentIdentifier, startDateTime, endDateTime)

            ' The identifier joins TextBox12, TextBox14 and TextBox13 with spaces, matching the
            ' plate, brand, model order the checks build, so only the exact same text counts as
            ' the same equipment.
            If hasConflicts Then
                ' CheckTimeConflicts has already shown its own list of conflicts or its error, so
                ' the user sees this box after that one.
                MessageBox.Show("This equipment has time conflicts with existing reservations, rentals, or maintenance in the selected time period." & vbCrLf &
               "Please select a different equipment or time period.",
               "Time Conflict", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Button4.Enabled = True
                Exit Sub
            End If

            ' Update agreement with new equipment
            Await UpdateQueryChangeEQ(CInt(frmContractlist.TextBox27.Text), TextBox10.Text, TextBox3.Text, TextBox14.Text, TextBox13.Text, TextBox12.Text)

            ' Add replacement record
            Await AddReplace()

            ' Reached only after both the agreement update and the replacement record have
            ' completed.
            MsgBox("The Equipment has been replaced!", MsgBoxStyle.OkOnly)
            Await RefreshDataAsync()

        Catch ex As Exception
            ' Failures in parsing, the update or the record insert all land here; this handler
            ' does not undo steps that already finished.
            ShowError("Button4_Click", ex)
            Button4.Enabled = True
        Finally
            ' Runs on every path, including the two early Exit Subs inside the Try.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the equipment is busy in the period or when the check itself fails, and
    ''' shows the user either the collected conflict lines or the error before returning.
    ''' </summary>
    Private Async Function CheckTimeConflicts(equipmentIdentifier As String, startTime As DateTime, endTime As DateTime) As Task(Of Boolean)
        Try
            Dim conflictMessages As New List(Of String)()

            Dim tasks As New List(Of Task(Of List(Of String)))
            tasks.Add(CheckRentalConflicts(equipmentIdentifier, startTime, endTime))
            tasks.Add(CheckOverDueConflicts(equipmentIdentifier, startTime, endTime))
            tasks.Add(CheckBookingConflicts(equipmentIdentifier, startTime, endTime))
            tasks.Add(CheckReservedConflicts(equipmentIdentifier, startTime, endTime))
            tasks.Add(CheckMaintenanceConflicts(equipmentIdentifier, startTime, endTime))

            ' The five checks are started without awaiting in between, so their requests run
            ' concurrently; if any one throws, WhenAll rethrows and the Catch below treats it as a
            ' conflict.
            Dim rentalConflicts As Task(Of List(Of String)) = CheckRentalConflicts(equipmentIdentifier, startTime, endTime)
            Dim overDueConflicts As Task(Of List(Of String)) = CheckOverDueConflicts(equipmentIdentifier, startTime, endTime)
            Dim bookingConflicts As Task(Of List(Of String)) = CheckBookingConflicts(equipmentIdentifier, startTime, endTime)
            Dim reservedConflicts As Task(Of List(Of String)) = CheckReservedConflicts(equipmentIdentifier, startTime, endTime)
            Dim maintenanceConflicts As Task(Of List(Of String)) = CheckMaintenanceConflicts(equipmentIdentifier, startTime, endTime)

            Await Task.WhenAll(rentalConflicts, overDueConflicts, bookingConflicts, reservedConflicts, maintenanceConflicts)

            ' Collect all conflicts
            If rentalConflicts.Result IsNot Nothing Then
                ' A check that returns Nothing is skipped, and an empty list adds nothing.
                conflictMessages.AddRange(rentalConflicts.Result)
            End If

            If overDueConflicts.Result IsNot Nothing Then
                conflictMessages.AddRange(overDueConflicts.Result)
            End If

            If bookingConflicts.Result IsNot Nothing Then
                conflictMessages.AddRange(bookingConflicts.Result)
            End If

            If reservedConflicts.Result IsNot Nothing Then
                conflictMessages.AddRange(reservedConflicts.Result)
            End If

            If maintenanceConflicts.Result IsNot Nothing Then
                conflictMessages.AddRange(maintenanceConflicts.Result)
            End If

            ' Display conflicts if any
            If conflictMessages.Count > 0 Then
                ' Lines are joined one per row in the order rental, overdue, booking, reserved,
                ' maintenance.
                Dim message As String = "The following time conflicts were found:" & vbCrLf & vbCrLf
                message &= String.Join(vbCrLf, conflictMessages)
                message &= vbCrLf & vbCrLf & "Please select a different equipment or time period."

                MessageBox.Show(message,
                       "Time Conflict", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Return True
            End If

            Return False
        Catch ex As Exception
            ' If the check fails, log the error and return true to prevent potential conflicts
            Debug.WriteLine($"Error in CheckTimeConflicts: {ex.Message}")
            MessageBox.Show($"Error checking for conflicts: {ex.Message}", "Error",
                   MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Returning True blocks the change, so failing to check counts the same as finding a
            ' conflict.
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Lists one message per overdue agreement on this equipment whose late period overlaps the
    ''' requested one; a failed request or parse is rethrown.
    ''' </summary>
    Private Async Function CheckOverDueConflicts(equipmentIdentifier As String, startTime As DateTime, endTime As DateTime) As Task(Of List(Of String))
        Dim conflicts As New List(Of String)()

        Try
            Using httpClient As New HttpClient()
                ' A new client is made per call and based on myUrl, so the relative path below
                ' resolves against it, with JSON requested.
                httpClient.BaseAddress = New Uri(myUrl)
                httpClient.DefaultRequestHeaders.Accept.Clear()
                httpClient.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))

                ' Get overdue agreements
                Dim response As String = Await httpClient.GetStringAsync("AgreementList/getAgreementListByOverDue")
                ' Deserializing a JSON null yields Nothing, which the next check skips.
                Dim agreements As List(Of AgreementList) = JsonConvert.DeserializeObject(Of List(Of AgreementList))(response)

                If agreements IsNot Nothing AndAlso agreements.Count > 0 Then
                    For Each agreement In agreements
                        ' Built in the same plate, brand, model order as the caller's identifier;
                        ' the comparison is exact, case-sensitive string equality.
                        Dim equipID As String = String.Format("{0} {1} {2}", agreement.VePlateNr, agreement.VeBrand, agreement.VeModel)

                        ' Only process if this is the equipment we're checking
                        If equipID = equipmentIdentifier Then
                            ' Agreements without a return date cannot be overdue by this rule and
                            ' are skipped.
                            If agreement.ReturnDate.HasValue Then
                                ' Check if this agreement's end date overlaps with our selected time
                                Dim agreementEndDate As DateTime = agreement.ReturnDate.Value
                                ' The overdue span runs from the due return time to now, so an
                                ' unreturned agreement is treated as holding the equipment up to
                                ' the current moment.
                                Dim agreementCurrentDate As DateTime = Now()

                                ' Check for overlap - this logic works with the fact that the pickup date has already passed
                                If IsTimeOverlap(startTime, endTime, agreementEndDate, agreementCurrentDate) Then
                                    ' Whole hours from the due time to now; for example, due at
                                    ' 10:00 with the time now 15:00 gives 5.
                                    Dim hoursOverdue As Integer = CInt(DateDiff("h", agreementEndDate, agreementCurrentDate))
                                    Dim conflictMsg As String = String.Format("• Overdue Contract {0}: Should have returned at {1:yyyy-MM-dd HH:mm} (Currently {2} hours overdue) - Customer: {3} {4}",
                                                                           agreement.AgreementNr, agreementEndDate, hoursOverdue, agreement.Fname, agreement.Lname)
                                    conflicts.Add(conflictMsg)
                                End If
                            End If
                        End If
                    Next
                End If
            End Using
        Catch ex As Exception
            ' A failed request or parse is written to debug output and passed on, so the caller
            ' treats the check as failed.
            Debug.WriteLine($"Error in CheckOverDueConflicts: {ex.Message}")
            Throw
        End Try

        ' An empty list means no overdue agreement on this equipment overlaps the period.
        Return conflicts
    End Function
End Class
