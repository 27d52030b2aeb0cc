' Stand-in for the Neodynamic Barcode Professional SDK (not served by any registry):
' draws linear barcodes through ZXing.Net.
Imports System.Drawing
Imports ZXing
Imports ZXing.Common

Namespace Neodynamic.SDK.Barcode

    Public Enum Symbology
        Codabar = 0
        Code11 = 1
        Code39 = 2
        Code93 = 3
        Ean13 = 4
        Code128 = 5
        Ean8 = 6
        UpcA = 7
        Itf = 8
    End Enum

    Public Enum Alignment
        AboveLeft = 0
        AboveCenter = 1
        AboveRight = 2
        BelowLeft = 3
        BelowCenter = 4
        BelowRight = 5
    End Enum

    Public Class BarcodeProfessional

        Public Property Symbology As Symbology = Symbology.Code128
        Public Property Code As String = ""
        Public Property DisplayCode As Boolean = True
        Public Property CodeAlignment As Alignment = Alignment.BelowCenter

        ''' <summary>
        ''' CodeAlignment is ignored here, while the real SDK places the human-readable code
        ''' according to it.
        ''' </summary>
        Public Function GetBarcodeImage() As Image
            Dim writer As New BarcodeWriter()
            writer.Format = ToFormat(Symbology)
            writer.Options = New EncodingOptions With {.Height = 60, .Margin = 10, .PureBarcode = Not DisplayCode}
            Return writer.Write(Code)
        End Function

        Private Shared Function ToFormat(s As Symbology) As BarcodeFormat
            Select Case s
                Case Symbology.Codabar : Return BarcodeFormat.CODABAR
                Case Symbology.Code39 : Return BarcodeFormat.CODE_39
                Case Symbology.Code93 : Return BarcodeFormat.CODE_93
                Case Symbology.Ean13 : Return BarcodeFormat.EAN_13
                Case Symbology.Ean8 : Return BarcodeFormat.EAN_8
                Case Symbology.UpcA : Return BarcodeFormat.UPC_A
                Case Symbology.Itf : Return BarcodeFormat.ITF
                ' Code11 is drawn as Code 128 here, while the real SDK draws Code 11.
                Case Else : Return BarcodeFormat.CODE_128 ' Code11 has no ZXing writer
            End Select
        End Function

    End Class

End Namespace
