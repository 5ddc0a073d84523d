' Sends a new invoice to a web service as JSON and loads a vehicle's make image into the check-in
' form. When no image path is known or the download fails, it falls back to a bundled picture.
' ModelShow looks a vehicle up by name and leaves the last returned image path in TextBox68. It
' then calls ImageShow, which reads that text box, so TextBox68 is the state the two share. Each
' HTTP call builds its own HttpClient on the form's myUrl base address. Three small holder classes
' with Object-typed properties follow.
Imports System.IO
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text
Imports Newtonsoft.Json

Partial Public Class Check_InNew
    Inherits Form


    ''' <summary>
    ''' Posts every argument unchanged as one JSON object whose property names are the anonymous
    ''' type's member names, with invoiceId always sent as 0. A non-success status or an exception,
    ''' such as a bad myUrl or a network error, ends in a message box and is not rethrown. Callers
    ''' therefore cannot tell success from failure.
    ''' </summary>
    Private Async Function AddInvoice(sAgreementNr, sInvoiceNr, sBillto, sAddress, sCell, sEmail, sDateOn, sDescri, sAmount, sPayment, sSubTotal, sCharges, sOthers, sTaxes, sAmountDue, sDeposit, sPayments, sBalanceDue, sETHCharges, sEFuelCharges, sEMCharges, sRenewalCharges) As Task(Of Task)
        Try
            Dim Invoice1 = New With {
        .invoiceId = 0,
        .agreementNr = sAgreementNr,
        .invoiceNr = sInvoiceNr,
        .Billto = sBillto,
        .Address = sAddress,
        .Cell = sCell,
        .Email = sEmail,
        .dateOn = sDateOn,
        .Descri = sDescri,
        .Amount = sAmount,
        .Payment = sPayment,
        .SubTotal = sSubTotal,
        .Charges = sCharges,
        .Others = sOthers,
        .Taxes = sTaxes,
        .AmountDue = sAmountDue,
        .Deposit = sDeposit,
        .Payments = sPayments,
        .BalanceDue = sBalanceDue,
        .ETHCharges = sETHCharges,
        .EFuelCharges = sEFuelCharges,
        .EMCharges = sEMCharges,
        .RenewalCharges = sRenewalCharges
    }

            Dim json As String = JsonConvert.SerializeObject(Invoice1)

            ' 创建一个字符串内容，用于HTTP请求正文
            Dim content As New StringContent(json, Encoding.UTF8, "application/json")

            ' 创建HttpClient对象
            Dim client As New HttpClient()
            ' 设置POST请求的URL
            client.BaseAddress = New Uri(myUrl)

            ' 发送POST请求
            Dim response As HttpResponseMessage = Await client.PostAsync("Invoice/addInvoice", content)

            ' 如果响应成功
            If response.IsSuccessStatusCode Then
                ' 读取响应数据
                Dim responseData As String = Await response.Content.ReadAsStringAsync()
            Else
                ' 如果请求失败，显示错误消息
                MessageBox.Show("Error: " & response.StatusCode)
            End If

        Catch ex As Exception
            ' 处理异常
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function

    Private Async Function ModelShow(sName As String) As Task(Of Task)

        TextBox68.Text = ""

        Dim http As HttpClient = New HttpClient()
        http.BaseAddress = New Uri(myUrl)
        ' 添加 json 报头 
        http.DefaultRequestHeaders.Accept.Clear()
        http.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))
        ' The escaped name is appended directly after the route text with no separator or query
        ' key, e.g. sName "A B" requests Vehicle/getVeByVeNameA%20B.
        Dim strResult As String = Await http.GetStringAsync(String.Format("Vehicle/getVeByVeName{0}", Uri.EscapeDataString(sName)))

        Dim vehicles = JsonConvert.DeserializeObject(Of List(Of Vehicle))(strResult)

        ' If several vehicles match, only the last one's image path survives. An empty list leaves
        ' TextBox68 empty, which sends ImageShow to the fallback picture.
        For Each ve In vehicles

            TextBox68.Text = ve.VehicleMakeImage
        Next

        ' Must come after the loop because ImageShow reads its path from TextBox68 rather than
        ' taking a parameter.
        ImageShow()

    End Function

    Private Async Function ImageShow() As Task(Of Task)

        If TextBox68.Text <> "" Then
            Dim http As HttpClient = New HttpClient()
            http.BaseAddress = New Uri(myUrl)
            ' The text box value goes out as the escaped fileroad query parameter, and a
            ' successful response body is read as image bytes.
            Dim response As HttpResponseMessage = Await http.GetAsync("VehicleType?fileroad=" & Uri.EscapeDataString(TextBox68.Text))

            If response.IsSuccessStatusCode Then
                Dim imageStream As Stream = Await response.Content.ReadAsStreamAsync()
                ' An image made by Image.FromStream needs its stream to stay open for as long as
                ' the image is used, so the stream is left undisposed here.
                PictureBox2.Image = Image.FromStream(imageStream)
            Else

                ' Fallback picture in the MakeImage folder beside the executable; the same file is
                ' shown when TextBox68 is empty.
                Dim sPath As String = Path.Combine(Application.StartupPath, "MakeImage", "20240409103048.jpg")

                PictureBox2.Image = Image.FromFile(sPath)

            End If

        Else

            Dim sPath As String = Path.Combine(Application.StartupPath, "MakeImage", "20240409103048.jpg")

            PictureBox2.Image = Image.FromFile(sPath)

        End If


    End Function

    Private Async Sub Button6_LostFocus(sender As Object, e As EventArgs) Handles Button6.LostFocus

        ' Reloads the form's data each time Button6 loses focus.
        Await Me.RefreshFormData()

    End Sub

