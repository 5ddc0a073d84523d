' Stand-in for DevExpress XtraReports (XtraReports.UI, XtraPrinting, Utils, Drawing, DataAccess.Json), written for
' drabeDex: the report keeps its bands and controls, and ShowPreviewDialog shows the rows of its DataSource in a grid.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Web.Script.Serialization
Imports DevExpress.DataAccess.Json
Imports DevExpress.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraPrinting
    Public Structure PaddingInfo
        Public Left, Right, Top, Bottom As Integer
        Public Dpi As Single

        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer, dpi As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom : Me.Dpi = dpi
        End Sub
    End Structure

    Public Enum TextAlignment
        TopLeft = 1
    End Enum
End Namespace

Namespace DevExpress.Utils
    Public Structure PointFloat
        Public X, Y As Single

        Public Sub New(x As Single, y As Single)
            Me.X = x : Me.Y = y
        End Sub
    End Structure
End Namespace

Namespace DevExpress.Drawing
    Public Class DXMargins
        Public Left, Right, Top, Bottom As Single

        Public Sub New(left As Single, right As Single, top As Single, bottom As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
    End Class
End Namespace

Namespace DevExpress.DataAccess.Json
    Public Enum JsonNodeType
        [Object]
        [Property]
    End Enum

    Public Class JsonSchemaNode
        Public ReadOnly Property Name As String
        Public ReadOnly Property Selected As Boolean?
        Public ReadOnly Property NodeType As JsonNodeType
        Public ReadOnly Property [Type] As Type
        Public ReadOnly Property Nodes As New List(Of JsonSchemaNode)

        Public Sub New(name As String, selected As Boolean?, nodeType As JsonNodeType, Optional type As Type = Nothing)
            Me.Name = name : Me.Selected = selected : Me.NodeType = nodeType : Me.Type = type
        End Sub
    End Class

    Public Class CustomJsonSource
        Public Property Json As String

        Public Sub New(json As String)
            Me.Json = json
        End Sub
    End Class

    Public Class JsonDataSource
        Inherits Component
        Public Property Name As String
        Public Property ConnectionName As String
        Public Property Schema As JsonSchemaNode
        Public Property JsonSource As CustomJsonSource

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ' A JSON array of objects (or one object) becomes a table with a column per field; fields the schema
        ' marks as not selected are left out.
        Friend Function ToTable() As DataTable
            Dim t As New DataTable(Name)
            If JsonSource Is Nothing OrElse String.IsNullOrWhiteSpace(JsonSource.Json) Then Return t
            Dim o = New JavaScriptSerializer().DeserializeObject(JsonSource.Json)
            Dim rows = If(TypeOf o Is Object(), CType(o, Object()), {o})
            For Each d As IDictionary(Of String, Object) In rows
                For Each k In d.Keys
                    If Not t.Columns.Contains(k) Then t.Columns.Add(k)
                Next
            Next
            For Each d As IDictionary(Of String, Object) In rows
                Dim r = t.NewRow()
                For Each kv In d
                    If kv.Value IsNot Nothing Then r(kv.Key) = kv.Value
                Next
                t.Rows.Add(r)
            Next
            If Schema IsNot Nothing Then
                For Each n In Schema.Nodes
                    If n.Selected = False AndAlso t.Columns.Contains(n.Name) Then t.Columns.Remove(n.Name)
                Next
            End If
            Return t
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraReports.UI
    Public Class ExpressionBinding
        Public ReadOnly Property EventName As String
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property Expression As String

        Public Sub New(eventName As String, propertyName As String, expression As String)
            Me.EventName = eventName : Me.PropertyName = propertyName : Me.Expression = expression
        End Sub
    End Class

    Public Class XRControl
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public Property LocationFloat As PointFloat
        Public Property SizeF As SizeF
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property ExpressionBindings As New List(Of ExpressionBinding)
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Multiline As Boolean
    End Class

    Public Class XRTableCell
        Inherits XRLabel
        Public Property Weight As Double
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public Property Weight As Double
        Public ReadOnly Property Cells As New List(Of XRTableCell)
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize
        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Band
        Inherits XRControl
        Public Property HeightF As Single
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class XtraReportBase
        Inherits Band
        Public Property DataSource As Object
        Public ReadOnly Property Bands As New List(Of Band)
    End Class

    Public Class DetailReportBand
        Inherits XtraReportBase
        Public Property Level As Integer
    End Class

    Public Class XtraReport
        Inherits XtraReportBase
        Implements ISupportInitialize
        Public Property Margins As DXMargins
        Public Property Version As String
        Public ReadOnly Property ComponentStorage As New List(Of IComponent)

        ''' <summary>
        ''' DevExpress lays out the bands, controls, margins and expression bindings into pages in a
        ''' print preview. This stub shows only the DataSource rows in a read-only grid, turning a
        ''' JsonDataSource into a table first, and ignores everything else the report holds.
        ''' </summary>
        Public Sub ShowPreviewDialog()
            Dim src = DataSource
            If TypeOf src Is JsonDataSource Then src = CType(src, JsonDataSource).ToTable()
            Using f As New Form With {.Text = If(Name, Me.GetType().Name), .Size = New Size(900, 500), .StartPosition = FormStartPosition.CenterParent}
                f.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .DataSource = src})
                f.ShowDialog()
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
