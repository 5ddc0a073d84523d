''' <summary>
''' Loads one company-information record from the API into eleven text boxes when the form opens,
''' and sends the edited values back with a PUT on save. Only the first record GetList returns is
''' shown, and an empty result leaves the boxes blank. CanIn carries the same fields both ways,
''' mapped to TextBox1 through TextBox11 in declaration order. Errors from either request go to a
''' message box, not to the caller.
''' </summary>
Public Class frmCompanyInf
    Public Class CanIn
        Public Property CompanyName As String
        Public Property Address As String
        Public Property Zip As String
        Public Property City As String
        Public Property State As String
        Public Property Country As String
        Public Property Phone As String
        Public Property Fax As String
        Public Property Email As String
        Public Property WebPage As String
        Public Property Notes As String
    End Class

    Private Async Sub frmCompanyInf_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim c = (Await GetList(Of CanIn)("CanIn/getCanInfor")).FirstOrDefault()
            If c Is Nothing Then Return
            TextBox1.Text = c.CompanyName
            TextBox2.Text = c.Address
            TextBox3.Text = c.Zip
            TextBox4.Text = c.City
            TextBox5.Text = c.State
            TextBox6.Text = c.Country
            TextBox7.Text = c.Phone
            TextBox8.Text = c.Fax
            TextBox9.Text = c.Email
            TextBox10.Text = c.WebPage
            TextBox11.Text = c.Notes
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only the company name is required, so the other fields are sent even when they are
        ' empty.
        If TextBox1.Text = "" Then
            MsgBox("Please enter the Company Name", 64, "Message")
            Exit Sub
        End If
        Try
            Await Send("PUT", "CanIn/updateCanInfor", New CanIn With {.CompanyName = TextBox1.Text, .Address = TextBox2.Text, .Zip = TextBox3.Text,
                .City = TextBox4.Text, .State = TextBox5.Text, .Country = TextBox6.Text, .Phone = TextBox7.Text, .Fax = TextBox8.Text,
                .Email = TextBox9.Text, .WebPage = TextBox10.Text, .Notes = TextBox11.Text})
            MsgBox("Saved successfully", 64, "Message")
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
