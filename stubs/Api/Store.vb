' Part of the replacement for drabeDex's web API server: a generic JSON store of named collections of records.
Imports System.Globalization
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json.Serialization

Friend Module Helpers
    Public Function G(x As JToken, f As String) As JToken
        Return TryCast(x, JObject)?.GetValue(f, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function S(x As JToken, f As String) As String
        Dim t = TryCast(G(x, f), JValue)
        Return If(t Is Nothing, "", Convert.ToString(t.Value, CultureInfo.InvariantCulture))
    End Function

    Public Function N(x As JToken, f As String) As Decimal
        Dim d As Decimal
        Decimal.TryParse(S(x, f), NumberStyles.Any, CultureInfo.InvariantCulture, d)
        Return d
    End Function

    Public Function D(x As JToken, f As String) As Date
        Dim t = TryCast(G(x, f), JValue)
        If t IsNot Nothing AndAlso TypeOf t.Value Is Date Then Return CDate(t.Value)
        Return ToDate(S(x, f))
    End Function

    Public Function ToDate(s As String) As Date
        Dim r As Date
        If Date.TryParse(s, r) OrElse Date.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, r) Then Return r
        Return Date.MaxValue
    End Function

    Public Function InRange(d As Date, v As String) As Boolean
        Dim p = v.Split(","c), a = ToDate(p(0)), b = ToDate(p(p.Length - 1))
        Return d >= a AndAlso d <= If(b.TimeOfDay = TimeSpan.Zero, b.AddDays(1).AddTicks(-1), b)
    End Function

    Public Function Eq(a As String, b As String) As Boolean
        Return String.Equals(a, b, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function Has(a As String, b As String) As Boolean
        Return a.IndexOf(b, StringComparison.OrdinalIgnoreCase) >= 0
    End Function
End Module

Public Class Store
    Public ReadOnly Db As JObject, File, Dir As String
    Private Shared ReadOnly Names As String() = {"fname", "lname", "ethcharges"}
    Private Shared ReadOnly Camel As New CamelCaseNamingStrategy()

    Public Sub New(dataFile As String)
        File = Path.GetFullPath(dataFile)
        Dir = Path.Combine(Path.GetDirectoryName(File), "images")
        Db = CType(Parse(IO.File.ReadAllText(If(IO.File.Exists(File), File, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.json")))), JObject)
    End Sub

    Public Shared Function Parse(s As String) As JToken
        Dim t = JToken.ReadFrom(New JsonTextReader(New StringReader(s)) With {.DateParseHandling = DateParseHandling.DateTimeOffset, .FloatParseHandling = FloatParseHandling.Decimal})
        For Each v In If(TypeOf t Is JContainer, CType(t, JContainer).DescendantsAndSelf(), {t}).OfType(Of JValue).ToList()
            If TypeOf v.Value Is DateTimeOffset Then v.Value = CType(v.Value, DateTimeOffset).DateTime
        Next
        Return t
    End Function

    Public Sub Save()
        IO.File.WriteAllText(File, Db.ToString())
    End Sub

    Public Function T(c As String) As JArray
        If Db(c) Is Nothing Then Db(c) = New JArray()
        Return CType(Db(c), JArray)
    End Function

    Public Function Where(c As String, p As Func(Of JObject, Boolean)) As List(Of JObject)
        Return T(c).OfType(Of JObject).Where(p).ToList()
    End Function

    Public Function Find(c As String, f As String, v As String) As JObject
        Return Where(c, Function(x) Eq(S(x, f), v)).FirstOrDefault()
    End Function

    Public Function Add(c As String, body As JToken) As JObject
        Dim x As New JObject From {{c & "Id", CLng(T(c).Select(Function(o) N(o, c & "Id")).DefaultIfEmpty(0).Max()) + 1}}
        T(c).Add(x)
        Return Merge(c, x, body)
    End Function

    Public Function Merge(c As String, x As JObject, body As JToken) As JObject
        If x Is Nothing Then Throw New KeyNotFoundException()
        For Each p In CType(body, JObject).Properties()
            If Not Eq(p.Name, c & "Id") Then Put(x, p.Name, p.Value)
        Next
        Save()
        Return x
    End Function

    Public Function Delete(c As String, p As Func(Of JObject, Boolean)) As Integer
        Dim l = Where(c, p)
        l.ForEach(Sub(x) x.Remove())
        Save()
        Return l.Count
    End Function

    Public Shared Sub Put(x As JObject, k As String, v As JToken)
        Dim p = x.Properties().FirstOrDefault(Function(q) Eq(q.Name, k))
        If p IsNot Nothing Then p.Value = v Else x(If(Names.FirstOrDefault(Function(n) Eq(n, k)), Camel.GetPropertyName(k, False))) = v
    End Sub

    Public Function Inc(x As JObject, ParamArray fv As Object()) As JObject
        If x Is Nothing Then Throw New KeyNotFoundException()
        For i = 0 To fv.Length - 1 Step 2
            Put(x, fv(i), N(x, fv(i)) + CDec(fv(i + 1)))
        Next
        Save()
        Return x
    End Function

    Public Function SaveFile(name As String, data As Byte()) As String
        Directory.CreateDirectory(Dir)
        IO.File.WriteAllBytes(Path.Combine(Dir, Path.GetFileName(name)), data)
        Return Path.GetFileName(name)
    End Function

    Public Function ReadFile(p As String) As Byte()
        Dim n = p.Replace("\"c, "/"c).TrimStart("/"c), f = Path.Combine(Dir, n)
        If n.Contains("..") OrElse Path.IsPathRooted(n) OrElse Not IO.File.Exists(f) Then f = Path.Combine(Dir, Path.GetFileName(n))
        Return IO.File.ReadAllBytes(f)
    End Function
End Class
