' Keeps a contract-list form in step with what is typed, and caches customer and agreement data
' shared by its handlers. Text-change handlers pass the new text on to the item list, barcode,
' model view and customer picture, and ignore empty text. LoadAllData refills the agreement and
' customer caches in parallel, but only when they are missing or the cache timestamp has expired.
' LoadCustomerImage finds the customer's avatar path and tries the image cache first, then the
' VehicleType endpoint, then a local load, and finally a default image.
Imports Newtonsoft.Json.Linq
Imports AxBARCODEWIZLib
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Serialization
Imports System.Web
Imports System.Net.Http.Headers
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Collections.Concurrent

Partial Public Class frmContractlist
    Inherits Form

    ''' <summary>
    ''' Empty text skips both the item list and the barcode. An error from either step is shown in a
    ''' message box rather than escaping the async event handler.
    ''' </summary>
    Private Async Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        Try


            If Not String.IsNullOrEmpty(TextBox2.Text) Then
                Await ShowItemlist(TextBox2.Text)
                AxBarCodeWiz3.Barcode = TextBox2.Text ' Hiển thị mã vạch ngay khi bắt đầu nhập
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Empty text leaves the current picture unchanged. LoadCustomerImage handles its own errors,
    ''' so no Try is needed here.
    ''' </summary>
    Private Async Sub CustomerNumberTextBox_TextChanged(sender As Object, e As EventArgs) Handles CustomerNumberTextBox.TextChanged
        If Not String.IsNullOrEmpty(CustomerNumberTextBox.Text) Then
            Await LoadCustomerImage(CustomerNumberTextBox.Text)
        End If
    End Sub
    Private Async Sub TextBox50_TextChanged(sender As Object, e As EventArgs) Handles TextBox50.TextChanged
        If Not String.IsNullOrEmpty(TextBox50.Text) Then
            ModelShow(TextBox50.Text)
        End If
    End Sub

    ''' <summary>
    ''' The form title changes before the load starts, so it shows the new mode even while data is
    ''' still arriving.
    ''' </summary>
    Private Async Sub ToolStripButton20_Click(sender As Object, e As EventArgs) Handles ToolStripButton20.Click
        Me.Text = "Contract-Complete"
        Await ShowContractComplete()

    End Sub
    Private Async Function LoadAllData() As Task
        Try

            ' A reload happens when the last load is at least cacheExpiryMinutes old or either
            ' collection is missing. For example, with an expiry of 10 and a load at 9:00, any
            ' call from 9:10 on reloads. The image cache is not part of this check.
            If DateTime.Compare(cacheTime, DateTime.Now.AddMinutes(-cacheExpiryMinutes)) <= 0 OrElse allAgreementNews Is Nothing OrElse allCustomers Is Nothing Then

                ' All four loads run at once on the thread pool, and WhenAll waits for all of
                ' them. If any load throws, the Catch shows the error and cacheTime stays old, so
                ' the next call tries again.
                Dim loadTasks As New List(Of Task)
                loadTasks.Add(Task.Run(Function()
                                           Return LoadAllAgreementNews()
                                       End Function))
                loadTasks.Add(Task.Run(Function()
                                           Return LoadAllCustomers()
                                       End Function))
                loadTasks.Add(Task.Run(Function()
                                           Return LoadAllCustomerImages()
                                       End Function))
                loadTasks.Add(Task.Run(Function()
                                           Return LoadAllCustomerLicenses()
                                       End Function))
                Await Task.WhenAll(loadTasks)
                cacheTime = DateTime.Now
            End If
        Catch ex As Exception
            MessageBox.Show($"Error loading data: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
    Private Async Function LoadAllAgreementNews() As Task
        ' The whole list is replaced by one assignment, so readers see either the old list or the
        ' new one.
        allAgreementNews = Await GetList(Of AgreementNew)("AgreementNew/getByOnRent")
    End Function
    Private Async Function LoadAllCustomers() As Task
        ' The dictionary is built locally and published only once it is complete, so lookups never
        ' see a half-filled cache. Records with a null customerNumber are skipped, and for a
        ' repeated number the last record wins.
        Dim customers As New ConcurrentDictionary(Of String, CustomersModel)
        For Each c In Await GetList(Of CustomersModel)("Customer/getCustomerlist")
            If c.customerNumber IsNot Nothing Then customers(c.customerNumber) = c
        Next
        allCustomers = customers
    End Function
    Private Async Function LoadAllCustomerImages() As Task
        Using client = CreateHttpClient()
            ' This fetches the customer list a second time, separately from LoadAllCustomers.
            ' Paths already cached are skipped, so an image stays cached across refreshes and is
            ' never downloaded again. Failed responses are ignored.
            For Each c In Await GetList(Of CustomersModel)("Customer/getCustomerlist")
                If String.IsNullOrEmpty(c.avatarPath) OrElse allCustomerImages.ContainsKey(c.avatarPath) Then Continue For
                Dim response = Await client.GetAsync("VehicleType?fileroad=" & Uri.EscapeDataString(c.avatarPath))
                ' The MemoryStream is left open because GDI+ needs the source stream to live as
                ' long as an Image created from it.
                If response.IsSuccessStatusCode Then allCustomerImages.TryAdd(c.avatarPath, Image.FromStream(New IO.MemoryStream(Await response.Content.ReadAsByteArrayAsync())))
            Next
        End Using
    End Function
    ' The licence is a field of each customer record, loaded by LoadAllCustomers.
    Private Function LoadAllCustomerLicenses() As Task
        Return Task.CompletedTask
    End Function
    Private Async Function LoadchargesAndFees(key As String, agreementNr As String) As Task
        ' The agreement number is appended directly to the route. The result overwrites any list
        ' already cached for that agreement.
        allChargesTaxes(agreementNr) = Await GetList(Of ChargesTax)($"ChargesTax/getChargesTaxesByAGNR{agreementNr}")
    End Function
    Private Async Function LoadCustomerinforAll(agreementNr As String) As Task
        allAgreementLists(agreementNr) = Await GetList(Of AgreementList)($"AgreementList/getAgreementListByAGNR{agreementNr}")
    End Function
    ' Phương thức load ảnh khách hàng
    Private Async Function LoadCustomerImage(customerNumber As String) As Task
        Try
            If String.IsNullOrEmpty(customerNumber) Then
                LoadDefaultCustomerImage()
                Return
            End If
            ' LoadAllData catches its own errors, so allCustomers can still be Nothing after this
            ' call; the next check handles that case.
            If allCustomers Is Nothing Then
                Await LoadAllData()
            End If
            ' Kiểm tra trong danh sách đã load trước đó
            If allCustomers IsNot Nothing AndAlso allCustomers.ContainsKey(customerNumber) Then
                Dim imagePath = allCustomers(customerNumber).AvatarPath
                If Not String.IsNullOrEmpty(imagePath) Then
                    ' Both text boxes show the same avatar path.
                    TextBox44.Text = imagePath
                    TextBox43.Text = imagePath
                    ' Kiểm tra cache ảnh
                    If allCustomerImages.ContainsKey(imagePath) Then
                        Try
                            ' The picture box gets a clone, so disposing the displayed image later
                            ' never disposes the cached one. The old image is disposed only after
                            ' it has been replaced. A Nothing entry falls through to the download.
                            If allCustomerImages(imagePath) IsNot Nothing Then
                                Dim previousImage As Image = PictureBox1.Image
                                PictureBox1.Image = CType(allCustomerImages(imagePath).Clone(), Image)
                                If previousImage IsNot Nothing Then previousImage.Dispose()
                                Return
                            End If
                        Catch ex As Exception
                            ' Nếu có lỗi với ảnh trong cache, thử tải từ API
                            Dim oldImage As Image = Nothing
                            ' If cloning a damaged cached image fails, its entry is removed so the
                            ' download below can cache a fresh copy.
                            allCustomerImages.TryRemove(imagePath, oldImage)
                        End Try
                    End If

                    Using client As New System.Net.Http.HttpClient()
                        client.BaseAddress = New Uri(myUrl)
                        client.DefaultRequestHeaders.Accept.Clear()
                        client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))

                        Dim requestUri = String.Format("VehicleType?fileroad={0}", Uri.EscapeDataString(imagePath))
                        Dim response = Await client.GetAsync(requestUri)
                        If response.IsSuccessStatusCode Then
                            Using stream = Await response.Content.ReadAsStreamAsync()
                                ' The picture box and the cache each get their own clone, so
                                ' disposing img here leaves both usable after the stream closes.
                                Dim img = Image.FromStream(stream)
                                Dim replacedImage As Image = PictureBox1.Image
                                PictureBox1.Image = CType(img.Clone(), Image)
                                If replacedImage IsNot Nothing Then replacedImage.Dispose()
                                Try
                                    ' TryAdd keeps any entry that another load has already added
                                    ' for this path.
                                    allCustomerImages.TryAdd(imagePath, CType(img.Clone(), Image))
                                Catch ex As Exception
                                End Try
                                img.Dispose()
                            End Using
                        Else
                            ' Any non-success status switches to loading the image from the local
                            ' path.
                            LoadCustomerImageFromLocal(imagePath)
                        End If
                    End Using
                Else
                    LoadDefaultCustomerImage()
                End If
            Else
                LoadDefaultCustomerImage()
            End If
        Catch ex As Exception
            ' Errors only reach the debug output; the user just sees the default image.
            Debug.WriteLine($"Error loading customer image: {ex.Message}")

            LoadDefaultCustomerImage()
        End Try
    End Function

End Class
