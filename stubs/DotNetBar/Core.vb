' Stand-in for DevComponents DotNetBar (namespace DevComponents.DotNetBar: items, SideBar, ProgressSteps),
' written for the drabeDex project. Only what the program uses; the controls draw their items plainly.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' Shared by every ItemControl and ChartControl: any item's Text, Enabled, Visible or step
    ''' Value change and any collection insert or removal repaints all of them, on their own UI
    ''' threads, instead of only the control that owns the item as in DotNetBar.
    ''' </summary>
    Friend NotInheritable Class Hub
        Public Shared Event Changed As Action
        Public Shared Sub Raise()
            RaiseEvent Changed()
        End Sub
    End Class

    Public Enum eButtonStyle
        [Default]
        ImageAndText
    End Enum
    Public Enum eImagePosition
        Left
        Top
    End Enum
    Public Enum ePopupSide
        [Default]
        Left
    End Enum
    Public Enum eBarImageSize
        [Default]
        Medium
    End Enum
    Public Enum eBorderType
        None
    End Enum
    Public Enum eDotNetBarStyle
        Office2007
        Metro
    End Enum
    Public Enum eCornerType
        Square
    End Enum

    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property BorderBottomWidth As Integer
        Public Property CornerDiameter As Integer
        Public Property MaximumHeight As Integer
        Public Property Font As Font
    End Class

    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)
        Public Sub AddRange(items As BaseItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            Hub.Raise()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Hub.Raise()
        End Sub
    End Class

    Public Class BaseItem
        Inherits Component
        Private _text As String
        Private _enabled As Boolean = True
        Private _visible As Boolean = True
        Friend Bounds As Rectangle

        Public Event Click As EventHandler
        Public Event MouseEnter As EventHandler

        Public Property Name As String
        Public ReadOnly Property SubItems As New SubItemsCollection()

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Hub.Raise()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Hub.Raise()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Hub.Raise()
            End Set
        End Property

        Public Sub RaiseClick()
            If Enabled Then RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseMouseEnter()
            RaiseEvent MouseEnter(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Markup tags in Text are stripped, not rendered, with br tags turned into line breaks;
        ''' DotNetBar renders its text markup with its formatting.
        ''' </summary>
        Friend ReadOnly Property PlainText As String
            Get
                Dim t = If(Text, "").Replace("<br/>", vbLf).Replace("<br>", vbLf)
                Return System.Text.RegularExpressions.Regex.Replace(t, "<[^>]*>", "")
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Only Text, Enabled, Image and ImageFixedSize affect drawing here: Tooltip is never shown,
    ''' ImageIndex and ImagePosition are ignored and the image always sits above the text, whereas
    ''' DotNetBar shows tooltips and places the image by ImagePosition.
    ''' </summary>
    Public Class ButtonItem
        Inherits BaseItem
        Public Property ButtonStyle As eButtonStyle
        Public Property Image As Image
        Public Property ImageFixedSize As Size
        Public Property ImageIndex As Integer = -1
        Public Property ImagePosition As eImagePosition
        Public Property PopupSide As ePopupSide
        Public Property Tooltip As String
    End Class

    Public Class SideBarPanelItem
        Inherits BaseItem
        Public Property FontBold As Boolean
        Public Property ItemImageSize As eBarImageSize
    End Class

    ''' <summary>
    ''' Symbol and SymbolSize are never drawn; the box shows only its text and a fill for Value,
    ''' whereas DotNetBar steps show their symbol.
    ''' </summary>
    Public Class StepItem
        Inherits BaseItem
        Private _value As Integer
        Public Property Symbol As String
        Public Property SymbolSize As Single
        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(v As Integer)
                _value = v
                Hub.Raise()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' None of the styles, TitleText or FixedSize is drawn: a container placed among items is drawn
    ''' like a plain item with only its Text, and its own SubItems are not shown, while in DotNetBar
    ''' it lays out and draws its sub items.
    ''' </summary>
    Public Class ItemContainer
        Inherits BaseItem
        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public ReadOnly Property TitleStyle As New ElementStyle()
        Public ReadOnly Property TitleMouseOverStyle As New ElementStyle()
        Public Property FixedSize As Size
        Public Property MultiLine As Boolean
        Public Property TitleText As String
    End Class

    ' Base of the controls that host items: lays them out, paints them, and turns mouse moves and clicks
    ' into the items' MouseEnter and Click events.
    Public MustInherit Class ItemControl
        Inherits Control
        Private hot As BaseItem

        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public Property ContainerControlProcessDialogKey As Boolean

        Protected Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
            SetStyle(ControlStyles.Selectable, False)
            AddHandler Hub.Changed, AddressOf Changed
        End Sub

        Private Sub Changed()
            If Not IsHandleCreated Then Return
            If InvokeRequired Then BeginInvoke(New MethodInvoker(AddressOf Invalidate)) Else Invalidate()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            RemoveHandler Hub.Changed, AddressOf Changed
            MyBase.Dispose(disposing)
        End Sub

        ' Sets Bounds of every shown item, in paint order.
        Friend MustOverride Function Arrange() As List(Of BaseItem)
        Friend MustOverride Sub DrawItem(g As Graphics, item As BaseItem, isHot As Boolean)

        Friend Function HitTest(p As Point) As BaseItem
            Return Arrange().LastOrDefault(Function(i) i.Bounds.Contains(p))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each i In Arrange()
                DrawItem(e.Graphics, i, i Is hot AndAlso i.Enabled)
            Next
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim i = HitTest(e.Location)
            If i IsNot hot Then
                hot = i
                Invalidate()
                If i IsNot Nothing Then i.RaiseMouseEnter()
            End If
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            hot = Nothing
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim i = HitTest(e.Location)
            If i IsNot Nothing Then ItemClicked(i)
        End Sub

        Friend Overridable Sub ItemClicked(item As BaseItem)
            item.RaiseClick()
        End Sub

        Friend Sub DrawText(g As Graphics, item As BaseItem, r As Rectangle, f As Font, c As Color, align As ContentAlignment)
            Dim flags = TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis
            Select Case align
                Case ContentAlignment.MiddleLeft : flags = flags Or TextFormatFlags.VerticalCenter
                Case ContentAlignment.TopCenter : flags = flags Or TextFormatFlags.HorizontalCenter
                Case Else : flags = flags Or TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter
            End Select
            TextRenderer.DrawText(g, item.PlainText, f, r, If(item.Enabled, c, SystemColors.GrayText), flags)
        End Sub
    End Class

    ' Outlook-style bar: every panel's header in order; the expanded panel's buttons below its header.
    Public Class SideBar
        Inherits ItemControl
        Private _expanded As SideBarPanelItem

        Public ReadOnly Property Panels As New SubItemsCollection()
        Public Property AllowExternalDrop As Boolean
        Public Property BorderStyle As eBorderType
        Public Property Style As eDotNetBarStyle
        Public Property UseNativeDragDrop As Boolean

        Public Property ExpandedPanel As SideBarPanelItem
            Get
                Return If(_expanded, Panels.OfType(Of SideBarPanelItem).FirstOrDefault(Function(p) p.Visible))
            End Get
            Set(value As SideBarPanelItem)
                _expanded = value
                Invalidate()
            End Set
        End Property

        Friend Overrides Function Arrange() As List(Of BaseItem)
            Dim list As New List(Of BaseItem)
            Dim y = 0
            For Each p In Panels.Where(Function(x) x.Visible)
                p.Bounds = New Rectangle(0, y, Width, Font.Height + 10)
                y += p.Bounds.Height
                list.Add(p)
                If p Is ExpandedPanel Then
                    For Each i In p.SubItems.Where(Function(x) x.Visible)
                        Dim b = TryCast(i, ButtonItem)
                        Dim h = Font.Height * 2 + 8
                        If b IsNot Nothing AndAlso b.Image IsNot Nothing Then h += ImageSize(b).Height + 4
                        i.Bounds = New Rectangle(0, y, Width, h)
                        y += h
                        list.Add(i)
                    Next
                End If
            Next
            Return list
        End Function

        Private Shared Function ImageSize(b As ButtonItem) As Size
            Return If(b.ImageFixedSize.IsEmpty, New Size(32, 32), b.ImageFixedSize)
        End Function

        Friend Overrides Sub DrawItem(g As Graphics, item As BaseItem, isHot As Boolean)
            Dim r = item.Bounds
            Dim p = TryCast(item, SideBarPanelItem)
            If p IsNot Nothing Then
                g.FillRectangle(If(p Is ExpandedPanel, SystemBrushes.ActiveCaption, SystemBrushes.ControlDark), r)
                g.DrawRectangle(SystemPens.ControlDarkDark, r.X, r.Y, r.Width - 1, r.Height - 1)
                Using f As New Font(Font, If(p.FontBold, FontStyle.Bold, FontStyle.Regular))
                    DrawText(g, p, r, f, SystemColors.ControlText, ContentAlignment.MiddleCenter)
                End Using
                Return
            End If
            If isHot Then g.FillRectangle(SystemBrushes.GradientInactiveCaption, r)
            Dim b = TryCast(item, ButtonItem)
            If b IsNot Nothing AndAlso b.Image IsNot Nothing Then
                Dim s = ImageSize(b)
                Dim ir As New Rectangle(r.X + (r.Width - s.Width) \ 2, r.Y + 4, s.Width, s.Height)
                If b.Enabled Then
                    g.DrawImage(b.Image, ir)
                Else
                    Using bm As New Bitmap(b.Image, s)
                        ControlPaint.DrawImageDisabled(g, bm, ir.X, ir.Y, BackColor)
                    End Using
                End If
                r = New Rectangle(r.X, ir.Bottom, r.Width, r.Bottom - ir.Bottom)
            End If
            DrawText(g, item, r, Font, ForeColor, ContentAlignment.MiddleCenter)
        End Sub

        Friend Overrides Sub ItemClicked(item As BaseItem)
            If TypeOf item Is SideBarPanelItem Then ExpandedPanel = DirectCast(item, SideBarPanelItem) Else item.RaiseClick()
        End Sub
    End Class

    ' A row of step boxes, each filled by its Value percent.
    Public Class ProgressSteps
        Inherits ItemControl

        Public ReadOnly Property Items As New SubItemsCollection()

        Friend Overrides Function Arrange() As List(Of BaseItem)
            Dim list = Items.Where(Function(i) i.Visible).ToList()
            For n = 0 To list.Count - 1
                list(n).Bounds = New Rectangle(n * Width \ list.Count, 0, Width \ list.Count - 2, Height - 1)
            Next
            Return list
        End Function

        Friend Overrides Sub DrawItem(g As Graphics, item As BaseItem, isHot As Boolean)
            Dim r = item.Bounds
            Dim s = TryCast(item, StepItem)
            If s IsNot Nothing Then g.FillRectangle(Brushes.LightGreen, r.X, r.Y, r.Width * Math.Max(0, Math.Min(100, s.Value)) \ 100, r.Height)
            g.DrawRectangle(SystemPens.ControlDark, r)
            DrawText(g, item, r, Font, ForeColor, ContentAlignment.MiddleCenter)
        End Sub
    End Class

End Namespace
