' Stand-in for the barcode control library that the designers name (outside code that can't be had):
' the Data Matrix control, encoding through ZXing.Net.
Imports ZXing
Imports ZXing.Common
Imports ZXing.Datamatrix.Encoder

Namespace IDAutomation.Windows.Forms.DataMatrixBarcode

    ' The designer gives the default as the number 4.
    Public Enum EncodingModes
        ASCII = 0
        AUTO = 1
        C40 = 2
        Text = 3
        Base256 = 4
    End Enum

    ''' <summary>Symbol sizes, rows X columns.</summary>
    Public Enum PreferredFormats
        Auto
        C10X10
        C12X12
        C14X14
        C16X16
        C18X18
        C20X20
        C22X22
        C24X24
        C26X26
        C32X32
        C36X36
        C40X40
        C44X44
        C48X48
        C52X52
        C64X64
        C72X72
        C80X80
        C88X88
        C96X96
        C104X104
        C120X120
        C132X132
        C144X144
        C8X18
        C8X32
        C12X26
        C12X36
        C16X36
        C16X48
    End Enum

    Public Enum Resolutions
        Auto_Detect
        Custom
    End Enum

    ' The designer's name for 0 comes second: Mono's ToString gives Zero_Degrees.
    Public Enum RotationAngles
        Zero_Degrees = 0
        No_Rotation = 0
        Ninety_Degrees = 90
        One_Hundred_Eighty_Degrees = 180
        Two_Hundred_Seventy_Degrees = 270
    End Enum

    Public Class DataMatrixBarcode
        Inherits MatrixBarcodeControl(Of Resolutions, RotationAngles)

        Public Property EncodingMode As EncodingModes = EncodingModes.AUTO
        Public Property PreferredFormat As PreferredFormats

        ''' <summary>
        ''' The encoding mode is ZXing's encodation to start in; AUTO leaves the choice to ZXing. A
        ''' preferred format is the smallest size of its shape that ZXing may take.
        ''' </summary>
        Friend Overrides Function Encode(ByVal data As String) As BitMatrix
            Dim hints As New Dictionary(Of EncodeHintType, Object)
            Select Case EncodingMode
                Case EncodingModes.ASCII : hints(EncodeHintType.DATA_MATRIX_DEFAULT_ENCODATION) = Encodation.ASCII
                Case EncodingModes.C40 : hints(EncodeHintType.DATA_MATRIX_DEFAULT_ENCODATION) = Encodation.C40
                Case EncodingModes.Text : hints(EncodeHintType.DATA_MATRIX_DEFAULT_ENCODATION) = Encodation.TEXT
                Case EncodingModes.Base256 : hints(EncodeHintType.DATA_MATRIX_DEFAULT_ENCODATION) = Encodation.BASE256
            End Select
            If PreferredFormat <> PreferredFormats.Auto Then
                Dim size As String() = PreferredFormat.ToString().Substring(1).Split("X"c)
                Dim rows As Integer = CInt(size(0)), columns As Integer = CInt(size(1))
                hints(EncodeHintType.DATA_MATRIX_SHAPE) = If(rows = columns, SymbolShapeHint.FORCE_SQUARE, SymbolShapeHint.FORCE_RECTANGLE)
                hints(EncodeHintType.MIN_SIZE) = New Dimension(columns, rows)
            End If
            Return New Datamatrix.DataMatrixWriter().encode(data, BarcodeFormat.DATA_MATRIX, 0, 0, hints)
        End Function

    End Class

End Namespace
