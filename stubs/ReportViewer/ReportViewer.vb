' Stands in for Microsoft ReportViewer for Windows Forms (Microsoft.Reporting.WinForms). Of the RDLC report definition
' named by LocalReport.ReportEmbeddedResource (a manifest resource of the program) it reads only the DataSets and their
' Fields, and draws no layout: RefreshReport shows, for each data set the definition declares, a read-only grid of its
' Fields (Name) taken from the data source of that name (DataField), and Print prints those rows as text lines. As the
' real viewer, it shows an error and no rows when the definition is not set or not found, or a data set has no source.
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms
    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

        Friend Function Rows() As IList
            If TypeOf Value Is IListSource Then Return DirectCast(Value, IListSource).GetList()
            If TypeOf Value Is IList Then Return DirectCast(Value, IList)
            Dim list As New ArrayList
            If Value IsNot Nothing Then
                For Each item In DirectCast(Value, IEnumerable)
                    list.Add(item)
                Next
            End If
            Return list
        End Function
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)

        Public Sub ReleaseSandboxAppDomain()
        End Sub
    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property ServerReport As New ServerReport
        ' What RefreshReport shows: a table per data set of the definition (named as the data set), or the error text.
        Public ReadOnly Property Tables As IReadOnlyList(Of DataTable)
            Get
                Return shown
            End Get
        End Property
        Public ReadOnly Property ErrorText As String
            Get
                Return err
            End Get
        End Property
        Private shown As New List(Of DataTable), err As String
        Private ReadOnly body As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.White}

        Public Sub New()
            Dim bar As New ToolStrip
            bar.Items.Add("Print", Nothing, Sub() PrintDialog())
            Controls.Add(body)
            Controls.Add(bar)
        End Sub

        Public Sub RefreshReport()
            body.Controls.Clear()
            shown = New List(Of DataTable)
            err = Nothing
            Try
                shown = Read()
            Catch ex As Exception
                err = ex.Message
                body.Controls.Add(New Label With {.Dock = DockStyle.Top, .AutoSize = True, .ForeColor = Color.Red, .Text = err})
            End Try
            For Each t In shown
                Dim grid As New DataGridView With {.Dock = DockStyle.Top, .ReadOnly = True, .AllowUserToAddRows = False, .BackgroundColor = Color.White,
                    .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells, .DataSource = t}
                grid.Height = grid.ColumnHeadersHeight + (t.Rows.Count + 1) * grid.RowTemplate.Height
                Dim caption As New Label With {.Dock = DockStyle.Top, .Text = t.TableName, .Font = New Font(Font, FontStyle.Bold)}
                body.Controls.Add(caption)
                caption.BringToFront()
                body.Controls.Add(grid)
                grid.BringToFront()
            Next
        End Sub

        ' The definition's data sets, each filled with its Fields from the data source of its name.
        Private Function Read() As List(Of DataTable)
            Dim name = LocalReport.ReportEmbeddedResource
            Dim asm = AppDomain.CurrentDomain.GetAssemblies().FirstOrDefault(Function(a) Not a.IsDynamic AndAlso a.GetManifestResourceNames().Contains(name))
            If asm Is Nothing Then Throw New Exception($"The report definition for report '{name}' has not been specified.")
            Dim rdl As XDocument
            Using s = asm.GetManifestResourceStream(name)
                rdl = XDocument.Load(s)
            End Using
            Dim ns = rdl.Root.Name.Namespace, r As New List(Of DataTable)
            For Each d In rdl.Root.Elements(ns + "DataSets").Elements(ns + "DataSet")
                Dim src = LocalReport.DataSources.FirstOrDefault(Function(x) x.Name = d.@Name)
                If src Is Nothing Then Throw New Exception($"A data source instance has not been supplied for the data source '{d.@Name}'.")
                Dim rows = src.Rows(), props = ListBindingHelper.GetListItemProperties(rows), fields = d.Elements(ns + "Fields").Elements(ns + "Field").ToList()
                Dim t As New DataTable(d.@Name)
                fields.ForEach(Sub(f) t.Columns.Add(f.@Name, GetType(Object)))
                For Each item In rows
                    t.Rows.Add(fields.Select(Function(f) props.Find(f.Element(ns + "DataField").Value, True)?.GetValue(item)).ToArray())
                Next
                r.Add(t)
            Next
            Return r
        End Function

        Public Function PrintDialog() As DialogResult
            Dim lines As New List(Of String)
            If err IsNot Nothing Then lines.Add(err)
            For Each t In shown
                lines.Add(t.TableName)
                lines.Add(String.Join(" | ", t.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
                For Each row As DataRow In t.Rows
                    lines.Add(String.Join(" | ", row.ItemArray.Select(Function(v) Convert.ToString(v))))
                Next
                lines.Add("")
            Next
            Dim i = 0
            Using doc As New PrintDocument, dlg As New System.Windows.Forms.PrintDialog With {.Document = doc, .UseEXDialog = True}
                AddHandler doc.PrintPage,
                    Sub(s, e)
                        Dim y As Single = e.MarginBounds.Top, h = Font.GetHeight(e.Graphics)
                        Do While i < lines.Count AndAlso y + h <= e.MarginBounds.Bottom
                            e.Graphics.DrawString(lines(i), Font, Brushes.Black, e.MarginBounds.Left, y)
                            y += h
                            i += 1
                        Loop
                        e.HasMorePages = i < lines.Count
                    End Sub
                PrintDialog = dlg.ShowDialog(Me)
                Try
                    If PrintDialog = DialogResult.OK Then doc.Print()
                Catch ex As InvalidPrinterException
                    MessageBox.Show(ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End Using
        End Function
    End Class
End Namespace
