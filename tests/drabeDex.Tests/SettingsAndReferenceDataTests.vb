Imports drabeDex

' Company details, tax and charges, equipment types, brands and models, payment options, general options,
' password and about.
<Collection("App")>
Public Class SettingsAndReferenceDataTests
    Private ReadOnly fx As AppFixture
    ''' <summary>
    ''' Every name this class stores starts with this tag, so its records can be told from others in
    ''' the store.
    ''' </summary>
    Private Shared ReadOnly Tag As String = "SR" & DateTime.Now.ToString("HHmmssfff")

    Public Sub New(fx As AppFixture)
        Me.fx = fx
    End Sub

    ' Answers the next dialog: a message box with Yes, or the InputBox (a plain Form) with OK and the given text.
    Private Sub Answer(Optional text As String = Nothing)
        If text Is Nothing Then
            fx.Answers.Enqueue(DialogResult.Yes)
            Return
        End If
        ' The timer starts before the click that opens the InputBox, and it ticks inside that
        ' dialog's modal loop.
        Dim t As New Timer With {.Interval = 1}
        AddHandler t.Tick, Sub()
                               ' The exact type check passes over the app's own forms, which
                               ' derive from Form, and finds only a plain Form.
                               Dim m = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso x.GetType() Is GetType(Form))
                               If m Is Nothing Then Return
                               ' The timer is disposed on its first hit, so it answers one dialog
                               ' only.
                               t.Dispose()
                               m.Controls.OfType(Of TextBox).First().Text = text
                               ' Setting DialogResult on a modal form closes it with OK.
                               m.DialogResult = DialogResult.OK
                           End Sub
        t.Start()
    End Sub

    <Fact>
    Sub CompanyDetailsAreShownAndSaved()
        fx.Messages.Clear()
        fx.Ui(Sub()
                  Dim f As New frmCompanyInf
                  f.Show()
                  ' A non-empty TextBox1 shows the stored company name has loaded.
                  AppFixture.WaitUntil(Function() f.TextBox1.Text <> "")
                  Assert.Equal(fx.GetJson("CanIn/getCanInfor")(0)("city").ToString(), f.TextBox4.Text)
                  f.TextBox11.Text = Tag
                  f.Button1.PerformClick()
                  AppFixture.WaitUntil(Function() fx.Messages.Contains("Message|Saved successfully"))
                  ' An empty company name must be refused, so the stored name stays non-empty.
                  f.TextBox1.Text = ""
                  f.Button1.PerformClick()
                  f.Close()
              End Sub)
        Dim c = fx.GetJson("CanIn/getCanInfor")
        ' Saving changes the single company record and never adds a second one.
        Assert.Equal(1, c.Count())
        Assert.Equal(Tag, c(0)("notes").ToString())
        Assert.NotEqual("", c(0)("companyName").ToString())
        Assert.Contains("Message|Please enter the Company Name", fx.Messages)
    End Sub

    <Fact>
    Sub TaxRowIsAddedModifiedAndDeleted()
        Dim row = Function() fx.GetJson("TaxAndCharges/getTaxAndChargeslist").FirstOrDefault(Function(x) x("descri").ToString() = Tag)
        fx.Messages.Clear()
        fx.Ui(Sub()
                  Dim f As New frmTaxandCharges
                  f.Show()
                  AppFixture.WaitUntil(Function() f.BindingSource1.Count > 0)
                  Dim n = f.BindingSource1.Count
                  f.TextBox1.Text = Tag
                  f.ComboBox1.Text = "Per Day"
                  f.ComboBox2.Text = "Perc(%)"
                  f.ComboBox3.Text = "-"
                  ' "x" is not a number, so this first save is refused.
                  f.TextBox2.Text = "x"
                  f.Button1.PerformClick()
                  Assert.Contains("Message|Please fill in every field; the Rate must be a number", fx.Messages)
                  f.TextBox2.Text = "2.5"
                  f.Button1.PerformClick()
                  AppFixture.WaitUntil(Function() f.BindingSource1.Count = n + 1)
                  ' The new row was appended at the end, so its index is the old count n.
                  f.BindingSource1.Position = n
                  Assert.Equal("Perc(%)", f.ComboBox2.Text)
                  f.TextBox2.Text = "4"
                  f.Button2.PerformClick()
                  AppFixture.WaitUntil(Function() f.BindingSource1.List.Cast(Of frmTaxandCharges.TaxAndCharges).Any(Function(t) t.Descri = Tag AndAlso CDec(t.Rate) = 4))
                  Assert.Equal({"Per Day", "Perc(%)", "-"}, {"calculation", "valuesIn", "applicable"}.Select(Function(k) row()(k).ToString()))
                  f.BindingSource1.Position = n
                  ' This queues Yes for the delete confirmation.
                  Answer()
                  f.Button3.PerformClick()
                  AppFixture.WaitUntil(Function() f.BindingSource1.Count = n)
                  f.Close()
              End Sub)
        Assert.Null(row())
        ' Exactly two messages are recorded in this test, and the refused rate is one of them.
        Assert.Equal(2, fx.Messages.Count)
    End Sub

    <Fact>
    Sub EquipmentTypeIsAddedAndDeleted()
        Dim ids = Function() fx.GetJson("BasicInf/CCLX/getCclxlist").Where(Function(x) x("mc").ToString() = Tag).Select(Function(x) CInt(x("id"))).ToList()
        fx.Messages.Clear()
        fx.Ui(Sub()
                  Dim f As New frmCCLX
                  f.Show()
                  AppFixture.WaitUntil(Function() f.DataGridView1.RowCount > 0)
                  ' Clicking with an empty name is refused.
                  f.Button1.PerformClick()
                  Assert.Contains("Message|The Equipment type cannot be empty", fx.Messages)
                  Dim n = f.DataGridView1.RowCount
                  f.TextBox1.Text = Tag
                  f.Button1.PerformClick()
                  AppFixture.WaitUntil(Function() f.DataGridView1.RowCount = n + 1)
                  Assert.Equal(1, ids().Count)
                  ' The new id appears once in the full list.
                  Assert.Equal(1, fx.GetJson("BasicInf/CCLX/getCclxlist").Count(Function(x) CInt(x("id")) = ids()(0)))
                  ' The added row is the last one, at index n.
                  f.DataGridView1.CurrentCell = f.DataGridView1.Rows(n).Cells(0)
                  Answer()
                  f.Button2.PerformClick()
                  AppFixture.WaitUntil(Function() f.DataGridView1.RowCount = n)
                  f.Close()
              End Sub)
        Assert.Empty(ids())
    End Sub

    <Fact>
    Sub ModelsOfTheChosenBrandAreListedAddedAndModified()
        Dim model = "M" & Tag
        fx.Messages.Clear()
        fx.Ui(Sub()
                  Dim f = Global.drabeDex.My.MyProject.Forms.frmCLSZ
                  f.Show()
                  AppFixture.WaitUntil(Function() f.DataGridView1.RowCount > 0)
                  f.Combo1.Text = "Honda"
                  ' DataBoundItem is read late-bound. The wait ends when the list has been
                  ' reloaded for the chosen brand.
                  AppFixture.WaitUntil(Function() f.DataGridView1.RowCount > 0 AndAlso f.DataGridView1.Rows(0).DataBoundItem.VehicleTypeName = "Honda")
                  Dim n = f.DataGridView1.RowCount
                  Assert.True(f.DataGridView1.Rows.Cast(Of DataGridViewRow).All(Function(r) r.DataBoundItem.VehicleTypeName = "Honda"))
                  f.TextBox1.Text = model
                  ' From the checks further down, TextBox2 to TextBox6 are the day, week, month
                  ' and hour rates and the deposit. The deposit is left empty, so the save is
                  ' refused.
                  f.TextBox2.Text = "30" : f.TextBox3.Text = "150" : f.TextBox4.Text = "500" : f.TextBox5.Text = "5" : f.TextBox6.Text = ""
                  f.Button2.PerformClick()
                  Assert.Contains("Message|Please enter the Model; the rates and the Deposit must be numbers", fx.Messages)
                  f.TextBox6.Text = "80"
                  f.Button2.PerformClick()
                  AppFixture.WaitUntil(Function() f.DataGridView1.RowCount = n + 1)
                  ' Choosing the row loads its values into the boxes, so TextBox2 shows the day
                  ' rate of 30.
                  f.DataGridView1.CurrentCell = f.DataGridView1.Rows(n).Cells(0)
                  Assert.Equal("30", f.TextBox2.Text)
                  f.TextBox2.Text = "35"
                  f.Button3.PerformClick()
                  AppFixture.WaitUntil(Function() fx.GetJson("Vehicle/getVeByVeName" & model)(0)("dailyHireCharge").ToString() = "35")
                  f.Close()
              End Sub)
        Dim v = fx.GetJson("Vehicle/getVeByVeName" & model)
        Assert.Equal(1, v.Count())
        Assert.Equal({"Honda", "150", "500", "5", "80"}, {"vehicleTypeName", "weekHireCharge", "monthHireCharge", "hourHireCharge", "deposit"}.Select(Function(k) v(0)(k).ToString()))
    End Sub

    ' Opens frmMakeUpdate for the brand chosen in frmCLSZ as its dialog from Button1, lets it load, gives it a picture file
    ' and runs act on it; frmCLSZ takes input again after it.
    Private Function UpdateBrand(brand As String, act As Action(Of frmMakeUpdate)) As Byte()
        ' A GUID in the name keeps each call's file apart.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Tag & Guid.NewGuid().ToString("N") & ".png")
        ' One red pixel keeps the image from being blank, so the byte check at the end compares
        ' real content.
        Using b As New Bitmap(4, 4)
            b.SetPixel(1, 1, Color.Red)
            b.Save(file, Imaging.ImageFormat.Png)
        End Using
        fx.Ui(Sub()
                  Dim f = Global.drabeDex.My.MyProject.Forms.frmCLSZ
                  f.Show()
                  AppFixture.WaitUntil(Function() f.Combo1.Items.Count > 0)
                  f.Combo1.Text = brand
                  Dim run As Action = Sub()
                                          Dim m = Global.drabeDex.My.MyProject.Forms.frmMakeUpdate
                                          ' Label1 losing its designer text and TextBox5 showing
                                          ' the brand mark that the dialog has loaded.
                                          AppFixture.WaitUntil(Function() m.TextBox5.Text = brand AndAlso m.Label1.Text <> "Label1")
                                          m.TextBox2.Text = file
                                          act(m)
                                          ' If the action left the dialog open, Button3 closes it
                                          ' so that Button1's call returns.
                                          If Not m.IsDisposed Then m.Button3.PerformClick()
                                      End Sub
                  ' The action is queued before the click because Button1 opens frmMakeUpdate
                  ' modally. The queued action then runs inside that dialog's message loop.
                  f.BeginInvoke(run)
                  f.Button1.PerformClick()
                  Assert.True(f.Enabled)
                  AppFixture.WaitUntil(Function() f.Combo1.Items.Count > 0)
                  f.Close()
              End Sub)
        ' The picture's bytes are returned so tests can compare them with the file the server
        ' stored.
        Return IO.File.ReadAllBytes(file)
    End Function

    Private Function BrandImage(brand As String) As String
        Return fx.GetJson("VehicleType/getVehicleTypeByNM" & brand)(0)("makeImage").ToString()
    End Function

    <Fact>
    Sub BrandPictureIsSavedFromTheBrandForm()
        Dim before = BrandImage("Honda")
        fx.Messages.Clear()
        Dim file As String = Nothing
        Dim bytes = UpdateBrand("Honda", Sub(m)
                                             ' The file name is taken before saving, to check it
                                             ' against the stored path afterwards.
                                             file = IO.Path.GetFileName(m.TextBox2.Text)
                                             m.Button8.PerformClick()
                                             AppFixture.WaitUntil(Function() BrandImage("Honda") <> before)
                                         End Sub)
        Assert.Contains("|Image uploaded successfully!", fx.Messages)
        Assert.EndsWith(file, BrandImage("Honda"))
        ' The stored file must hold the same bytes as the picture that was chosen.
        Assert.Equal(bytes, fx.Server.Db.ReadFile(BrandImage("Honda")))
    End Sub

    ' The off-screen Save (Button4) sends the chosen file (TextBox2), not the stored path of the old picture (TextBox1).
    <Fact>
    Sub BrandPictureIsSentByTheMultipartSave()
        Dim before = BrandImage("Caterpillar")
        fx.Messages.Clear()
        Dim bytes = UpdateBrand("Caterpillar", Sub(m) m.Button4.PerformClick())
        Assert.Contains("Message|Update completed.", fx.Messages)
        Assert.NotEqual(before, BrandImage("Caterpillar"))
        Assert.Equal(bytes, fx.Server.Db.ReadFile(BrandImage("Caterpillar")))
        ' One record under the name means the save updated the brand rather than adding another.
        Assert.Single(fx.GetJson("VehicleType/getVehicleTypeByNMCaterpillar"))
    End Sub

    ' Saving a new name with no picture chosen keeps the stored picture; a save the server refuses says so and stays open.
    <Fact>
    Sub BrandSavedWithoutAPictureKeepsItAndARefusedSaveSaysSo()
        ' The kept brand has a stored picture path, and the gone brand has none.
        Dim kept = Tag & "Kept", gone = Tag & "Gone"
        fx.Server.Db.Add("vehicleType", Newtonsoft.Json.Linq.JObject.FromObject(New With {.VehicleTypeName = kept, .MakeImage = "MakeImage\" & Tag & ".jpg"}))
        fx.Server.Db.Add("vehicleType", Newtonsoft.Json.Linq.JObject.FromObject(New With {.VehicleTypeName = gone}))
        UpdateBrand(kept, Sub(m)
                              ' With TextBox2 empty, no picture is chosen, and the brand is
                              ' renamed to kept & "2".
                              m.TextBox2.Text = ""
                              m.TextBox5.Text = kept & "2"
                              m.Button8.PerformClick()
                              AppFixture.WaitUntil(Function() fx.GetJson("VehicleType/getVehicleTypeByNM" & kept & "2").Any())
                          End Sub)
        Assert.Equal("MakeImage\" & Tag & ".jpg", BrandImage(kept & "2"))
        fx.Messages.Clear()
        UpdateBrand(gone, Sub(m)
                              ' The record is deleted before saving, so the server has no brand to
                              ' update and refuses.
                              fx.Server.Db.Delete("vehicleType", Function(x) CStr(x("vehicleTypeName")) = gone)
                              m.Button4.PerformClick()
                              Assert.False(m.IsDisposed)
                          End Sub)
        Assert.Contains(fx.Messages, Function(x) x.EndsWith("|Error uploading file."))
        Assert.DoesNotContain("Message|Update completed.", fx.Messages)
    End Sub

    <Fact>
    Sub DepositMethodIsAddedAndDeletedInPaymentOptions()
        Dim stored = Function() fx.GetJson("Gysly/getgyslylist").Count(Function(x) x("mc").ToString() = Tag)
        fx.Ui(Sub()
                  Dim f As New frmGYSLX
                  f.Show()
                  ' The answer is armed before Button3 opens the InputBox for the new name.
                  Answer(Tag)
                  f.Button3.PerformClick()
                  AppFixture.WaitUntil(Function() f.ComboBox1.Items.Contains(Tag))
                  Assert.Equal(1, stored())
                  f.ComboBox1.Text = Tag
                  Answer()
                  f.Button2.PerformClick()
                  AppFixture.WaitUntil(Function() Not f.ComboBox1.Items.Contains(Tag))
                  f.Close()
              End Sub)
        Assert.Equal(0, stored())
    End Sub

    <Fact>
    Sub PaymentMethodNamedWithAQuestionMarkIsDeleted()
        ' The name holds a space and a question mark, and its delete must still work.
        Dim name = Tag & " Later?"
        fx.Ui(Sub()
                  Dim f As New frmGYSLX
                  f.Show()
                  ' Command1 adds through the InputBox and Button1 deletes after the Yes. The name
                  ' is kept in Combo1's list, stored under the Gyslx endpoint.
                  Answer(name)
                  f.Command1.PerformClick()
                  AppFixture.WaitUntil(Function() f.Combo1.Items.Contains(name))
                  f.Combo1.Text = name
                  Answer()
                  f.Button1.PerformClick()
                  AppFixture.WaitUntil(Function() Not f.Combo1.Items.Contains(name))
                  f.Close()
              End Sub)
        Assert.DoesNotContain(name, fx.GetJson("Gyslx/getgyslxlist").Select(Function(x) x("mc").ToString()))
    End Sub

    <Fact>
    Sub GeneralOptionsShowAndSaveTheApiAddress()
        fx.Messages.Clear()
        ' Finally puts the fixture's address back, so later tests still reach its server.
        Try
            fx.Ui(Sub()
                      Dim f As New General_Options
                      f.Show()
                      Assert.Equal(fx.BaseUrl, f.TextBox1.Text)
                      f.TextBox1.Text = "not an address"
                      f.Button1.PerformClick()
                      Assert.Contains("Message|Please enter the API address, e.g. http://127.0.0.1:5000/", fx.Messages)
                      ' A refused address leaves the address in use as it was.
                      Assert.Equal(fx.BaseUrl, Module2.myUrl)
                      f.TextBox1.Text = "http://127.0.0.1:5999"
                      f.Button1.PerformClick()
                  End Sub)
            ' The address was entered without a trailing slash, and it is stored with one.
            Assert.Equal("http://127.0.0.1:5999/", Module2.myUrl)
            Assert.Equal("http://127.0.0.1:5999/", Configuration.ConfigurationManager.OpenExeConfiguration(Configuration.ConfigurationUserLevel.None).AppSettings.Settings("myUrl").Value)
        Finally
            Module2.myUrl = fx.BaseUrl
        End Try
    End Sub

    <Fact>
    Sub PasswordIsChangedOnlyWithTheRightOldOne()
        Dim user = "u" & Tag
        fx.SendJson("POST", "Employee/addemployee", New With {.EmployeeName = user, .UserN = user, .Password = "old"})
        Dim stored = Function() fx.GetJson("Employee/getemployeelist").Single(Function(x) x("userN")?.ToString() = user)("password").ToString()
        fx.Messages.Clear()
        fx.Ui(Sub()
                  ' frmPassword takes the user name from LoginForm's Label6, so the test sets it
                  ' there first.
                  Global.drabeDex.My.MyProject.Forms.LoginForm.Label6.Text = user
                  Dim f As New frmPassword
                  f.Show()
                  Assert.Equal(user, f.Label2.Text)
                  f.TextBox1.Text = "wrong" : f.TextBox2.Text = "new" : f.TextBox3.Text = "new"
                  f.Button1.PerformClick()
                  AppFixture.WaitUntil(Function() fx.Messages.Contains("Message|The old password is wrong"))
                  ' "new" and "neW" differ only in case, and the form still counts them as
                  ' different.
                  f.TextBox1.Text = "old" : f.TextBox3.Text = "neW"
                  f.Button1.PerformClick()
                  Assert.Contains("Message|The two new passwords are not the same", fx.Messages)
                  ' Neither refusal may change the stored password.
                  Assert.Equal("old", stored())
                  f.TextBox3.Text = "new"
                  f.Button1.PerformClick()
                  ' The form closes itself after a successful change.
                  AppFixture.WaitUntil(Function() f.IsDisposed)
              End Sub)
        Assert.Equal("new", stored())
        Assert.Contains("Message|The password has been changed", fx.Messages)
    End Sub

    <Fact>
    Sub AboutShowsNameAndVersion()
        fx.Ui(Sub()
                  Dim f As New frmAbout
                  f.Show()
                  Assert.Equal("drabeDex", f.Label1.Text)
                  ' The version text comes from the version of the assembly that holds frmAbout.
                  Assert.Equal("Version " & GetType(frmAbout).Assembly.GetName().Version.ToString(), f.Label2.Text)
                  f.Close()
              End Sub)
    End Sub
End Class
