' Defines plain, behavior-free record types nested in the contract-list form. They describe
' agreement list rows, new agreement details, charge and tax entries, and customers. Each type is
' a set of auto-implemented properties with no validation, constructors or methods, so any rule
' about which fields go together or how totals relate lives in the code that fills or reads them.
' Numeric and date fields that may be absent are Nullable, so Nothing means no value rather than
' zero.
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports DevComponents.DotNetBar
Imports DevExpress.XtraScheduler
Imports DevComponents.DotNetBar.Charts
Imports DevExpress.XtraScheduler.Drawing
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.Chart.Export
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports DevExpress.Scheduler
Imports System.Web.UI.WebControls.WebParts
Imports DevExpress.XtraEditors.DynamicLayout
Imports DevExpress.XtraScheduler.Windows

Partial Public Class frmContractlist
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row shape for an agreement listing. The identifier is a non-nullable Decimal, so an instance
    ''' that was never assigned one reports 0 instead of Nothing.
    ''' </summary>
    Public Class AgreementList
        Public Property AgreementListId As Decimal
        Public Property AgreementNr As String
        Public Property VeClass As String
        ''' <summary>
        ''' Vehicle year is text, so sorting or comparing it follows string order unless callers
        ''' convert it first.
        ''' </summary>
        Public Property VeYear As String
        Public Property VeBrand As String
        Public Property VeModel As String
        Public Property VePlateNr As String
        ''' <summary>
        ''' Pickup and return dates may be Nothing, so any day count derived from them must check
        ''' HasValue first.
        ''' </summary>
        Public Property PickupDate As Nullable(Of Date)
        Public Property ReturnDate As Nullable(Of Date)
        Public Property Totaldays As Nullable(Of Integer)
        Public Property F1 As Nullable(Of Decimal)
        ''' <summary>
        ''' Rates are held as text alongside nullable decimal amounts, and nothing here keeps the
        ''' two in step.
        ''' </summary>
        Public Property MonthRate As String
        Public Property F2 As Nullable(Of Decimal)
        Public Property WeekRate As String
        Public Property F3 As Nullable(Of Decimal)
        Public Property DailyRate As String
        Public Property F4 As Nullable(Of Decimal)
        Public Property HourlyRate As String
        Public Property F5 As Nullable(Of Decimal)
        ''' <summary>
        ''' Totals and charges default to Nothing, so summing them needs GetValueOrDefault or an
        ''' explicit null check to stop a missing value from carrying through.
        ''' </summary>
        Public Property ChangesTotal As Nullable(Of Decimal)
        Public Property InvoiceTotal As Nullable(Of Decimal)
        Public Property Status As String
        Public Property Eth As String
        Public Property Ethcharges As Nullable(Of Decimal)
        Public Property OtherCharges As Nullable(Of Decimal)
        Public Property RenewalCharges As Nullable(Of Decimal)
        Public Property Renewal As String
        Public Property BeforeRenewalDate As Nullable(Of Date)
        Public Property RenewalDescription As String
    End Class
    ''' <summary>
    ''' Detail shape for a single agreement, covering customer contact, deposit and payment totals.
    ''' AmountDue is stored rather than computed from InvoiceTotal and AmountPaid, so callers must
    ''' keep it consistent.
    ''' </summary>
    Public Class AgreementNew
        Public Property AgreementNewId As Decimal
        Public Property AgreementNr As String
        Public Property ActionType As String
        Public Property CusNr As String
        Public Property Fname As String
        Public Property Lname As String
        Public Property Cell As String
        Public Property Email As String
        Public Property Address As String
        Public Property DepositMethod As String
        Public Property DepositAmount As Nullable(Of Decimal)
        Public Property CreditCardType As String
        ''' <summary>
        ''' Card number is kept as a string, which preserves leading zeros and any formatting
        ''' characters.
        ''' </summary>
        Public Property CreditCardNr As String
        Public Property RentTotal As Nullable(Of Decimal)
        Public Property OtherCharges As Nullable(Of Decimal)
        Public Property ChangesTotal As Nullable(Of Decimal)
        Public Property Ethcharges As Nullable(Of Decimal)
        Public Property RenewalCharges As Nullable(Of Decimal)
        Public Property DiscountTotal As Nullable(Of Decimal)
        Public Property TaxTotal As Nullable(Of Decimal)
        Public Property InvoiceTotal As Nullable(Of Decimal)
        Public Property AmountPaid As Nullable(Of Decimal)
        Public Property AmountDue As Nullable(Of Decimal)
        Public Property Status As String
        Public Property Notes As String
        Public Property PickupLocation As String
        Public Property ReturnLocation As String
    End Class
    ''' <summary>
    ''' One charge or tax entry. Because Rate is Nullable, a missing rate stays distinct from a rate
    ''' of zero.
    ''' </summary>
    Public Class ChargesTax
        Public Property Descri As String
        Public Property Calculation As String
        Public Property ValuesIn As String
        Public Property Rate As Nullable(Of Decimal)
        Public Property Applicable As String
    End Class
    Partial Public Class CustomersModel
        ''' <summary>
        ''' Customer key is an Integer, unlike the Decimal identifiers of the agreement types.
        ''' </summary>
        Public Property cusId As Integer
        Public Property customerNumber As String
        Public Property customerName As String
        Public Property licence As String
        Public Property address As String
        Public Property phone As String
        Public Property phone1 As String
        Public Property rhsj As String
        Public Property ctype1 As String
        Public Property status As String
    End Class
End Class
