Imports System.ComponentModel

' The appointments the scheduler storage reads through its mappings (ConfigureAppointmentMappings).
Public Class CustomEventList
    Inherits BindingList(Of CustomEvent)
End Class

Public Class CustomEvent
    Public Property Subject As String
    Public Property OwnerId As Object
    Public Property StartTime As Date
    Public Property EndTime As Date
    Public Property Status As Integer
    Public Property Label As Integer
    Public Property AllDay As Boolean
    Public Property Description As String
    Public Property Location As String
    Public Property RecurrenceInfo As String
    Public Property ReminderInfo As String
    Public Property EventType As Integer

    ' A new event joins the list it is made for.
    Public Sub New(events As CustomEventList)
        events.Add(Me)
    End Sub
End Class
