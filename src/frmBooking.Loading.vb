' Loads the booking form and deletes agreement list entries through an HTTP service. The Load
' handler raises the loading flag and wait cursor, awaits initialization, and its Finally block
' restores both even when initialization throws, with any exception passed to ShowError.
' Initialization awaits its lookups one at a time, fills two text boxes, then refreshes the
' buttons. Both delete helpers send a request only when DataGridView2 has rows.
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar
Imports Microsoft.Reporting.WinForms
Imports System.Net.Http
Imports System.Web
Partial Public Class frmBooking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds one agreement row: vehicle details, nullable pickup and return dates, rate text and
    ''' nullable amounts, so a missing value stays Nothing rather than zero.
    ''' </summary>
    Public Class AgreementList
        Public Property AgreementListId As Decimal
        Public Property AgreementNr As String
        Public Property VeClass As String
        Public Property VeYear As String
        Public Property VeBrand As String
        Public Property VeModel As String
        Public Property VePlateNr As String
        Public Property PickupDate As Nullable(Of Date)
        Public Property ReturnDate As Nullable(Of Date)
        Public Property Totaldays As Nullable(Of Integer)
        Public Property F1 As Nullable(Of Decimal)
        Public Property MonthRate As String
        Public Property F2 As Nullable(Of Decimal)
        Public Property WeekRate As String
        Public Property F3 As Nullable(Of Decimal)
        Public Property DailyRate As String
        Public Property F4 As Nullable(Of Decimal)
        Public Property HourlyRate As String
        Public Property F5 As Nullable(Of Decimal)
        Public Property ChangesTotal As Nullable(Of Decimal)
        Public Property InvoiceTotal As Nullable(Of Decimal)

        Public Property Status As String
    End Class
    ''' <summary>
    ''' Holds one shop's identity and contact details.
    ''' </summary>
    Public Class Rshop

        Public Property RshopId As Integer
        Public Property RshopName As String
        Public Property Address As String
        Public Property Phone As String
        Public Property Email As String
        Public Property Descri As String

    End Class
    Private Async Sub frmBooking_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Set before the first Await, so _isLoading reads True for the whole of
            ' initialization.
            _isLoading = True
            Me.Cursor = Cursors.WaitCursor
            Await InitializeFormAsync()

        Catch ex As Exception
            ShowError("frmBooking_Load", ex)
        Finally
            _isLoading = False
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Async Function InitializeFormAsync() As Task
        Await ShowTC()
        frmBooking1.InitializeDateTimePickers(DateTimePicker1, DateTimePicker2, DateTimePicker3, DateTimePicker4)


        ' Each lookup finishes before the next begins, because every call is awaited in turn.
        Await DepositMethodShow()
        Await ShowRshopP()
        Await ShowRshopR()

        MakePictureRound()
        TextBox2.Text = Math.Abs(GetRandomSeed()).ToString()
        TextBox58.Text = "0"

        ' Runs last, so the button states reflect the fields filled above.
        UpdateButtonStates()
    End Function


    Private Async Function AgListDeleteByNr(Nr As String) As Task
        Try
            Dim response As HttpResponseMessage
            Dim responseContent As String

            ' With an empty grid, no request is sent, whatever Nr holds.
            If DataGridView2.RowCount > 0 Then

                response = Await _httpClient.DeleteAsync(String.Format("AgreementList/deleteAgreementListByNr/{0}", Nr))

                ' A failed status is ignored without any message to the user.
                If response.IsSuccessStatusCode Then
                    responseContent = Await response.Content.ReadAsStringAsync()
                End If
            End If
        Catch ex As Exception
            ShowError("AgListDeleteByNr", ex)
        End Try

    End Function
    Private Async Function AgListDelete(id As Integer) As Task
        Try
            Dim response As HttpResponseMessage
            Dim responseContent As String

            If DataGridView2.RowCount > 0 Then

                ' The id is appended with no separator, so id 7 gives
                ' "AgreementList/deleteAgreementList7".
                response = Await _httpClient.DeleteAsync(String.Format("AgreementList/deleteAgreementList{0}", id))

                If response.IsSuccessStatusCode Then
                    responseContent = Await response.Content.ReadAsStringAsync()
                    ' Shown only on a success status, while exceptions go to ShowError.
                    MsgBox("The record was successfully deleted", vbExclamation, "Message")
                End If
            End If
        Catch ex As Exception

            ShowError("AgListDelete", ex)

        End Try


    End Function


End Class
