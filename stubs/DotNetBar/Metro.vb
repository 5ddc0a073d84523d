' Stand-in for DevComponents DotNetBar (namespace DevComponents.DotNetBar.Metro: tile panel and tiles),
' written for the drabeDex project. Tiles are drawn plainly with their image and text.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar.Metro

    Public Enum eMetroTileColor
        [Default]
    End Enum

    Public Class MetroTileFrame
        Public Property Image As Image
        Public Property ImageIndent As Point
        Public Property ImageTextAlignment As ContentAlignment
        Public Property TileColor As eMetroTileColor
        Public ReadOnly Property TileStyle As New ElementStyle()
    End Class

    Public Class MetroTileItem
        Inherits BaseItem
        ''' <summary>
        ''' Only stored here: the panel draws just the first frame image that is set, whereas
        ''' DotNetBar cycles through Frames at this interval.
        ''' </summary>
        Public Property AutoRotateFramesInterval As Integer
        Public ReadOnly Property Frames As New Collection(Of MetroTileFrame)()
        Public Property Image As Image
        Public Property ImageIndent As Point
        Public Property ImageTextAlignment As ContentAlignment
        Public Property SymbolColor As Color
        Public Property TileColor As eMetroTileColor
        Public Property TileSize As Size = New Size(150, 70)
        Public ReadOnly Property TileStyle As New ElementStyle()
    End Class

    ' Groups (ItemContainer) side by side, each with its title over a row of tiles.
    Public Class MetroTilePanel
        Inherits ItemControl

        Public ReadOnly Property Items As New SubItemsCollection()
        ''' <summary>
        ''' Only stored in this stub; tiles cannot be dragged to new places as they can in
        ''' DotNetBar.
        ''' </summary>
        Public Property DragDropSupport As Boolean
        Public Property MultiLine As Boolean
        Public Property ReserveLeftSpace As Boolean
        Public Property Style As eDotNetBarStyle

        Friend Overrides Function Arrange() As List(Of BaseItem)
            Dim list As New List(Of BaseItem)
            Dim x = 4
            For Each i In Items.Where(Function(v) v.Visible)
                Dim tiles As IEnumerable(Of BaseItem) = {i}
                Dim top = 4
                If TypeOf i Is ItemContainer Then
                    Dim c = DirectCast(i, ItemContainer)
                    Dim f = If(c.TitleStyle.Font, Font)
                    c.Bounds = New Rectangle(x, 2, 10, f.Height + 4)
                    list.Add(c)
                    tiles = c.SubItems.Where(Function(v) v.Visible)
                    top = c.Bounds.Bottom + 2
                End If
                Dim left = x, y = top, rowH = 0
                For Each t In tiles
                    Dim s = If(TypeOf t Is MetroTileItem, DirectCast(t, MetroTileItem).TileSize, New Size(150, 70))
                    If x > left AndAlso x + s.Width > Width Then
                        x = left
                        y += rowH + 4
                        rowH = 0
                    End If
                    t.Bounds = New Rectangle(New Point(x, y), s)
                    list.Add(t)
                    x += s.Width + 4
                    rowH = Math.Max(rowH, s.Height)
                Next
                If TypeOf i Is ItemContainer Then i.Bounds = New Rectangle(left, 2, Math.Max(10, x - left), i.Bounds.Height)
                x += 12
            Next
            Return list
        End Function

        Friend Overrides Sub DrawItem(g As Graphics, item As BaseItem, isHot As Boolean)
            Dim r = item.Bounds
            If TypeOf item Is ItemContainer Then
                Dim c = DirectCast(item, ItemContainer)
                TextRenderer.DrawText(g, c.TitleText, If(c.TitleStyle.Font, Font), r, ForeColor, TextFormatFlags.Left)
                Return
            End If
            g.FillRectangle(If(isHot, Brushes.SteelBlue, Brushes.RoyalBlue), r)
            Dim t = TryCast(item, MetroTileItem)
            Dim img = If(t Is Nothing, Nothing, If(t.Image, t.Frames.Select(Function(f) f.Image).FirstOrDefault(Function(m) m IsNot Nothing)))
            If img IsNot Nothing Then
                Dim s = Math.Min(r.Height - 8, 48)
                g.DrawImage(img, r.X + 4 + t.ImageIndent.X, r.Y + (r.Height - s) \ 2 + t.ImageIndent.Y, s, s)
                r = New Rectangle(r.X + s + 8, r.Y, r.Width - s - 8, r.Height)
            End If
            DrawText(g, item, r, Font, Color.White, ContentAlignment.MiddleCenter)
        End Sub
    End Class

End Namespace
