''' <summary>
''' Holds one vehicle record; the hire charges and deposit are typed as text, so callers must parse
''' them before doing arithmetic.
''' </summary>
Public Class Vehicle
    Public Property VehicleId As Integer
    Public Property VehicleName As String
    Public Property VehicleTypeName As String
    Public Property DailyHireCharge As String
    Public Property WeekHireCharge As String
    Public Property MonthHireCharge As String
    Public Property HourHireCharge As String
    Public Property Deposit As String
    Public Property VehicleMakeImage As String
End Class
