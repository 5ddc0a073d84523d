' Loads the equipment list from a web service, caches it, and turns it into scheduler resources
' for a DevExpress scheduler. On form load the filter combo boxes are filled first, then the
' resource list, then appointment mappings are set before the event list is bound. Each filter
' method clears the storage's resources, awaits LoadAllData, and adds one resource per matching
' item in the shared allEquipment list. Editing any of the four combo boxes rebuilds the resources
' through FillResourcesByFilters.
Imports DevComponents.DotNetBar.SuperGrid
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json
Imports System.Web
Imports DevExpress.XtraScheduler

Partial Public Class Form7
    Inherits Form

    ' LoadAllData with caching
    Private Async Function LoadAllData() As Task
        ' The cache counts as fresh only when data exists and was stamped within the expiry
        ' window. For example, with a five-minute expiry, a call four minutes after the last load
        ' returns at once, while a call six minutes after reloads.
        If cacheTime > DateTime.Now.AddMinutes(-cacheExpiryMinutes) AndAlso allEquipment IsNot Nothing Then
            Return
        End If

        Try
            ' All following requests resolve relative paths against this base address and accept
            ' JSON.
            httpClient.BaseAddress = New Uri(myUrl)
            httpClient.DefaultRequestHeaders.Accept.Clear()
            httpClient.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))

            ' Fetch all necessary data
            Dim tasks = New List(Of Task)
            ' The request runs on a thread-pool thread. Task.WhenAll rethrows a failure, so
            ' cacheTime is stamped only when it completed, and a failed load is retried on the
            ' next call.
            tasks.Add(Task.Run(Function() GetEquipmentDataAsync()))

            ' Wait for all tasks to be completed
            Await Task.WhenAll(tasks)

            ' Update the cache time
            cacheTime = DateTime.Now
        Catch ex As Exception
            ' Handle exceptions
            MessageBox.Show($"Error loading data: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    Private Async Function GetEquipmentDataAsync() As Task
        Using client = CreateHttpClient()
            ' The downloaded list replaces allEquipment as a whole. Every filter method reads that
            ' field after awaiting LoadAllData.
            allEquipment = JsonConvert.DeserializeObject(Of List(Of Equipment))(Await client.GetStringAsync("QCLBK/getQclbkEQlist"))
        End Using
    End Function

    Private Async Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Filters are filled first and resources second, so the resource list is built from
            ' the combo values already in place.
            Await FillFilters(ComboBox1, ComboBox2, ComboBox3, ComboBox4)
            Await FillResourcesByFilters()
            ' Mappings are configured before the event list becomes the data source, so
            ' appointments are bound with the right fields.
            ConfigureAppointmentMappings(SchedulerDataStorage1)
            Dim eventList As New CustomEventList
            Await LoadAllEventsAsync(eventList)
            SchedulerDataStorage1.Appointments.DataSource = eventList
        Catch ex As Exception
            ' All load steps share this one handler, so a failure skips whatever steps remain.
            ShowError("Form7_Load", ex)
        End Try
    End Sub

    Private Async Sub ComboBox_TextChanged(sender As Object, e As EventArgs) Handles ComboBox1.TextChanged, ComboBox2.TextChanged, ComboBox3.TextChanged, ComboBox4.TextChanged
        ' Fires for each of the four boxes, so every edit rebuilds the resource list.
        Await FillResourcesByFilters()
    End Sub

    Private Async Function FillResources1(storage As SchedulerDataStorage, count As Integer) As Task
        Try
            ' Resources are cleared before the load, so a failed load leaves the scheduler with no
            ' resources.
            storage.Resources.Items.Clear()
            Await LoadAllData()


            If allEquipment IsNot Nothing Then
                For Each qc In allEquipment
                    ' The caption joins serial number, brand and model with single spaces, for
                    ' example "S1 B2 M3", and the same text serves as resource id and caption.
                    Dim itemName As String = qc.SerialNumber & Space(1) & qc.Brand & Space(1) & qc.Model
                    storage.Resources.Items.Add(storage.CreateResource(itemName, itemName))
                Next
            End If
        Catch ex As Exception
            ' The error is shown and swallowed, so the awaiting caller carries on.
            MessageBox.Show($"Error in FillResources1: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    Private Async Function FillResourcesBrand(storage As SchedulerDataStorage, count As Integer, sBrand As String) As Task
        Try
            ' An empty brand returns before clearing, so the scheduler keeps its current
            ' resources.
            If String.IsNullOrEmpty(sBrand) Then Return

            storage.Resources.Items.Clear()
            Await LoadAllData() ' Ensure data is loaded asynchronously

            If allEquipment IsNot Nothing Then
                ' Uses VB string equality, so the Option Compare setting decides how case is
                ' matched.
                Dim brandEquipment = allEquipment.Where(Function(q) q.Brand = sBrand)
                For Each qc In brandEquipment
                    Dim itemName As String = qc.SerialNumber & Space(1) & qc.Brand & Space(1) & qc.Model
                    storage.Resources.Items.Add(storage.CreateResource(itemName, itemName))
                Next
            End If
        Catch ex As Exception
            MessageBox.Show($"Error in FillResourcesBrand: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    Private Async Function FillResourcesType(storage As SchedulerDataStorage, count As Integer, sType As String) As Task
        Try
            ' An empty type leaves the existing resources untouched.
            If String.IsNullOrEmpty(sType) Then Return

            storage.Resources.Items.Clear()
            Await LoadAllData() ' Ensure data is loaded asynchronously

            If allEquipment IsNot Nothing Then
                Dim typeEquipment = allEquipment.Where(Function(q) q.Type = sType)
                For Each qc In typeEquipment
                    Dim itemName As String = qc.SerialNumber & Space(1) & qc.Brand & Space(1) & qc.Model
                    storage.Resources.Items.Add(storage.CreateResource(itemName, itemName))
                Next
            End If
        Catch ex As Exception
            MessageBox.Show($"Error in FillResourcesType: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    Private Async Function FillResourcesLocation(storage As SchedulerDataStorage, count As Integer, sCK As String) As Task
        Try
            ' An empty location value returns early and keeps the current resources.
            If String.IsNullOrEmpty(sCK) Then Return

            storage.Resources.Items.Clear()
            Await LoadAllData() ' Ensure data is loaded asynchronously

            If allEquipment IsNot Nothing Then
                ' Only equipment whose CK equals the chosen value becomes a resource.
                Dim departmentEquipment = allEquipment.Where(Function(q) q.CK = sCK)
                For Each qc In departmentEquipment
                    Dim itemName As String = qc.SerialNumber & Space(1) & qc.Brand & Space(1) & qc.Model
                    storage.Resources.Items.Add(storage.CreateResource(itemName, itemName))
                Next
            End If
        Catch ex As Exception
            MessageBox.Show($"Error in FillResourcesLocation: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
 
End Class
