Imports drabeDex.My

''' <summary>
''' xUnit runs the classes of one collection one after another, and this class takes the AppFixture
''' it is given for the "App" collection through its constructor.
''' </summary>
<Collection("App")>
Public Class LoginAndMenuTests
    Private ReadOnly fx As AppFixture

    Public Sub New(fx As AppFixture)
        Me.fx = fx
    End Sub

    ' Logs in through LoginForm; returns the opened main window, or Nothing when the login was refused.
    Friend Shared Function LogIn(fx As AppFixture, user As String, password As String) As frmMain
        ' My.Forms hands back the same LoginForm until it is disposed, then builds a new one, so
        ' each call after a successful login gets a fresh form.
        Dim l = MyProject.Forms.LoginForm
        l.Show()
        ' Typing only starts once ComboBox1 has items, which shows the form has finished loading.
        AppFixture.WaitUntil(Function() l.ComboBox1.Items.Count > 0)
        ' Clearing first means the wait below reacts only to a message from this attempt.
        fx.Messages.Clear()
        l.TextBox1.Text = user
        l.TextBox2.Text = password
        l.Button1.PerformClick()
        ' Either outcome ends the wait: a message means the login was refused, and an open frmMain
        ' means it succeeded.
        AppFixture.WaitUntil(Function() fx.Messages.Count > 0 OrElse Application.OpenForms.OfType(Of frmMain).Any())
        Return Application.OpenForms.OfType(Of frmMain).FirstOrDefault()
    End Function

    <Fact>
    Public Sub SeedEmployeeLogsInAndSeesPermittedItems_ClosingMainEndsTheLogin()
        fx.Ui(Sub()
                  Dim m = LogIn(fx, "admin", "admin")
                  Dim l = MyProject.Forms.LoginForm
                  Assert.NotNull(m)
                  Assert.False(l.Visible)
                  Assert.Equal({"admin", l.ComboBox1.Text}, {m.ToolStripStatusLabel4.Text, m.ToolStripStatusLabel6.Text})
                  Assert.True(m.员工信息ToolStripMenuItem.Enabled AndAlso m.权限设置ToolStripMenuItem.Enabled AndAlso m.ToolStripButton9.Enabled)
                  Assert.True(MyProject.Forms.Form2.PictureBox72.Enabled AndAlso MyProject.Forms.Form2.ButtonItem13.Enabled)
                  m.Close()
                  ' Closing the main window also disposes the hidden login form, so the session
                  ' ends with it.
                  Assert.True(l.IsDisposed AndAlso m.IsDisposed)
              End Sub)
    End Sub

    <Fact>
    Public Sub WrongOrEmptyEntryIsRefused()
        ' This employee has no user name or password, so the empty entry below could only match a
        ' blank account like this one, and it must still be refused.
        fx.SendJson("POST", "Employee/addemployee", New With {.EmployeeName = "No Login Employee", .Birthday = Today, .PyTime = Today})
        fx.Ui(Sub()
                  For Each entry In {({"admin", "wrong"}), ({"", ""})}
                      Assert.Null(LogIn(fx, entry(0), entry(1)))
                      ' Single holds because LogIn clears the messages before each attempt, so
                      ' each refusal leaves exactly one message.
                      Assert.Equal("Message|Wrong user name, password or location.", fx.Messages.Single())
                      Assert.True(MyProject.Forms.LoginForm.Visible)
                  Next
                  MyProject.Forms.LoginForm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub MenuItemAndSideBarItemsOpenTheirForms()
        fx.Ui(Sub()
                  Dim m = LogIn(fx, "admin", "admin")
                  Dim f2 = MyProject.Forms.Form2
                  m.员工信息ToolStripMenuItem.PerformClick()
                  Assert.Contains(MyProject.Forms.frmEmployee, m.MdiChildren)
                  MyProject.Forms.frmEmployee.Close()
                  ' After Close, MyProject.Forms.frmEmployee names a new default instance, so this
                  ' Contains checks the form that the side bar opened.
                  f2.ButtonItem5.RaiseClick()
                  Assert.Contains(MyProject.Forms.frmEmployee, m.MdiChildren)
                  f2.ButtonItem13.RaiseClick()
                  Assert.Contains(MyProject.Forms.frmPower, m.MdiChildren)
                  m.Close()
              End Sub)
    End Sub
End Class
