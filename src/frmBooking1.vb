' Partial form class for a booking screen: it declares the form's controls, builds one JSON HTTP
' client when the form is constructed, and holds helpers for date pickers and button states. The
' submitted flag and whether DataGridView2 has bound rows decide which buttons are enabled,
' whether totals are refreshed on activation, and whether grid data is deleted on close. Closing
' deletes unsubmitted rows first and only then disposes the client. The Shared helpers take the
' controls as parameters instead of reading this form's fields; the parameterless
' UpdateButtonStates passes this form's own controls.
Imports System.Net.Http
Imports Newtonsoft.Json
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports DevExpress.XtraReports.Parameters
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Charts
Imports DevExpress.XtraEditors

Partial Public Class frmBooking1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Public WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CustomerNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Phone1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LicenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents AxBarCodeWiz3 As AxBARCODEWIZLib.AxBarCodeWiz
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' One client is shared by every request from this form; CleanupResources disposes it and sets
    ''' it to Nothing, so code running after close finds Nothing here.
    ''' </summary>
    Private _httpClient As HttpClient
    ''' <summary>
    ''' While False, Closing deletes grid data and Activated recalculates totals; once True, add and
    ''' save are disabled and the post and approve buttons are enabled.
    ''' </summary>
    Private _isOrderSubmitted As Boolean = False
    Private _isLoading As Boolean = False

    Public Sub New()
        InitializeComponent()
        _httpClient = InitializeHttpClient()
    End Sub

    ''' <summary>
    ''' Clearing Accept first leaves application/json as the only accepted type; a request that
    ''' takes longer than 30 seconds is cancelled and the awaiting call throws.
    ''' </summary>
    Friend Shared Function InitializeHttpClient() As HttpClient
        Dim _httpClient As New HttpClient()
        _httpClient.BaseAddress = New Uri(myUrl)
        _httpClient.DefaultRequestHeaders.Accept.Clear()
        _httpClient.DefaultRequestHeaders.Accept.Add(New System.Net.Http.Headers.MediaTypeWithQualityHeaderValue("application/json"))
        _httpClient.Timeout = TimeSpan.FromSeconds(30)
        Return _httpClient
    End Function

    ''' <summary>
    ''' Pickers 3 and 4 get the current moment as is, while pickers 1 and 2 use spin controls and
    ''' are rounded up to the next quarter hour.
    ''' </summary>
    Friend Shared Sub InitializeDateTimePickers(DateTimePicker1 As DateTimePicker, DateTimePicker2 As DateTimePicker, DateTimePicker3 As DateTimePicker, DateTimePicker4 As DateTimePicker)
        DateTimePicker4.Value = Now ' Set DateTimePicker4 current date

        ' Configure DateTimePicker2 (Return time)
        DateTimePicker2.Value = Now
        DateTimePicker2.ShowUpDown = True
        ' Set initial return time to next available 15-minute interval
        DateTimePicker2.Value = RoundToNearestQuarter(DateTimePicker2.Value)

        ' Set current dates for all date pickers
        DateTimePicker3.Value = Now

        ' Configure DateTimePicker1 (book out time)
        DateTimePicker1.Value = DateTime.Now
        DateTimePicker1.ShowUpDown = True
        ' Round up to the next 15-minute interval (00, 15, 30, 45)
        DateTimePicker1.Value = RoundToNearestQuarter(DateTimePicker1.Value)
    End Sub

    ''' <summary>
    ''' Despite the name this only rounds up: 10:07:42 gives remainder 7, adds 8 minutes to get
    ''' 10:15:42, then drops 42 seconds to give 10:15:00. An exact quarter such as 10:30:20 is
    ''' returned unchanged, seconds included, and milliseconds are never cleared.
    ''' </summary>
    Private Shared Function RoundToNearestQuarter(dt As DateTime) As DateTime
        Dim minutes As Integer = dt.Minute
        Dim remainder As Integer = minutes Mod 15
        If remainder > 0 Then
            Return dt.AddMinutes(15 - remainder).AddSeconds(-dt.Second)
        End If
        Return dt
    End Function

    Private Sub UpdateButtonStates()
        UpdateButtonStates(_isOrderSubmitted, DataGridView2, Button6, Button9, Button10, ToolStripButton1, ToolStripButton8)
    End Sub

    Friend Shared Sub UpdateButtonStates(_isOrderSubmitted As Boolean, DataGridView2 As DataGridView, Button6 As Button, Button9 As Button, Button10 As Button, ToolStripButton1 As ToolStripButton, ToolStripButton8 As ToolStripButton)
        ' TryCast gives Nothing when DataSource is unset or is not a BindingSource, and ?.Count
        ' then yields Nothing, which If turns into 0, so such a grid counts as empty.
        Dim hasData As Boolean = If(TryCast(DataGridView2.DataSource, BindingSource)?.Count, 0) > 0

        ' Master Print/Save button (Button6)
        Button6.Enabled = If(_isOrderSubmitted, False, hasData)

        ' Post/Approve buttons (Button9, Button10)
        Button9.Enabled = _isOrderSubmitted
        Button10.Enabled = _isOrderSubmitted

        ' Toolbar Add button
        ToolStripButton1.Enabled = Not _isOrderSubmitted

        ' Toolbar Save button
        ToolStripButton8.Enabled = If(_isOrderSubmitted, False, hasData)

        ' Debug output
        Debug.WriteLine($"UpdateButtonStates - Submitted: {_isOrderSubmitted}, HasData: {hasData}, Button6.Enabled: {Button6.Enabled}")
    End Sub

    ''' <summary>
    ''' Activated fires each time the form regains focus, so totals are rebuilt after the user
    ''' returns from another window, but not for submitted orders or an empty grid.
    ''' </summary>
    Private Sub frmBooking1_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If Me._isOrderSubmitted Then Exit Sub
        If DataGridView2.RowCount = 0 Then Exit Sub

        ' Force a recalculation to ensure totals are shown
        CalculateTotals()
    End Sub

    ''' <summary>
    ''' Because this is Async Sub, the handler hands control back at the Await and nothing here sets
    ''' e.Cancel; CleanupResources runs only after the deletion has finished, so
    ''' DeleteUnsubmittedData can still use the client.
    ''' </summary>
    Private Async Sub frmBooking_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not _isOrderSubmitted AndAlso DataGridView2.RowCount > 0 Then
            Await DeleteUnsubmittedData()
        End If
        CleanupResources()
    End Sub

    ''' <summary>
    ''' Setting the field to Nothing after Dispose makes a second call do nothing.
    ''' </summary>
    Private Sub CleanupResources()
        If _httpClient IsNot Nothing Then
            _httpClient.Dispose()
            _httpClient = Nothing
        End If
    End Sub

End Class
