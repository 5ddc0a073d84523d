' Fetches contract-form data from a web API rooted at myUrl, with each call creating and disposing
' its own HttpClient. The avatar handler shows an image from the local avatar folder when one
' exists, otherwise downloads it, and falls back to the default customer image on any failure.
' LoadContractData runs two loaders in parallel, then binds the entries keyed by the agreement
' number from allAgreementLists and allChargesTaxes to the grids. LoadAgreementData maps a filter
' name to an endpoint and deserializes the agreement list. InvoiceDelete removes invoices by
' contract number.
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json
Partial Public Class frmContractlist
    Inherits System.Windows.Forms.Form

    Private Async Sub TextBox43_TextChanged(sender As Object, e As EventArgs) Handles TextBox43.TextChanged
        Try
            If Not String.IsNullOrEmpty(TextBox43.Text) Then
                ' Keeps the text after the last backslash, so "C:\pics\a.jpg" gives "a.jpg". With
                ' no backslash, InStrRev returns 0 and Mid starts at 1, keeping the whole text.
                Dim fileName As String = Mid(TextBox43.Text, InStrRev(TextBox43.Text, "\") + 1)
                Dim imagePath As String = IO.Path.Combine(Application.StartupPath, "avatar", fileName)

                If IO.File.Exists(imagePath) Then
                    PictureBox1.Image = Image.FromFile(imagePath)
                Else
                    Using client As New HttpClient()
                        client.BaseAddress = New Uri(myUrl)
                        client.DefaultRequestHeaders.Accept.Clear()
                        client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))

                        ' The full path, not just the file name, is escaped and sent as the
                        ' fileroad query value.
                        Dim apiUrl = $"VehicleType?fileroad={Uri.EscapeDataString(TextBox43.Text)}"
                        Dim response = Await client.GetAsync(apiUrl)

                        If response.IsSuccessStatusCode Then
                            Using stream = Await response.Content.ReadAsStreamAsync()
                                Using img = Image.FromStream(stream)
                                    ' Image.FromStream needs its stream open for the image's
                                    ' lifetime, and both Using blocks dispose it, so the pixels
                                    ' are copied into an independent Bitmap first.
                                    PictureBox1.Image = New Bitmap(img)
                                End Using
                            End Using
                        Else
                            LoadDefaultCustomerImage()
                        End If
                    End Using
                End If

            Else
                LoadDefaultCustomerImage()
            End If
        Catch ex As Exception
            ' Failures reach only the debug output, never the user, before the default image is
            ' shown.
            Debug.WriteLine($"Error in TextBox43_TextChanged: {ex.Message}")
            LoadDefaultCustomerImage()
        End Try

    End Sub

    Private Async Sub TextBox33_TextChanged(sender As Object, e As EventArgs) Handles TextBox33.TextChanged

    End Sub

    Private Async Function LoadContractData(agreementNr As String) As Task
        Try
            ' A null or empty number returns without touching any binding, so the grids keep their
            ' previous rows.
            If String.IsNullOrEmpty(agreementNr) Then Return
            Dim tasks = New List(Of Task)
            ' Both loaders run off the calling thread. Awaiting WhenAll lets the binding below
            ' resume on the caller's context once both finish, and rethrows a loader's exception
            ' into the Catch.
            tasks.Add(Task.Run(Function() LoadchargesAndFees("contractNr", agreementNr)))
            tasks.Add(Task.Run(Function() LoadCustomerinforAll(agreementNr)))
            Await Task.WhenAll(tasks)

            ' A missing key leaves DataGridView2 and the navigator on whatever they were bound to
            ' before.
            If allAgreementLists.ContainsKey(agreementNr) Then
                ' Under Mono a new list keeps the old row number, which throws past the end of a shorter list.
                BindingSource3.Position = 0
                BindingSource3.DataSource = allAgreementLists(agreementNr)
                DataGridView2.DataSource = BindingSource3
                BindingNavigator1.BindingSource = BindingSource3
                SetupAgreementListBindings()

            End If


            If allChargesTaxes.ContainsKey(agreementNr) Then
                ' The position is reset before the source is swapped, as with BindingSource3
                ' above.
                BindingSource1.Position = 0
                BindingSource1.DataSource = allChargesTaxes(agreementNr)
                DataGridView1.DataSource = BindingSource1
            End If


        Catch ex As Exception
            MessageBox.Show($"Error loading contract data: {ex.Message}",
                                "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' An unrecognised filter returns Nothing without any request. The value is appended straight
    ''' after the route with no separator, so filter "Nr" with 1234 requests
    ''' "AgreementNew/getByNr1234".
    ''' </summary>
    Private Async Function LoadAgreementData(filter As String, value As Object) As Task(Of List(Of AgreementNew))
        Dim url As String = ""
        Dim searchValue As String = filter
        Select Case searchValue
            Case "OnRent"
                url = "AgreementNew/getByOnRent"
            Case "Complete"
                url = "AgreementNew/getByComplete"
            Case "OverDue"
                url = "AgreementNew/getByOverDue"
            Case "TodaysPickup"
                url = "AgreementNew/getByTodayspickup"
            Case "TodaysReturn"
                url = "AgreementNew/getByTodaysreturn"
            Case "PendPay"
                url = "AgreementNew/getByPendPay"
            Case "Book"
                url = "AgreementNew/getByBook"
            Case "Nr"
                url = $"AgreementNew/getByNr{value}"
            Case "Cell"
                url = $"AgreementNew/getByCell{value}"
            Case "Fname"
                url = $"AgreementNew/getByFname{value}"
            Case "Lname"
                url = $"AgreementNew/getByLname{value}"
            Case "Status"
                url = $"AgreementNew/getByStatus{value}"
            Case "Date"
                ' A value that is not a Tuple(Of DateTime, DateTime) throws InvalidCastException
                ' here, outside the Try, so the caller receives it instead of a message box. Both
                ' dates are written as yyyy-MM-dd, as the reports send them.
                Dim dateRange = DirectCast(value, Tuple(Of DateTime, DateTime))
                url = $"AgreementNew/getAgreementNewbyDate/{dateRange.Item1:yyyy-MM-dd},{dateRange.Item2:yyyy-MM-dd}"
        End Select
        ' Callers get Nothing both here and on a request error, so the two cases look the same to
        ' them.
        If String.IsNullOrEmpty(url) Then Return Nothing
        Try
            Using client As New HttpClient()
                client.BaseAddress = New Uri(myUrl)
                client.DefaultRequestHeaders.Accept.Clear()
                client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))

                Dim jsonString As String = Await client.GetStringAsync(url)
                ' A JSON body of null deserializes to Nothing rather than to an empty list.
                Return JsonConvert.DeserializeObject(Of List(Of AgreementNew))(jsonString)
            End Using
        Catch ex As Exception
            MessageBox.Show($"Error loading agreement data: {ex.Message}",
                        "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Failures are reported in a message box and never thrown, so an awaiting caller carries on as
    ''' if the delete succeeded.
    ''' </summary>
    Private Async Function InvoiceDelete(sContractNr As String) As Task
        Try
            Using client As New HttpClient()
                client.BaseAddress = New Uri(myUrl)
                ' The contract number is appended directly to the route, as in the getBy lookups.
                ' No Accept header is set for this request.
                Dim response = Await client.DeleteAsync($"Invoice/deleteByContractNr{sContractNr}")
                If Not response.IsSuccessStatusCode Then
                    MessageBox.Show("Error: " & response.StatusCode.ToString())
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function

End Class
