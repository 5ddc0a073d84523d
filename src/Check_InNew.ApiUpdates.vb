' Sends check-in, undo and settlement figures to a web API as JSON PUT requests whose relative
' paths are resolved against the form's myUrl. Every request goes the same way: an anonymous
' object is serialized with Json.NET into a UTF-8 application/json body, a new HttpClient is
' created and disposed around one awaited PutAsync, and a failure status or exception is shown in
' a message box rather than thrown. The older methods are spelled out in full, while
' UpdateQueryByCheckIn and UpdateQueryComplete hand their bodies to PutJson, which does the same
' steps in compact form. No call order is enforced here.
Imports Newtonsoft
Imports Newtonsoft.Json

Imports System.Data.Common
Imports System.Data.SqlClient


Imports DevComponents.DotNetBar
Imports System.Text
Imports System.Net.Http


Partial Public Class Check_InNew
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sends all eight check-in values for one agreement list entry. The function has no Return, so
    ''' awaiting it only waits for the PUT to finish, and the inner Task it yields is Nothing.
    ''' </summary>
    Private Async Function AgreementListCheckIn(sAgreementListID As Integer, sETH As String, sETHCharges As Decimal, sOtherCharges As Decimal, sStatus As String,
                                                sRenewalCharges As Decimal, sInvoiceTotal As Decimal, sCheckinTime As Date) As Task(Of Task)

        ' The anonymous property names become the JSON keys exactly as written, so renaming one
        ' changes the request body. CheckinTime is written in Json.NET's default ISO 8601 date
        ' form.
        Dim serializedParent = JsonConvert.SerializeObject(New With {
            .AgreementListID = sAgreementListID, .ETH = sETH, .ETHCharges = sETHCharges, .OtherCharges = sOtherCharges, .Status = sStatus,
            .RenewalCharges = sRenewalCharges, .InvoiceTotal = sInvoiceTotal, .CheckinTime = sCheckinTime})

        Dim contentPost = New StringContent(serializedParent, Encoding.UTF8, "application/json")

        Dim client As Http.HttpClient = New Http.HttpClient

        ' Define your base address
        client.BaseAddress = New System.Uri(myUrl)

        Try

            Dim response As HttpResponseMessage = Await client.PutAsync("AgreementList/AgreementListCheckInAsync", contentPost)

            ' The response body is read on success but is not used. On failure, & turns the
            ' StatusCode enum into its number, so a 404 shows as "Error: 404".
            If response.IsSuccessStatusCode Then

                ' Get the response back
                Dim responseMessage As String = Await response.Content.ReadAsStringAsync()

            Else
                ' Something went wrong, show the error code.
                MessageBox.Show("Error: " & response.StatusCode)

            End If
            ' This runs only when no exception was thrown. The content and client are released in
            ' Finally, so they are freed on both paths.
            response.Dispose()


        Catch ex As Exception

            ' Started from the UI thread, the await resumes on that thread, which is why the
            ' message box can be shown here directly.
            MessageBox.Show("Error: " + ex.Message)

        Finally

            contentPost.Dispose()
            client.Dispose()

        End Try


    End Function


    ''' <summary>
    ''' Reverses a check-in using only the list ID, status and invoice total. The request flow and
    ''' error reporting are the same as AgreementListCheckIn.
    ''' </summary>
    Private Async Function AgreementListCheckInUndo(sAgreementListID As Integer, sStatus As String, sInvoiceTotal As Decimal) As Task(Of Task)

        Dim serializedParent = JsonConvert.SerializeObject(New With {
            .AgreementListID = sAgreementListID,
            .Status = sStatus, .InvoiceTotal = sInvoiceTotal})

        Dim contentPost = New StringContent(serializedParent, Encoding.UTF8, "application/json")

        Dim client As Http.HttpClient = New Http.HttpClient

        ' Define your base address
        client.BaseAddress = New System.Uri(myUrl)

        Try

            ' This path name is spelled with "UnDo", unlike the method name, and must match it
            ' exactly.
            Dim response As HttpResponseMessage = Await client.PutAsync("AgreementList/AgreementCheckInUnDoAsync", contentPost)

            If response.IsSuccessStatusCode Then

                ' Get the response back
                Dim responseMessage As String = Await response.Content.ReadAsStringAsync()

            Else
                ' Something went wrong, show the error code.
                MessageBox.Show("Error: " & response.StatusCode)

            End If


        Catch ex As Exception

            MessageBox.Show("Error: " + ex.Message)

        Finally

            client.Dispose()

        End Try


    End Function

    ''' <summary>
    ''' Identifies the record by agreement number rather than by list ID, and sends three monetary
    ''' values.
    ''' </summary>
    Private Async Function UpdatePaymentByCheckIn(sAgreementNr As String, sETHCharges As Decimal, sRenewalCharges As Decimal, sInvoiceTotal As Decimal) As Task(Of Task)

        Dim serializedParent = JsonConvert.SerializeObject(New With {
            .AgreementNr = sAgreementNr, .ETHCharges = sETHCharges,
            .RenewalCharges = sRenewalCharges, .InvoiceTotal = sInvoiceTotal})

        Dim contentPost = New StringContent(serializedParent, Encoding.UTF8, "application/json")

        Dim client As Http.HttpClient = New Http.HttpClient

        ' Define your base address
        client.BaseAddress = New System.Uri(myUrl)

        Try

            Dim response As HttpResponseMessage = Await client.PutAsync("AgreementNew/UpdatePaymentByCheckInAsync", contentPost)

            If response.IsSuccessStatusCode Then

                ' Get the response back
                Dim responseMessage As String = Await response.Content.ReadAsStringAsync()

            Else
                ' Something went wrong, show the error code.
                MessageBox.Show("Error: " & response.StatusCode)

            End If


        Catch ex As Exception

            MessageBox.Show("Error: " + ex.Message)

        Finally

            client.Dispose()

        End Try


    End Function


    Private Async Function UpdateInByCheckIn(sAgreementNr As String, sETHCharges As Decimal, sRenewalCharges As Decimal, sInvoiceTotal As Decimal) As Task(Of Task)

        ' The invoice total is sent under the key SubTotal, not InvoiceTotal.
        Dim serializedParent = JsonConvert.SerializeObject(New With {
            .AgreementNr = sAgreementNr, .ETHCharges = sETHCharges,
            .RenewalCharges = sRenewalCharges, .SubTotal = sInvoiceTotal})

        Dim contentPost = New StringContent(serializedParent, Encoding.UTF8, "application/json")

        Dim client As Http.HttpClient = New Http.HttpClient

        ' Define your base address
        client.BaseAddress = New System.Uri(myUrl)

        Try

            ' Reaches the Invoice route, while the payment methods use AgreementNew.
            Dim response As HttpResponseMessage = Await client.PutAsync("Invoice/UpdateInvoiceByCheckInAsync", contentPost)

            If response.IsSuccessStatusCode Then

                ' Get the response back
                Dim responseMessage As String = Await response.Content.ReadAsStringAsync()

            Else
                ' Something went wrong, show the error code.
                MessageBox.Show("Error: " & response.StatusCode)

            End If


        Catch ex As Exception

            MessageBox.Show("Error: " + ex.Message)

        Finally

            client.Dispose()

        End Try


    End Function


    ' Settling with an invoice already made: the invoice takes the contract's figures.
    Private Function UpdateQueryByCheckIn(sInvoiceNr As String, sChangesTotal As Single, sOthers As Single, sETHCharges As Single, sTaxTotal As Single, sInvoiceTotal As Single, sDiscountTotal As Single, sAmountDue As Single, sRenewalCharges As Single, sAmountPaid As Single) As Task
        ' Returns PutJson's task directly, so no Async is needed here. Several values are renamed
        ' on the way: the discount total goes out as Payment, the amount paid as Payments, the
        ' amount due as BalanceDue and the invoice total as SubTotal. All the figures are Single.
        Return PutJson("Invoice/UpdateQueryByCheckInAsync", New With {.InvoiceNr = sInvoiceNr, .Charges = sChangesTotal, .Others = sOthers, .ETHCharges = sETHCharges, .Taxes = sTaxTotal,
            .SubTotal = sInvoiceTotal, .Payment = sDiscountTotal, .BalanceDue = sAmountDue, .RenewalCharges = sRenewalCharges, .Payments = sAmountPaid})
    End Function

    Private Function UpdateQueryComplete(sAgreementNr As String, sETHCharges As Single, sRenewalCharges As Single, sInvoiceTotal As Single, sAmountPaid As Single, sAmountDue As Single, sStatus As String, sOthers As Single, sDiscountTotal As Single, sTaxTotal As Single, sChangesTotal As Single) As Task
        ' The key order differs from the parameter order. Callers passing arguments by position
        ' must follow the signature, not the JSON layout.
        Return PutJson("AgreementNew/UpdateQueryCompleteAsync", New With {.AgreementNr = sAgreementNr, .ETHCharges = sETHCharges, .RenewalCharges = sRenewalCharges, .InvoiceTotal = sInvoiceTotal,
            .AmountPaid = sAmountPaid, .AmountDue = sAmountDue, .Status = sStatus, .OtherCharges = sOthers, .DiscountTotal = sDiscountTotal, .TaxTotal = sTaxTotal, .ChangesTotal = sChangesTotal})
    End Function

    ''' <summary>
    ''' Serializes any object as the JSON body and PUTs it to sPath. Errors appear only as message
    ''' boxes, so the returned task normally completes without a fault, even when the request
    ''' failed.
    ''' </summary>
    Private Async Function PutJson(sPath As String, oBody As Object) As Task
        Dim client As New HttpClient With {.BaseAddress = New Uri(myUrl)}
        Try
            ' The body is built inline from oBody. Any Json.NET serialization error is raised
            ' inside the Try and ends up in the same message box.
            Dim response = Await client.PutAsync(sPath, New StringContent(JsonConvert.SerializeObject(oBody), Encoding.UTF8, "application/json"))
            If Not response.IsSuccessStatusCode Then MessageBox.Show("Error: " & response.StatusCode)
        Catch ex As Exception
            MessageBox.Show("Error: " + ex.Message)
        Finally
            client.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Sends the same body shape as UpdatePaymentByCheckIn, but to the undo endpoint. Only the path
    ''' tells the two operations apart.
    ''' </summary>
    Private Async Function UpdatePaymentUndo(sAgreementNr As String, sETHCharges As Decimal, sRenewalCharges As Decimal, sInvoiceTotal As Decimal) As Task(Of Task)

        Dim serializedParent = JsonConvert.SerializeObject(New With {
            .AgreementNr = sAgreementNr, .ETHCharges = sETHCharges,
            .RenewalCharges = sRenewalCharges, .InvoiceTotal = sInvoiceTotal})

        Dim contentPost = New StringContent(serializedParent, Encoding.UTF8, "application/json")

        Dim client As Http.HttpClient = New Http.HttpClient

        ' Define your base address
        client.BaseAddress = New System.Uri(myUrl)

        Try

            Dim response As HttpResponseMessage = Await client.PutAsync("AgreementNew/UpdatePaymentUndoAsync", contentPost)

            If response.IsSuccessStatusCode Then

                ' Get the response back
                Dim responseMessage As String = Await response.Content.ReadAsStringAsync()

            Else
                ' Something went wrong, show the error code.
                MessageBox.Show("Error: " & response.StatusCode)

            End If


        Catch ex As Exception

            MessageBox.Show("Error: " + ex.Message)

        Finally

            client.Dispose()

        End Try


    End Function

End Class
