' Replacement for drabeDex's web API server, written from what the client code (src/) expects.
' Core: HttpListener, routing, request parsing. Routes live in one file per resource (classes inheriting Resource).
Imports System.Configuration
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public MustInherit Class Resource
    Public MustOverride Sub Register(a As ApiServer)
End Class

Public Class Part
    Public Name, File As String, Data As Byte()
End Class

Public Class Req
    Public V, Query As String, Db As Store, B As JToken = New JObject, Files As New List(Of Part)

    Public Function Q(n As String) As String
        For Each kv In Query.Split("&"c)
            If kv.StartsWith(n & "=", StringComparison.OrdinalIgnoreCase) Then Return Uri.UnescapeDataString(kv.Substring(n.Length + 1))
        Next
        Return ""
    End Function

    Public Function Match(c As String, f As String) As List(Of JObject)
        Return Db.Where(c, Function(x) Eq(S(x, f), V))
    End Function

    Public Function Contain(c As String, f As String) As List(Of JObject)
        Return Db.Where(c, Function(x) Has(S(x, f), V))
    End Function

    Public Function Add(c As String) As JObject
        Return Db.Add(c, B)
    End Function

    Public Function Del(c As String, f As String) As Integer
        Return Db.Delete(c, Function(x) Eq(S(x, f), V))
    End Function

    Public Function Upd(c As String, f As String) As JObject
        Return Db.Merge(c, Db.Find(c, f, If(V <> "", V, S(B, f))), B)
    End Function
End Class

Public Class ApiServer
    Public ReadOnly Db As Store
    Private ReadOnly L As New HttpListener
    Private ReadOnly Routes As New List(Of Tuple(Of String, String, Func(Of Req, Object)))

    Private Sub New(dataFile As String)
        Db = New Store(dataFile)
        For Each t In GetType(ApiServer).Assembly.GetTypes()
            If t.IsSubclassOf(GetType(Resource)) Then CType(Activator.CreateInstance(t), Resource).Register(Me)
        Next
    End Sub

    Public Shared Function Start(port As Integer, dataFile As String) As ApiServer
        Dim a As New ApiServer(dataFile)
        a.L.Prefixes.Add($"http://127.0.0.1:{port}/")
        a.L.Start()
        Dim th As New Threading.Thread(Sub()
                                           Try
                                               Do : a.Serve(a.L.GetContext()) : Loop
                                           Catch
                                           End Try
                                       End Sub) With {.IsBackground = True}
        th.Start()
        Return a
    End Function

    Public Sub [Stop]()
        L.Close()
    End Sub

    Public Sub Map(verb As String, path As String, h As Func(Of Req, Object))
        Routes.Add(Tuple.Create(verb, path, h))
    End Sub

    Private Sub Serve(c As HttpListenerContext)
        Dim q = c.Request, o As Object = Nothing, code = 200
        Try
            Dim raw = q.RawUrl, i = raw.IndexOf("?"c)
            Dim p = Uri.UnescapeDataString(If(i < 0, raw, raw.Substring(0, i))).Trim("/"c)
            Dim rt = Routes.Where(Function(x) Eq(x.Item1, q.HttpMethod) AndAlso p.StartsWith(x.Item2, StringComparison.OrdinalIgnoreCase)).
                OrderByDescending(Function(x) x.Item2.Length).FirstOrDefault()
            If rt Is Nothing Then Throw New FileNotFoundException()
            Dim v = p.Substring(rt.Item2.Length)
            Dim r As New Req With {.V = If(v.StartsWith("/"), v.Substring(1), v), .Query = If(i < 0, "", raw.Substring(i + 1)), .Db = Db}
            Dim ms As New MemoryStream
            q.InputStream.CopyTo(ms)
            Dim ct = If(q.ContentType, "")
            If ct.Contains("multipart") Then
                Dim l1 = Encoding.GetEncoding(28591), bd = "--" & Regex.Match(ct, "boundary=""?([^"";]+)").Groups(1).Value
                For Each sg In l1.GetString(ms.ToArray()).Split({bd}, StringSplitOptions.None)
                    Dim h = sg.IndexOf(vbCrLf & vbCrLf)
                    If h < 0 Then Continue For
                    Dim hd = sg.Substring(0, h), bs = l1.GetBytes(sg.Substring(h + 4, Math.Max(0, sg.Length - h - 6)))
                    Dim pt As New Part With {.Name = Regex.Match(hd, "[; ]name=""?([^"";\r\n]*)").Groups(1).Value,
                        .File = Regex.Match(hd, "[; ]filename=""?([^"";\r\n]*)").Groups(1).Value, .Data = bs}
                    If pt.File = "" Then r.B(pt.Name) = Encoding.UTF8.GetString(bs) Else r.Files.Add(pt)
                Next
            ElseIf ms.Length > 0 Then
                r.B = Store.Parse(Encoding.UTF8.GetString(ms.ToArray()))
            End If
            SyncLock Db
                o = rt.Item3(r)
            End SyncLock
        Catch ex As Exception When TypeOf ex Is FileNotFoundException OrElse TypeOf ex Is KeyNotFoundException
            code = 404
        Catch ex As Exception
            code = 500 : o = ex.Message
        End Try
        Try
            Dim bytes = If(TryCast(o, Byte()), Encoding.UTF8.GetBytes(JsonConvert.SerializeObject(o)))
            c.Response.StatusCode = code
            c.Response.ContentType = If(TypeOf o Is Byte(), "image/jpeg", "application/json; charset=utf-8")
            c.Response.ContentLength64 = bytes.Length
            c.Response.OutputStream.Write(bytes, 0, bytes.Length)
            c.Response.Close()
        Catch
        End Try
    End Sub
End Class

Module Program
    Sub Main(args As String())
        Dim port = CInt(If(args.Length > 0, args(0), If(ConfigurationManager.AppSettings("Port"), "5000")))
        Dim s = ApiServer.Start(port, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, If(args.Length > 1, args(1), "data.json")))
        Console.WriteLine($"drabeDex.Api listening on http://127.0.0.1:{port}/")
        If Console.ReadLine() Is Nothing Then Threading.Thread.Sleep(-1)
        s.Stop()
    End Sub
End Module
