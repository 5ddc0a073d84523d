' Looks up equipment details for a lookup string and shows them in text boxes, records a vehicle
' replacement and an agreement's changed equipment through a web API, and reloads the scheduler.
' Every request uses a client from CreateHttpClient with a relative path. Writes go through
' PostDataAsync, which sends the anonymous object as JSON and throws on a non-success status.
' UpdateQueryChangeEQ rethrows after showing its error while AddReplace does not, so only a failed
' agreement update stops the caller. RefreshDataAsync picks a resource loader by filter type, then
' replaces the appointment data source.
Imports System.Net.Http
Imports System.Text
Imports Microsoft.Reporting.WinForms
Imports Newtonsoft.Json
Imports DevComponents.DotNetBar
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraScheduler
Imports DevComponents.DotNetBar.Controls
Imports DevExpress.Utils.Menu
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraPrinting.Native.LayoutAdjuster
Imports DevExpress.XtraScheduler.Native
Imports System.Collections.Concurrent
Imports DevExpress.Office.History


Partial Public Class frmChangeVehicle
    Inherits System.Windows.Forms.Form


    'Schedule start


    Private Async Function ShowEquimentByStr(sStr As String) As Task

        ' A Nothing or empty string sends no request and leaves the text boxes as they were.
        If Not String.IsNullOrEmpty(sStr) Then

            ' Network or JSON failures clear the text boxes and show the error.
            Try
                Using httpClient = CreateHttpClient()

                    ' Retrieve QCLBK records using the API
                    Dim responseBody = Await httpClient.GetStringAsync($"QCLBK/getQclbkEQByStrlist{sStr}")
                    Dim qclbkList As List(Of QclbkEQ) = JsonConvert.DeserializeObject(Of List(Of QclbkEQ))(responseBody)

                    ' A JSON null or an empty list leaves the boxes unchanged, and only the first
                    ' record is shown when several come back.
                    If qclbkList IsNot Nothing AndAlso qclbkList.Count > 0 Then

                        Dim qclbkRecord As QclbkEQ = qclbkList(0)
                        ' If(x, "") turns a missing field into an empty box instead of assigning
                        ' Nothing.
                        TextBox12.Text = If(qclbkRecord.SerialNumber, "")
                        TextBox14.Text = If(qclbkRecord.Brand, "")
                        TextBox13.Text = If(qclbkRecord.Model, "")
                        TextBox2.Text = If(qclbkRecord.Descri, "")
                        TextBox10.Text = If(qclbkRecord.Dtype, "")
                        ' DOM is nullable, so ?. yields Nothing when there is no date, and the box
                        ' then gets an empty string.
                        TextBox3.Text = If(qclbkRecord.DOM?.ToString("yyyy-MM-dd"), "")


                    End If
                End Using


            Catch ex As Exception
                ' Clearing every box means no values from an earlier lookup stay on screen next to
                ' the error.
                TextBox12.Text = ""
                TextBox14.Text = ""
                TextBox13.Text = ""
                TextBox2.Text = ""
                TextBox10.Text = ""
                TextBox3.Text = ""
                ShowError("ShowEquimentByStr", ex)
            End Try

        End If
    End Function


#Region "Schedule page"


    Private Async Function UpdateQueryChangeEQ(sAgreementListID As Integer,
                                               sVeClass As String,
                                               sVeYear As String, sVeBrand As String,
                                               sVeModel As String, sVePlateNr As String) As Task

        Try


            ' Json.NET uses these property names as the JSON keys, so renaming one changes what
            ' the server receives.
            Dim sChangeEQ = New With {
            .AgreementListID = sAgreementListID,
            .VeClass = sVeClass,
            .VeYear = sVeYear,
            .VeBrand = sVeBrand,
            .VeModel = sVeModel,
            .VePlateNr = sVePlateNr
        }
            Await PostDataAsync("AgreementList/AgreementUpdateQueryChangeEQAsync", sChangeEQ, HttpMethod.Put)
        Catch ex As Exception
            ShowError("UpdateQueryChangeEQ", ex)
            ' Rethrowing after the message lets the caller stop its own sequence when the update
            ' fails.
            Throw
        End Try
    End Function


    Private Async Function AddReplace() As Task

        Try

            ' AgreementNr is read from the contract list form, so that form's TextBox2 must hold
            ' the agreement number when this runs.
            Dim sReplaceData = New With {
            .ReplaceVeID = 0,
            .AgreementNr = frmContractlist.TextBox2.Text,
            .CurrentSN = TextBox6.Text,
            .ReplaceSN = TextBox12.Text,
            .ReplaceDate = Now
        }
            Await PostDataAsync("ReplaceVe/addReplaceVe", sReplaceData, HttpMethod.Post)
        Catch ex As Exception
            ' The error is shown but not rethrown, so callers continue as if the record was saved.
            ShowError("AddReplace", ex)
        End Try
    End Function


    Private Async Function PostDataAsync(url As String, data As Object, method As HttpMethod) As Task
        Try
            Dim sJson = JsonConvert.SerializeObject(data)
            Dim content = New StringContent(sJson, Encoding.UTF8, "application/json")

            Using httpClient = CreateHttpClient()

                Dim response As HttpResponseMessage

                ' Any method other than Post, including Get, is sent as a PUT.
                If method = HttpMethod.Post Then
                    response = Await httpClient.PostAsync(url, content)
                Else
                    response = Await httpClient.PutAsync(url, content)
                End If

                ' A failed status throws, so callers do not carry on as if the save worked.
                If Not response.IsSuccessStatusCode Then
                    ' For example, a 404 reply throws with the message "Error: NotFound".
                    Throw New HttpRequestException($"Error: {response.StatusCode}")
                End If
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function


    Private Async Function RefreshDataAsync() As Task
        Try

            Cursor = Cursors.WaitCursor

            ' Determine the grouping type
            Dim filterType As String = GetFilterType()

            ' A filter type that matches no case loads no resources, but events are still reloaded
            ' below.
            Select Case filterType
                Case "All"
                    Await FillResources1(SchedulerDataStorage1, 7)

                Case "Brand"
                    Await FillResourcesBrand(SchedulerDataStorage1, 7, ComboBox3.Text)

                Case "Location"
                    Await FillResourcesLocation(SchedulerDataStorage1, 7, ComboBox2.Text)

                Case "Type"

                    Await FillResourcesType(SchedulerDataStorage1, 7, ComboBox1.Text)

                Case "LocationType"

                    Await Form7.FillResourcesLocationType(SchedulerDataStorage1, 7, ComboBox1.Text, ComboBox2.Text)

                Case "LocationTypeBrand"
                    Await Form7.FillResourcesLocationTypeBrand(SchedulerDataStorage1, 7, ComboBox1.Text, ComboBox2.Text, ComboBox3.Text)

                Case "BrandModel"
                    Await Form7.FillResourcesBrandModel(SchedulerDataStorage1, 7, ComboBox3.Text, ComboBox4.Text)

            End Select


            ' A fresh list is filled completely before it is assigned, so the scheduler never
            ' binds to a half-loaded list.
            Dim data As New CustomEventList()
            Await LoadAllEventsAsync(data)
            SchedulerDataStorage1.Appointments.DataSource = data

        Catch ex As Exception
            ShowError("RefreshDataAsync", ex)
        Finally
            ' Finally restores the cursor even when loading fails.
            Cursor = Cursors.Default
        End Try
    End Function


#End Region



End Class
