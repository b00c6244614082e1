' Stand-in for the barcode control library that the designers name (outside code that can't be had):
' the Aztec control, encoding through ZXing.Net.
Imports ZXing
Imports ZXing.Common

Namespace IDAutomation.Windows.Forms.AztecBarcode

    Public Enum EncodingModes
        Auto
        [Byte]
        Text
        Numeric
    End Enum

    Public Enum Resolutions
        Normal
        Custom
    End Enum

    ' The designer's name for 0 comes second: Mono's ToString gives Zero_Degrees.
    Public Enum RotationAngles
        Zero_Degrees = 0
        RightReadingUp = 0
        Ninety_Degrees = 90
        One_Hundred_Eighty_Degrees = 180
        Two_Hundred_Seventy_Degrees = 270
    End Enum

    Public Class AztecBarcode
        Inherits MatrixBarcodeControl(Of Resolutions, RotationAngles)

        ''' <summary>Percent of the symbol for error correction; 0 takes ZXing's default.</summary>
        Public Property ErrorCorrectionLevel As Integer
        ' Held and read back: ZXing has no counterpart for them.
        Public Property EncodingMode As EncodingModes
        Public Property MessageAppend As String = ""
        Public Property NumberOfSymbols As Integer = 1
        Public Property readerInitialization As Boolean

        Friend Overrides Function Encode(ByVal data As String) As BitMatrix
            Dim hints As New Dictionary(Of EncodeHintType, Object) From {{EncodeHintType.CHARACTER_SET, "ISO-8859-1"}}
            If ErrorCorrectionLevel > 0 Then hints(EncodeHintType.ERROR_CORRECTION) = ErrorCorrectionLevel
            Return New Aztec.AztecWriter().encode(data, BarcodeFormat.AZTEC, 0, 0, hints)
        End Function

    End Class

End Namespace