End Class

''' <summary>
''' Holds an ID and an MC value in untyped Object fields. In each accessor, both branches of the
''' IsReference test do the same thing, so any value, including Nothing, is stored and returned
''' unchanged.
''' </summary>
Public Class CK

    Dim mvarID
    Dim mvarMC

    Property ID()
        Get
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(vData)
            ' VB's And does not short-circuit, so the TypeOf test always runs; either outcome
            ' stores vData as is.
            If IsReference(vData) And Not TypeOf vData Is String Then
                mvarID = vData
            Else
                mvarID = vData
            End If
        End Set
    End Property

    Property MC()
        Get
            If IsReference(mvarMC) Then
                MC = mvarMC
            Else
                MC = mvarMC
            End If
        End Get
        Set(vData)
            If IsReference(vData) And Not TypeOf vData Is String Then
                mvarMC = vData
            Else
                mvarMC = vData
            End If
        End Set
    End Property
End Class

''' <summary>
''' Same untyped ID and MC holder shape as CK, with identical accessor behaviour.
''' </summary>
Public Class CPLX

    Dim mvarID
    Dim mvarMC

    Property ID()
        Get
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(vData)
            If IsReference(vData) And Not TypeOf vData Is String Then
                mvarID = vData
            Else
                mvarID = vData
            End If
        End Set
    End Property

    Property MC()
        Get
            If IsReference(mvarMC) Then
                MC = mvarMC
            Else
                MC = mvarMC
            End If
        End Get
        Set(vData)
            If IsReference(vData) And Not TypeOf vData Is String Then
                mvarMC = vData
            Else
                mvarMC = vData
            End If
        End Set
    End Property
End Class

''' <summary>
''' Like CK, but with a third untyped value, CPLXID, stored and returned the same way.
''' </summary>
Public Class CPMC

    Dim mvarID
    Dim mvarCPLXID
    Dim mvarMC

    Property ID()
        Get
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(vData)
            If IsReference(vData) And Not TypeOf vData Is String Then
                mvarID = vData
            Else
                mvarID = vData
            End If
        End Set
    End Property

    Property CPLXID()
        Get
            If IsReference(mvarCPLXID) Then
                CPLXID = mvarCPLXID
            Else
                CPLXID = mvarCPLXID
            End If
        End Get
        Set(vData)
            If IsReference(vData) And Not TypeOf vData Is String Then
                mvarCPLXID = vData
            Else
                mvarCPLXID = vData
            End If
        End Set
    End Property

    Property MC()
        Get
            If IsReference(mvarMC) Then
                MC = mvarMC
            Else
                MC = mvarMC
            End If
        End Get
        Set(vData)
            If IsReference(vData) And Not TypeOf vData Is String Then
                mvarMC = vData
            Else
                mvarMC = vData
            End If
        End Set
    End Property
End Class
