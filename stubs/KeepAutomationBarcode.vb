' Stand-in for the KeepAutomation barcode library, which is not served here: the members that
' Liberacao_pesagem sets. The ITF-14 encoding itself is handed on to ZXing.Net.
Imports System.Drawing.Imaging
Imports System.IO
Imports ZXing
Imports ZXing.Common

Namespace KeepAutomation.Barcode

    Public Enum Symbology
        ITF14
    End Enum

End Namespace

Namespace KeepAutomation.Barcode.RDLC

    Public Class BarCode
        Public Property Symbology As Symbology
        Public Property CodeToEncode As String
        Public Property ImageFormat As ImageFormat = ImageFormat.Png
        ' Width of a narrow bar in pixels, and bar height in millimetres at 96 dpi.
        Public Property X As Single = 1
        Public Property Y As Single = 17
        Public Property WideNarrowRatio As Single
        Public Property I As Single
        Public Property LeftMargin As Single
        Public Property RightMargin As Single
        Public Property TopMargin As Single
        Public Property BottomMargin As Single
        Public Property DisplayText As Boolean

        ''' <summary>
        ''' ITF-14: the code padded to 13 digits, then its GS1 check digit.
        ''' </summary>
        Public Function generateBarcodeToByteArray() As Byte()
            Dim digits As String = CodeToEncode.PadLeft(13, "0"c)
            Dim sum As Integer = 0
            For position As Integer = 0 To 12
                sum += Val(digits(position)) * If(position Mod 2 = 0, 3, 1)
            Next
            digits &= CStr((10 - sum Mod 10) Mod 10)
            ' ZXing draws one module per pixel at the least; three pixels a module keeps the bars
            ' readable after a lossy image format.
            Dim writer As New BarcodeWriter With {.Format = BarcodeFormat.ITF, .Options = New EncodingOptions With {
                .Width = CInt(X * 3 * 140), .Height = CInt(Y * 96 / 25.4), .Margin = CInt(LeftMargin), .PureBarcode = Not DisplayText}}
            Using image As Bitmap = writer.Write(digits), stream As New MemoryStream
                image.Save(stream, ImageFormat)
                Return stream.ToArray()
            End Using
        End Function
    End Class

End Namespace
