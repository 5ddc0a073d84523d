' Fills the booking form's lookup controls from HTTP endpoints on the shared _httpClient: shop
' names into two combo boxes, and for a chosen vehicle name its hire charges into text boxes and
' its image into PictureBox2. The image lookup is two-step: ModelShow writes the vehicle's image
' path into TextBox32, then ImageShow reads that text box and downloads the picture. Failures are
' caught in each method and reported rather than rethrown.
Imports System.Net.Http
Imports Newtonsoft.Json

Partial Public Class frmBooking
    Inherits System.Windows.Forms.Form

#Region "Method"
    Public Async Function ShowRshopP() As Task
        Try
            Dim sResponse As String = Await _httpClient.GetStringAsync("Rshop/getRshoplist")

            Dim lsRshop As List(Of Rshop) = JsonConvert.DeserializeObject(Of List(Of Rshop))(sResponse)

            ' Clearing happens only after the download and JSON parse succeed, so a failed request
            ' leaves the existing entries in place.
            ComboBox2.Items.Clear()
            For Each Rshop In lsRshop
                ComboBox2.Items.Add(Rshop.RshopName)
            Next
        Catch ex As Exception
            Me.ShowError("ShowRshopP", ex)
        End Try

    End Function
    Public Async Function ShowRshopR() As Task
        Try
            Dim sResponse As String = Await _httpClient.GetStringAsync("Rshop/getRshoplist")

            Dim lsRshop As List(Of Rshop) = JsonConvert.DeserializeObject(Of List(Of Rshop))(sResponse)

            ' Same request and handling as ShowRshopP; only the target combo box and the error
            ' label differ.
            ComboBox1.Items.Clear()
            For Each Rshop In lsRshop
                ComboBox1.Items.Add(Rshop.RshopName)
            Next
        Catch ex As Exception
            Me.ShowError("ShowRshopR", ex)
        End Try

    End Function


    Private Async Function ShowByVeName(ByVal sName As String) As Task


        Try
            If Not String.IsNullOrEmpty(sName) Then
                ' The escaped name is appended straight after the route text, e.g. "Van 1" gives
                ' Vehicle/getVeByVeNameVan%201.
                Dim sResponse As String = Await _httpClient.GetStringAsync($"Vehicle/getVeByVeName{Uri.EscapeDataString(sName)}")

                Dim lsVehicle = JsonConvert.DeserializeObject(Of List(Of Vehicle))(sResponse)

                Dim vehicle As Vehicle

                ' Every match writes to the same boxes, so the last vehicle's charges remain; an
                ' empty list leaves the boxes unchanged.
                For Each vehicle In lsVehicle

                    ' A missing or empty charge is shown as "0".
                    TextBox19.Text = If(Not String.IsNullOrEmpty(vehicle.DailyHireCharge), vehicle.DailyHireCharge, "0")
                    TextBox22.Text = If(Not String.IsNullOrEmpty(vehicle.MonthHireCharge), vehicle.MonthHireCharge, "0")
                    TextBox16.Text = If(Not String.IsNullOrEmpty(vehicle.Deposit), vehicle.Deposit, "0")

                    TextBox20.Text = If(Not String.IsNullOrEmpty(vehicle.HourHireCharge), vehicle.HourHireCharge, "0")
                    TextBox21.Text = If(Not String.IsNullOrEmpty(vehicle.WeekHireCharge), vehicle.WeekHireCharge, "0")

                Next


            End If
        Catch ex As Exception
            MessageBox.Show($"Error loading vehicle data: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function

    Private Async Function ModelShow(ByVal sName As String) As Task

        If Not String.IsNullOrEmpty(sName) Then
            Try
                Dim sResponse As String = Await _httpClient.GetStringAsync($"Vehicle/getVeByVeName{Uri.EscapeDataString(sName)}")

                Dim lsVehicle = JsonConvert.DeserializeObject(Of List(Of Vehicle))(sResponse)

                Dim vehicle As Vehicle
                ' The last match's image path wins; an empty list keeps whatever path TextBox32
                ' already held.
                For Each vehicle In lsVehicle

                    TextBox32.Text = vehicle.VehicleMakeImage


                Next

                ' ImageShow reads its path from TextBox32, so it must run after the loop has set
                ' it.
                Await ImageShow()
            Catch ex As Exception
                ShowError("ModelShow", ex)
            End Try
        Else
            ' The path is cleared but ImageShow is not called, so PictureBox2 keeps its current
            ' image.
            TextBox32.Text = ""
        End If
    End Function

    Private Async Function ImageShow() As Task
        Try
            Dim response As HttpResponseMessage
            If Not String.IsNullOrEmpty(TextBox32.Text) Then
                response = Await _httpClient.GetAsync("VehicleType?fileroad=" + Uri.EscapeDataString(TextBox32.Text))

                If response.IsSuccessStatusCode Then
                    Using Stream = Await response.Content.ReadAsStreamAsync()
                        Using img = Image.FromStream(Stream)
                            ' Copying into a new Bitmap lets the stream be disposed, since an
                            ' image from Image.FromStream needs its stream kept open.
                            PictureBox2.Image = New Bitmap(img)
                        End Using

                    End Using
                Else
                    LoadDefaultImage()
                End If
            Else
                LoadDefaultImage()
            End If
        Catch ex As Exception
            ' Any failure, including unreadable image data, falls back to the default image and is
            ' only written to debug output.
            LoadDefaultImage()
            Debug.WriteLine($"ImageShow error: {ex.Message}")
        End Try
    End Function
#End Region

End Class
