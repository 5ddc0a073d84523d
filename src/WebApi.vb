Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json

Module WebApi
    Public Async Function GetList(Of T)(route As String) As Task(Of List(Of T))
        Using client = CreateHttpClient()
            Return JsonConvert.DeserializeObject(Of List(Of T))(Await client.GetStringAsync(route))
        End Using
    End Function

    Public Async Function Send(method As String, route As String, Optional body As Object = Nothing) As Task
        Using client = CreateHttpClient(), request As New HttpRequestMessage(New HttpMethod(method), route)
            If body IsNot Nothing Then request.Content = New StringContent(JsonConvert.SerializeObject(body), Encoding.UTF8, "application/json")
            Dim response = Await client.SendAsync(request)
            If Not response.IsSuccessStatusCode Then Throw New HttpRequestException(CInt(response.StatusCode).ToString())
        End Using
    End Function
End Module
