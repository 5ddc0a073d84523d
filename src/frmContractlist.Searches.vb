' Public search entry points each pass a fixed kind string and their argument to
' ShowContractListInternal, and the item-list and charge views both load contract data by number.
' The delete button guards in order: the contract number box must be filled, the user must
' confirm, and the status must read Complete. Only then are four deletes awaited one after
' another, with ShowContractComplete running last.
Imports System.Net.Http
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Data.OleDb

Partial Public Class frmContractlist
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The book search passes Nothing as its argument, while every other search passes the caller's
    ''' value.
    ''' </summary>
    Public Async Function ShowContractBook() As Task
        Await ShowContractListInternal("Book", Nothing)
    End Function

    Public Async Function ShowContractCell(ByVal sCell As String) As Task
        Await ShowContractListInternal("Cell", sCell)
    End Function

    Public Async Function ShowContractNr(ByVal sNr As String) As Task
        Await ShowContractListInternal("Nr", sNr)
    End Function

    Public Async Function ShowContractFname(ByVal sFname As String) As Task
        Await ShowContractListInternal("Fname", sFname)
    End Function

    Public Async Function ShowContractLname(ByVal sLname As String) As Task
        Await ShowContractListInternal("Lname", sLname)
    End Function

    Public Async Function ShowContractStatus(ByVal sStatus As String) As Task
        Await ShowContractListInternal("Status", sStatus)
    End Function

    Public Async Function ShowContractDate(sD1 As System.DateTime, sD2 As System.DateTime) As Task
        ' The two dates are packed into one Tuple so the shared method takes a single argument for
        ' every kind.
        Await ShowContractListInternal("Date", New Tuple(Of DateTime, DateTime)(sD1, sD2))
    End Function

    ''' <summary>
    ''' ShowItemlist and ShowChargeAndTax both call the same loader with the number and add nothing
    ''' of their own.
    ''' </summary>
    Public Async Function ShowItemlist(ByVal sNr As String) As Task
        Await LoadContractData(sNr)
    End Function

    Public Async Function ShowChargeAndTax(ByVal sNr As String) As Task
        Await LoadContractData(sNr)
    End Function

    Private Async Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        ' An empty TextBox32 stops before any confirmation prompt appears.
        If TextBox32.Text = "" Then 'If form is new and there is no contract number
            MsgBox("Content is empty! Deletion cannot be made.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
            Exit Sub
        Else
            ' DefaultButton2 makes No the default answer, so pressing Enter does not confirm.
            Dim Result As Object = MsgBox("Are you sure that you want to delete the record?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Message")
            If Result = MsgBoxResult.Yes Then
                ' Only the exact status "Complete" allows deletion, and Exit Sub leaves before any
                ' request is sent.
                If Not TextBox4.Text = "Complete" Then
                    MsgBox("This contract is not yet complete, The deletion cannot be made.", vbExclamation, "Message")
                    Exit Sub
                End If
                ' Each delete finishes before the next begins; the first two take TextBox2's
                ' value, the last two take no argument.
                Await PaymentDelete(TextBox2.Text)
                Await InvoiceDelete(TextBox2.Text)
                Await AgDelete()
                Await AgListDelete()
                Await ShowContractComplete()

            End If

        End If
    End Sub

End Class
