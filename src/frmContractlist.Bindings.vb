' Binds the contract form's fields to its data sources and handles its display helpers. Text
' boxes, date pickers and combo boxes are bound to BindingSource4 for agreement-level columns and
' to BindingSource3 for per-item columns, and the two grids get their header captions. Money text
' is read and written with the currentCulture and currencySymbols fields, and FormatTextBox runs a
' value through ParseCurrencyValue and then FormatCurrencyValue. The form also loads default
' images from folders under the startup path and enables toolbar buttons for a numeric code.
Imports System.Globalization
Imports System.IO
Imports System.Drawing.Printing
Imports drabeDex.frmSelectReport
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar

Partial Public Class frmContractlist
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that handlers with Handles clauses elsewhere in the class attach to
    ''' these controls automatically.
    ''' </summary>
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' BindingSource4 feeds SetupAgreementNewBindings and BindingSource3 feeds
    ''' SetupAgreementListBindings, so the bound controls follow whichever row is current in those
    ''' sources.
    ''' </summary>
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView

#Disable Warning IDE0060 ' Remove unused parameter
    ''' <summary>
    ''' The controls exist only after InitializeComponent returns, so the binding setup and image
    ''' loading must run after construction.
    ''' </summary>
    Public Sub New()
#Enable Warning IDE0060 ' Remove unused parameter

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
#Region "Helper Methods"
    ''' <summary>
    ''' Converts any value to text, then parses it with the thread's current culture; null or
    ''' unparsable input becomes 0. The result is formatted as two-decimal currency in
    ''' currentCulture. Under en-US, 1234.5 becomes "$1,234.50" and Nothing becomes "$0.00". The
    ''' catch branch returns "0.00" with no symbol.
    ''' </summary>
    Private Function FormatCurrencyValue(value As Object) As String
        Try
            Dim decimalValue As Decimal = 0
            If value IsNot Nothing Then
                ' The TryParse result is ignored, because a failed parse leaves decimalValue at 0,
                ' which is the wanted fallback.
                Decimal.TryParse(value.ToString(), decimalValue)
            End If
            Return decimalValue.ToString("C2", currentCulture)
        Catch ex As Exception
            Return "0.00"
        End Try
    End Function

    ''' <summary>
    ''' Removes every entry of currencySymbols, trims the text and parses it in currentCulture with
    ''' NumberStyles.Any, which accepts group separators, signs and parentheses. Under en-US,
    ''' "$1,234.50" becomes "1,234.50" and then 1234.50. Blank, unparsable and failing input all
    ''' return 0, so callers cannot tell a real zero from bad text.
    ''' </summary>
    Private Function ParseCurrencyValue(currencyText As String) As Decimal
        Try
            If String.IsNullOrWhiteSpace(currencyText) Then Return 0

            Dim cleanText As String = currencyText
            For Each symbol In currencySymbols
                cleanText = cleanText.Replace(symbol, "")
            Next
            cleanText = cleanText.Trim()

            Dim result As Decimal
            If Decimal.TryParse(cleanText, NumberStyles.Any, currentCulture, result) Then
                Return result
            End If

            Return 0
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Takes Object so an event's sender can be passed straight in; anything that is not a TextBox
    ''' is ignored. Text that already starts with the currency symbol is left alone, so repeated
    ''' calls do not reformat it. Under en-US, "1500" becomes "$1,500.00", but "abc" becomes "$0.00"
    ''' because parsing falls back to zero.
    ''' </summary>
    Private Sub FormatTextBox(tb As Object)
        Try
            Dim targetBox As System.Windows.Forms.TextBox = TryCast(tb, System.Windows.Forms.TextBox)
            If targetBox Is Nothing OrElse String.IsNullOrWhiteSpace(targetBox.Text) Then Exit Sub
            If targetBox.Text.StartsWith(currentCulture.NumberFormat.CurrencySymbol) Then Exit Sub

            Dim decimalValue As Decimal = ParseCurrencyValue(targetBox.Text)
            targetBox.Text = FormatCurrencyValue(decimalValue)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears every binding before adding it, because WinForms throws when the same property of a
    ''' control is bound twice. This lets the method be called again after the data source is
    ''' refreshed. Each control shows the column named in its Add call, whatever the control's name
    ''' suggests.
    ''' </summary>
    Private Sub SetupAgreementNewBindings()
        ' Clear existing data bindings
        TextBox32.DataBindings.Clear()
        TextBox2.DataBindings.Clear()
        CustomerNumberTextBox.DataBindings.Clear()
        LicenceTextBox.DataBindings.Clear()
        CustomerNameTextBox.DataBindings.Clear()
        Phone1TextBox.DataBindings.Clear()
        DPhoneTextBox.DataBindings.Clear()
        AddressTextBox.DataBindings.Clear()
        ComboBox3.DataBindings.Clear()
        TextBox3.DataBindings.Clear()
        ComboBox4.DataBindings.Clear()
        TextBox17.DataBindings.Clear()
        TextBox5.DataBindings.Clear()
        TextBox58.DataBindings.Clear()
        TextBox28.DataBindings.Clear()
        TextBox61.DataBindings.Clear()
        TextBox34.DataBindings.Clear()
        TextBox48.DataBindings.Clear()
        TextBox30.DataBindings.Clear()
        TextBox42.DataBindings.Clear()
        TextBox41.DataBindings.Clear()
        TextBox40.DataBindings.Clear()
        TextBox4.DataBindings.Clear()
        TextBox35.DataBindings.Clear()
        ComboBox2.DataBindings.Clear()
        ComboBox1.DataBindings.Clear()

        ' Set up data bindings to the database columns
        TextBox32.DataBindings.Add("text", BindingSource4, "AgreementNewId")
        TextBox2.DataBindings.Add("text", BindingSource4, "AgreementNr")
        CustomerNumberTextBox.DataBindings.Add("text", BindingSource4, "CusNr")
        ' LicenceTextBox shows Fname, CustomerNameTextBox shows Lname and DPhoneTextBox shows
        ' Email, so edits in these boxes are written to those columns.
        LicenceTextBox.DataBindings.Add("text", BindingSource4, "Fname")
        CustomerNameTextBox.DataBindings.Add("text", BindingSource4, "Lname")
        Phone1TextBox.DataBindings.Add("text", BindingSource4, "Cell")
        DPhoneTextBox.DataBindings.Add("text", BindingSource4, "Email")
        AddressTextBox.DataBindings.Add("text", BindingSource4, "Address")
        ComboBox3.DataBindings.Add("text", BindingSource4, "DepositMethod")
        TextBox3.DataBindings.Add("text", BindingSource4, "DepositAmount")
        ComboBox4.DataBindings.Add("text", BindingSource4, "CreditCardType")
        TextBox17.DataBindings.Add("text", BindingSource4, "CreditCardNr")
        ' Financial fields
        TextBox5.DataBindings.Add("text", BindingSource4, "RentTotal")
        TextBox58.DataBindings.Add("text", BindingSource4, "OtherCharges")
        TextBox28.DataBindings.Add("text", BindingSource4, "ChangesTotal")
        TextBox61.DataBindings.Add("text", BindingSource4, "Ethcharges")
        TextBox34.DataBindings.Add("text", BindingSource4, "RenewalCharges")
        TextBox48.DataBindings.Add("text", BindingSource4, "DiscountTotal")
        TextBox30.DataBindings.Add("text", BindingSource4, "TaxTotal")
        TextBox42.DataBindings.Add("text", BindingSource4, "InvoiceTotal")
        TextBox41.DataBindings.Add("text", BindingSource4, "AmountPaid")
        TextBox40.DataBindings.Add("text", BindingSource4, "AmountDue")
        TextBox4.DataBindings.Add("text", BindingSource4, "Status")
        TextBox35.DataBindings.Add("text", BindingSource4, "Notes")
        ComboBox2.DataBindings.Add("text", BindingSource4, "PickupLocation")
        ComboBox1.DataBindings.Add("text", BindingSource4, "ReturnLocation")
        ' Headers are set by position, and the only guard is that the grid has columns. The grid
        ' must have at least 25 columns in this order, or indexing past the end throws.
        If DataGridView3.Columns.Count > 0 Then
            DataGridView3.Columns(0).HeaderText = "ID"
            DataGridView3.Columns(1).HeaderText = "Contract#"
            DataGridView3.Columns(2).HeaderText = "ActionType"
            DataGridView3.Columns(3).HeaderText = "Customer Number"
            DataGridView3.Columns(4).HeaderText = "Company Name"
            DataGridView3.Columns(5).HeaderText = "Customer Name"
            DataGridView3.Columns(6).HeaderText = "Phone Number"
            DataGridView3.Columns(7).HeaderText = "Email"
            DataGridView3.Columns(8).HeaderText = "Address"
            DataGridView3.Columns(9).HeaderText = "Deposit Method"
            DataGridView3.Columns(10).HeaderText = "Deposit Amount"
            DataGridView3.Columns(11).HeaderText = "CreditCard Type"
            DataGridView3.Columns(12).HeaderText = "CreditCard#"
            DataGridView3.Columns(13).HeaderText = "Total rent"
            DataGridView3.Columns(14).HeaderText = "Others Charges"
            DataGridView3.Columns(15).HeaderText = "Charges Total"
            DataGridView3.Columns(16).HeaderText = "Exceeded Charges"
            DataGridView3.Columns(17).HeaderText = "Renewal amount"
            DataGridView3.Columns(18).HeaderText = "Discount Total"
            DataGridView3.Columns(19).HeaderText = "Tax Total"
            DataGridView3.Columns(20).HeaderText = "Invoice Total"
            DataGridView3.Columns(21).HeaderText = "Amount Paid"
            DataGridView3.Columns(22).HeaderText = "Amount Due"
            DataGridView3.Columns(23).HeaderText = "Status"
            DataGridView3.Columns(24).HeaderText = "Notes"

        End If

    End Sub

    ''' <summary>
    ''' Follows the same clear-then-add pattern as SetupAgreementNewBindings, but against
    ''' BindingSource3, so the controls track the current row in DataGridView2's source. Clearing
    ''' first keeps repeated calls from throwing on duplicate bindings.
    ''' </summary>
    Private Sub SetupAgreementListBindings()
        ' Clear existing data bindings
        TextBox27.DataBindings.Clear()
        DateTimePicker4.DataBindings.Clear()
        DateTimePicker3.DataBindings.Clear()
        DateTimePicker2.DataBindings.Clear()
        DateTimePicker1.DataBindings.Clear()
        TextBox54.DataBindings.Clear()
        TextBox50.DataBindings.Clear()
        TextBox56.DataBindings.Clear()
        TextBox59.DataBindings.Clear()
        TextBox55.DataBindings.Clear()
        TextBox23.DataBindings.Clear()
        TextBox12.DataBindings.Clear()
        TextBox24.DataBindings.Clear()
        TextBox13.DataBindings.Clear()
        TextBox8.DataBindings.Clear()
        TextBox9.DataBindings.Clear()
        TextBox15.DataBindings.Clear()
        TextBox11.DataBindings.Clear()
        TextBox14.DataBindings.Clear()
        TextBox10.DataBindings.Clear()
        TextBox60.DataBindings.Clear()
        TextBox25.DataBindings.Clear()
        TextBox7.DataBindings.Clear()
        TextBox18.DataBindings.Clear()
        TextBox26.DataBindings.Clear()
        TextBox6.DataBindings.Clear()

        ' Set up data bindings
        TextBox27.DataBindings.Add("text", BindingSource3, "AgreementListId")
        ' DateTimePicker4 and DateTimePicker2 both bind PickupDate, and DateTimePicker3 and
        ' DateTimePicker1 both bind ReturnDate. An edit in one picker is pushed to the row and
        ' then shown in its twin.
        DateTimePicker4.DataBindings.Add("Value", BindingSource3, "PickupDate")
        DateTimePicker3.DataBindings.Add("Value", BindingSource3, "ReturnDate")
        DateTimePicker2.DataBindings.Add("Value", BindingSource3, "PickupDate")
        DateTimePicker1.DataBindings.Add("Value", BindingSource3, "ReturnDate")
        TextBox54.DataBindings.Add("text", BindingSource3, "VeBrand")
        TextBox50.DataBindings.Add("text", BindingSource3, "VeModel")
        TextBox56.DataBindings.Add("text", BindingSource3, "VeClass")
        TextBox59.DataBindings.Add("text", BindingSource3, "VePlateNr")
        TextBox55.DataBindings.Add("text", BindingSource3, "VeYear")
        TextBox23.DataBindings.Add("text", BindingSource3, "Totaldays")
        ' F1 through F5 alternate with the month, week, daily and hourly rate columns and are
        ' bound under those names as they stand.
        TextBox12.DataBindings.Add("text", BindingSource3, "F1")
        TextBox24.DataBindings.Add("text", BindingSource3, "MonthRate")
        TextBox13.DataBindings.Add("text", BindingSource3, "F2")
        TextBox8.DataBindings.Add("text", BindingSource3, "WeekRate")
        TextBox9.DataBindings.Add("text", BindingSource3, "F3")
        TextBox15.DataBindings.Add("text", BindingSource3, "DailyRate")
        TextBox11.DataBindings.Add("text", BindingSource3, "F4")
        TextBox14.DataBindings.Add("text", BindingSource3, "HourlyRate")
        TextBox10.DataBindings.Add("text", BindingSource3, "F5")
        TextBox60.DataBindings.Add("text", BindingSource3, "ETH")
        TextBox25.DataBindings.Add("text", BindingSource3, "Ethcharges")
        ' TextBox7 and TextBox26 both display InvoiceTotal of the current item row.
        TextBox7.DataBindings.Add("text", BindingSource3, "InvoiceTotal")
        TextBox18.DataBindings.Add("text", BindingSource3, "RenewalCharges")
        TextBox26.DataBindings.Add("text", BindingSource3, "InvoiceTotal")
        TextBox6.DataBindings.Add("text", BindingSource3, "Status")

        ' Positional header renaming again; this grid needs at least 29 columns, or index 28
        ' throws.
        If DataGridView2.Columns.Count > 0 Then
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

        End If

    End Sub

