' Stand-in for the barcode control library that the designers name (outside code that can't be had):
' the PDF417 control, encoding through ZXing.Net.
Imports ZXing
Imports ZXing.Common
Imports ZXing.PDF417.Internal

Namespace IDAutomation.Windows.Forms.PDF417Barcode

    ' The designer's TextMode and the program's Text are one mode.
    Public Enum PDF417Modes
        TextMode = 0
        Text = 0
        [Byte] = 1
    End Enum

    Public Enum Resolutions
        DotsPerInch
        Custom
    End Enum

    ' The designer's name for 0 comes second: Mono's ToString gives Zero_Degrees.
    Public Enum RotationAngles
        Zero_Degrees = 0
        Degrees000 = 0
        Ninety_Degrees = 90
        One_Hundred_Eighty_Degrees = 180
        Two_Hundred_Seventy_Degrees = 270
    End Enum

    Public Class PDF417Barcode
        Inherits MatrixBarcodeControl(Of Resolutions, RotationAngles)

        Private mColumns, mRows, mFileID, mSegmentIndex As Integer
        Private mErrorCorrectionLevel As Integer = 2
        Private mXtoYRatio As Single = 3

        ''' <summary>The value when it lies in low to high; a setter refuses one outside.</summary>
        Private Shared Function InRange(Of T As IComparable)(ByVal value As T, ByVal low As T, ByVal high As T) As T
            If value.CompareTo(low) < 0 OrElse value.CompareTo(high) > 0 Then Throw New ArgumentOutOfRangeException("value", value, Nothing)
            Return value
        End Function

        ''' <summary>Data columns, 1 to 30; 0 lets ZXing choose.</summary>
        Public Property PDFColumns As Integer
            Get
                Return mColumns
            End Get
            Set(ByVal value As Integer)
                mColumns = InRange(value, 0, 30)
            End Set
        End Property

        ''' <summary>Rows, up to 90 (ZXing makes 3 at least); 0 lets ZXing choose.</summary>
        Public Property PDFRows As Integer
            Get
                Return mRows
            End Get
            Set(ByVal value As Integer)
                mRows = InRange(value, 0, 90)
            End Set
        End Property

        Public Property PDFErrorCorrectionLevel As Integer
            Get
                Return mErrorCorrectionLevel
            End Get
            Set(ByVal value As Integer)
                mErrorCorrectionLevel = InRange(value, 0, 8)
            End Set
        End Property

        Public Property PDFMode As PDF417Modes
        ''' <summary>Truncated (compact) PDF417, without the right row indicator.</summary>
        Public Property Truncated As Boolean

        ''' <summary>The height of a row in module widths.</summary>
        Public Property XtoYRatio As Single
            Get
                Return mXtoYRatio
            End Get
            Set(ByVal value As Single)
                mXtoYRatio = InRange(value, 1, 100)
            End Set
        End Property

        Public Property MacroPDFEnable As Boolean

        Public Property MacroPDFFileID As Integer
            Get
                Return mFileID
            End Get
            Set(ByVal value As Integer)
                mFileID = InRange(value, 0, Integer.MaxValue)
            End Set
        End Property

        ''' <summary>The segment's place in its file, from 0.</summary>
        Public Property MacroPDFSegmentIndex As Integer
            Get
                Return mSegmentIndex
            End Get
            Set(ByVal value As Integer)
                mSegmentIndex = InRange(value, 0, 99998)
            End Set
        End Property

        Public Property MacroPDFLastSegment As Boolean

        Friend Overrides ReadOnly Property RowHeight As Single
            Get
                Return XtoYRatio
            End Get
        End Property

        ''' <summary>
        ''' One matrix row a symbol row. The Macro PDF file ID goes in as its base-900 codewords, each
        ''' written as three digits; ZXing asks for a segment count beyond the index, which is exact for
        ''' the last segment and one more otherwise.
        ''' </summary>
        Friend Overrides Function Encode(ByVal data As String) As BitMatrix
            Dim hints As New Dictionary(Of EncodeHintType, Object) From {
                {EncodeHintType.MARGIN, 0},
                {EncodeHintType.PDF417_ASPECT_RATIO, PDF417AspectRatio.A1},
                {EncodeHintType.ERROR_CORRECTION, PDFErrorCorrectionLevel},
                {EncodeHintType.PDF417_COMPACT, Truncated},
                {EncodeHintType.PDF417_COMPACTION, If(PDFMode = PDF417Modes.Byte, Compaction.BYTE, Compaction.TEXT)},
                {EncodeHintType.PDF417_DIMENSIONS, New Dimensions(If(PDFColumns > 0, PDFColumns, 1), If(PDFColumns > 0, PDFColumns, 30), If(PDFRows > 0, PDFRows, 3), If(PDFRows > 0, PDFRows, 90))}}
            If MacroPDFEnable Then
                Dim fileId As String = ""
                Dim rest As Integer = MacroPDFFileID
                Do
                    fileId = (rest Mod 900).ToString("000") & fileId
                    rest \= 900
                Loop While rest > 0
                hints(EncodeHintType.PDF417_MACRO_META_DATA) = New ZXing.PDF417.PDF417MacroMetadata With {
                    .FileId = fileId, .SegmentIndex = MacroPDFSegmentIndex, .IsLastSegment = MacroPDFLastSegment,
                    .SegmentCount = MacroPDFSegmentIndex + If(MacroPDFLastSegment, 1, 2)}
            End If
            Dim matrix As BitMatrix = New ZXing.PDF417.PDF417Writer().encode(data, BarcodeFormat.PDF_417, 0, 0, hints)
            ' ZXing turns a symbol that is taller than wide; its start pattern then no longer fills column 0.
            If Enumerable.Range(0, matrix.Height).All(Function(row) matrix(0, row)) Then Return matrix
            Dim upright As New BitMatrix(matrix.Height, matrix.Width)
            For x As Integer = 0 To upright.Width - 1
                For y As Integer = 0 To upright.Height - 1
                    upright(x, y) = matrix(y, matrix.Height - 1 - x)
                Next
            Next
            Return upright
        End Function

    End Class

End Namespace
