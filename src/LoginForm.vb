Imports System.Net.Http
Imports Newtonsoft.Json

Public Class LoginForm

    Private Async Sub LoginForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim client As New HttpClient()
            client.BaseAddress = New Uri(myUrl)
            Dim data = Await client.GetStringAsync("Rshop/getRshoplist")
            ComboBox1.DisplayMember = "RshopName"
            ComboBox1.DataSource = JsonConvert.DeserializeObject(Of List(Of frmEmployee.Rshop))(data)
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim client As New HttpClient()
            client.BaseAddress = New Uri(myUrl)
            Dim data = Await client.GetStringAsync("Employee/getemployeelist")
            Dim emp = JsonConvert.DeserializeObject(Of List(Of Employee))(data).Find(Function(x) x.UserN & "" = TextBox1.Text AndAlso x.Password & "" = TextBox2.Text)
            If emp Is Nothing OrElse TextBox1.Text = "" OrElse TextBox2.Text = "" OrElse ComboBox1.Text = "" Then
                MessageBox.Show("Wrong user name, password or location.", "Message")
                Return
            End If
            Label5.Text = emp.Powers & ""
            Label6.Text = emp.UserN
            Label8.Text = ComboBox1.Text
            Hide()
            frmMain.Show()
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
