' Downloads seven reference and agreement lists from a web API through the shared httpClient and
' stores each, deserialized with Newtonsoft.Json, in its own form-level field. The loaders share
' no state besides the client, so callers may await them in any order or together. Each one
' catches every exception and only writes a debug line, so callers cannot tell that a load failed.
Imports Newtonsoft.Json

Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    Private Async Function LoadOverdueAsync() As Task
        Try
            ' The relative path resolves against the client's base address; if none is set,
            ' GetStringAsync throws and the Catch below handles it.
            Dim response = Await httpClient.GetStringAsync("AgreementList/getAgreementListByOverDue")
            ' Assignment happens only after a successful download and parse, so on failure the
            ' field keeps its previous value. A body of literal null sets it to Nothing.
            allOverdueAgreements = JsonConvert.DeserializeObject(Of List(Of AgreementList))(response)
        Catch ex As Exception
            ' Only the message is logged; the stack trace and inner exception are dropped.
            Debug.WriteLine($"Error loading overdue: {ex.Message}")
        End Try
    End Function

    Private Async Function LoadBookingAsync() As Task
        Try
            Dim response = Await httpClient.GetStringAsync("AgreementList/getAgreementListByBook")
            allBookedAgreements = JsonConvert.DeserializeObject(Of List(Of AgreementList))(response)
        Catch ex As Exception
            Debug.WriteLine($"Error loading bookings: {ex.Message}")
        End Try
    End Function

    Private Async Function LoadReservationAsync() As Task
        Try
            Dim response = Await httpClient.GetStringAsync("Reservation/getReservationlist")
            ' The element type differs from the agreement loaders, so this response must match the
            ' Reservation shape.
            allReservations = JsonConvert.DeserializeObject(Of List(Of Reservation))(response)
        Catch ex As Exception
            Debug.WriteLine($"Error loading reservations: {ex.Message}")
        End Try
    End Function

    Private Async Function LoadVehicleTypeAsync() As Task
        Try
            Dim response = Await httpClient.GetStringAsync("VehicleType/getVehicleTypelist")
            allVehicleTypes = JsonConvert.DeserializeObject(Of List(Of VehicleType))(response)
        Catch ex As Exception
            Debug.WriteLine($"Error loading vehicle types: {ex.Message}")
        End Try
    End Function

    Private Async Function LoadVehicleAsync() As Task
        Try
            Dim response = Await httpClient.GetStringAsync("Vehicle/getVehiclelist")
            allVehicles = JsonConvert.DeserializeObject(Of List(Of Vehicle))(response)
        Catch ex As Exception
            Debug.WriteLine($"Error loading vehicles: {ex.Message}")
        End Try
    End Function

    Private Async Function LoadRshopAsync() As Task
        Try
            Dim response = Await httpClient.GetStringAsync("Rshop/getRshoplist")
            allRshops = JsonConvert.DeserializeObject(Of List(Of Rshop))(response)
        Catch ex As Exception
            Debug.WriteLine($"Error loading rshops: {ex.Message}")
        End Try
    End Function

    Private Async Function LoadCclxAsync() As Task
        Try
            ' This path is one segment deeper than the other endpoints, under BasicInf.
            Dim response = Await httpClient.GetStringAsync("BasicInf/CCLX/getCclxlist")
            allCclx = JsonConvert.DeserializeObject(Of List(Of CCLX))(response)
        Catch ex As Exception
            ' As in the other loaders, allCclx is left unchanged when the request fails.
            Debug.WriteLine($"Error loading cclx: {ex.Message}")
        End Try
    End Function

End Class
