Imports System.Net.Http
Imports DevExpress.XtraScheduler

Partial Public Class frmChangeVehicle
    Inherits System.Windows.Forms.Form
    Class Rshop
        Public Property RshopId As Integer
        Public Property RshopName As String
        Public Property Address As String
        Public Property Phone As String
        Public Property Email As String
        Public Property Descri As String

    End Class
    Private Async Sub frmChangeVehicle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' LoadFormData is an Async Sub and returns at its first Await, so the filter lists
            ' fill while the appointments load, and an error it raises after that point is not
            ' caught by this Try.
            LoadFormData()
            Await InitializeAppointmentsAsync()
        Catch ex As Exception
            ShowError("frmChangeVehicle_Load", ex)
        End Try
    End Sub

    ' The current unit, the rest of the line's period and the filter lists.
    Private Async Sub LoadFormData()
        ' TextBox6 and both pickers copy frmContractlist's current row, where TextBox59 is bound
        ' to VePlateNr and DateTimePicker3 to ReturnDate, so that form must already show the
        ' chosen line.
        TextBox6.Text = frmContractlist.TextBox59.Text
        DateTimePicker2.Value = frmContractlist.DateTimePicker3.Value
        DateTimePicker4.Value = frmContractlist.DateTimePicker3.Value
        Await FillFilters(ComboBox1, ComboBox2, ComboBox3, ComboBox4)
    End Sub

    ''' <summary>
    ''' Resources are filled before mappings are set and events are loaded, and the Finally block
    ''' restores the cursor even when a step throws.
    ''' </summary>
    Private Async Function InitializeAppointmentsAsync() As Task
        Try
            Cursor = Cursors.WaitCursor
            Await FillResources1(SchedulerDataStorage1, 7)
            ConfigureAppointmentMappings(SchedulerDataStorage1)
            Dim eventList As CustomEventList = New CustomEventList()
            Await LoadAllEventsAsync(eventList)
            ' With no events the data source is left as it was, rather than being set to an empty
            ' list.
            If eventList.Count > 0 Then
                SchedulerDataStorage1.Appointments.DataSource = eventList
            End If
        Catch ex As Exception
            ShowError("InitializeAppointmentsAsync", ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' Loads the unfiltered equipment list; count is not passed on, so the 7 from callers has no
    ''' effect.
    ''' </summary>
    Private Async Function FillResources1(storage As SchedulerDataStorage, count As Integer) As Task
        Await FillResourcesBase(storage, "QCLBK/getQclbkEQlist")
    End Function

    Private Async Function FillResourcesBrand(storage As SchedulerDataStorage, count As Integer, sBrand As String) As Task
        ' An empty filter returns early and leaves the current resources untouched.
        If String.IsNullOrEmpty(sBrand) Then
            Exit Function
        End If
        ' The filter value is appended straight onto the path with no separator.
        Await FillResourcesBase(storage, $"QCLBK/getQclbkEQByBrandlist{sBrand}")
    End Function

    ''' <summary>
    ''' An empty type leaves the resources as they were; otherwise the value is appended to the path
    ''' with no separator, as with the brand filter.
    ''' </summary>
    Private Async Function FillResourcesType(storage As SchedulerDataStorage, count As Integer, sType As String) As Task
        If String.IsNullOrEmpty(sType) Then
            Exit Function
        End If
        Await FillResourcesBase(storage, $"QCLBK/getQclbkEQByTypelist{sType}")
    End Function

    ''' <summary>
    ''' sCK is the location filter, which RefreshDataAsync takes from ComboBox2, and it is appended
    ''' to the path the same way.
    ''' </summary>
    Private Async Function FillResourcesLocation(storage As SchedulerDataStorage, count As Integer, sCK As String) As Task
        If String.IsNullOrEmpty(sCK) Then
            Exit Function
        End If
        Await FillResourcesBase(storage, $"QCLBK/getQclbkEQByLocalist{sCK}")
    End Function

End Class
