' Stand-in for BarcodeLib (barcode image library), as PRACDVRPT Geral.CodigoBarras calls it:
' Interleaved 2 of 5, the code's text below the bars in a given font, saved as JPEG. The bars are
' encoded and drawn by ZXing.Net (ITF).
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports ZXing

Namespace BarcodeLib

    Public Enum TYPE
        Interleaved2of5
    End Enum

    Public Enum LabelPositions
        BOTTOMCENTER
    End Enum

    Public Enum SaveTypes
        JPG
    End Enum

    Public Class Barcode

        ' Size of the image drawn (pixels); the bars are scaled to fill the width.
        Private Const LARGURA As Integer = 300
        Private Const ALTURA As Integer = 120

        Private mImagem As Bitmap

        ''' <summary>Whether the code's text is printed with the bars.</summary>
        Public Property IncludeLabel As Boolean
        Public Property LabelPosition As LabelPositions = LabelPositions.BOTTOMCENTER
        Public Property LabelFont As Font

        ''' <summary>Draws the bars of data (an even number of digits for Interleaved 2 of 5).</summary>
        Public Sub Encode(ByVal iType As TYPE, ByVal data As String)
            Dim writer As New BarcodeWriter()
            writer.Format = BarcodeFormat.ITF
            writer.Options.Width = LARGURA
            writer.Options.Height = ALTURA
            writer.Options.PureBarcode = Not IncludeLabel
            If LabelFont IsNot Nothing Then
                writer.Renderer = New Rendering.BitmapRenderer() With {.TextFont = LabelFont}
            End If
            mImagem = writer.Write(data)
        End Sub

        ''' <summary>Writes the image of the last Encode to the stream.</summary>
        Public Sub SaveImage(ByVal stream As Stream, ByVal fileType As SaveTypes)
            mImagem.Save(stream, ImageFormat.Jpeg)
        End Sub

    End Class

End Namespace
