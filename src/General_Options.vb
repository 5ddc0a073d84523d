Imports System.Configuration

''' <summary>
''' Lets the user view and change the API base address held in myUrl. Save normalises the text,
''' checks it is an absolute URI, writes it to the program's config file under the appSettings key
''' "myUrl", updates myUrl in memory and then closes. Cancel closes without changing anything.
''' </summary>
Public Class General_Options
    Private Sub General_Options_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = myUrl
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim url As String = TextBox1.Text.Trim()
        If Not url.EndsWith("/") Then url &= "/"
        If Not Uri.IsWellFormedUriString(url, UriKind.Absolute) Then
            MsgBox("Please enter the API address, e.g. http://127.0.0.1:5000/", 64, "Message")
            Exit Sub
        End If
        Try
            Dim config = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            config.AppSettings.Settings.Remove("myUrl")
            config.AppSettings.Settings.Add("myUrl", url)
            config.Save()
            ' Without this refresh, later ConfigurationManager reads in this run would still
            ' return the cached old value.
            ConfigurationManager.RefreshSection("appSettings")
            myUrl = url
            MsgBox("Saved successfully", 64, "Message")
            Close()
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
