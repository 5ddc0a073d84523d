' Edits one vehicle brand record held on a web service at myUrl. On load it fetches the record by
' the name shown in frmCLSZ.Combo1, binds its name, stored image path and id to TextBox5, TextBox1
' and Label1, and shows the stored image or a local default. The user may pick a new picture,
' whose local path goes into TextBox2. Button8 then sends the new name and a derived image path as
' JSON and uploads the file, while Button4 sends both in one multipart request. Label1 must hold
' the id before any save, because every update route ends with it.
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft
Imports Newtonsoft.Json


Public Class frmMakeUpdate
    Public Class VehicleType
        Public Property VehicleTypeId As Integer
        Public Property VehicleTypeName As String
        Public Property MakeImage As String
        Public Property ID As Integer
    End Class
    ''' <summary>
    ''' Neither call is awaited. ShowMakeByName returns at its first Await, so ImageShow runs here
    ''' while TextBox1 is still empty and shows the default picture. ShowMakeByName calls ImageShow
    ''' again once the bindings are set. Errors inside either function stay in its returned task or
    ''' its own Catch, so this Try sees none of them.
    ''' </summary>
    Private Sub frmMakeUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim carType = ShowMakeByName(frmCLSZ.Combo1.Text)
            Dim imagesend = ImageShow()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        OpenFileDialog1.Filter = "Image files (*.png;*.jpeg)|*.png;*.jpeg|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Image.FromFile keeps the file open while the image is alive. Only TextBox2 carries
            ' the path on to the upload handlers.
            PictureBox1.Image = Image.FromFile(OpenFileDialog1.FileName)

            TextBox2.Text = OpenFileDialog1.FileName

        End If
    End Sub
    ''' <summary>
    ''' Creates the folder first if it does not exist, then saves the image under that folder with
    ''' the given file name.
    ''' </summary>
    Public Sub SaveImageToDirectory(image As Image, directoryPath1 As String, fileName As String)
        If Not Directory.Exists(directoryPath1) Then
            Directory.CreateDirectory(directoryPath1)
        End If

        Dim imagePath As String = Path.Combine(directoryPath1, fileName)

        image.Save(imagePath)

    End Sub
    ''' <summary>
    ''' Fills four bytes from the cryptographic generator and reads them as an Int32, so any value,
    ''' negative ones included, can come back.
    ''' </summary>
    Private Shared Function GetRandomSeed() As Integer
        Dim bytes(3) As Byte
        Dim rng = New System.Security.Cryptography.RNGCryptoServiceProvider()
        rng.GetBytes(bytes)
        Return BitConverter.ToInt32(bytes, 0)
    End Function
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' An empty brand name stops the update before anything is sent.
        If TextBox5.Text = "" Then
            MsgBox("Please enter Equipment's Brand", vbOKOnly + vbExclamation, "Message")
            TextBox5.Focus()
            Exit Sub
        End If

        Dim a As String = TextBox5.Text
        Try

            Dim VehicleTypeName As String = TextBox5.Text
            Dim imagePath As String = TextBox2.Text
            ' The record's own ID, the one the request URL ends with.
            Dim VehicleTypeId As String = Me.Label1.Text
            Using client As New HttpClient()
                client.BaseAddress = New Uri(myUrl)

                Dim content As New MultipartFormDataContent()
                content.Add(New StringContent(VehicleTypeId), "VehicleTypeId")
                content.Add(New StringContent(VehicleTypeName), "VehicleTypeName")
                ' This reads TextBox2 as a local file. If it is missing, an exception is thrown
                ' before any request goes out. The part is always named "image.jpg" whatever the
                ' file type.
                content.Add(New StreamContent(File.OpenRead(imagePath)), "image", "image.jpg")

                Dim request As New HttpRequestMessage(HttpMethod.Put, String.Format("VehicleType/updateBrand{0}", Me.Label1.Text))
                request.Content = content
                ' Result blocks the UI thread until the server replies.
                Dim response As HttpResponseMessage = client.SendAsync(request).Result

                If response.IsSuccessStatusCode Then
                    Console.WriteLine("File uploaded successfully!")
                Else
                    Console.WriteLine("Error uploading file.")
                    ' The Catch below shows it, and the form stays open.
                    Throw New HttpRequestException("Error uploading file.")
                End If

            End Using
            ' This line runs only after a success status, because a failure throws into the Catch
            ' first.
            MsgBox("Update completed.", vbOKOnly + vbExclamation, "Message")
            Call Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Call Me.Close()

    End Sub
    ''' <summary>
    ''' The form disposes itself as it closes, so a closed instance is not shown again.
    ''' </summary>
    Private Sub frmMakeUpdate_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        Call Me.Dispose()
    End Sub
    ''' <summary>
    ''' Posts the picked file as a multipart part named "image" to the uploadmodel route. Result
    ''' blocks until the reply comes. On failure it only writes to the console and shows no message.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs)
        Dim imagePath As String = TextBox2.Text
        Dim client As New HttpClient()
        Dim request As New HttpRequestMessage(HttpMethod.Post, myUrl & "vehicleType/uploadmodel")
        Dim content As New MultipartFormDataContent()
        content.Add(New StreamContent(File.OpenRead(imagePath)), "image", "image.jpg")
        request.Content = content
        Dim response As HttpResponseMessage = client.SendAsync(request).Result

        If response.IsSuccessStatusCode Then
            MessageBox.Show("Image uploaded successfully!")
        Else
            Console.WriteLine("Error uploading image")
        End If
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If TextBox5.Text = "" Then
            MsgBox("Please enter Equipment's Brand", vbOKOnly + vbExclamation, "Message")
            TextBox5.Focus()
            Exit Sub
        End If
        ' UpdateType runs until its PUT is in flight and then returns. The file upload below is
        ' sent without waiting for that reply.
        Dim back As Task(Of Task) = UpdateType()

        Dim imagePath As String = TextBox2.Text
        ' With no new picture chosen only the brand is updated.
        If imagePath = "" Then Exit Sub
        ' WebClient.UploadFile sends the file as multipart form data under the field name "file".
        ' It runs synchronously on the UI thread.
        Using client As New WebClient()
            Try
                ' UploadFile throws WebException on a non-success status. Other exceptions, such
                ' as a missing file, are not caught here.
                client.UploadFile(myUrl & "vehicleType/upload2", "POST", imagePath)
                MessageBox.Show("Image uploaded successfully!")
            Catch ex As WebException
                MessageBox.Show("Error uploading image: " & ex.Message)
            End Try
        End Using
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged

    End Sub

    ''' <summary>
    ''' Loads the record for sNM. GetStringAsync throws on a non-success status, which sends control
    ''' to the Catch, where it is only logged.
    ''' </summary>
    Private Async Function ShowMakeByName(ByVal sNM As String) As Task
        Try
            Using client As New HttpClient()
                client.BaseAddress = New Uri(myUrl)
                client.DefaultRequestHeaders.Accept.Clear()
                client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))
                ' The name is escaped and appended straight after the route with no separator.
                Dim result = Await client.GetStringAsync(String.Format("VehicleType/getVehicleTypeByNM{0}", Uri.EscapeDataString(sNM)))
                Dim carTypes As List(Of VehicleType) = JsonConvert.DeserializeObject(Of List(Of VehicleType))(result)
                ' The list becomes the binding source, so the bound controls show its current
                ' item, the first one after loading.
                BindingSource1.DataSource = carTypes
                ' DataBindings.Add throws if the same property is bound twice, so this method is
                ' meant to run once per form instance.
                TextBox5.DataBindings.Add("text", BindingSource1, "VehicleTypeName")
                TextBox1.DataBindings.Add("text", BindingSource1, "MakeImage")
                Label1.DataBindings.Add("text", BindingSource1, "VehicleTypeID")
                Await Task.Delay(100)
                Dim ImagePath As String
                If Not String.IsNullOrEmpty(TextBox1.Text) Then
                    ImagePath = TextBox1.Text
                    If Not ImagePath.StartsWith("http") Then
                        ' Strips one leading slash and leading backslashes, then turns backslashes
                        ' into forward slashes. For example, "\MakeImage\a.jpg" becomes
                        ' "MakeImage/a.jpg".
                        ImagePath = ImagePath.TrimStart("/"c).TrimStart("\"c).Replace("\", "/")
                    End If
                End If

                ' By now TextBox1 holds the bound MakeImage value, so ImageShow can ask the server
                ' for that picture.
                Await ImageShow()
            End Using
        Catch ex As Exception
            Debug.WriteLine($"ShowMakeByName错误: {ex.Message}")
        End Try
    End Function
    ''' <summary>
    ''' Sends a JSON PUT like UpdateType, but with MakeImage set to the local path in TextBox2 as it
    ''' stands. A failure is shown with its status code.
    ''' </summary>
    Private Async Function BrandUpdate() As Task
        Try
            Dim add As String = Module2.myUrl

            Dim imageInfo = New With {.VehicleTypeID = Me.Label1.Text,
                    .VehicleTypeName = Me.TextBox5.Text,
                    .MakeImage = Me.TextBox2.Text
                }

            Dim json As String = JsonConvert.SerializeObject(imageInfo)
            Dim content As New StringContent(json, System.Text.Encoding.UTF8, "application/json")

            Dim client As New HttpClient()
            Dim response As HttpResponseMessage = Await client.PutAsync(add & $"vehicleType/updateBrand{Me.Label1.Text}", content)
            If response.IsSuccessStatusCode Then
                ' 请求成功
                Dim responseContent As String = Await response.Content.ReadAsStringAsync()
            Else
                ' 请求失败
                MessageBox.Show("Error: " & response.StatusCode)
            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Chooses the image source by TextBox1. When it is empty, a file from the MakeImage folder
    ''' under the startup path is shown. Otherwise the stored path is requested from the server.
    ''' </summary>
    Private Async Function ImageShow() As Task(Of Task)
        Try
            If Me.TextBox1.Text = "" Then
                ' 如果TextBox1为空，则显示默认图片
                Dim imagePath As String = Path.Combine(Application.StartupPath, "MakeImage", "20240409103048.jpg")  ' 默认图片的路径
                Me.PictureBox1.Image = Image.FromFile(imagePath)
            Else
                ' 如果TextBox1不为空，则尝试从服务器获取图片
                Dim client As HttpClient = New HttpClient()
                client.BaseAddress = New Uri(myUrl)

                ' The stored path is escaped, as it is sent as a query value.
                Dim response As HttpResponseMessage = Await client.GetAsync("VehicleType?fileroad=" & Uri.EscapeDataString(Me.TextBox1.Text))
                ' A non-success reply leaves the current picture in place. Any exception, such as
                ' a missing default file, is swallowed.
                If response.IsSuccessStatusCode Then
                    Dim responseStream As Stream = Await response.Content.ReadAsStreamAsync()
                    ' 显示从服务器获取的图片
                    Me.PictureBox1.Image = Image.FromStream(responseStream)
                End If
            End If
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Builds the JSON update for the record in Label1 and sends it as a PUT to updateBrand with
    ''' the id appended.
    ''' </summary>
    Private Async Function UpdateType() As Task(Of Task)
        Try
            Dim m As String = Module2.myUrl
            Dim n As String = Me.TextBox1.Text
            ' The new image path keeps the folder part of TextBox1 and swaps in the file name
            ' picked in TextBox2. For example, "MakeImage\old.jpg" and "C:\pics\new.png" give
            ' "MakeImage\new.png". With no picture picked, the old path stays.
            Dim o As String = Mid(n, InStrRev(n, "\") + 1)
            Dim p As Integer = o.Length
            Dim q As String = Me.TextBox1.Text
            Dim r As Char = o
            ' This cuts the file name off n and keeps the folder part with its trailing backslash,
            ' for example "MakeImage\".
            Dim s13 As String = n.Remove(Len(n) - p)
            Dim s15 As String = Me.TextBox2.Text
            Dim s17 As String = Mid(s15, InStrRev(s15, "\") + 1)
            Dim s16 As String = If(s15 = "", n, s13 & s17)

            Dim data = New With {
                .VehicleTypeID = Me.Label1.Text,
                .VehicleTypeName = Me.TextBox5.Text,
                .MakeImage = s16
            }

            Dim jsonData As String = JsonConvert.SerializeObject(data)
            Dim content As StringContent = New StringContent(jsonData, System.Text.Encoding.UTF8, "application/json")

            Dim client As HttpClient = New HttpClient()

            ' The reply body is read on success but not used. Exceptions are shown in a message
            ' box and do not reach Button8_Click.
            Dim response As HttpResponseMessage = Await client.PutAsync(m & $"VehicleType/updateBrand{Me.Label1.Text}", content)
            If response.IsSuccessStatusCode Then
                ' 请求成功
                Dim responseData As String = Await response.Content.ReadAsStringAsync()
            Else
                ' 请求失败
                MessageBox.Show("Error: " & response.StatusCode)
                ' 处理错误
            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function
End Class