#End Region

    ''' <summary>
    ''' The image is read from avatar\avatar.jpg under the application's startup folder. If the file
    ''' is missing, PictureBox1 keeps its current image. Image.FromFile keeps the file open while
    ''' the image is in use, and load errors go only to debug output.
    ''' </summary>
    Private Sub LoadDefaultCustomerImage()
        Try
            ' Set default customer image
            Dim defaultCusImagePath As String = Path.Combine(Application.StartupPath, "avatar", "avatar.jpg")
            If File.Exists(defaultCusImagePath) Then
                PictureBox1.Image = Image.FromFile(defaultCusImagePath)
            End If
        Catch ex As Exception
            Debug.WriteLine($"Error loading default customer image: {ex.Message}")
        End Try
    End Sub
    'Vehicle
    Private Sub LoadDefaultVehicleImage()
        Try
            ' Set default vehicle image
            Dim defaultVehicleImagePath As String = Path.Combine(Application.StartupPath, "MakeImage", "20240409103048.jpg")
            If File.Exists(defaultVehicleImagePath) Then
                PictureBox2.Image = Image.FromFile(defaultVehicleImagePath)
            End If
        Catch ex As Exception
            Debug.WriteLine($"Error loading default vehicle image: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this only sets buttons to enabled; nothing here disables one. Each matched
    ''' code enables its own buttons, and 220 and 219 enable two and three buttons. Codes not listed
    ''' change nothing, so calling it once per code accumulates enabled buttons.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)

        Select Case i
            Case 218
                ToolStripButton6.Enabled = True
            Case 216
                ToolStripButton2.Enabled = True
            Case 212
                ToolStripButton13.Enabled = True
            Case 214
                ToolStripButton11.Enabled = True
            Case 220
                ToolStripButton3.Enabled = True
                ToolStripButton4.Enabled = True
            Case 219
                ToolStripButton8.Enabled = True
                ToolStripButton12.Enabled = True
                ToolStripButton1.Enabled = True

        End Select
    End Sub
End Class
