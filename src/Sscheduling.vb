Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Web.UI
Imports System.Web
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports System.Data.OleDb

Partial Public Class Sscheduling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Async Sub handlers cannot be awaited, so every exception has to be caught here or it would
    ''' be lost.
    ''' </summary>
    Private Async Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Cursor = Cursors.WaitCursor
            Await LoadAllDataAsync()
        Catch ex As Exception
            MessageBox.Show($"Error in Button2_Click: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Restoring the cursor in Finally means it never stays as a wait cursor after an
            ' error.
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Cursor = Cursors.WaitCursor

            ' The filter boxes are cleared before the reload; Button2 reloads with them as they
            ' are.
            ComboBox1.Text = ""
            ComboBox2.Text = ""
            ComboBox3.Text = ""
            ComboBox4.Text = ""

            Await LoadAllDataAsync()
        Catch ex As Exception
            MessageBox.Show($"Error in Button1_Click: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Any failure is caught silently, so the detail boxes keep their earlier text.
    ''' </summary>
    Private Async Function ShowEquimentByStr(sStr As String) As Task
        Try
            If String.IsNullOrEmpty(sStr) Then
                Return
            End If

            Dim client As New HttpClient()
            client.BaseAddress = New Uri(myUrl)
            client.DefaultRequestHeaders.Accept.Clear()
            client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))

            Dim response = Await client.GetStringAsync($"QCLBK/getQclbkEQByStrlist{sStr}")


            Dim qclbkList As List(Of QclbkEQ) = JsonConvert.DeserializeObject(Of List(Of QclbkEQ))(response)

            ' Only the first match is used; with no match, nothing is overwritten.
            If qclbkList IsNot Nothing AndAlso qclbkList.Count > 0 Then
                Dim qclbk = qclbkList(0)
                TextBox6.Text = qclbk.SerialNumber
                TextBox4.Text = qclbk.Brand
                TextBox5.Text = qclbk.Model
                DescriTextBox.Text = qclbk.Descri
                TextBox9.Text = qclbk.Dtype
                TextBox7.Text = qclbk.Ck
                TextBox8.Text = CStr(qclbk.DOM.Value)
            End If

        Catch ex As Exception
        End Try
    End Function
    Private Async Function ShowByVeName(sName As String) As Task
        Try
            Dim client As HttpClient
            If String.IsNullOrEmpty(sName) Then Exit Function

            client = New HttpClient()
            client.BaseAddress = New Uri(myUrl)
            client.DefaultRequestHeaders.Accept.Clear()
            client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))


            Dim response = Await client.GetStringAsync($"Vehicle/getVeByVeName{sName}")
            Dim vehicleList As List(Of Vehicle) = JsonConvert.DeserializeObject(Of List(Of Vehicle))(response)

            ' The image is cleared before the check, but the rate boxes keep their old values when
            ' no vehicle matches.
            TextBox33.Text = ""

            If vehicleList IsNot Nothing AndAlso vehicleList.Count > 0 Then
                Dim vehicle = vehicleList(0)
                TextBox19.Text = vehicle.DailyHireCharge
                TextBox22.Text = vehicle.MonthHireCharge
                TextBox16.Text = vehicle.Deposit
                TextBox20.Text = vehicle.HourHireCharge
                TextBox21.Text = vehicle.WeekHireCharge
                TextBox33.Text = vehicle.VehicleMakeImage

            End If

        Catch ex As Exception
            MessageBox.Show($"Error in ShowByVeName: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function


    Private Async Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        Try
            ' An empty model writes "0" into the rate boxes without a request.
            If TextBox5.Text = "" Then
                TextBox19.Text = "0"
                TextBox22.Text = "0"
                TextBox16.Text = "0"
                TextBox20.Text = "0"
                TextBox21.Text = "0"
            Else
                ' This fires on every edit. The rates must arrive before RateCalculations runs, so
                ' it is awaited first.
                Await ShowByVeName(TextBox5.Text)

                RateCalculations()
            End If
        Catch ex As Exception
            MessageBox.Show($"Error in TextBox5_TextChanged: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
