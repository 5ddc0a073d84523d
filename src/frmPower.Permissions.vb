Partial Friend Class frmPower
    Inherits System.Windows.Forms.Form

    Private Async Sub frmPower_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            EmployeeBindingSource.DataSource = Await GetList(Of Employee)("Employee/getemployeelist")
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    ' CheckBoxN stands for permission id N.
    Private Function Box(i As Integer) As CheckBox
        ' WithEvents controls compile to non-public properties, so CheckBoxN is found by name,
        ' e.g. Box(17) returns CheckBox17; a number with no such control makes GetProperty return
        ' Nothing and the GetValue call throw.
        Return GetType(frmPower).GetProperty("CheckBox" & i, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Me)
    End Function

    Private Sub EmployeeBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles EmployeeBindingSource.CurrentChanged
        Dim emp As Employee = EmployeeBindingSource.Current
        If emp Is Nothing Then Return
        ' Appending "" turns a Nothing value into an empty string for the text box.
        ToolStripTextBox2.Text = emp.UserN & ""
        ToolStripTextBox3.Text = emp.Password & ""
        For i = 1 To 238
            ' Powers is a comma-framed list such as ",3,17,238,"; searching for ",17," ticks box
            ' 17 without matching 170 or 217.
            Box(i).Checked = InStr(emp.Powers & "", "," & i & ",") > 0
        Next
    End Sub

    ''' <summary>
    ''' ToolStripButton9 must be a WithEvents field of this class. Renaming or removing that control
    ''' stops this Handles clause from compiling.
    ''' </summary>
    Private Async Sub ToolStripButton9_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Dim emp As Employee = EmployeeBindingSource.Current
        If emp Is Nothing Then Return
        emp.UserN = ToolStripTextBox2.Text
        emp.Password = ToolStripTextBox3.Text
        ' Rebuilt from scratch with a leading comma so that every id is framed, e.g. boxes 3 and
        ' 17 give ",3,17," and no boxes give ",".
        emp.Powers = ","
        For i = 1 To 238
            If Box(i).Checked Then emp.Powers &= i & ","
        Next
        Try
            ' The ID is appended directly to the route, e.g. updateEmployee12; the edits are
            ' already in emp before the request is sent.
            Await Send("PUT", $"Employee/updateEmployee{emp.ID}", emp)
            ' Makes the bound controls show the current item's new values again.
            EmployeeBindingSource.ResetCurrentItem()
            MessageBox.Show("Saved.", "Message")
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub
End Class
