Imports System.Net
Imports System.Net.Sockets
Imports Newtonsoft.Json.Linq

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of AppFixture)
End Class

' Starts the API replacement on a free port with a fresh data file and points the program's myUrl at it.
Public Class AppFixture
    Implements IDisposable

    Public ReadOnly Server As drabeDex.Api.ApiServer
    Public ReadOnly BaseUrl As String
    Public ReadOnly Messages As New List(Of String)
    ' Answers for the next message boxes (Yes, OK, ...); a box with none queued is closed.
    Public ReadOnly Answers As New Queue(Of DialogResult)
    Private uiControl As Control

    Public Sub New()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim dataFile = IO.Path.Combine(IO.Path.GetTempPath(), $"drabeDex-test-{Guid.NewGuid():N}.json")
        Server = drabeDex.Api.ApiServer.Start(port, dataFile)
        BaseUrl = $"http://127.0.0.1:{port}/"
        drabeDex.Module2.myUrl = BaseUrl
        Dim ready As New Threading.ManualResetEvent(False)
        Dim uiThread As New Threading.Thread(
            Sub()
                uiControl = New Control()
                uiControl.CreateControl()
                Dim closer As New Timer With {.Interval = 100}
                AddHandler closer.Tick, AddressOf CloseMessageBoxes
                closer.Start()
                ready.Set()
                Application.Run()
            End Sub)
        uiThread.IsBackground = True
        uiThread.SetApartmentState(Threading.ApartmentState.STA)
        uiThread.Start()
        ready.WaitOne()
    End Sub

    ' Runs test code on the one thread that owns every form of the program.
    Public Sub Ui(action As Action)
        Dim failure As Exception = Nothing
        uiControl.Invoke(Sub()
                             Try
                                 action()
                             Catch ex As Exception
                                 failure = ex
                             End Try
                         End Sub)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' A message box would wait for a click: record its title and text, then answer or close it.
    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(f.Text & "|" & If(field?.GetValue(f), ""))
                If Answers.Count > 0 Then f.DialogResult = Answers.Dequeue() Else f.Close()
            End If
        Next
    End Sub

    ' Runs action on the calling thread under the named culture, then puts the thread's culture back.
    Public Shared Sub InCulture(name As String, action As Action)
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(name)
        Try
            action()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    ' Pumps the message loop until the condition holds, so async handlers of the forms can finish.
    Public Shared Sub WaitUntil(condition As Func(Of Boolean), Optional seconds As Integer = 15)
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > until Then Throw New TimeoutException("condition not met")
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ' Runs show (the ShowDialog of a form's opener) while another window is open, and close inside the dialog's modal loop
    ' once ready holds (or 15 s on); tells whether that window takes input again afterwards.
    Public Shared Function OpenerEnabledAfter(show As Action, ready As Func(Of Boolean), close As Action) As Boolean
        Dim until = DateTime.Now.AddSeconds(15)
        Using opener As New Form, t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   If Not ready() AndAlso DateTime.Now < until Then Return
                                   t.Stop()
                                   close()
                               End Sub
            opener.Show()
            t.Start()
            show()
            Return opener.Enabled
        End Using
    End Function

    Public Function GetJson(route As String) As JToken
        Using client As New WebClient()
            Return JToken.Parse(client.DownloadString(BaseUrl & route))
        End Using
    End Function

    Public Function SendJson(method As String, route As String, body As Object) As String
        Using client As New WebClient()
            client.Headers(HttpRequestHeader.ContentType) = "application/json; charset=utf-8"
            Return client.UploadString(BaseUrl & route, method, Newtonsoft.Json.JsonConvert.SerializeObject(body))
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Stop()
    End Sub
End Class
