' Stand-in for DevExpress.XtraScheduler (data storage, resources, appointments, views, options), written for drabeDex.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing

Namespace DevExpress.XtraScheduler
    Public Class SchedulerDataStorage
        Inherits Component
        Implements ISupportInitialize

        Friend Event Changed()
        Public ReadOnly Property AppointmentDependencies As New AppointmentDependencyStorage
        Public ReadOnly Property Appointments As AppointmentStorage
        Public ReadOnly Property Resources As New ResourceStorage

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
            Appointments = New AppointmentStorage(Me)
            AddHandler Resources.Items.CollectionChanged, Sub() OnChanged()
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed()
        End Sub

        Public Function CreateResource(resourceId As Object, caption As String) As Resource
            Return New Resource With {.Id = resourceId, .Caption = caption}
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Resource
        Public Property Id As Object
        Public Property Caption As String
    End Class

    Public Class ResourceStorage
        Public ReadOnly Property Items As New ObservableCollection(Of Resource)
    End Class

    Public Class AppointmentDependencyStorage
        Public Property AutoReload As Boolean
    End Class

    Public Class Appointment
        Public Property Subject As String
        Public Property Start As Date
        Public Property [End] As Date
        Public Property ResourceId As Object
        Public Property StatusKey As Object
        Public Property LabelKey As Object
        Public Property AllDay As Boolean
        Public Property Description As String
        Public Property Location As String
    End Class

    Public Class AppointmentMappingInfo
        Public Property Subject As String
        Public Property Start As String
        Public Property [End] As String
        Public Property ResourceId As String
        Public Property Status As String
        Public Property Label As String
        Public Property AllDay As String
        Public Property Description As String
        Public Property Location As String
        Public Property RecurrenceInfo As String
        Public Property ReminderInfo As String
        Public Property [Type] As String
    End Class

    Public Class AppointmentLabelStorage
        Private ReadOnly colors As New Dictionary(Of String, Color)

        ''' <summary>
        ''' displayName and menuCaption are ignored and only the color is kept, under the id's
        ''' string form, so ids 1 and "1" share one entry; DevExpress labels also carry their
        ''' display name and menu caption.
        ''' </summary>
        Public Sub CreateNewLabel(id As Object, displayName As String, menuCaption As String, color As Color)
            colors(Convert.ToString(id)) = color
        End Sub

        Friend Function GetColor(id As Object) As Color
            Dim c As Color
            Return If(colors.TryGetValue(Convert.ToString(id), c), c, Color.LightSteelBlue)
        End Function
    End Class

    Public Class AppointmentStorage
        Private ReadOnly owner As SchedulerDataStorage
        Private source As Object
        Public ReadOnly Property Mappings As New AppointmentMappingInfo
        Public ReadOnly Property Labels As New AppointmentLabelStorage

        Friend Sub New(owner As SchedulerDataStorage)
            Me.owner = owner
        End Sub

        Public Property DataSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                If TypeOf source Is IBindingList Then RemoveHandler CType(source, IBindingList).ListChanged, AddressOf ListChanged
                source = value
                If TypeOf source Is IBindingList Then AddHandler CType(source, IBindingList).ListChanged, AddressOf ListChanged
                owner.OnChanged()
            End Set
        End Property

        Private Sub ListChanged(sender As Object, e As ListChangedEventArgs)
            owner.OnChanged()
        End Sub

        ' Each item is an Appointment, or an object whose properties are named by Mappings.
        Friend Function GetAppointments() As List(Of Appointment)
            Dim list As New List(Of Appointment)
            Dim items = If(TypeOf source Is IListSource, CType(source, IListSource).GetList(), TryCast(source, IEnumerable))
            If items Is Nothing Then Return list
            Dim m = Mappings
            For Each o In items
                Dim a = TryCast(o, Appointment)
                If a Is Nothing Then a = New Appointment With {.Subject = CStr(V(o, m.Subject)), .Start = CDate(V(o, m.Start)), .End = CDate(V(o, m.End)),
                    .ResourceId = V(o, m.ResourceId), .StatusKey = V(o, m.Status), .LabelKey = V(o, m.Label), .AllDay = CBool(V(o, m.AllDay)),
                    .Description = CStr(V(o, m.Description)), .Location = CStr(V(o, m.Location))}
                list.Add(a)
            Next
            Return list
        End Function

        Private Shared Function V(o As Object, name As String) As Object
            If String.IsNullOrEmpty(name) Then Return Nothing
            Dim p = TypeDescriptor.GetProperties(o).Find(name, True)
            Dim x = If(p Is Nothing, Nothing, p.GetValue(o))
            Return If(TypeOf x Is DBNull, Nothing, x)
        End Function
    End Class

    Public Class AppointmentFormEventArgs
        Inherits EventArgs
        Public Property Handled As Boolean
        Public ReadOnly Property Appointment As Appointment

        Public Sub New(apt As Appointment)
            Appointment = apt
        End Sub
    End Class

    Public Class TimeRuler
    End Class

    Public Class AppointmentDisplayOptions
        Public Property SnapToCellsMode As AppointmentSnapToCellsMode
        Public Property StatusDisplayType As AppointmentStatusDisplayType
    End Class

    Public Class DayView
        Public ReadOnly Property TimeRulers As New List(Of TimeRuler)
        Public ReadOnly Property AppointmentDisplayOptions As New AppointmentDisplayOptions
    End Class

    Public Class WorkWeekView
        Inherits DayView
    End Class

    Public Class YearView
        Public Property UseOptimizedScrolling As Boolean
    End Class

    Public Class TimelineView
        Public Property ResourcesPerPage As Integer
        Public ReadOnly Property AppointmentDisplayOptions As New AppointmentDisplayOptions
        Public ReadOnly Property Scales As New List(Of Object)
    End Class

    Public Class SchedulerViewRepository
        Public ReadOnly Property DayView As New DayView
        Public ReadOnly Property WorkWeekView As New WorkWeekView
        Public ReadOnly Property YearView As New YearView
        Public ReadOnly Property TimelineView As New TimelineView
    End Class

    Public Class SchedulerOptionsCustomization
        Public Property AllowAppointmentCreate As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDelete As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowDisplayAppointmentFlyout As Boolean = True
    End Class

    Public Class SchedulerNavigationButtonOptions
        Public Property NextCaption As String
        Public Property PrevCaption As String
    End Class

    Public Class SchedulerResourceHeaderOptions
        Public Property RotateCaption As Boolean
    End Class

    Public Class SchedulerOptionsView
        Public ReadOnly Property NavigationButtons As New SchedulerNavigationButtonOptions
        Public ReadOnly Property ResourceHeaders As New SchedulerResourceHeaderOptions
    End Class

    Public Class SchedulerAppearance
        Public ReadOnly Property Appointment As New DevExpress.Utils.AppearanceObject
    End Class

    Public Enum SchedulerGroupType
        None
        Resource
    End Enum

    ''' <summary>
    ''' Only None and All exist here; DevExpress also has Recurring, NonRecurring and Custom.
    ''' </summary>
    Public Enum UsedAppointmentType
        None
        All
    End Enum

    ''' <summary>
    ''' Only two view types exist here; DevExpress also has Week, Month, WorkWeek and other views.
    ''' </summary>
    Public Enum SchedulerViewType
        Day
        Timeline
    End Enum

    Public Enum AppointmentSnapToCellsMode
        Auto
        Never
    End Enum

    Public Enum AppointmentStatusDisplayType
        Never
        Bounds
    End Enum
End Namespace

Namespace DevExpress.Utils
    Public Class AppearanceObject
        ''' <summary>
        ''' Starts as black here, while the DevExpress AppearanceObject starts with Color.Empty.
        ''' </summary>
        Public Property ForeColor As Color = Color.Black
    End Class
End Namespace
