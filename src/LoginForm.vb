''' <summary>
''' Signs a user in. On load, the location list is fetched into ComboBox1. Login fetches all
''' employees, finds one whose user name and password match the text boxes, copies their powers,
''' name and chosen location into labels, then hides this form and shows frmMain.
''' </summary>
Public Class LoginForm

    Private Async Sub LoginForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ComboBox1.DisplayMember = "RshopName"
            ComboBox1.DataSource = Await GetList(Of frmEmployee.Rshop)("Rshop/getRshoplist")
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Appending "" turns a Nothing field into an empty string before it is compared with
            ' the box text.
            Dim emp = (Await GetList(Of Employee)("Employee/getemployeelist")).Find(Function(x) x.UserN & "" = TextBox1.Text AndAlso x.Password & "" = TextBox2.Text)
            ' The blank-box checks matter because an employee with no user name or password would
            ' otherwise match empty boxes.
            If emp Is Nothing OrElse TextBox1.Text = "" OrElse TextBox2.Text = "" OrElse ComboBox1.Text = "" Then
                MessageBox.Show("Wrong user name, password or location.", "Message")
                Return
            End If
            Label5.Text = emp.Powers & ""
            Label6.Text = emp.UserN
            Label8.Text = ComboBox1.Text
            ' Hide keeps this form and its label values alive, where Close would dispose them.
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
