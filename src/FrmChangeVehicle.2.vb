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
            LoadFormData()
            Await InitializeAppointmentsAsync()
        Catch ex As Exception
            ShowError("frmChangeVehicle_Load", ex)
        End Try
    End Sub

    Private Async Function InitializeAppointmentsAsync() As Task
        Try
            Cursor = Cursors.WaitCursor
            Await FillResources1(SchedulerDataStorage1, 7)
            ConfigureAppointmentMappings()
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

    Private Async Function LoadAllEventsAsync(eventList As CustomEventList) As Task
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

    Private Async Function FillResourcesBase(storage As SchedulerDataStorage, url As String) As Task
        Try
            ' Storage and cache are cleared together so they stay in step. If the request fails
            ' afterwards, both stay empty.
            storage.Resources.Items.Clear()
            resourceCache.Clear() ' Clear cache when resources are reset

            Using client As HttpClient = CreateHttpClient()
                Dim json As String = Await client.GetStringAsync(url)
                Dim rsho As List(Of QclbkEQ) = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of QclbkEQ))(json)
                If rsho IsNot Nothing Then
                    For Each item In rsho
                        ' The same text is used as resource id and caption, e.g. serial "A12",
                        ' brand "Ford", model "Transit" gives "A12 Ford Transit".
                        Dim resourceName As String = $"{item.SerialNumber} {item.Brand} {item.Model}"
                        Dim staff1 As Resource = storage.CreateResource(resourceName, resourceName)
                        storage.Resources.Items.Add(staff1)
                        ' A repeated name still adds a second resource, but the cache keeps only
                        ' the first.
                        If Not resourceCache.ContainsKey(resourceName) Then
                            resourceCache.Add(resourceName, staff1)
                        End If
                    Next
                End If
            End Using
        Catch ex As Exception
            ShowError("FillResourcesBase", ex)
        End Try
    End Function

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

    Private Async Function FillResourcesType(storage As SchedulerDataStorage, count As Integer, sType As String) As Task
        If String.IsNullOrEmpty(sType) Then
            Exit Function
        End If
        Await FillResourcesBase(storage, $"QCLBK/getQclbkEQByTypelist{sType}")
    End Function

    Private Async Function FillResourcesLocation(storage As SchedulerDataStorage, count As Integer, sCK As String) As Task
        If String.IsNullOrEmpty(sCK) Then
            Exit Function
        End If
        Await FillResourcesBase(storage, $"QCLBK/getQclbkEQByLocalist{sCK}")
    End Function

End Class
