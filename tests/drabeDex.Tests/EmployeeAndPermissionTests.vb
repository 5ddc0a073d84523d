Imports drabeDex.My

<Collection("App")>
Public Class EmployeeAndPermissionTests
    Private ReadOnly fx As AppFixture

    Public Sub New(fx As AppFixture)
        Me.fx = fx
    End Sub

    Private Function Stored(name As String) As Newtonsoft.Json.Linq.JToken
        ' Finds the stored employee with this exact name, or Nothing if there is none.
        Return fx.GetJson("Employee/getemployeelist").FirstOrDefault(Function(x) CStr(x("employeeName")) = name)
    End Function

    ' In frmPower: chooses the employee, checks that the boxes show his Powers, gives him a login and the two boxes, saves.
    Private Sub SavePowers(name As String, user As String, has149 As Boolean, has199 As Boolean)
        Dim f = MyProject.Forms.frmPower
        f.Show()
        AppFixture.WaitUntil(Function() f.EmployeeBindingSource.Count > 0)
        ' Moves the form to the named employee's row, which loads that employee's powers into the
        ' boxes.
        f.EmployeeBindingSource.Position = f.EmployeeBindingSource.List.Cast(Of drabeDex.Employee).ToList().FindIndex(Function(x) x.EmployeeName = name)
        Dim powers = If(CStr(Stored(name)("powers")), "")
        ' Powers are stored as codes wrapped in commas, such as ",149,199,". Each box must match
        ' its code, and box 14 must start unchecked.
        Assert.Equal({powers.Contains(",149,"), powers.Contains(",199,"), False}, {f.CheckBox149.Checked, f.CheckBox199.Checked, f.CheckBox14.Checked})
        f.ToolStripTextBox2.Text = user
        f.ToolStripTextBox3.Text = "pw"
        f.CheckBox149.Checked = has149
        f.CheckBox199.Checked = has199
        fx.Messages.Clear()
        f.ToolStripButton9.PerformClick()
        ' Saving is asynchronous; the "Saved." message marks the end of the save.
        AppFixture.WaitUntil(Function() fx.Messages.Contains("Message|Saved."))
        f.Close()
    End Sub

    <Fact>
    Public Sub EmployeeIsAddedModifiedAndDeleted_NoNameNoAdd()
        Dim name = "Employee " & Guid.NewGuid().ToString("N").Substring(0, 8)
        fx.Ui(Sub()
                  ' Label5 holds the current user's permission codes; these let the employee form
                  ' add, edit and delete.
                  MyProject.Forms.LoginForm.Label5.Text = ",146,148,150,"
                  Dim f = MyProject.Forms.frmEmployee
                  f.Show()
                  AppFixture.WaitUntil(Function() f.DataGridView1.RowCount > 0)
                  f.ToolStripButton1.PerformClick()
                  f.Text5.Text = "555-0199"
                  f.Combo1.SelectedItem = "Male"
                  ' Saving without a name must be refused, with the error shown beside the name
                  ' box.
                  f.Command1.PerformClick()
                  Assert.Equal("Please enter Employee name", f.ErrorProvider1.GetError(f.Text1))
                  f.Text1.Text = name
                  f.Command1.PerformClick()
                  Dim list = Function() f.BindingSource1.List.Cast(Of frmEmployee.Employee).ToList()
                  AppFixture.WaitUntil(Function() list().Any(Function(x) x.EmployeeName = name))
                  ' Exactly one stored record proves the save added the employee only once.
                  Assert.Single(fx.GetJson("Employee/getemployeelist").Where(Function(x) CStr(x("employeeName")) = name))

                  ' Search: a field with no text is refused, a name lists its employee, All lists all again.
                  f.ToolStripComboBox1.SelectedItem = "Employee name"
                  f.ToolStripButton5.PerformClick()
                  Assert.Contains("Input Required|Please enter an employee name", fx.Messages)
                  ' The lower-case name must still find the employee, so the search ignores case.
                  f.ToolStripTextBox1.Text = name.ToLower()
                  f.ToolStripButton5.PerformClick()
                  AppFixture.WaitUntil(Function() list().Count = 1 AndAlso list()(0).EmployeeName = name)
                  f.ToolStripComboBox1.SelectedItem = "All"
                  f.ToolStripButton5.PerformClick()
                  AppFixture.WaitUntil(Function() list().Count > 1)

                  f.BindingSource1.Position = list().FindIndex(Function(x) x.EmployeeName = name)
                  f.ToolStripButton2.PerformClick()
                  f.Text1.Text = name & " B"
                  ' The edit changes only the name, so the phone and gender given at creation must
                  ' survive the update.
                  f.Button1.PerformClick()
                  AppFixture.WaitUntil(Function() Stored(name & " B") IsNot Nothing)
                  Assert.Equal({"555-0199", "Male"}, {CStr(Stored(name & " B")("phone")), CStr(Stored(name & " B")("gender"))})

                  f.ToolStripButton8.PerformClick()
                  ' Both the server and the grid must lose the record before the form closes.
                  AppFixture.WaitUntil(Function() Stored(name & " B") Is Nothing AndAlso Not list().Any(Function(x) x.EmployeeName = name & " B"))
                  f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(1)
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub PermissionGrantedAndRevokedInFrmPowerDecidesTheMenuAtLogin()
        Dim user = "u" & Guid.NewGuid().ToString("N").Substring(0, 8), name = "Employee " & user
        ' The employee is created through the API with no powers and no login.
        fx.SendJson("POST", "Employee/addemployee", New With {.EmployeeName = name, .Birthday = Today, .PyTime = Today})
        fx.Ui(Sub()
                  SavePowers(name, user, True, True)
                  Dim m = LoginAndMenuTests.LogIn(fx, user, "pw")
                  ' Code 149 enables the employee menu and code 199 the permission menu.
                  ' ToolStripButton9 stays disabled with these codes alone.
                  Assert.True(m.员工信息ToolStripMenuItem.Enabled AndAlso m.权限设置ToolStripMenuItem.Enabled)
                  Assert.False(m.ToolStripButton9.Enabled)
                  m.Close()
                  ' Removing 149 must disable the employee menu at the next login, while 199 keeps
                  ' the permission menu enabled.
                  SavePowers(name, user, False, True)
                  m = LoginAndMenuTests.LogIn(fx, user, "pw")
                  Assert.False(m.员工信息ToolStripMenuItem.Enabled)
                  Assert.True(m.权限设置ToolStripMenuItem.Enabled)
                  m.Close()
              End Sub)
        ' After the second save only ",199," is stored.
        Assert.Equal(",199,", CStr(Stored(name)("powers")))
    End Sub

    <Fact>
    Public Sub FrmEmployeeAndFrmPowerEditOneRecordWithoutLosingTheOtherFields()
        Dim user = "u" & Guid.NewGuid().ToString("N").Substring(0, 8), name = "Employee " & user
        fx.SendJson("POST", "Employee/addemployee", New With {.EmployeeName = name, .Gender = "Female", .Birthday = New Date(1990, 5, 6), .PyTime = Today})
        fx.Ui(Sub()
                  SavePowers(name, user, True, False)
                  ' Code 148 alone is enough to edit in the employee form.
                  MyProject.Forms.LoginForm.Label5.Text = ",148,"
                  Dim f = MyProject.Forms.frmEmployee
                  f.Show()
                  AppFixture.WaitUntil(Function() f.DataGridView1.RowCount > 0)
                  f.BindingSource1.Position = f.BindingSource1.List.Cast(Of frmEmployee.Employee).ToList().FindIndex(Function(x) x.EmployeeName = name)
                  f.ToolStripButton2.PerformClick()
                  f.Text5.Text = "555-0142"
                  f.Button1.PerformClick()
                  AppFixture.WaitUntil(Function() CStr(Stored(name)("phone")) = "555-0142")
                  f.Close()
              End Sub)
        Dim e = Stored(name)
        ' Changing only the phone must leave the gender, login, password and powers from frmPower
        ' as they were.
        Assert.Equal({"Female", user, "pw", ",149,"}, {"gender", "userN", "password", "powers"}.Select(Function(k) CStr(e(k))))
        Assert.Equal(New Date(1990, 5, 6), CDate(e("birthday")))
    End Sub
End Class
