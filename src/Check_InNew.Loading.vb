Imports System.Linq.Expressions
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports DevExpress.XtraPrinting.Native.WebClientUIControl
Imports Newtonsoft.Json
Imports System.Text.Json
Imports DevExpress.PivotGrid.OLAP.Common
Imports DevExpress.XtraCharts.ViewInfo
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel
Imports DevExpress.XtraRichEdit.Commands
Imports drabedex.GUIhelper

Partial Public Class Check_InNew
    Inherits System.Windows.Forms.Form

    Partial Class Invoice
        Public Property SubTotal As String

    End Class

    ''' <summary>
    ''' Reads the agreement number from TextBox2 on the default frmContractlist instance, so that
    ''' box must hold the number before this form loads. The form can be painted before the awaited
    ''' requests finish and fill it.
    ''' </summary>
    Private Async Sub Check_InNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await RefreshFormData()
    End Sub

    ' Clears every binding first, as ShowContractNr and ShowItemlist bind again on each call.
    Private Async Function RefreshFormData() As Task
        ClearBindings(Me)
        ' The two loads run one after the other, and each reads frmContractlist.TextBox2 again.
        ' The contract header is bound before the item list.
        Await ShowContractNr(frmContractlist.TextBox2.Text)
        Await ShowItemlist(frmContractlist.TextBox2.Text)
    End Function

    ''' <summary>
    ''' Recurses depth first through every child control, so bindings on controls nested in
    ''' containers are removed as well as those on the form itself.
    ''' </summary>
    Private Sub ClearBindings(c As Control)
        c.DataBindings.Clear()
        For Each ch As Control In c.Controls
            ClearBindings(ch)
        Next
    End Sub

    ''' <summary>
    ''' Fetches the contract with this number and binds its fields to the header boxes through
    ''' BindingSource4. The declared Task(Of Task) result is never assigned, so awaiting it yields
    ''' Nothing and callers only wait for completion.
    ''' </summary>
    Async Function ShowContractNr(sNr As String) As Task(Of Task)
        Dim client = New HttpClient()

        ' The Uri is built before the Try, so a malformed myUrl throws to RefreshFormData instead
        ' of being shown in the message box below.
        client.BaseAddress = New Uri(myUrl)
        ' Clearing and re-adding the Accept header asks the service for a JSON reply on this
        ' client.
        client.DefaultRequestHeaders.Accept.Clear()
        client.DefaultRequestHeaders.Accept.
            Add(New MediaTypeWithQualityHeaderValue("application/json"))
        Try

            ' The number is appended straight after "getByNr" with no separator, so "42" requests
            ' "AgreementNew/getByNr42", resolved against myUrl.
            Dim response As String =
                Await client.GetStringAsync(String.Format("AgreementNew/getByNr{0}", sNr))
            ' A reply that is not a JSON array of contracts throws here and ends in the Catch, so
            ' no bindings are added on that call.
            Dim agreementnews As List(Of AgreementNew) =
                JsonConvert.DeserializeObject(Of List(Of AgreementNew))(response)


            ' The fields below show the current item of this list, the first one at load; an empty
            ' list leaves them blank.
            BindingSource4.DataSource = agreementnews

            ' Windows Forms throws ArgumentException when a control property is bound a second
            ' time. A second call on the same form therefore stops at this line and is caught, so
            ' the bindings must be cleared before reloading.
            TextBox6.DataBindings.Add("text", BindingSource4, "DepositAmount")
            TextBox32.DataBindings.Add("text", BindingSource4, "AgreementNewId")
            TextBox2.DataBindings.Add("text", BindingSource4, "AgreementNr")
            ContractTextBox.DataBindings.Add("text", BindingSource4, "Fname")
            CustomerNameTextBox.DataBindings.Add("text", BindingSource4, "Lname")
            LicenceTextBox.DataBindings.Add("text", BindingSource4, "Cell")
            DPhoneTextBox.DataBindings.Add("text", BindingSource4, "Cell")
            AddressTextBox.DataBindings.Add("text", BindingSource4, "Address")
            ComboBox3.DataBindings.Add("text", BindingSource4, "DepositMethod")
            ' TextBox3 shows DepositAmount as received, while TextBox6, bound to the same field,
            ' is reformatted to two decimals by its TextChanged handler.
            TextBox3.DataBindings.Add("text", BindingSource4, "DepositAmount")
            ComboBox4.DataBindings.Add("text", BindingSource4, "CreditCardType")
            TextBox17.DataBindings.Add("text", BindingSource4, "CreditCardNr")
            TextBox5.DataBindings.Add("text", BindingSource4, "RentTotal")
            TextBox28.DataBindings.Add("text", BindingSource4, "ChangesTotal")
            ' TextBox61 and TextBox4 hold the contract's ETH and renewal totals, which
            ' Button6_Click passes to UpdateInByCheckIn after the refresh.
            TextBox61.DataBindings.Add("text", BindingSource4, "Ethcharges")
            TextBox4.DataBindings.Add("text", BindingSource4, "RenewalCharges")
            TextBox48.DataBindings.Add("text", BindingSource4, "DiscountTotal")
            TextBox30.DataBindings.Add("text", BindingSource4, "TaxTotal")
            TextBox42.DataBindings.Add("text", BindingSource4, "InvoiceTotal")
            TextBox41.DataBindings.Add("text", BindingSource4, "AmountPaid")
            TextBox40.DataBindings.Add("text", BindingSource4, "AmountDue")
            TextBox64.DataBindings.Add("text", BindingSource4, "Status")
            ' TextBox70 repeats InvoiceTotal. Button6_Click reads it after RefreshFormData, so the
            ' invoice receives the contract total as updated by the check-in.
            TextBox70.DataBindings.Add("text", BindingSource4, "InvoiceTotal")
            TextBox71.DataBindings.Add("text", BindingSource4, "AmountPaid")
            TextBox72.DataBindings.Add("text", BindingSource4, "AmountDue")


        Catch exp As Exception
            ' If a binding fails partway, the bindings added before it in this call stay in place
            ' until the next ClearBindings.
            System.Windows.Forms.MessageBox.Show(exp.Message)
        End Try
    End Function

    ''' <summary>
    ''' Fetches the contract's line items and binds them to the grid, the navigator and the detail
    ''' boxes through BindingSource3. Several bound boxes drive the check-in handlers, so the order
    ''' of the bindings below matters.
    ''' </summary>
    Async Function ShowItemlist(sNr As String) As Task(Of Task)
        Dim client = New HttpClient()

        client.BaseAddress = New Uri(myUrl)
        client.DefaultRequestHeaders.Accept.Clear()
        client.DefaultRequestHeaders.Accept.
            Add(New MediaTypeWithQualityHeaderValue("application/json"))
        Try

            Dim response As String =
                Await client.GetStringAsync(String.Format("AgreementList/getAgreementListByAGNR{0}", sNr))
            Dim agreementlists As List(Of AgreementList) =
                JsonConvert.DeserializeObject(Of List(Of AgreementList))(response)


            BindingSource3.DataSource = agreementlists
            ' The grid, the navigator and the text boxes below share BindingSource3. Selecting a
            ' row or stepping the navigator changes which item the text boxes show.
            DataGridView2.DataSource = BindingSource3
            BindingNavigator1.BindingSource = BindingSource3

            ' TextBox53 supplies the line ID that AgreementListCheckIn and
            ' AgreementListCheckInUndo send. It is converted to Integer at the call.
            TextBox53.DataBindings.Add("text", BindingSource3, "AgreementListId")
            TextBox27.DataBindings.Add("text", BindingSource3, "AgreementListId")
            DateTimePicker4.DataBindings.Add("Value", BindingSource3, "PickupDate")
            DateTimePicker3.DataBindings.Add("Value", BindingSource3, "ReturnDate")
            DateTimePicker2.DataBindings.Add("Value", BindingSource3, "PickupDate")
            ' DateTimePicker1 and DateTimePicker3 both show ReturnDate. TextBox59_TextChanged
            ' takes the time of day from the first and the date from the second, so both describe
            ' the same return moment.
            DateTimePicker1.DataBindings.Add("Value", BindingSource3, "ReturnDate")
            TextBox54.DataBindings.Add("text", BindingSource3, "VeBrand")
            TextBox50.DataBindings.Add("text", BindingSource3, "VeModel")
            TextBox56.DataBindings.Add("text", BindingSource3, "VeClass")
            ' This is bound after both pickers, so when it fires TextBox59_TextChanged, the
            ' overdue hours in TextBox66 are worked out from the current row's ReturnDate.
            TextBox59.DataBindings.Add("text", BindingSource3, "VePlateNr")
            TextBox55.DataBindings.Add("text", BindingSource3, "VeYear")
            TextBox29.DataBindings.Add("text", BindingSource3, "BeforeRenewalDate")
            TextBox23.DataBindings.Add("text", BindingSource3, "Totaldays")
            ' TextBox12_TextChanged reformats this value to two decimals as soon as it arrives.
            TextBox12.DataBindings.Add("text", BindingSource3, "F1")
            TextBox24.DataBindings.Add("text", BindingSource3, "MonthRate")
            TextBox13.DataBindings.Add("text", BindingSource3, "F2")
            TextBox8.DataBindings.Add("text", BindingSource3, "WeekRate")
            TextBox9.DataBindings.Add("text", BindingSource3, "F3")
            TextBox15.DataBindings.Add("text", BindingSource3, "DailyRate")
            TextBox11.DataBindings.Add("text", BindingSource3, "F4")
            TextBox14.DataBindings.Add("text", BindingSource3, "HourlyRate")
            TextBox1.DataBindings.Add("text", BindingSource3, "F5")
            TextBox60.DataBindings.Add("text", BindingSource3, "ETH")
            TextBox25.DataBindings.Add("text", BindingSource3, "Ethcharges")
            ' TextBox25 and TextBox18 hold the line's stored ETH and renewal charges, which
            ' Button7_Click subtracts when undoing a check-in.
            TextBox18.DataBindings.Add("text", BindingSource3, "RenewalCharges")
            TextBox7.DataBindings.Add("text", BindingSource3, "InvoiceTotal")
            ' TextBox26 is the line total that check-in adds to and undo subtracts from. For
            ' example, a total of 100 with ETH 20 and no renewal is sent as 120 on check-in, and
            ' undo sends back 120 - 20 - 0 = 100.
            TextBox26.DataBindings.Add("text", BindingSource3, "InvoiceTotal")
            ' Binding Status fires TextBox63_TextChanged, which picks Button6 or Button7 for the
            ' current row.
            TextBox63.DataBindings.Add("text", BindingSource3, "Status")
            ' Button6_Click re-rates and adds the renewal charge from TextBox67 only when this
            ' label reads "Yes".
            Label8.DataBindings.Add("text", BindingSource3, "Renewal")


            DataGridView2.Columns(0).HeaderText = "ID"
            DataGridView2.Columns(1).HeaderText = "Contract#"
            DataGridView2.Columns(2).HeaderText = "Equipment Type"
            DataGridView2.Columns(3).HeaderText = "Date of manufacture"
            DataGridView2.Columns(4).HeaderText = "Brand"
            DataGridView2.Columns(5).HeaderText = "Model"
            DataGridView2.Columns(6).HeaderText = "SerialNumber"
            DataGridView2.Columns(7).HeaderText = "Pickup-Date"
            DataGridView2.Columns(8).HeaderText = "Return-Date"
            DataGridView2.Columns(9).HeaderText = "Totaldays"
            DataGridView2.Columns(10).HeaderText = "F1"
            DataGridView2.Columns(11).HeaderText = "Month Rate"
            DataGridView2.Columns(12).HeaderText = "F2"
            DataGridView2.Columns(13).HeaderText = "Week Rate"
            DataGridView2.Columns(14).HeaderText = "F3"
            DataGridView2.Columns(15).HeaderText = "Daily Rate"
            DataGridView2.Columns(16).HeaderText = "F4"
            DataGridView2.Columns(17).HeaderText = "Hourly Rate"
            DataGridView2.Columns(18).HeaderText = "F5"
            DataGridView2.Columns(19).HeaderText = "Changes Total"
            DataGridView2.Columns(20).HeaderText = "Invoice Total"
            DataGridView2.Columns(21).HeaderText = "Status"
            DataGridView2.Columns(22).HeaderText = "Exceeded Time"
            DataGridView2.Columns(23).HeaderText = "Exceeded Charges"
            DataGridView2.Columns(24).HeaderText = "Other Charges"
            DataGridView2.Columns(25).HeaderText = "Renewal Charges"
            DataGridView2.Columns(26).HeaderText = "Renewal"
            DataGridView2.Columns(27).HeaderText = "BeforeRenewal Date"
            DataGridView2.Columns(28).HeaderText = "Renewal Description"

        Catch exp As Exception
            System.Windows.Forms.MessageBox.Show(exp.Message)
        End Try

    End Function

    ''' <summary>
    ''' Label42 is what Button6_Click checks: a non-empty invoice number makes it also send
    ''' UpdateInByCheckIn. The GotFocus handlers start this call without awaiting it, so a fault
    ''' here is not seen by them.
    ''' </summary>
    Private Async Function ShowInvoiceByAGNR(sNr As String) As Task(Of Task)
        Dim client = New HttpClient()

        client.BaseAddress = New Uri(myUrl)
        client.DefaultRequestHeaders.Accept.Clear()
        client.DefaultRequestHeaders.Accept.
            Add(New MediaTypeWithQualityHeaderValue("application/json"))
        ' This method has no Try, unlike the two above. A failed request or bad JSON faults the
        ' returned task and reaches whoever awaits it.
        Dim response As String =
            Await client.GetStringAsync(String.Format("Invoice/getInvoicebyAGNR{0}", sNr))
        ' The reply is read as a single Invoice, not a list as in the other calls.
        Dim inv As Invoice =
                JsonConvert.DeserializeObject(Of Invoice)(response)

        ' A BindingSource given one object exposes it as a one-item list, so Label42 shows that
        ' invoice's InvoiceNr.
        BindingSource1.DataSource = inv
        ' Binding the same label again on a later call throws, as noted above.
        Label42.DataBindings.Add("text", BindingSource1, "InvoiceNr")
    End Function

    ''' <summary>
    ''' Looks up vehicles by name and copies their hire charges into the rate boxes. TextBox51 feeds
    ''' TextBox66_TextChanged, so 2 overdue hours at an hourly charge of 15 put 30 in TextBox65, the
    ''' ETH charge that Button6_Click sends.
    ''' </summary>
    Private Async Function ShowByVeName(sName As String) As Task(Of Task)
        Dim client = New HttpClient()

        client.BaseAddress = New Uri(myUrl)
        client.DefaultRequestHeaders.Accept.Clear()
        client.DefaultRequestHeaders.Accept.
            Add(New MediaTypeWithQualityHeaderValue("application/json"))
        ' The name is escaped before it is appended, while the agreement numbers in the other
        ' lookups are appended as given.
        Dim response As String =
                Await client.GetStringAsync(String.Format("Vehicle/getVeByVeName{0}", Uri.EscapeDataString(sName)))
        Dim vehicles As List(Of Vehicle) =
                JsonConvert.DeserializeObject(Of List(Of Vehicle))(response)

        ' Each vehicle overwrites the four boxes, so only the last vehicle returned stays visible.
        ' An empty list leaves the boxes unchanged.
        For Each ve In vehicles
            TextBox52.Text = ve.DailyHireCharge
            TextBox39.Text = ve.MonthHireCharge
            TextBox51.Text = ve.HourHireCharge
            TextBox49.Text = ve.WeekHireCharge
        Next
    End Function

End Class
