' Deletes contract-related records through a REST service at myUrl and loads a vehicle make
' picture into PictureBox2. Each delete method creates its own HttpClient and sends a DELETE
' request whose route ends with a key taken from a parameter or a text box. ModelShow looks up
' vehicles by name and writes the image path it finds into TextBox33. It then calls ImageShow,
' which reads TextBox33 to choose between downloading the image and showing a local fallback file.
' TextBox33 is therefore the state the two image methods share, and it must be filled before
' ImageShow runs.
Imports System
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.IO
Imports System.Net.Http
Imports System.Net.Http.Headers

Imports DevComponents.DotNetBar.Charts
Imports System.ComponentModel.Design
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraScheduler.Reporting
Imports DevExpress.XtraScheduler.Localization
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Native
Imports DevExpress.Data
Imports Newtonsoft.Json

Partial Public Class frmContractlist
    Inherits System.Windows.Forms.Form

    'Delete Payment 
    Private Async Function PaymentDelete(ByVal sContractNr As String) As Task
        ' Any exception, such as a malformed base address or a network failure, is caught below
        ' and shown in a message box, so it never reaches the caller.
        Try
            Using ClientD = New HttpClient()
                ClientD.BaseAddress = New Uri(myUrl)
                ' Send the DELETE request

                Dim responseD = Await ClientD.DeleteAsync($"Payment/deleteByContractNr{sContractNr}")

                ' Check the response
                If Not responseD.IsSuccessStatusCode Then
                    ' A failed status only shows its code; the request is not retried.
                    MessageBox.Show("Error: " & responseD.StatusCode.ToString())
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function
    'Delete Agreementnew
    Private Async Function AgDelete() As Task
        Dim xID As Integer
        Try
            ' Deletion runs only when the grid has rows; otherwise the method does nothing.
            If DataGridView3.RowCount > 0 Then

                ' The id is read from TextBox32 and converted implicitly to Integer, so text that
                ' is not a number throws and is reported by the Catch below.
                xID = TextBox32.Text
                Using ClientD = New HttpClient()
                    ClientD.BaseAddress = New Uri(myUrl)
                    ' Send the DELETE request

                    Dim responseD = Await ClientD.DeleteAsync($"AgreementNew/deleteAgreementNew{xID}")

                    ' Check the response
                    If responseD.IsSuccessStatusCode Then
                        MsgBox("The record was successfully deleted", vbExclamation, "Message")
                    Else
                        MessageBox.Show("Error: " & responseD.StatusCode.ToString())
                    End If
                End Using

            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function

    'Delete Agreementlist
    Private Async Function AgListDelete() As Task
        Dim xAgNr As String
        Try
            If DataGridView3.RowCount > 0 Then
                ' The agreement number comes from TextBox2, and here it follows a slash in the
                ' route.
                xAgNr = TextBox2.Text
                Using ClientD = New HttpClient()
                    ClientD.BaseAddress = New Uri(myUrl)
                    ' Send the DELETE request

                    Dim responseD = Await ClientD.DeleteAsync($"AgreementList/deleteAgreementListByNr/{xAgNr}")

                    ' Check the response
                    If responseD.IsSuccessStatusCode Then
                    Else
                    End If
                End Using

            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function

    'Model Image 
    Private Async Function ModelShow(ByVal sName As String) As Task(Of Task)

        Dim json As String
        Dim vehicles As List(Of Vehicle)
        Dim ClientV = New HttpClient()
        ' Clearing TextBox33 first means a name with no matches leaves it empty, so ImageShow
        ' shows the fallback picture.
        TextBox33.Text = ""
        ClientV.BaseAddress = New Uri(myUrl)
        ClientV.DefaultRequestHeaders.Accept.Clear()
        ClientV.DefaultRequestHeaders.Accept.Add(
            New MediaTypeWithQualityHeaderValue("application/json"))

        ' The name is URL-escaped and appended to the route, and the Accept header set above asks
        ' for JSON.
        json = Await ClientV.GetStringAsync($"Vehicle/getVeByVeName{Uri.EscapeDataString(sName)}")
        vehicles = JsonConvert.DeserializeObject(Of List(Of Vehicle))(json)
        ' Each match overwrites TextBox33, so the last vehicle wins; for example, matches with
        ' paths a.jpg and then b.jpg leave b.jpg.
        For Each c In vehicles
            TextBox33.Text = c.VehicleMakeImage
        Next

        ' ImageShow runs until its first Await and then continues on its own, because ModelShow
        ' does not wait for it.
        ImageShow()

    End Function

    Private Async Function ImageShow() As Task(Of Task)
        ' An empty path skips the server and loads the local picture from the MakeImage folder
        ' next to the executable.
        If TextBox33.Text = "" Then
            Dim fNamePhotoP As String = Path.Combine(Application.StartupPath, "MakeImage", "20240409103048.jpg")

            PictureBox2.Image = Image.FromFile(fNamePhotoP)
            Return Nothing
        End If
        Dim ClientV = New HttpClient()
        ClientV.BaseAddress = New Uri(myUrl)

        ' The stored path is sent, escaped, as the fileroad query value, and the response body is
        ' read as the image.
        Dim responseV = Await ClientV.GetAsync($"VehicleType?fileroad={Uri.EscapeDataString(TextBox33.Text)}")
        If (responseV.IsSuccessStatusCode) Then
            Dim fileStream As Stream = Await responseV.Content.ReadAsStreamAsync()
            PictureBox2.Image = Image.FromStream(fileStream)
        Else
            ' Any non-success status falls back to the same local picture as the empty-path case.
            Dim fNamePhotoP As String = Path.Combine(Application.StartupPath, "MakeImage", "20240409103048.jpg")

            PictureBox2.Image = Image.FromFile(fNamePhotoP)
        End If

    End Function

End Class
