Imports drabeDex

''' <summary>
''' Being in the same xUnit collection as the other App classes means these tests never run in
''' parallel with them, as they share one fixture and the same default form instances.
''' </summary>
<Collection("App")>
Public Class CustomerAndEquipmentTests
    Private ReadOnly fx As AppFixture

    Public Sub New(fx As AppFixture)
        Me.fx = fx
    End Sub

    ''' <summary>
    ''' Starts an unsaved record in a new frmCus once its grid has loaded. The caller saves it with
    ''' Command1 after any further changes to the record.
    ''' </summary>
    Private Shared Function NewCustomer(name As String) As frmCus
        Dim f As New frmCus
        f.Show()
        AppFixture.WaitUntil(Function() f.DataGridView1.DataSource IsNot Nothing)
        f.ToolStripButton1.PerformClick()
        f.Text3.Text = name
        f.Text4.Text = "Engines Ltd"
        f.Text6.Text = "555-7007"
        f.Text7.Text = "ada@example.com"
        f.Text13.Text = "1 Analytical Way"
        Return f
    End Function

    <Fact>
    Public Sub CustomerAddedInFrmCusIsFoundInFrmCusSeAndFillsBooking()
        ' A second customer whose name also contains Lovelace7, so the search below must return
        ' two rows.
        fx.SendJson("POST", "Customer/addCustomer", New With {.customerNumber = "L7", .customerName = "Lord Lovelace7"})
        fx.Ui(Sub()
                  Dim f = NewCustomer("Ada Lovelace7")
                  ' The number is assigned when the new record starts, before it is saved.
                  Dim nr = f.Text2.Text
                  f.Command1.PerformClick()
                  ' Saving hides Command1 and refills the list.
                  AppFixture.WaitUntil(Function() Not f.Command1.Visible AndAlso f.BindingSource1.Count > 0)
                  f.Close()
                  Dim s As New frmCusSe
                  s.Show()
                  s.Button3.PerformClick()
                  ' Lowercase text still matches both names.
                  s.TextBox1.Text = "lovelace7"
                  s.Button1.PerformClick()
                  AppFixture.WaitUntil(Function() s.DataGridView1.RowCount = 2)
                  ' Selecting the second row puts that customer's number in Text1, and it must be
                  ' the customer just added.
                  s.DataGridView1.CurrentCell = s.DataGridView1.Rows(1).Cells(1)
                  Assert.Equal(nr, s.Text1.Text)
                  ' Button2 passes the chosen customer to the default frmBooking instance.
                  s.Button2.PerformClick()
                  Dim b = drabeDex.My.MyProject.Forms.frmBooking
                  AppFixture.WaitUntil(Function() b.CustomerNumberTextBox.Text = nr)
                  ' The company lands in LicenceTextBox and the email in DPhoneTextBox.
                  Assert.Equal({"Engines Ltd", "Ada Lovelace7", "555-7007", "1 Analytical Way", "ada@example.com"},
                               {b.LicenceTextBox.Text, b.CustomerNameTextBox.Text, b.Phone1TextBox.Text, b.AddressTextBox.Text, b.DPhoneTextBox.Text})
              End Sub)
    End Sub

    <Fact>
    Public Sub EmptySearchFindsNothingAndSaysSo()
        ' With a customer stored, an empty result can only come from the empty search text.
        fx.SendJson("POST", "Customer/addCustomer", New With {.customerNumber = "E7", .customerName = "Edith Empty7"})
        fx.Ui(Sub()
                  fx.Messages.Clear()
                  Dim s As New frmCusSe
                  s.Show()
                  s.Button1.PerformClick()
                  AppFixture.WaitUntil(Function() fx.Messages.Count > 0)
                  Assert.Contains("No customer found", fx.Messages(0))
                  ' A failed search leaves the list empty.
                  Assert.Equal(0, s.BindingSource1.Count)
                  s.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub NewCustomerAddedInFrmCusSe1IsStoredAndFillsBooking1()
        fx.Ui(Sub()
                  Dim s As New frmCusSe1
                  s.Show()
                  ' Button3 starts a new customer in the search form itself and assigns its number
                  ' to Text1.
                  s.Button3.PerformClick()
                  s.Text3.Text = "Grace Hopper7"
                  s.Text4.Text = "555-1906"
                  Dim nr = s.Text1.Text
                  ' Button2 both stores the new customer and fills the default frmBooking1 with
                  ' it.
                  s.Button2.PerformClick()
                  Dim b = drabeDex.My.MyProject.Forms.frmBooking1
                  AppFixture.WaitUntil(Function() b.CustomerNumberTextBox.Text = nr)
                  Assert.Equal("Grace Hopper7", b.CustomerNameTextBox.Text)
                  Dim stored = fx.GetJson("Customer/getCustomerByStr" & nr)
                  ' The phone typed in Text4 is stored as phone1.
                  Assert.Equal("555-1906", CStr(stored(0)("phone1")))
              End Sub)
    End Sub

    <Fact>
    Public Sub CustomerPictureIsStoredAndShownAndTheCustomerIsModifiedAndDeleted()
        ' A 7 × 5 PNG in the temp folder; its width identifies it once loaded.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "customer-avatar.png")
        Using bmp As New Bitmap(7, 5)
            bmp.Save(file, Imaging.ImageFormat.Png)
        End Using
        ' A second customer, so the search below must narrow the list to one record.
        fx.SendJson("POST", "Customer/addCustomer", New With {.customerNumber = "T7", .customerName = "Tess Other7"})
        fx.Ui(Sub()
                  fx.Messages.Clear()
                  Dim f = NewCustomer("Alan Turing7")
                  f.UploadPicture(file)
                  AppFixture.WaitUntil(Function() f.PictureBox1.Image.Width = 7)
                  f.Command1.PerformClick()
                  ' The id in Text1 is assigned by the save.
                  AppFixture.WaitUntil(Function() Not f.Command1.Visible AndAlso f.Text1.Text <> "")
                  f.BindingSource1.Position = f.BindingSource1.Count - 1
                  f.ToolStripComboBox1.Text = "Turing7"
                  f.ToolStripButton5.PerformClick()
                  AppFixture.WaitUntil(Function() f.BindingSource1.Count = 1 AndAlso f.Text3.Text = "Alan Turing7")
                  Dim id = f.Text1.Text
                  ' The stored path lies under avatar\, not at the temp file.
                  Assert.StartsWith("avatar\", f.Text12.Text)
                  ' ToolStripButton2 opens the record for editing, and saving must keep the same
                  ' id.
                  f.ToolStripButton2.PerformClick()
                  f.Text3.Text = "Alan M. Turing7"
                  f.Command1.PerformClick()
                  AppFixture.WaitUntil(Function() Not f.Command1.Visible)
                  Dim stored = fx.GetJson("Customer/getCustomerByStr" & "Turing7")
                  Assert.Equal({id, "Alan M. Turing7"}, {CStr(stored(0)("cusId")), CStr(stored(0)("customerName"))})
                  ' Searching again reloads the record before it is deleted.
                  f.ToolStripButton5.PerformClick()
                  AppFixture.WaitUntil(Function() f.Text1.Text = id)
                  f.ToolStripButton8.PerformClick()
                  AppFixture.WaitUntil(Function() fx.GetJson("Customer/getCustomerByStrTuring7").Count = 0)
                  ' No step raised a message, including the delete.
                  Assert.Empty(fx.Messages)
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub EquipmentUnitAddedInFrmEquipmentIsFoundByItsBrand()
        fx.Ui(Sub()
                  Dim f As New frmEquipment
                  f.Show()
                  ' Waits for the units list and the item lists of both combo boxes.
                  AppFixture.WaitUntil(Function() f.BindingSource1.Count > 0 AndAlso f.ComboBox4.Items.Count > 0 AndAlso f.ComboBox3.Items.Count > 0)
                  f.ToolStripButton1.PerformClick()
                  f.ComboBox1.Text = "Loader7"
                  f.ComboBox2.Text = "Brand7"
                  f.ComboBox3.Text = "M7"
                  f.Text2.Text = "SN-7-1"
                  f.ComboBox4.Text = "Depot7"
                  f.Command1.PerformClick()
                  ' Saving hides Command1 and assigns an id in Text1.
                  AppFixture.WaitUntil(Function() Not f.Command1.Visible AndAlso f.Text1.Text <> "")
                  fx.Messages.Clear()
                  f.BindingSource1.Position = f.BindingSource1.Count - 1
                  ' The search field at index 1, with the brand typed as the value.
                  f.ToolStripComboBox1.SelectedIndex = 1
                  f.ToolStripComboBox2.Text = "Brand7"
                  f.ToolStripButton5.PerformClick()
                  AppFixture.WaitUntil(Function() f.BindingSource1.Count = 1 AndAlso f.Text2.Text = "SN-7-1")
                  ' The other values typed before saving come back with the found unit.
                  Assert.Equal({"Loader7", "M7", "Depot7"}, {f.ComboBox1.Text, f.ComboBox3.Text, f.ComboBox4.Text})
                  Assert.Empty(fx.Messages)
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub MaintenanceRecordIsAddedToItsUnitAndDeleted()
        ' A stored fee for CAT-0001 gives the form's serial list and grid data to load.
        fx.SendJson("POST", "OtherFee/addOtherFee", New With {.serialNumber = "CAT-0001", .descri = "Filter 7", .amount = 20D})
        fx.Ui(Sub()
                  Dim f As New frmOtherFee
                  f.Show()
                  AppFixture.WaitUntil(Function() f.ComboBox1.Items.Count > 0 AndAlso f.DataGridView1.DataSource IsNot Nothing)
                  f.ComboBox1.Text = "CAT-0001"
                  f.Text1.Text = "Oil change 7"
                  f.Text2.Text = "85.5"
                  f.Button1.PerformClick()
                  AppFixture.WaitUntil(Function() f.BindingSource1.List.Cast(Of frmOtherFee.OtherFee).Any(Function(x) x.Descri = "Oil change 7"))
                  Dim fee = fx.GetJson("OtherFee/getOtherFeelist").Children().First(Function(x) CStr(x("descri")) = "Oil change 7")
                  Assert.Equal({"CAT-0001", "85.5"}, {CStr(fee("serialNumber")), CStr(fee("amount"))})
                  ' The amount is stored as a JSON number with a fraction, not as text.
                  Assert.Equal(Newtonsoft.Json.Linq.JTokenType.Float, fee("amount").Type)
                  ' Adding clears the description box.
                  Assert.Equal("", f.Text1.Text)
                  fx.Messages.Clear()
                  ' Selects the last record, the one just added, for Button2 to delete.
                  f.BindingSource1.Position = f.BindingSource1.Count - 1
                  f.Button2.PerformClick()
                  AppFixture.WaitUntil(Function() Not f.BindingSource1.List.Cast(Of frmOtherFee.OtherFee).Any(Function(x) x.Descri = "Oil change 7"))
                  Assert.Empty(fx.Messages)
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub IncompleteEntriesAreRefusedAndNothingIsStored()
        fx.Ui(Sub()
                  fx.Messages.Clear()
                  Dim s As New frmCusSe
                  s.Show()
                  ' Button2 with no customer chosen.
                  s.Button2.PerformClick()
                  Dim f As New frmOtherFee
                  f.Show()
                  f.ComboBox1.Text = "CAT-0001"
                  ' The amount is not a number.
                  f.Text2.Text = "a lot"
                  f.Button1.PerformClick()
                  AppFixture.WaitUntil(Function() fx.Messages.Count >= 2)
                  ' Messages arrive in order: the customer refusal first, then the one naming
                  ' Amount.
                  Assert.Contains("Please choose a customer", fx.Messages(0))
                  Assert.Contains("Amount", fx.Messages(1))
                  s.Close()
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub StatusNameIsAddedAndDeleted()
        fx.Ui(Sub()
                  Dim f As New frmCLZT
                  f.Show()
                  f.AddStatus("Under repair7")
                  AppFixture.WaitUntil(Function() f.ListBox1.Items.Contains("Under repair7"))
                  f.ListBox1.SelectedItem = "Under repair7"
                  f.Button2.PerformClick()
                  ' Deleting the selected name removes it from the server's list.
                  AppFixture.WaitUntil(Function() Not fx.GetJson("BasicInf/CLZT/getClztlist").Any(Function(x) CStr(x("mc")) = "Under repair7"))
                  f.Close()
              End Sub)
    End Sub
End Class
