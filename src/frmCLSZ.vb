Public Class frmCLSZ
    Private Sub frmCLSZ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ShowBrands()
    End Sub

    Private Async Function ShowBrands() As Task
        Try
            Dim brand As String = Combo1.Text
            Combo1.Items.Clear()
            For Each t In Await GetList(Of frmMakeUpdate.VehicleType)("VehicleType/getVehicleTypelist")
                Combo1.Items.Add(t.VehicleTypeName)
            Next
            If Combo1.Items.Count > 0 Then Combo1.SelectedIndex = Math.Max(0, Combo1.Items.IndexOf(brand))
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function

    Private Async Function ShowModels() As Task
        Try
            Dim brand As String = Combo1.Text
            DataGridView1.DataSource = (Await GetList(Of Vehicle)("Vehicle/getVehiclelist")).FindAll(Function(v) v.VehicleTypeName = brand)
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function

    Private Sub Combo1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo1.SelectedIndexChanged
        ShowModels()
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        Dim v As Vehicle = TryCast(DataGridView1.CurrentRow?.DataBoundItem, Vehicle)
        If v Is Nothing Then Exit Sub
        TextBox1.Text = v.VehicleName
        TextBox2.Text = v.DailyHireCharge
        TextBox3.Text = v.WeekHireCharge
        TextBox4.Text = v.MonthHireCharge
        TextBox5.Text = v.HourHireCharge
        TextBox6.Text = v.Deposit
    End Sub

    Private Async Sub Save(method As String, route As String)
        If Combo1.Text = "" OrElse TextBox1.Text = "" OrElse {TextBox2, TextBox3, TextBox4, TextBox5, TextBox6}.Any(Function(t) Not IsNumeric(t.Text)) Then
            MsgBox("Please enter the Model; the rates and the Deposit must be numbers", 64, "Message")
            Exit Sub
        End If
        Try
            Await Send(method, route, New With {.VehicleName = TextBox1.Text, .VehicleTypeName = Combo1.Text, .DailyHireCharge = TextBox2.Text,
                .WeekHireCharge = TextBox3.Text, .MonthHireCharge = TextBox4.Text, .HourHireCharge = TextBox5.Text, .Deposit = TextBox6.Text})
            Await ShowModels()
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Combo1.Text = "" Then Exit Sub
        frmMakeUpdate.ShowDialog()
        Await ShowBrands()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Save("POST", "Vehicle/addVehicle")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If DataGridView1.CurrentRow IsNot Nothing Then Save("PUT", "Vehicle/updateVehicle" & DataGridView1.CurrentRow.DataBoundItem.VehicleId)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
    End Sub
End Class
