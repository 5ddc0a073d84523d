' Lets the user keep two server-side lists of names through a JSON web API rooted at myUrl. One
' list is shown in Combo1, whose prompts call it the Default Payment method; the other is shown in
' ComboBox1, the Deposit method. Loading the form starts both list fetches. Each add or delete
' handler sends one request and, on success, refetches only its own list to refill the matching
' combo box. Both fetches assign BindingSource1.DataSource, so that source holds whichever list
' arrived last. Calls are started without awaiting, and their continuations resume on the UI
' thread, where the message boxes and combo updates run.
Imports System.Net.Http
Imports System.ComponentModel
Imports Newtonsoft.Json
Imports System.Text
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.Reporting.WinForms
Imports BarcodeWizard
Imports System.Drawing.Printing
Public Class frmGYSLX
    Private Sub frmGYSLX_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both fetches start at once and neither is awaited, so their completion order is not
        ' fixed, and that order decides which list BindingSource1 ends up holding.
        Dim t As Task(Of Task) = GYSLXShow()
        Dim t2 As Task(Of Task) = GYSLYShow()

    End Sub

    Private Sub Command1_Click(sender As Object, e As EventArgs) Handles Command1.Click
        Dim newvalue As String
        ' InputBox returns an empty string both for blank input and for Cancel, so either case
        ' shows the message and nothing is sent.
        newvalue = InputBox("Please enter the Default Payment method:", "Input")
        If newvalue = "" Then
            MsgBox("The Default Payment method cannot be empty", 64, "Message")
        Else
            Dim t As Task(Of Task) = AddLX(newvalue)
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim rtn As Object
        If Combo1.Text <> "" Then
            ' Style 4+256+16 gives Yes/No buttons, No as the default button and a critical icon,
            ' so pressing Enter cancels the delete.
            rtn = MsgBox("Are you sure that you want to delete the record", 4 + 256 + 16, "Message")
            If rtn = vbYes Then
                ' The text typed or picked in the combo box is the only thing that identifies the
                ' record to delete.
                Dim t As Task(Of Task) = LXDelete(Combo1.Text)
            Else
                Exit Sub
            End If
        Else
            MsgBox("The content cannot be empty", 64, "Message")
        End If

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim newvalue As String
        newvalue = InputBox("Please enter the Deposit method:", "Input")
        If newvalue = "" Then
            MsgBox("The Deposit method cannot be empty", 64, "Message")
            Exit Sub
        Else
            ' Deposit methods go through AddLY, which refreshes ComboBox1 rather than Combo1.
            Dim t As Task(Of Task) = AddLY(newvalue)

        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim rtn As Object
        If ComboBox1.Text <> "" Then
            rtn = MsgBox("Are you sure that you want to delete the record", 4 + 256 + 16, "Message")
            If rtn = vbYes Then
                Dim t As Task(Of Task) = LYDelete(ComboBox1.Text)
            Else
                Exit Sub
            End If
        Else
            MsgBox("The content cannot be empty", 64, "Message")
        End If

    End Sub

    Private Sub frmGYSLX_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        ' Disposing here means this form instance cannot be shown again once closed.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' One entry of the Combo1 list. JSON from the list endpoint is deserialized into these
    ''' objects, and only Mc is displayed.
    ''' </summary>
    Public Class Gyslx
        Public Property Gyslxid As Integer
        Public Property Mc As String
    End Class


    ''' <summary>
    ''' One entry of the ComboBox1 list, filled the same way as Gyslx.
    ''' </summary>
    Public Class Gysly
        Public Property Gyslyid As Integer
        Public Property Mc As String
    End Class


    ''' <summary>
    ''' The escaped name is appended directly after the route segment. For example, "Cash" gives
    ''' Gysly/deletegyslyCash and "Bank card" gives Gysly/deletegyslyBank%20card. On success the box
    ''' is cleared and the list refetched. On any other status, the &amp; operator turns StatusCode
    ''' into its number, such as "Error: 404".
    ''' </summary>
    Private Async Function LYDelete(ByVal sMC As String) As Task(Of Task)
        Try
            Dim httpclient As HttpClient = New HttpClient()
            httpclient.BaseAddress = New Uri(myUrl)
            Dim response As HttpResponseMessage = Await httpclient.DeleteAsync(String.Format("Gysly/deletegysly{0}", Uri.EscapeDataString(sMC)))
            If response.IsSuccessStatusCode = True Then
                Dim result As String = Await response.Content.ReadAsStringAsync()
                MsgBox("Delete successful", 64, "Message")
                ComboBox1.Text = ""
                Dim t2 As Task(Of Task) = GYSLYShow()
            Else
                MessageBox.Show("Error: " & response.StatusCode)
            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Same flow as LYDelete, using the Gyslx route, clearing Combo1 and refreshing through
    ''' GYSLXShow.
    ''' </summary>
    Private Async Function LXDelete(ByVal sMC As String) As Task(Of Task)
        Try
            Dim httpclient As HttpClient = New HttpClient()
            httpclient.BaseAddress = New Uri(myUrl)
            Dim response As HttpResponseMessage = Await httpclient.DeleteAsync(String.Format("Gyslx/deletegyslx{0}", Uri.EscapeDataString(sMC)))
            If response.IsSuccessStatusCode = True Then
                Dim result As String = Await response.Content.ReadAsStringAsync()
                MsgBox("Delete successful", 64, "Message")
                Combo1.Text = ""
                Dim t2 As Task(Of Task) = GYSLXShow()
            Else
                MessageBox.Show("Error: " & response.StatusCode)
            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function


    ''' <summary>
    ''' Wraps the name in Item(Of String), serializes it with Json.NET and posts it as a UTF-8 JSON
    ''' body. Only the status code decides success, and on success the ComboBox1 list is refetched.
    ''' </summary>
    Private Async Function AddLY(ByVal sMC As String) As Task(Of Task)
        Try
            Dim postdata = New Item(Of String)(sMC)
            Dim data = JsonConvert.SerializeObject(postdata)
            Dim stringContent As StringContent = New StringContent(data, System.Text.Encoding.UTF8, "application/json")
            ' ±£´æµ½Êý¾Ý¿â    
            Dim httpclient As HttpClient = New HttpClient()
            httpclient.BaseAddress = New Uri(myUrl)
            Dim response As HttpResponseMessage = Await httpclient.PostAsync("Gysly/addgyslx", stringContent)
            If response.IsSuccessStatusCode = True Then
                Dim jsonList As String = Await response.Content.ReadAsStringAsync()
                MsgBox("Added successfully", 64, "Message")
                Dim t2 As Task(Of Task) = GYSLYShow()
            Else
                MessageBox.Show("Error: " & response.StatusCode)
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Same flow as AddLY, posting to the Gyslx route and refetching the Combo1 list.
    ''' </summary>
    Private Async Function AddLX(ByVal sMC As String) As Task(Of Task)
        Try
            Dim postdata = New Item(Of String)(sMC)
            Dim data = JsonConvert.SerializeObject(postdata)
            Dim stringContent As StringContent = New StringContent(data, System.Text.Encoding.UTF8, "application/json")
            ' ±£´æµ½Êý¾Ý¿â    
            Dim httpclient As HttpClient = New HttpClient()
            httpclient.BaseAddress = New Uri(myUrl)
            Dim response As HttpResponseMessage = Await httpclient.PostAsync("Gyslx/addgyslx", stringContent)
            If response.IsSuccessStatusCode = True Then
                Dim jsonList As String = Await response.Content.ReadAsStringAsync()
                MsgBox("Added successfully", 64, "Message")
                Dim t2 As Task(Of Task) = GYSLXShow()
            Else
                MessageBox.Show("Error: " & response.StatusCode)
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Fetches the whole list as JSON, binds it to BindingSource1 and refills ComboBox1 with each
    ''' entry's Mc in the order the server sent them. A fetch or parse failure is caught silently
    ''' before the box is cleared, so the box keeps its old items.
    ''' </summary>
    Private Async Function GYSLYShow() As Task(Of Task)
        Try
            Dim httpclient As HttpClient = New HttpClient()
            httpclient.BaseAddress = New Uri(myUrl)
            httpclient.DefaultRequestHeaders.Accept.Clear()
            httpclient.DefaultRequestHeaders.Accept.Add(New Headers.MediaTypeWithQualityHeaderValue("application/json"))
            Dim data As String = Await httpclient.GetStringAsync("Gysly/getgyslylist")
            Dim list = JsonConvert.DeserializeObject(Of List(Of Gysly))(data)
            BindingSource1.DataSource = list
            ComboBox1.Items.Clear()
            For Each item In list
                ComboBox1.Items.Add(item.Mc)
            Next

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Same as GYSLYShow, but for the Combo1 list. Because both methods write
    ''' BindingSource1.DataSource, whichever finishes later replaces the other's list there.
    ''' </summary>
    Private Async Function GYSLXShow() As Task(Of Task)
        Try
            Dim httpclient As HttpClient = New HttpClient()
            httpclient.BaseAddress = New Uri(myUrl)
            httpclient.DefaultRequestHeaders.Accept.Clear()
            httpclient.DefaultRequestHeaders.Accept.Add(New Headers.MediaTypeWithQualityHeaderValue("application/json"))
            Dim data As String = Await httpclient.GetStringAsync("Gyslx/getgyslxlist")
            Dim list = JsonConvert.DeserializeObject(Of List(Of Gyslx))(data)
            BindingSource1.DataSource = list
            Combo1.Items.Clear()
            For Each item In list
                Combo1.Items.Add(item.Mc)
            Next

        Catch ex As Exception

        End Try
    End Function
End Class
