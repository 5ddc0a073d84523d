' Stands in for the BarcodeWiz ActiveX control's Windows Forms wrapper (AxBARCODEWIZLib.AxBarCodeWiz).
' There is no COM here, so it is a plain Control that draws its Barcode text as a Code 128 barcode with ZXing.Net.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports ZXing

Namespace AxBARCODEWIZLib
    Public Class AxBarCodeWiz
        Inherits Control
        Implements ISupportInitialize

        Private code As String = ""
        Public Property OcxState As AxHost.State

        Public Property Barcode As String
            Get
                Return code
            End Get
            Set(value As String)
                code = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If code = "" OrElse Width < 1 OrElse Height < 1 Then Return
            Dim writer As New BarcodeWriter With {.Format = BarcodeFormat.CODE_128,
                .Options = New Common.EncodingOptions With {.Width = Width, .Height = Height, .Margin = 0}}
            Try
                Using bmp = writer.Write(code)
                    e.Graphics.DrawImage(bmp, 0, 0)
                End Using
            Catch ex As ArgumentException
                TextRenderer.DrawText(e.Graphics, code, Font, ClientRectangle, ForeColor)
            End Try
        End Sub
    End Class
End Namespace
