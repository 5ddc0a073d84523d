Imports System.Collections.Concurrent
Imports System.Globalization
Imports System.Net.Http

Partial Public Class frmContractlist
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared fields belong to the type, so every open instance of this form uses the same image
    ''' dictionaries, and the concurrent type allows access from several threads.
    ''' </summary>
    Private Shared allCustomerImages As New ConcurrentDictionary(Of String, Image)()
    Private Shared allVehicleImages As New ConcurrentDictionary(Of String, Image)()
    Private allAgreementNews As List(Of AgreementNew)
    Private allCustomers As ConcurrentDictionary(Of String, CustomersModel)
    Private ReadOnly allAgreementLists As New ConcurrentDictionary(Of String, List(Of AgreementList))()
    Private ReadOnly allChargesTaxes As New ConcurrentDictionary(Of String, List(Of ChargesTax))()
    ''' <summary>
    ''' One shared HttpClient serves all instances of the form.
    ''' </summary>
    Private Shared ReadOnly httpClient As New HttpClient()
    ''' <summary>
    ''' Starts at DateTime.MinValue, the earliest value a DateTime can hold.
    ''' </summary>
    Private Shared cacheTime As DateTime = DateTime.MinValue
    Private Shared cacheExpiryMinutes As Integer = 5 ' Cache expires after 5 minutes

    Private Shared ReadOnly currencySymbols As String() = {"$", "￥", "€", "£", "¥", "₩", "₹", "元"}
    ''' <summary>
    ''' Read once when the type is first initialized, so later culture changes are not picked up.
    ''' </summary>
    Private Shared currentCulture As CultureInfo = CultureInfo.CurrentCulture

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' Components are released only on an explicit Dispose, not when disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
