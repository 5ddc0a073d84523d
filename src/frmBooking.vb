Imports System.ComponentModel
Imports System.Net.Http
Imports System.Security.Cryptography
Imports Newtonsoft
Imports Newtonsoft.Json

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBooking
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields let methods attach with Handles clauses. Assigning a different control to
    ''' one of these fields moves those handlers to the new control and detaches them from the old
    ''' one.
    ''' </summary>
    Friend WithEvents TextBox2 As TextBox
    ''' <summary>
    ''' Friend access lets any other type in this assembly read or replace these controls, not just
    ''' this form. InitializeComponent assigns every one of these fields, so each is Nothing until
    ''' the constructor has called it.
    ''' </summary>
    Friend WithEvents Label64 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents AddressTextBox As TextBox
    Friend WithEvents DPhoneTextBox As TextBox
    Friend WithEvents CustomerNameTextBox As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Button7 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents TextBox39 As TextBox
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents TextBox57 As TextBox
    Friend WithEvents TextBox58 As TextBox
    Friend WithEvents Label56 As Label
    Friend WithEvents TextBox48 As TextBox
    Friend WithEvents TextBox49 As TextBox
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents TextBox42 As TextBox
    ''' <summary>
    ''' The System.Windows.Forms prefix is not needed: this file does not import
    ''' System.Windows.Forms, so the short TextBox, Label and Button names elsewhere resolve through
    ''' the project's imports to the same types.
    ''' </summary>
    Friend WithEvents TextBox37 As TextBox
    ''' <summary>
    ''' This is an AxHost wrapper around an ActiveX control, so the control must be registered on
    ''' the machine before the form can create it.
    ''' </summary>
    Friend WithEvents AxBarCodeWiz3 As AxBARCODEWIZLib.AxBarCodeWiz
    ''' <summary>
    ''' Controls on a TabControl page are hidden while another page is selected. They still exist
    ''' and keep their values, so their text can still be read or set.
    ''' </summary>
    Friend WithEvents Phone1TextBox As TextBox
    Friend WithEvents LicenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripButton8 As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents TextBox26 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents TextBox23 As TextBox
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents DateTimePicker3 As DateTimePicker
    Friend WithEvents DateTimePicker4 As DateTimePicker
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents TextBox54 As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents TextBox55 As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents TextBox56 As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents TextBox59 As TextBox
    Friend WithEvents TextBox50 As TextBox
    Friend WithEvents Button10 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A BindingSource only tracks a current position and list changes once its DataSource is set.
    ''' A grid bound to it shows the same current row that the navigator items below move.
    ''' </summary>
    Friend WithEvents BindingSource1 As BindingSource
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents BindingSource2 As BindingSource
    Friend WithEvents BindingSource3 As BindingSource
    ''' <summary>
    ''' The count and position items show the position and count of the BindingSource assigned to
    ''' the navigator. With no source, or an empty one, the move buttons are disabled and the count
    ''' shows zero.
    ''' </summary>
    Friend WithEvents BindingNavigator1 As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    ''' <summary>
    ''' The position box shows the current position counted from one. Typing a number and pressing
    ''' Enter moves the bound source to that row.
    ''' </summary>
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label22 As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label35 As Label
    Friend WithEvents TextBox32 As TextBox

    ''' <summary>
    ''' Setting this flag does not change the buttons by itself. The flag only reaches the button
    ''' logic through UpdateButtonStates, so every change to it must be followed by a call to that
    ''' method.
    ''' </summary>
    Private _isOrderSubmitted As Boolean
    Private _isLoading As Boolean
    ''' <summary>
    ''' HttpClient is meant to be reused across requests; creating a new instance for each call can
    ''' leave sockets waiting to close and exhaust them under load.
    ''' </summary>
    Private _httpClient As HttpClient

    ''' <summary>
    ''' As a Friend constant, this file name can be used by other types in the assembly. The value
    ''' is fixed at compile time, so it cannot be changed per installation without rebuilding.
    ''' </summary>
    Friend Const DEFAULT_IMAGE As String = "20240409103048.jpg"
    ''' <summary>
    ''' In a .NET custom format string, "/" and ":" are not literal characters; they become the
    ''' current culture's date and time separators, so the output differs between cultures unless an
    ''' invariant culture is passed. HH is the 24-hour clock and every field is zero-padded, so
    ''' 2:05:07 PM prints as 14:05:07.
    ''' </summary>
    Private Const TIME_FORMAT As String = "yyyy/MM/dd HH:mm:ss"

    ''' <summary>
    ''' InitializeComponent must run first because it creates every control, including the ActiveX
    ''' barcode control. If that control is not registered, creating it throws here, the constructor
    ''' stops, and _httpClient is never assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' This is the only place the field is assigned, so every later request made by this form
        ' goes through the client returned by this call.
        _httpClient = frmBooking1.InitializeHttpClient()
    End Sub

    ''' <summary>
    ''' Gathers the flag and the affected controls in one place, so callers only need to call this
    ''' method whenever the submitted flag or the grid's contents change.
    ''' </summary>
    Private Sub UpdateButtonStates()
        ' The flag is read at the moment of the call, and only this grid and these five buttons
        ' are passed. Button1, Button3, Button4 and the other command buttons on the form are not
        ' handed to the helper by this call.
        frmBooking1.UpdateButtonStates(_isOrderSubmitted, DataGridView2, Button6, Button9, Button10, ToolStripButton1, ToolStripButton8)
    End Sub
End Class
