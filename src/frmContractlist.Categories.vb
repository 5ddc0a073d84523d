' Shows lists of rental agreements in a grid and picks the list by a filter string. On load the
' form sets its title, awaits LoadAllData, and shows the on-rent list if the title is still
' unchanged. It then disables the menu items listed for the logged-in user and rounds a picture.
' Each public Show method passes a fixed filter to ShowContractListInternal, which rebinds the
' grid and navigator. Errors appear in message boxes and are not passed on.
Partial Public Class frmContractlist
    Inherits System.Windows.Forms.Form

    Partial Public Class CustomersModel
        Public Property descri As String
        Public Property eamil As String
        Public Property avatarPath As String
    End Class

    Public Class CanIn
        Public Property CanInId As Integer
        Public Property CompanyName As String
        Public Property Address As String
        Public Property Zip As String
        Public Property City As String
        Public Property State As String
        Public Property Country As String
        Public Property Phone As String
        Public Property Fax As String
        Public Property Email As String
        Public Property WebPage As String
        Public Property Notes As String
    End Class

    ''' <summary>
    ''' Only "OnRent" can use the cached allAgreementNews list. Every other filter, or an empty
    ''' cache, goes through LoadAgreementData with the optional value.
    ''' </summary>
    Private Async Function ShowContractListInternal(ByVal filter As String, Optional value As Object = Nothing) As Task
        Try

            Dim data As List(Of AgreementNew) = Nothing

            ' Try cached allAgreementNews first
            If filter = "OnRent" AndAlso allAgreementNews IsNot Nothing Then
                data = allAgreementNews
            Else
                Dim loaded = Await LoadAgreementData(filter, value)
                data = loaded
            End If

            ' A Nothing result leaves the grid showing its previous list.
            If data IsNot Nothing Then
                ' The grid and navigator share one BindingSource, so selection and navigation stay
                ' in step.
                ' Under Mono a new list keeps the old row number, which throws past the end of a shorter list.
                BindingSource4.Position = 0
                BindingSource4.DataSource = data
                DataGridView3.DataSource = BindingSource4
                TSBindingNavigator.BindingSource = BindingSource4

                ' Runs only after the new list is bound, so the bindings it sets up work on the
                ' current data.
                SetupAgreementNewBindings()

            End If
        Catch ex As Exception
            ' The exception is caught here, so awaiting callers finish normally even when loading
            ' fails.
            MessageBox.Show(String.Format("Error in ShowContractListInternal: {0}", ex.Message), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function


    Private Async Sub frmContractlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' We need a quick way to appear the form.
            Me.Text = "Contract-OnRent"

            ' Load all data
            Await LoadAllData()

            ' Load Contract List, unless an opener has already asked for another list
            If Me.Text = "Contract-OnRent" Then Await ShowContractListInternal("OnRent")

            ' Disable Menu Item.
            Dim screenItem As String = LoginForm.Label5.Text
            ' Checks codes 211 to 222 inclusive against the comma-separated list in
            ' LoginForm.Label5.Text. For example, with ",105,213,300," the search for ",213,"
            ' matches and item 213 is disabled. A code at either end of the list is found only if
            ' the text also has a comma on that end.
            Dim itemNo As Integer = 211
            While itemNo <= 222
                If InStr(1, screenItem, "," & itemNo & ",", CompareMethod.Text) > 0 Then
                    DisableMenu(itemNo)
                End If
                itemNo += 1
            End While

            MakePictureRound()

        Catch ex As Exception
            MessageBox.Show(String.Format("Error in frmContractlist_Load: {0}", ex.Message), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Each of these entry points differs only in the filter string it passes.
    ''' </summary>
    Public Async Function ShowContractlist() As Task
        Await ShowContractListInternal("OnRent")
    End Function

    Public Async Function ShowContractComplete() As Task
        Await ShowContractListInternal("Complete")
    End Function

    Public Async Function ShowContractOverDue() As Task
        Await ShowContractListInternal("OverDue")
    End Function

    Public Async Function ShowContractTodayPickup() As Task
        Await ShowContractListInternal("TodaysPickup")
    End Function

    Public Async Function ShowContractTodayReturn() As Task
        Await ShowContractListInternal("TodaysReturn")
    End Function

    Public Async Function ShowContractPendPay() As Task
        Await ShowContractListInternal("PendPay")
    End Function

End Class
