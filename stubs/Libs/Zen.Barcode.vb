' Stand-in for Zen.Barcode (Code 128 drawing): the bars come from ZXing.Net's Code128Writer, one pixel per module, 10 modules quiet zone each side.
Namespace Zen.Barcode
    Public Class BarcodeDrawFactory
        Public Shared ReadOnly Property Code128WithChecksum As Code128BarcodeDraw
            Get
                Return New Code128BarcodeDraw()
            End Get
        End Property
    End Class

    Public Class Code128BarcodeDraw
        Public Function Draw(text As String, maxBarHeight As Integer) As Image
            Dim m = New ZXing.OneD.Code128Writer().encode(text, ZXing.BarcodeFormat.CODE_128, 0, maxBarHeight, New Dictionary(Of ZXing.EncodeHintType, Object) From {{ZXing.EncodeHintType.MARGIN, 20}})
            Dim bmp As New Bitmap(m.Width, m.Height)
            For x As Integer = 0 To m.Width - 1
                For y As Integer = 0 To m.Height - 1
                    bmp.SetPixel(x, y, If(m(x, y), Color.Black, Color.White))
                Next
            Next
            Return bmp
        End Function
    End Class
End Namespace
