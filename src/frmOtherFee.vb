''' <summary>
''' Records miscellaneous fees. On load it lists the existing fee records in a grid and fills
''' ComboBox1 from the serial-number list. Button1 posts a new record built from the entry boxes,
''' and Button2 deletes the selected row. Each successful send calls ShowFees again, which reloads
''' the list.
''' </summary>
Public Class frmOtherFee
    ''' <summary>
    ''' These names are in the same order as the controls in Boxes and the labels passed to Bind:
    ''' dateOn, serialNumber, descri, amount.
    ''' </summary>
    Private ReadOnly Fields As String() = {"dateOn", "serialNumber", "descri", "amount"}

    Public Class OtherFee
        Public Property OtherFeeId As Integer
        Public Property DateOn As Date?
        Public Property SerialNumber As String
        Public Property Descri As String
        Public Property Amount As Decimal?
    End Class

    Private Function Boxes() As Control()
        Return {DateTimePicker1, ComboBox1, Text1, Text2}
    End Function

    Private Sub frmOtherFee_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ShowFees is an Async Sub and is not awaited, so Fill starts while the fee list may still
        ' be loading.
        ShowFees()
        Fill(ComboBox1, "QCLBK/getQclbkEQlist", "serialNumber")
    End Sub

    ' Lists the records and empties the entry boxes.
    Private Async Sub ShowFees()
        Try
            ' Under Mono a new list keeps the old row number, which throws past the end of a shorter list.
            BindingSource1.Position = 0
            BindingSource1.DataSource = Await GetList(Of OtherFee)("OtherFee/getOtherFeelist")
            Bind(BindingSource1, DataGridView1, Boxes, Fields, {Label1, Label2, Label3, Label4}, False)
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only ComboBox1's text is checked, so a typed serial number passes even if it is not in
        ' the list.
        If ComboBox1.Text = "" OrElse Not IsNumeric(Text2.Text) Then
            MessageBox.Show("Please enter the SerialNumber and the Amount", "Message")
            Return
        End If
        Dim r = Record(Boxes, Fields)
        ' This replaces the value Record stored under "amount" with a Decimal parsed from Text2.
        r("amount") = CDec(Text2.Text)
        Try
            Await Send("POST", "OtherFee/addOtherFee", r)
            ShowFees()
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Async Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If BindingSource1.Current Is Nothing Then Return
        Try
            ' The id is appended with no separator, for example "OtherFee/deleteOtherFee7" for id
            ' 7.
            Await Send("DELETE", "OtherFee/deleteOtherFee" & CType(BindingSource1.Current, OtherFee).OtherFeeId)
            ShowFees()
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub
End Class
