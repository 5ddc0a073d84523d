' Temporary declarations so the build compiles while this issue is worked on; replaced by the real members.
Imports System.Collections.Concurrent
Partial Class frmContractlist
    Private allAgreementNews As List(Of AgreementNew)
    Private allCustomers As ConcurrentDictionary(Of String, CustomersModel)
    Private allAgreementLists As New ConcurrentDictionary(Of String, List(Of AgreementList))
    Private allChargesTaxes As New ConcurrentDictionary(Of String, List(Of ChargesTax))
    Private Function LoadAllAgreementNews() As Task
        Return Task.CompletedTask
    End Function
    Private Function LoadAllCustomers() As Task
        Return Task.CompletedTask
    End Function
    Private Function LoadAllCustomerImages() As Task
        Return Task.CompletedTask
    End Function
    Private Function LoadAllCustomerLicenses() As Task
        Return Task.CompletedTask
    End Function
    Private Function LoadchargesAndFees(key As String, agreementNr As String) As Task
        Return Task.CompletedTask
    End Function
    Private Function LoadCustomerinforAll(agreementNr As String) As Task
        Return Task.CompletedTask
    End Function
End Class
Public Class frmReservationsAgreementDate
    Inherits Form
End Class
Public Class frmAgreementPrint
    Inherits Form
End Class
Public Class frmAgreementPrint2
    Inherits Form
End Class
Public Class frmAgreementCheckInPrint
    Inherits Form
End Class
