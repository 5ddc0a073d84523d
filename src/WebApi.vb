Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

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

    ' Fills a ComboBox or ListBox with one field of each record of a list route.
    Async Sub Fill(box As Object, route As String, field As String)
        Try
            Dim list = Await GetList(Of JObject)(route)
            box.Items.Clear()
            For Each x In list
                box.Items.Add(CStr(x.GetValue(field, StringComparison.OrdinalIgnoreCase)))
            Next
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    ' Binds each box to its field of the current record, or (bound False) unbinds and empties them for a new entry.
    ' The grid shows the boxes' fields under the captions of their labels; it is bound afresh, as Mono builds no columns
    ' for a list that bs gets after the grid was bound to it.
    Sub Bind(bs As BindingSource, grid As DataGridView, boxes As Control(), fields As String(), labels As Control(), Optional bound As Boolean = True)
        For i = 0 To boxes.Length - 1
            boxes(i).DataBindings.Clear()
            If bound Then boxes(i).DataBindings.Add(If(TypeOf boxes(i) Is DateTimePicker, "Value", "Text"), bs, fields(i), True) Else boxes(i).Text = ""
        Next
        grid.DataSource = Nothing
        grid.DataSource = bs
        For Each col As DataGridViewColumn In grid.Columns
            Dim i = Array.FindIndex(fields, Function(f) String.Equals(f, col.DataPropertyName, StringComparison.OrdinalIgnoreCase))
            col.Visible = i >= 0
            If col.Visible Then col.HeaderText = labels(i).Text
        Next
    End Sub

    ' The boxes' values as a record to send: dates from the pickers, text from the rest.
    Function Record(boxes As Control(), fields As String()) As Dictionary(Of String, Object)
        Dim r As New Dictionary(Of String, Object)
        For i = 0 To boxes.Length - 1
            r(fields(i)) = If(TypeOf boxes(i) Is DateTimePicker, CType(boxes(i), DateTimePicker).Value, boxes(i).Text)
        Next
        Return r
    End Function
End Module
