''' <summary>
''' Changes the signed-in user's password. The user name comes from LoginForm.Label6. The new
''' password must be non-empty and typed twice the same. The old password is then compared with the
''' stored one for that user, taken from the full employee list, before the new one is sent by PUT.
''' </summary>
Public Class frmPassword
    Private Sub frmPassword_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label2.Text = LoginForm.Label6.Text
    End Sub

    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox2.Text = "" Then
            MsgBox("The new password cannot be empty", 64, "Message")
            Exit Sub
        End If
        If TextBox2.Text <> TextBox3.Text Then
            MsgBox("The two new passwords are not the same", 64, "Message")
            Exit Sub
        End If
        Try
            ' Appending "" turns a Nothing user name into an empty string before the comparison.
            ' Find returns the first match, or Nothing if there is none.
            Dim emp = (Await GetList(Of Employee)("Employee/getemployeelist")).Find(Function(x) x.UserN & "" = LoginForm.Label6.Text)
            ' An unknown user and a wrong old password give the same message.
            If emp Is Nothing OrElse emp.Password & "" <> TextBox1.Text Then
                MsgBox("The old password is wrong", 64, "Message")
                Exit Sub
            End If
            ' Only Password is sent, to a path with the employee ID appended directly.
            Await Send("PUT", "Employee/updateEmployee" & emp.ID, New With {.Password = TextBox2.Text})
            MsgBox("The password has been changed", 64, "Message")
            Close()
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub frmPassword_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Dispose()
    End Sub
End Class
