' Partial form that shows a DevExpress scheduler and four combo boxes used as filters, and
' declares three plain data classes with nullable date and number fields. GetFilterType reads
' which of the four combo boxes hold text and returns a filter name for that combination. The
' scheduler handlers copy the selected resource's caption into Label8 and stop the built-in
' appointment editor from opening. Changing ComboBox3 clears ComboBox4, so those two selections
' stay paired. IsTimeOverlapStrict compares two time ranges and can either count or ignore ranges
' that only touch.
Imports System.Net.Http
Imports Newtonsoft
Imports Newtonsoft.Json
Imports System.Windows.Forms
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Commands
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraScheduler.Native
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Menu
Imports System.Data.SqlClient

Partial Public Class frmChangeVehicle
    Inherits System.Windows.Forms.Form

    Private WithEvents schedulerControl1 As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Data holder with nullable dates, so a missing date is stored as Nothing rather than a
    ''' default date.
    ''' </summary>
    Public Class QclbkEQ
        Public Property Qclbkid As Integer
        Public Property Dtype As String
        Public Property Brand As String
        Public Property Model As String
        Public Property SerialNumber As String
        Public Property Ck As String
        Public Property Nmd As Date?
        Public Property DOM As Date?
        Public Property Descri As String
    End Class

    ''' <summary>
    ''' Holds one agreement row; every Date?, Decimal? and Integer? property can be Nothing when no
    ''' value is present.
    ''' </summary>
    Public Class AgreementList
        Public Property AgreementListId As Decimal
        Public Property AgreementNr As String
        Public Property VeClass As String
        Public Property VeYear As String
        Public Property VeBrand As String
        Public Property VeModel As String
        Public Property VePlateNr As String
        Public Property PickupDate As Date?
        Public Property ReturnDate As Date?
        Public Property Totaldays As Integer?
        Public Property F1 As Decimal?
        Public Property MonthRate As String
        Public Property F2 As Decimal?
        Public Property WeekRate As String
        Public Property F3 As Decimal?
        Public Property DailyRate As String
        Public Property F4 As Decimal?
        Public Property HourlyRate As String
        Public Property F5 As Decimal?
        Public Property ChangesTotal As Decimal?
        Public Property InvoiceTotal As Decimal?
        Public Property Status As String
        Public Property CheckoutTime As Date?
        Public Property CheckinTime As Date?
        Public Property Eth As String
        Public Property Ethcharges As Decimal?
        Public Property OtherCharges As Decimal?
        Public Property EventType As String
        Public Property AllDay As String
        Public Property RenewalCharges As Decimal?
        Public Property Renewal As String
        Public Property BeforeRenewalDate As Date?
        Public Property RenewalDescription As String
        Public Property ActionType As String
        Public Property Fname As String
        Public Property Lname As String
    End Class

    ''' <summary>
    ''' Reservation record; Class is bracketed because it is a Visual Basic keyword.
    ''' </summary>
    Public Class Reservation
        Public Property ReservationId As Integer
        Public Property ReservationNr As String
        ''' <summary>
        ''' Brackets let the keyword be used as a property name.
        ''' </summary>
        Public Property [Class] As String
        Public Property Year As String
        Public Property Make As String
        Public Property Model As String
        Public Property PlateNumber As String
        Public Property Location As String
        Public Property PickupDate As Date?
        Public Property ReturnDate As Date?
    End Class

    ''' <summary>
    ''' Each branch checks all four combo boxes, so only an exact pattern of empty and non-empty
    ''' boxes matches. Text of only spaces counts as set. For example, ComboBox1 and ComboBox2
    ''' filled with the others empty gives "LocationType". ComboBox2 and ComboBox3 filled matches no
    ''' branch, so it falls through to "All".
    ''' </summary>
    Private Function GetFilterType() As String
        If String.IsNullOrEmpty(ComboBox1.Text) AndAlso
           String.IsNullOrEmpty(ComboBox2.Text) AndAlso
           String.IsNullOrEmpty(ComboBox3.Text) AndAlso
           String.IsNullOrEmpty(ComboBox4.Text) Then

            Return "All"

        ElseIf String.IsNullOrEmpty(ComboBox1.Text) AndAlso
               String.IsNullOrEmpty(ComboBox2.Text) AndAlso
               Not String.IsNullOrEmpty(ComboBox3.Text) AndAlso
               String.IsNullOrEmpty(ComboBox4.Text) Then

            Return "Brand"

        ElseIf String.IsNullOrEmpty(ComboBox1.Text) AndAlso
               Not String.IsNullOrEmpty(ComboBox2.Text) AndAlso
               String.IsNullOrEmpty(ComboBox3.Text) AndAlso
               String.IsNullOrEmpty(ComboBox4.Text) Then

            Return "Location"

        ElseIf Not String.IsNullOrEmpty(ComboBox1.Text) AndAlso
               String.IsNullOrEmpty(ComboBox2.Text) AndAlso
               String.IsNullOrEmpty(ComboBox3.Text) AndAlso
               String.IsNullOrEmpty(ComboBox4.Text) Then

            Return "Type"

        ElseIf Not String.IsNullOrEmpty(ComboBox1.Text) AndAlso
               Not String.IsNullOrEmpty(ComboBox2.Text) AndAlso
               String.IsNullOrEmpty(ComboBox3.Text) AndAlso
               String.IsNullOrEmpty(ComboBox4.Text) Then

            Return "LocationType"

        ElseIf Not String.IsNullOrEmpty(ComboBox1.Text) AndAlso
               Not String.IsNullOrEmpty(ComboBox2.Text) AndAlso
               Not String.IsNullOrEmpty(ComboBox3.Text) AndAlso
               String.IsNullOrEmpty(ComboBox4.Text) Then

            Return "LocationTypeBrand"

        ElseIf String.IsNullOrEmpty(ComboBox1.Text) AndAlso
               String.IsNullOrEmpty(ComboBox2.Text) AndAlso
               Not String.IsNullOrEmpty(ComboBox3.Text) AndAlso
               Not String.IsNullOrEmpty(ComboBox4.Text) Then

            ' ComboBox4 counts only together with ComboBox3 and with ComboBox1 and ComboBox2
            ' empty. ComboBox4 filled alone returns "All".
            Return "BrandModel"

        Else
            Return "All"

        End If
    End Function

    Private Sub schedulerControl1_Click(sender As Object, e As EventArgs) Handles schedulerControl1.Click
        ' SelectedResource is Nothing when no resource is selected; Label8 then keeps its earlier
        ' caption.
        If schedulerControl1.SelectedResource IsNot Nothing Then
            Label8.Text = schedulerControl1.SelectedResource.Caption
        End If
    End Sub

    Private Sub schedulerControl1_EditAppointmentFormShowing(sender As Object, e As AppointmentFormEventArgs) Handles schedulerControl1.EditAppointmentFormShowing
        ' Setting Handled tells the scheduler the event is dealt with, so its default appointment
        ' edit form is never shown.
        e.Handled = True
        ' Disabled popup dont delete
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Clearing ComboBox4 whenever ComboBox3 changes means a ComboBox4 value chosen under the
        ' old ComboBox3 selection never lingers into the "BrandModel" filter.
        ComboBox4.Text = ""
    End Sub

    ''' <summary>
    ''' Assumes each start is not after its end. With the default strict test, ranges 9:00–11:00 and
    ''' 11:00–13:00 do not overlap (11:00 &gt; 11:00 is false). With allowSameStartEnd True, the
    ''' same pair overlaps because 11:00 &gt;= 11:00.
    ''' </summary>
    Private Function IsTimeOverlapStrict(ByVal start1 As DateTime, ByVal end1 As DateTime, ByVal start2 As DateTime, ByVal end2 As DateTime, Optional ByVal allowSameStartEnd As Boolean = False) As Boolean
        If allowSameStartEnd Then
            Return start1 <= end2 AndAlso end1 >= start2
        Else
            Return start1 < end2 AndAlso end1 > start2
        End If
    End Function

    Private Sub frmChangeVehicle_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Disposing while closing releases the form and its child controls, so this instance
        ' cannot be shown again after it closes.
        Me.Dispose()
    End Sub

    Private Sub frmChangeVehicle_ImeModeChanged(sender As Object, e As EventArgs) Handles Me.ImeModeChanged

    End Sub


    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' For ComboBox4
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged


    End Sub

    Private Sub TextBox12_TextChanged(sender As Object, e As EventArgs) Handles TextBox12.TextChanged


    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged


    End Sub
End Class
