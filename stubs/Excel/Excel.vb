' Stands in for Microsoft Excel's automation object, the "Excel.Application" that the program's
' CreateObject calls start (no COM here). Cells live in memory; SaveAs writes the sheet to the given
' path as CSV text (UTF-8), and Visible = True writes each open workbook to a CSV file in the temp folder.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Excel
    <ProgId("Excel.Application")>
    Public Class Application
        Public Property DisplayAlerts As Boolean = True
        Public ReadOnly Property Workbooks As New Workbooks
        Private shown As Boolean

        Public Property Visible As Boolean
            Get
                Return shown
            End Get
            Set(value As Boolean)
                shown = value
                If value Then
                    For Each book In Workbooks.Books
                        Dim n = 0, p As String
                        Do
                            n += 1
                            p = Path.Combine(Path.GetTempPath(), $"drabeDex-export-{n}.csv")
                        Loop While File.Exists(p)
                        book.SaveAs(p)
                    Next
                End If
            End Set
        End Property

        Public Sub Quit()
            Workbooks.Books.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Books As New List(Of Workbook)

        Public Function Add() As Workbook
            Dim book As New Workbook With {.Owner = Me}
            Books.Add(book)
            Return book
        End Function
    End Class

    Public Class Workbook
        Friend Owner As Workbooks
        Private ReadOnly sheets As New List(Of Worksheet) From {New Worksheet}

        Public Function Worksheets(index As Integer) As Worksheet
            Return sheets(index - 1)
        End Function

        Public Sub SaveAs(Filename As String, Optional FileFormat As Object = Nothing)
            File.WriteAllText(Filename, sheets(0).ToCsv(), New Text.UTF8Encoding(True))
        End Sub

        Public Sub Close(Optional SaveChanges As Object = Nothing)
            Owner.Books.Remove(Me)
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly values As New Dictionary(Of Tuple(Of Integer, Integer), Object)
        Public ReadOnly Property Columns As New Columns

        Public Property Cells(row As Integer, column As Integer) As Object
            Get
                ' Reading a cell gives a fresh Range, never the stored value, so Font.Bold and
                ' Interior.Color set through it are dropped; in Excel they format that cell.
                Return New Range
            End Get
            Set(value As Object)
                values(Tuple.Create(row, column)) = value
            End Set
        End Property

        Friend Function ToCsv() As String
            Dim rows = 0, cols = 0
            For Each k In values.Keys
                rows = Math.Max(rows, k.Item1)
                cols = Math.Max(cols, k.Item2)
            Next
            Dim sb As New Text.StringBuilder
            For r = 1 To rows
                For c = 1 To cols
                    Dim v As Object = Nothing, s = ""
                    If values.TryGetValue(Tuple.Create(r, c), v) Then s = Convert.ToString(v)
                    If s.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then s = """" & s.Replace("""", """""") & """"
                    If c > 1 Then sb.Append(","c)
                    sb.Append(s)
                Next
                sb.Append(ControlChars.CrLf)
            Next
            Return sb.ToString()
        End Function
    End Class

    Public Class Range
        Public ReadOnly Property Font As New Font
        Public ReadOnly Property Interior As New Interior
    End Class

    Public Class Font
        Public Property Bold As Boolean
    End Class

    Public Class Interior
        Public Property Color As Object
    End Class

    Public Class Columns
        ''' <summary>
        ''' Does nothing here, whereas Excel resizes each column to fit its contents.
        ''' </summary>
        Public Sub AutoFit()
        End Sub
    End Class
End Namespace
