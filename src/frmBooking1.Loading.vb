' Loads the booking form by setting a loading flag and wait cursor, awaiting a fixed sequence of
' setup and data-loading calls, then restoring the flag and cursor whether loading succeeded or
' failed. The nested classes are property-only data shapes with no logic. A separate helper
' deletes agreement records by number through an HTTP DELETE on the shared client.
Imports System.Net.Http
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class frmBooking1
    Inherits System.Windows.Forms.Form

#Region "Custom Classes"
    Public Class Rshop
        Public Property RshopId As Integer
        Public Property RshopName As String
        Public Property Address As String
        Public Property Phone As String
        Public Property Email As String
        Public Property Descri As String
    End Class
    Public Class Gysly
        Public Property Gyslyid As Integer
        Public Property Mc As String
    End Class
    Public Class ChargesTax
        Public Property Descri As String
        Public Property Calculation As String
        Public Property ValuesIn As String
        ''' <summary>
        ''' Nullable so that a missing rate stays distinct from a rate of zero.
        ''' </summary>
        Public Property Rate As Decimal?
        Public Property Applicable As String
    End Class
    ''' <summary>
    ''' Dates, day count, amounts and F1 to F5 are nullable, so a record can carry absent values
    ''' instead of defaulting to zero or the minimum date.
    ''' </summary>
    Public Class AgreementList
        Public Property AgreementListId As Decimal
        Public Property AgreementNr As String
        Public Property VeClass As String
        Public Property VeYear As String
        Public Property VeBrand As String
        Public Property VeModel As String
        Public Property VePlateNr As String
        Public Property PickupDate As DateTime?
        Public Property ReturnDate As DateTime?
        Public Property Totaldays As Integer?
        Public Property F1 As Decimal?
        Public Property MonthRate As String
        Public Property F2 As Decimal?
        Public Property WeekRate As String
        Public Property F3 As Decimal?
        Public Property DailyRate As String
        Public Property F4 As Decimal?
        Public Property HourlyRate As String
        Public Property F5 As Decimal?
        Public Property ChangesTotal As Decimal?
        Public Property InvoiceTotal As Decimal?
        Public Property Status As String
    End Class
#End Region
#Region "new_Page_Load"
    ''' <summary>
    ''' Being an Async Sub, its caller cannot observe failures, so every exception from the awaited
    ''' setup is caught here and reported through ShowError.
    ''' </summary>
    Private Async Sub frmBooking1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Disable form controls until loading is complete
            _isLoading = True
            Me.Cursor = Cursors.WaitCursor

            ' Initialize the form asynchronously
            Await InitializeFormAsync()
        Catch ex As Exception
            ShowError("frmBooking1_Load", ex)
        Finally
            ' Re-enable form controls after loading
            _isLoading = False
            ' Runs in Finally so the flag and cursor reset even when InitializeFormAsync throws
            ' partway through.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Each await finishes before the next call starts, so ShowTC completes before the pickers are
    ''' set up. The three loaders run one after another, and UpdateButtonStates runs only after all
    ''' of them.
    ''' </summary>
    Private Async Function InitializeFormAsync() As Task
        Await ShowTC()

        ' Initialize UI elements
        InitializeDateTimePickers(DateTimePicker1, DateTimePicker2, DateTimePicker3, DateTimePicker4)

        ' Load data asynchronously
        Await DepositMethodShow()
        Await ShowRshopP()
        Await ShowRshopR()
        MakePictureRound()

        ' Initialize UI state
        TextBox2.Text = Math.Abs(GetRandomSeed()).ToString()
        TextBox58.Text = "0"

        ' Update the UI based on loaded data
        UpdateButtonStates()
    End Function
#End Region
#Region "Ag List_Delete by Nr"
    ''' <summary>
    ''' The request is sent only when DataGridView2 has at least one row. Nr is formatted into the
    ''' request path relative to the client's base address, and exceptions are reported rather than
    ''' passed to the awaiting caller.
    ''' </summary>
    Private Async Function AgListDeleteByNr(Nr As String) As Task
        Dim response As HttpResponseMessage
        Dim responseBody As String

        ' Delete by Nr
        Try
            If DataGridView2.RowCount > 0 Then
                ' Delete item with the key
                response = Await _httpClient.DeleteAsync(String.Format("AgreementList/deleteAgreementListByNr/{0}", Nr))

                ' Ensure the request was successful
                If response.IsSuccessStatusCode Then
                    responseBody = Await response.Content.ReadAsStringAsync()
                    ' Handle success
                End If
            End If
        Catch ex As Exception
            ' Handle exception
            ShowError("AgListDeleteByNr", ex)
        End Try

    End Function
#End Region
End Class
