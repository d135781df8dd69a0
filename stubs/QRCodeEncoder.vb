' Stand-in for ThoughtWorks.QRCode.Codec.QRCodeEncoder (the ThoughtWorks.QRCode package is not served).
' ZXing.Net's QR writer gives the module matrix; each module is drawn as a square of QRCodeScale pixels.
Imports System.Collections.Generic
Imports System.Text
Imports ZXing
Imports ZXing.QrCode

Namespace ThoughtWorks.QRCode.Codec
    Public Class QRCodeEncoder
        Public Enum ENCODE_MODE
            ALPHA_NUMERIC
            NUMERIC
            [BYTE]
        End Enum

        Public Property QRCodeEncodeMode As ENCODE_MODE
        ''' <summary>Pixels a module.</summary>
        Public Property QRCodeScale As Integer
        ''' <summary>0: the smallest version that fits.</summary>
        Public Property QRCodeVersion As Integer
        Public Property QRCodeBackgroundColor As Color
        Public Property QRCodeForegroundColor As Color

        Public Function Encode(content As String, encoding As Encoding) As Bitmap
            Dim hints As New Dictionary(Of EncodeHintType, Object)
            hints(EncodeHintType.CHARACTER_SET) = encoding.WebName
            If QRCodeVersion > 0 Then hints(EncodeHintType.QR_VERSION) = QRCodeVersion
            Dim matrix = New QRCodeWriter().encode(content, BarcodeFormat.QR_CODE, 0, 0, hints)

            Dim bmp As New Bitmap(matrix.Width * QRCodeScale, matrix.Height * QRCodeScale)
            Using g As Graphics = Graphics.FromImage(bmp), fondo As New SolidBrush(QRCodeBackgroundColor), tinta As New SolidBrush(QRCodeForegroundColor)
                For y As Integer = 0 To matrix.Height - 1
                    For x As Integer = 0 To matrix.Width - 1
                        g.FillRectangle(If(matrix(x, y), tinta, fondo), x * QRCodeScale, y * QRCodeScale, QRCodeScale, QRCodeScale)
                    Next
                Next
            End Using
            Return bmp
        End Function
    End Class
End Namespace
