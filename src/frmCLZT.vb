Public Class frmCLZT
    Private Sub frmCLZT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Fill(ListBox1, "BasicInf/CLZT/getClztlist", "mc")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        AddStatus(InputBox("Please enter the status name:", "Input"))
    End Sub

    Friend Async Sub AddStatus(name As String)
        If name = "" Then
            MessageBox.Show("The status name cannot be empty", "Message")
            Return
        End If
        Try
            Await Send("POST", "BasicInf/CLZT/addClzt", New With {.Mc = name})
            Fill(ListBox1, "BasicInf/CLZT/getClztlist", "mc")
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Async Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If ListBox1.SelectedItem Is Nothing Then
            MessageBox.Show("Please choose a status", "Message")
            Return
        End If
        Try
            Await Send("DELETE", "BasicInf/CLZT/deleteClzt" & ListBox1.SelectedItem)
            Fill(ListBox1, "BasicInf/CLZT/getClztlist", "mc")
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub
End Class
