' Defines the record shapes this form works with as nested classes of auto-properties: rental
' agreements, reservations, repair shops, vehicle types, vehicles, CCLX entries and equipment
' units. It also declares the form-level fields that hold them. Each shape has its own list field,
' and those lists, the HttpClient, the cache timestamp and the expiry setting are state shared by
' the whole form instance. Equipment carries a Newtonsoft.Json attribute, so one of its properties
' uses a different key in JSON.
Imports drabeDex.Form7
Imports System.Data.SqlClient
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json
Imports drabeDex.Form8

Partial Public Class Form7
    Inherits System.Windows.Forms.Form
#Region "FieldDeclaration"
    '*AgreenmentList
    Public Class AgreementList
        Public Property AgreementListId As Decimal
        Public Property AgreementNr As String
        Public Property VeClass As String
        Public Property VeYear As String
        Public Property VeBrand As String
        Public Property VeModel As String
        Public Property VePlateNr As String
        ''' <summary>
        ''' Dates, day counts and amounts are nullable, so a record can hold a missing value as
        ''' Nothing instead of DateTime.MinValue or zero.
        ''' </summary>
        Public Property PickupDate As Nullable(Of DateTime)
        Public Property ReturnDate As Nullable(Of DateTime)
        Public Property Totaldays As Nullable(Of Integer)
        Public Property F1 As Nullable(Of Decimal)
        Public Property MonthRate As String
        Public Property F2 As Nullable(Of Decimal)
        Public Property WeekRate As String
        Public Property F3 As Nullable(Of Decimal)
        Public Property DailyRate As String
        Public Property F4 As Nullable(Of Decimal)
        Public Property HourlyRate As String
        Public Property F5 As Nullable(Of Decimal)
        Public Property ChangesTotal As Nullable(Of Decimal)
        Public Property InvoiceTotal As Nullable(Of Decimal)
        Public Property Status As String
        Public Property Eth As String
        Public Property Ethcharges As Nullable(Of Decimal)
        Public Property OtherCharges As Nullable(Of Decimal)
        Public Property RenewalCharges As Nullable(Of Decimal)
        Public Property Renewal As String
        Public Property BeforeRenewalDate As Nullable(Of DateTime)
        Public Property RenewalDescription As String
        Public Property Fname As String
        Public Property Lname As String
    End Class
    
    '*Reservations
    Public Class Reservation
        Public Property ReservationId As Integer
        Public Property ReservationNr As String
        ''' <summary>
        ''' The brackets let the reserved word Class be used as a property name; Year is escaped the
        ''' same way.
        ''' </summary>
        Public Property [Class] As String
        Public Property [Year] As String
        Public Property Make As String
        Public Property Model As String
        Public Property PlateNumber As String
        Public Property Location As String
        ''' <summary>
        ''' Date? is the same type as Nullable(Of DateTime) in AgreementList.
        ''' </summary>
        Public Property PickupDate As Date?
        Public Property ReturnDate As Date?
    End Class
    'Repair Shop
    Public Class Rshop
        Public Property RshopId As Integer
        Public Property RshopName As String
        Public Property Address As String
        Public Property Phone As String
        Public Property Email As String
        Public Property Descri As String
    End Class


    '*Vehicle
    Public Class VehicleType
        Public Property VehicleTypeId As Integer
        Public Property VehicleTypeName As String
    End Class

    Public Class Vehicle
        Public Property VehicleId As Integer
        Public Property VehicleName As String
        Public Property VehicleTypeName As String
        Public Property VehicleMakeImage As String
    End Class


    Public Class CCLX
        Public Property ID As Integer
        Public Property MC As String
    End Class

    ' An equipment unit (QCLBK); its location Ck is also read as RespondingOffice.
    Public Class Equipment
        Public Property SerialNumber As String
        Public Property Brand As String
        Public Property Model As String
        ''' <summary>
        ''' Newtonsoft.Json reads and writes this property under the key "Dtype", so JSON carrying a
        ''' "Type" key will not fill it.
        ''' </summary>
        <JsonProperty("Dtype")> Public Property Type As String
        Public Property CK As String
        ''' <summary>
        ''' This property has no setter and no storage of its own. It always returns the current CK,
        ''' so it changes whenever CK changes, and Newtonsoft.Json ignores it when deserializing.
        ''' </summary>
        Public ReadOnly Property RespondingOffice As String
            Get
                Return CK
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The client is created once with the form and kept in a field, so the same instance can serve
    ''' repeated requests.
    ''' </summary>
    Private httpClient As New HttpClient
    ''' <summary>
    ''' This holds DateTime.MinValue until it is assigned.
    ''' </summary>
    Private cacheTime As DateTime
    Private cacheExpiryMinutes As Integer = 5
    Private allEquipment As List(Of Equipment)
    ''' <summary>
    ''' Both names are declared as List(Of AgreementList). Like every list field here, each one is
    ''' Nothing until it is assigned.
    ''' </summary>
    Private allOverdueAgreements, allBookedAgreements As List(Of AgreementList)
    Private allReservations As List(Of Reservation)
    Private allVehicleTypes As List(Of VehicleType)
    Private allVehicles As List(Of Vehicle)
    Private allRshops As List(Of Rshop)
    Private allCclx As List(Of CCLX)
#End Region
End Class
