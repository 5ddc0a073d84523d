''' <summary>
''' Maintains the catalogue of taxes and charges. The list is fetched into BindingSource1 and shown
''' in the grid, and selecting a row copies it into the edit fields. Add, update and delete send
''' those fields to the API. ShowTC is the only reload path: it runs on load and after each
''' successful write.
''' </summary>
Public Class frmTaxandCharges
    ''' <summary>
    ''' Rate is held as text here for display, while Save sends it as a Decimal.
    ''' </summary>
    Public Class TaxAndCharges
        Public Property TaxAndChargesId As Integer
        Public Property Descri As String
        Public Property Calculation As String
        Public Property ValuesIn As String
        Public Property Rate As String
        Public Property Applicable As String
    End Class

    Private Sub frmTaxandCharges_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Not awaited, so Load returns before the list arrives; ShowTC handles its own errors.
        ShowTC()
    End Sub

    Private Async Function ShowTC() As Task
        Try
            ' Under Mono a new list keeps the old row number, which throws past the end of a shorter list.
            BindingSource1.Position = 0
            BindingSource1.DataSource = Await GetList(Of TaxAndCharges)("TaxAndCharges/getTaxAndChargeslist")
            DataGridView1.DataSource = BindingSource1
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function

    Private Sub BindingSource1_CurrentChanged(sender As Object, e As EventArgs) Handles BindingSource1.CurrentChanged
        ' TryCast leaves t as Nothing when there is no current item, and then the fields keep
        ' their previous values.
        Dim t As TaxAndCharges = TryCast(BindingSource1.Current, TaxAndCharges)
        If t Is Nothing Then Exit Sub
        TextBox1.Text = t.Descri
        ComboBox1.Text = t.Calculation
        ComboBox2.Text = t.ValuesIn
        TextBox2.Text = t.Rate
        ComboBox3.Text = t.Applicable
    End Sub

    Private Async Sub Save(method As String, route As String)
        ' IsNumeric accepts text such as "7.5" and rejects "" or "abc", which guards the CDec
        ' conversion below.
        If TextBox1.Text = "" OrElse ComboBox1.Text = "" OrElse ComboBox2.Text = "" OrElse ComboBox3.Text = "" OrElse Not IsNumeric(TextBox2.Text) Then
            MsgBox("Please fill in every field; the Rate must be a number", 64, "Message")
            Exit Sub
        End If
        Try
            Await Send(method, route, New With {.Descri = TextBox1.Text, .Calculation = ComboBox1.Text, .ValuesIn = ComboBox2.Text,
                .Rate = CDec(TextBox2.Text), .Applicable = ComboBox3.Text})
            ' Reached only when Send did not throw, so a failed write leaves the grid as it was.
            Await ShowTC()
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Save is an Async Sub, so the click returns at once and errors are reported from inside
        ' Save.
        Save("POST", "TaxAndCharges/addTaxAndCharges")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Current is an Object, so TaxAndChargesId is read late-bound; the ID is appended without
        ' a separator, e.g. updateTaxAndCharges5.
        If BindingSource1.Current IsNot Nothing Then Save("PUT", "TaxAndCharges/updateTaxAndCharges" & BindingSource1.Current.TaxAndChargesId)
    End Sub

    Private Async Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If BindingSource1.Current Is Nothing Then Exit Sub
        ' 4 + 256 + 16 means Yes/No buttons, No as the default button and the critical icon, so
        ' pressing Enter cancels the delete.
        If MsgBox("Are you sure that you want to delete the record", 4 + 256 + 16, "Message") <> vbYes Then Exit Sub
        Try
            Await Send("DELETE", "TaxAndCharges/deleteTaxAndCharges" & BindingSource1.Current.TaxAndChargesId)
            Await ShowTC()
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
    End Sub
End Class
