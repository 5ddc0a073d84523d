Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Data.SqlClient
Imports drabeDex.clX
Imports drabeDex.frmBooking1
Imports Newtonsoft.Json
Imports DevExpress.XtraScheduler
Partial Public Class frmBooking1
    Inherits Form

    Private Async Function DepositMethodShow() As Task
        Try
            ' Sending a GET request to the "Gysly" route
            Dim response As String = Await _httpClient.GetStringAsync("Gysly/getgyslylist")

            ' Deserialize the JSON response to a list of Gysly objects
            Dim gyslyList = JsonConvert.DeserializeObject(Of List(Of Gysly))(response)
            ' The box is cleared only after the request and parsing succeed, so a failed call
            ' keeps the old entries and a repeat call does not duplicate them.
            ComboBox3.Items.Clear()
            ' Output the results to the combo box
            For Each dbr In gyslyList
                ComboBox3.Items.Add(dbr.Mc)
            Next
        Catch ex As Exception
            ShowError("DepositMethodShow", ex)
        End Try
    End Function
    ''' <summary>
    ''' Fills ComboBox2 with its own request; ShowRshopR fills ComboBox1 from the same route.
    ''' </summary>
    Public Async Function ShowRshopP() As Task
        Try
            ' Sending a GET request to the "Rshop" route
            Dim response As String = Await _httpClient.GetStringAsync("Rshop/getRshoplist")

            ' Deserialize the JSON response to a list of Rshop objects
            Dim rshopList = JsonConvert.DeserializeObject(Of List(Of Rshop))(response)
            ComboBox2.Items.Clear()
            ' Output the results to the combo box
            For Each dbr In rshopList
                ComboBox2.Items.Add(dbr.RshopName)
            Next
        Catch ex As Exception
            ShowError("ShowRshopP", ex)
        End Try
    End Function
    Public Async Function ShowRshopR() As Task
        Try
            ' Sending a GET request to the "Rshop" route
            Dim response As String = Await _httpClient.GetStringAsync("Rshop/getRshoplist")

            ' Deserialize the JSON response to a list of Rshop objects
            Dim rshopList = JsonConvert.DeserializeObject(Of List(Of Rshop))(response)
            ComboBox1.Items.Clear()
            ' Output the results to the combo box
            For Each dbr In rshopList
                ComboBox1.Items.Add(dbr.RshopName)
            Next
        Catch ex As Exception
            ShowError("ShowRshopR", ex)
        End Try
    End Function
    Private Async Function ShowByVeName(sName As String) As Task
        ' A null or empty name sends no request and leaves the rate fields unchanged.
        If Not String.IsNullOrEmpty(sName) Then
            Try
                ' Sending a GET request to the "Vehicle" route
                Dim response As String = Await _httpClient.GetStringAsync($"Vehicle/getVeByVeName{Uri.EscapeDataString(sName)}")

                ' Deserialize the JSON response to a list of Vehicle objects
                Dim dbr = JsonConvert.DeserializeObject(Of List(Of Vehicle))(response)

                ' Each match overwrites the fields, so the last vehicle wins; an empty list leaves
                ' the previous values.
                For Each db In dbr
                    ' A missing charge is shown as "0".
                    TextBox19.Text = If(Not String.IsNullOrEmpty(db.DailyHireCharge), db.DailyHireCharge, "0")
                    TextBox22.Text = If(Not String.IsNullOrEmpty(db.MonthHireCharge), db.MonthHireCharge, "0")
                    TextBox16.Text = If(Not String.IsNullOrEmpty(db.Deposit), db.Deposit, "0")
                    TextBox20.Text = If(Not String.IsNullOrEmpty(db.HourHireCharge), db.HourHireCharge, "0")
                    TextBox21.Text = If(Not String.IsNullOrEmpty(db.WeekHireCharge), db.WeekHireCharge, "0")
                Next

            Catch ex As Exception
                ' Errors here go straight to a message box rather than through ShowError.
                MessageBox.Show($"Error loading vehicle data: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Function

    ''' <summary>
    ''' With several matches the last image path wins; with none the previous path stays in
    ''' TextBox33 and is loaded again.
    ''' </summary>
    Private Async Function ModelShow(sName As String) As Task
        Try
            If String.IsNullOrEmpty(sName) Then
                ' This branch clears the path but does not reload the picture.
                TextBox33.Text = ""
            Else
                ' Gửi yêu cầu đến Web API để lấy dữ liệu Vehicle
                Dim response As String = Await _httpClient.GetStringAsync($"Vehicle/getVeByVeName{Uri.EscapeDataString(sName)}")

                ' Chuyển đổi dữ liệu JSON thành danh sách đối tượng Vehicle
                Dim vehicles = JsonConvert.DeserializeObject(Of List(Of Vehicle))(response)

                ' Xử lý dữ liệu Vehicle
                For Each veh In vehicles
                    ' Hiển thị dữ liệu lên giao diện người dùng
                    TextBox33.Text = veh.VehicleMakeImage
                Next

                ' Gọi xử lý hiển thị hình ảnh
                Await ImageShow()
            End If
        Catch ex As Exception
            ShowError("ModelShow", ex)
        End Try
    End Function
    Private Async Function ImageShow() As Task
        Try
            If String.IsNullOrEmpty(TextBox33.Text) Then
                LoadDefaultImage()
            Else
                ' Sử dụng HttpClient để lấy ảnh từ Web API
                Dim response = Await _httpClient.GetAsync("VehicleType?fileroad=" & Uri.EscapeDataString(TextBox33.Text))
                ' A failure status does not throw, so it is checked here and falls back to the
                ' default image.
                If response.IsSuccessStatusCode Then
                    Using imageStream = Await response.Content.ReadAsStreamAsync()
                        Using streamImage = Image.FromStream(imageStream)
                            PictureBox2.Image = New Bitmap(streamImage)
                        End Using
                    End Using
                Else
                    ' Xử lý trường hợp API không trả về hình ảnh thành công
                    LoadDefaultImage()
                End If
            End If
        Catch ex As Exception
            ' Any failure, including unreadable image data, shows the default image and is written
            ' only to debug output.
            LoadDefaultImage()
            Debug.WriteLine($"ImageShow error: {ex.Message}")
        End Try
    End Function
End Class
