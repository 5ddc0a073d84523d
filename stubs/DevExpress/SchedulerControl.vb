' Stand-in for DevExpress.XtraScheduler.SchedulerControl, written for drabeDex: a plain timeline with a row per
' resource (caption at left), a column per day from Start, and a bar per appointment with its subject.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.XtraScheduler
    Public Class SchedulerControl
        Inherits ScrollableControl
        Implements ISupportInitialize

        Private Const HeaderHeight = 24, CaptionWidth = 180, DayWidth = 90
        Private WithEvents storage As SchedulerDataStorage
        Private startDate As Date = Today
        Private ReadOnly bars As New List(Of KeyValuePair(Of Rectangle, Appointment))
        Private hit As Appointment

        Public Event EditAppointmentFormShowing As EventHandler(Of AppointmentFormEventArgs)
        Public Property GroupType As SchedulerGroupType
        ''' <summary>
        ''' ActiveViewType and GroupType are only stored here: the control always paints one
        ''' day-per-column timeline with a row per resource, whereas the DevExpress SchedulerControl
        ''' changes the view and grouping it shows by these properties.
        ''' </summary>
        Public Property ActiveViewType As SchedulerViewType
        Public ReadOnly Property Views As New SchedulerViewRepository
        Public ReadOnly Property OptionsCustomization As New SchedulerOptionsCustomization
        Public ReadOnly Property OptionsView As New SchedulerOptionsView
        Public ReadOnly Property Appearance As New SchedulerAppearance
        Public ReadOnly Property SelectedResource As Resource

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            BackColor = Color.White
            AutoScroll = True
        End Sub

        Public ReadOnly Property DayView As DayView
            Get
                Return Views.DayView
            End Get
        End Property

        Public ReadOnly Property TimelineView As TimelineView
            Get
                Return Views.TimelineView
            End Get
        End Property

        Public Property DataStorage As SchedulerDataStorage
            Get
                Return storage
            End Get
            Set(value As SchedulerDataStorage)
                storage = value
                Invalidate()
            End Set
        End Property

        Public Property Start As Date
            Get
                Return startDate
            End Get
            Set(value As Date)
                startDate = value
                Invalidate()
            End Set
        End Property

        Private Sub storage_Changed() Handles storage.Changed
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Invalidate))
        End Sub

        Private Function RowHeight() As Integer
            Dim n = Views.TimelineView.ResourcesPerPage
            Return If(n > 0, Math.Max(22, (ClientSize.Height - HeaderHeight) \ n), 26)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Dim res = If(storage Is Nothing, New List(Of Resource), New List(Of Resource)(storage.Resources.Items))
            Dim apts = If(storage Is Nothing, New List(Of Appointment), storage.Appointments.GetAppointments())
            Dim d0 = startDate.Date, days = 14, rh = RowHeight()
            For Each a In apts
                days = Math.Max(days, CInt(Math.Min(366, Math.Ceiling((a.End - d0).TotalDays))))
            Next
            AutoScrollMinSize = New Size(CaptionWidth + days * DayWidth, HeaderHeight + res.Count * rh)
            Dim ox = AutoScrollPosition.X, oy = AutoScrollPosition.Y, w = ClientSize.Width, h = ClientSize.Height
            For i = 0 To days
                g.DrawLine(Pens.Gainsboro, CaptionWidth + ox + i * DayWidth, 0, CaptionWidth + ox + i * DayWidth, h)
            Next
            bars.Clear()
            For i = 0 To res.Count - 1
                Dim y = HeaderHeight + oy + i * rh
                If res(i) Is _SelectedResource Then g.FillRectangle(Brushes.LightYellow, 0, y, w, rh)
                g.DrawLine(Pens.Gainsboro, 0, y + rh, w, y + rh)
                For Each a In apts
                    If Convert.ToString(a.ResourceId) <> Convert.ToString(res(i).Id) Then Continue For
                    Dim x1 = Math.Max(CaptionWidth, CaptionWidth + ox + CInt(Math.Max(-1, (a.Start - d0).TotalDays) * DayWidth))
                    Dim x2 = CaptionWidth + ox + CInt(Math.Min(days, (a.End - d0).TotalDays) * DayWidth)
                    If x2 <= x1 Then Continue For
                    Dim r As New Rectangle(x1, y + 3, x2 - x1, rh - 6)
                    Using b As New SolidBrush(storage.Appointments.Labels.GetColor(a.LabelKey))
                        g.FillRectangle(b, r)
                    End Using
                    g.DrawRectangle(Pens.Gray, r)
                    TextRenderer.DrawText(g, a.Subject, Font, r, Appearance.Appointment.ForeColor,
                                          TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                    bars.Add(New KeyValuePair(Of Rectangle, Appointment)(r, a))
                Next
            Next
            g.FillRectangle(SystemBrushes.Control, 0, 0, w, HeaderHeight)
            For i = 0 To days - 1
                TextRenderer.DrawText(g, d0.AddDays(i).ToString("ddd d MMM"), Font,
                                      New Rectangle(CaptionWidth + ox + i * DayWidth, 0, DayWidth, HeaderHeight), ForeColor)
            Next
            g.FillRectangle(SystemBrushes.Control, 0, 0, CaptionWidth, h)
            For i = 0 To res.Count - 1
                TextRenderer.DrawText(g, res(i).Caption, Font, New Rectangle(4, HeaderHeight + oy + i * rh, CaptionWidth - 4, rh), ForeColor,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Next
            g.DrawLine(Pens.Gray, CaptionWidth, 0, CaptionWidth, h)
            g.DrawLine(Pens.Gray, 0, HeaderHeight, w, HeaderHeight)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Focus()
            Dim i = (e.Y - HeaderHeight - AutoScrollPosition.Y) \ RowHeight()
            _SelectedResource = If(e.Y >= HeaderHeight AndAlso storage IsNot Nothing AndAlso i < storage.Resources.Items.Count,
                                   storage.Resources.Items(i), Nothing)
            hit = Nothing
            For Each b In bars
                If b.Key.Contains(e.Location) Then hit = b.Value
            Next
            Invalidate()
            MyBase.OnMouseDown(e)
        End Sub

        ''' <summary>
        ''' This only raises EditAppointmentFormShowing for the bar under the last mouse-down,
        ''' unlike DevExpress. No edit form opens afterwards, and double-clicking empty space starts
        ''' no new appointment.
        ''' </summary>
        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            If hit IsNot Nothing Then RaiseEvent EditAppointmentFormShowing(Me, New AppointmentFormEventArgs(hit))
        End Sub

        Protected Overrides Sub OnScroll(se As ScrollEventArgs)
            MyBase.OnScroll(se)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
