Public Class frmEquipment
    Private ReadOnly Fields As String() = {"qclbkid", "dtype", "brand", "model", "serialNumber", "ck", "dom", "nmd", "descri"}
    ' The QCLBK list routes in the order of the Filter By choices.
    Private ReadOnly Filters As String() = {"getQclbkEQlist", "getQclbkEQByBrandlist", "getQclbkEQByTypelist", "getQclbkEQByLocalist", "getQclbkEQByStrlist"}
    Private adding As Boolean

    Private Function Boxes() As Control()
        Return {Text1, ComboBox1, ComboBox2, ComboBox3, Text2, ComboBox4, DateTimePicker1, DateTimePicker2, Text3}
    End Function

    Private Function Labels() As Control()
        Return {Label1, Label2, Label3, Label4, Label5, Label6, Label7, Label8, Label9}
    End Function

    Private Sub frmEquipment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ToolStripComboBox1.SelectedIndex = 0
        ShowEQ("QCLBK/getQclbkEQlist")
        Fill(ComboBox1, "BasicInf/CCLX/getCclxlist", "mc")
        Fill(ComboBox2, "VehicleType/getVehicleTypelist", "vehicleTypeName")
        Fill(ComboBox3, "Vehicle/getVehiclelist", "vehicleName")
        Fill(ComboBox4, "Rshop/getRshoplist", "rshopName")
    End Sub

    Private Async Sub ShowEQ(route As String)
        Try
            ' Under Mono a new list keeps the old row number, which throws past the end of a shorter list.
            BindingSource1.Position = 0
            BindingSource1.DataSource = Await GetList(Of frmChangeVehicle.QclbkEQ)(route)
            Bind(BindingSource1, DataGridView1, Boxes, Fields, Labels)
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Editing(show As Boolean)
        Command1.Visible = show
        Command2.Visible = show
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        Dim i = ToolStripComboBox1.SelectedIndex
        ShowEQ("QCLBK/" & Filters(i) & If(i > 0, ToolStripComboBox2.Text, ""))
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        adding = True
        Editing(True)
        Bind(BindingSource1, DataGridView1, Boxes, Fields, Labels, False)
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        adding = False
        Editing(BindingSource1.Current IsNot Nothing)
    End Sub

    Private Async Sub Command1_Click(sender As Object, e As EventArgs) Handles Command1.Click
        If Text2.Text = "" OrElse ComboBox2.Text = "" OrElse ComboBox3.Text = "" Then
            MessageBox.Show("Please enter the SerialNumber, Brand and Model", "Message")
            Return
        End If
        Try
            Await Send(If(adding, "POST", "PUT"), If(adding, "QCLBK/addQclbkEQ", "QCLBK/updateQclbkEQ" & Text1.Text), Record(Boxes, Fields))
            Editing(False)
            ShowEQ("QCLBK/getQclbkEQlist")
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Command2_Click(sender As Object, e As EventArgs) Handles Command2.Click
        Editing(False)
        ShowEQ("QCLBK/getQclbkEQlist")
    End Sub

    Private Async Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        If BindingSource1.Current Is Nothing Then Return
        Try
            Await Send("DELETE", "QCLBK/deleteQclbkEQ" & Text1.Text)
            ShowEQ("QCLBK/getQclbkEQlist")
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Close()
    End Sub
End Class
