' Loads a lease-renewal scheduling form. On Load it fills the scheduler's resources and
' appointments, and on every activation it fetches the selected agreement line from a web API,
' copies its dates into four date pickers and binds the matching equipment. The agreement number,
' line id and serial number are read from text boxes on frmContractlist, so that form must hold
' valid values first. AgreementList is the JSON shape deserialized from the API. isDataLoaded
' becomes True only after both loading steps return without throwing.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Commands
Imports DevExpress.XtraScheduler.Services
Imports drabeDex.Methods
Imports System.Math
Imports DevExpress.XtraEditors.Controls
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports DevExpress.XtraBars.ToastNotifications
Imports System.Diagnostics.Eventing.Reader
Imports Newtonsoft.Json
Imports DevComponents.DotNetBar.Charts
Imports drabeDex.frmFleetList
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraScheduler.Native
Imports DevExpress.Diagram.Core
Partial Public Class frmLeaseRenewalsSscheduling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Newtonsoft fills these properties by name from the API's JSON, and fields missing from the
    ''' JSON stay Nothing.
    ''' </summary>
    Public Class AgreementList
        Public Property AgreementListId As Decimal
        Public Property AgreementNr As String
        Public Property VeClass As String
        Public Property VeYear As String
        Public Property VeBrand As String
        Public Property VeModel As String
        Public Property VePlateNr As String
        Public Property PickupDate As Date?
        Public Property ReturnDate As Date?
        Public Property Totaldays As Integer?
        Public Property F1 As Decimal?
        Public Property MonthRate As String
        Public Property F2 As Decimal?
        Public Property WeekRate As String
        Public Property F3 As Decimal?
        Public Property DailyRate As String
        Public Property F4 As Decimal?
        Public Property HourlyRate As String
        Public Property F5 As Decimal?
        Public Property ChangesTotal As Decimal?
        Public Property InvoiceTotal As Decimal?
        Public Property Status As String
        Public Property CheckoutTime As Date?
        Public Property CheckinTime As Date?
        Public Property Eth As String
        Public Property Ethcharges As Decimal?
        Public Property OtherCharges As Decimal?
        Public Property EventType As String
        Public Property AllDay As String
        Public Property RenewalCharges As Decimal?
        Public Property Renewal As String
        Public Property BeforeRenewalDate As Date?
        Public Property RenewalDescription As String
        Public Property ActionType As String
        Public Property Fname As String
        Public Property Lname As String
    End Class
    ''' <summary>
    ''' Because this is an Async Sub, the Try is the only place its errors are caught. Finally
    ''' restores the cursor whether loading succeeds or fails.
    ''' </summary>
    Private Async Sub frmLeaseRenewalsSscheduling_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor
            Await LoadDataAsync()

            Me.Refresh()

        Catch ex As Exception
            ShowError("frmLeaseRenewalsSscheduling_Load", ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Activated fires each time the form regains focus, so the line and its equipment are fetched
    ''' again each time. CInt throws on non-numeric text, which ends up in ShowError.
    ''' </summary>
    Private Async Sub frmLeaseRenewalsSscheduling_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Try
            Await ShowItemlist(CInt(frmContractlist.TextBox27.Text))
            SetupDateTimePickers()
        Catch ex As Exception
            ShowError("frmLeaseRenewalsSscheduling_Activated", ex)
        End Try
    End Sub

    ' The line being renewed: its original period, whether it was renewed before, and its unit.
    Private Async Function ShowItemlist(agreementListId As Integer) As Task
        Using client = CreateHttpClient()
            ' The agreement number is appended straight after the route text with no separator, so
            ' "A100" gives "AgreementList/getAgreementListByAGNRA100".
            Dim lines = JsonConvert.DeserializeObject(Of List(Of AgreementList))(Await client.GetStringAsync($"AgreementList/getAgreementListByAGNR{frmContractlist.TextBox2.Text}"))
            ' First throws if no returned line has this id, and the caller's Catch reports it.
            Dim line = lines.First(Function(l) l.AgreementListId = agreementListId)
            ' The pickup date goes to pickers 8 and 5 and the return date to 6 and 7. Value throws
            ' if either date came back as Nothing.
            DateTimePicker8.Value = line.PickupDate.Value
            DateTimePicker5.Value = line.PickupDate.Value
            DateTimePicker6.Value = line.ReturnDate.Value
            DateTimePicker7.Value = line.ReturnDate.Value
            Label4.Text = line.Renewal
            ' The equipment query joins plate, brand and model with single spaces. The data source
            ' is replaced before SetupDataBindings runs.
            BindingSource1.DataSource = JsonConvert.DeserializeObject(Of List(Of QclbkEQ))(Await client.GetStringAsync($"QCLBK/getQclbkEQByStrlist{line.VePlateNr} {line.VeBrand} {line.VeModel}"))
            SetupDataBindings()
        End Using
    End Function

    ''' <summary>
    ''' Keeps only equipment whose SerialNumber equals sn exactly.
    ''' </summary>
    Private Function FillResourcesSN(storage As SchedulerDataStorage, count As Integer, sn As String) As Task
        Return FillResourcesBase(storage, "QCLBK/getQclbkEQlist", Function(q) q.SerialNumber = sn)
    End Function

    Private Async Function LoadDataAsync() As Task
        Try
            ' Do any time-consuming calls here, such as:
            Dim AgreementNr As String = frmContractlist.TextBox59.Text
            ' The text of TextBox59 is used as the serial-number filter for the scheduler's
            ' resources.
            Await FillResourcesSN(SchedulerDataStorage1, 7, AgreementNr)
            Await InitializeAppointmentsAsync()
            ' Set IsDataLoaded to True
            isDataLoaded = True

        Catch ex As Exception
            ShowError("LoadDataAsync", ex)
        End Try
    End Function

    Private Async Function InitializeAppointmentsAsync() As Task
        Try
            ' Initialize appointments or custom events if applicable
            ConfigureAppointmentMappings(SchedulerDataStorage1)
            ' Mappings are configured before any data source is assigned. If no events load, the
            ' existing appointment source is left in place.
            Dim Events As New CustomEventList
            Await LoadAllEventsAsync(Events)
            If Events.Count > 0 Then
                ' Rebind the appointments to the scheduler control
                SchedulerDataStorage1.Appointments.DataSource = Events
            End If
        Catch ex As Exception
            ShowError("InitializeAppointmentsAsync", ex)
        End Try
    End Function
End Class
