' Stands in for Microsoft ReportViewer for Windows Forms (Microsoft.Reporting.WinForms). It renders no RDLC:
' RefreshReport shows each data source's rows in a read-only grid, and Print prints those rows as text lines.
Imports System.Collections
Imports System.ComponentModel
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
        Private ReadOnly body As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.White}

        Public Sub New()
            Dim bar As New ToolStrip
            bar.Items.Add("Print", Nothing, Sub() PrintDialog())
            Controls.Add(body)
            Controls.Add(bar)
        End Sub

        Public Sub RefreshReport()
            body.Controls.Clear()
            For Each ds In LocalReport.DataSources
                Dim rows = ds.Rows()
                Dim grid As New DataGridView With {.Dock = DockStyle.Top, .ReadOnly = True, .AllowUserToAddRows = False, .BackgroundColor = Color.White,
                    .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells, .DataSource = rows}
                grid.Height = grid.ColumnHeadersHeight + (rows.Count + 1) * grid.RowTemplate.Height
                Dim caption As New Label With {.Dock = DockStyle.Top, .Text = ds.Name, .Font = New Font(Font, FontStyle.Bold)}
                body.Controls.Add(caption)
                caption.BringToFront()
                body.Controls.Add(grid)
                grid.BringToFront()
            Next
        End Sub

        Public Function PrintDialog() As DialogResult
            Dim lines As New List(Of String)
            For Each ds In LocalReport.DataSources
                Dim rows = ds.Rows()
                Dim props = ListBindingHelper.GetListItemProperties(rows).Cast(Of PropertyDescriptor)()
                lines.Add(ds.Name)
                lines.Add(String.Join(" | ", props.Select(Function(p) p.Name)))
                For Each item In rows
                    lines.Add(String.Join(" | ", props.Select(Function(p) Convert.ToString(p.GetValue(item)))))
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
