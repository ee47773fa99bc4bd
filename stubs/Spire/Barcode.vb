' Stand-in for Spire.Barcode, the barcode library the permit forms import and the installer ships, which is not
' to be had here. Only what CarovyKodPovolenky calls: the settings of a barcode (its type and data) and the
' generator that draws it as an image, with its text under the bars; the drawing is ZXing.Net's.
Imports ZXing

Namespace Global.Spire.Barcode

    Public Enum BarCodeType
        Code128
    End Enum

    Public Class BarcodeSettings
        Public Property Type As BarCodeType = BarCodeType.Code128
        Public Property Data As String = ""
    End Class

    Public Class BarCodeGenerator
        Private ReadOnly Nastaveni As BarcodeSettings

        Public Sub New(settings As BarcodeSettings)
            Nastaveni = settings
        End Sub

        Public Function GenerateImage() As System.Drawing.Image
            Dim kreslic As New BarcodeWriter With {.Format = BarcodeFormat.CODE_128}
            kreslic.Options.Height = 60
            kreslic.Options.Margin = 10
            Return kreslic.Write(Nastaveni.Data)
        End Function
    End Class

End Namespace
