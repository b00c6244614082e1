' Stand-in for the barcode control library that the designers name (outside code that can't be had):
' the part that the Aztec, PDF417 and Data Matrix controls share. ZXing.Net makes their symbols.
Imports ZXing.Common

Namespace IDAutomation.Windows.Forms

    ''' <summary>
    ''' A symbol of square modules, XDimensionCM wide, with LeftMarginCM and TopMarginCM of quiet zone.
    ''' </summary>
    Public MustInherit Class MatrixBarcodeControl(Of TResolution As Structure, TRotation As Structure)
        Inherits BarcodeControl(Of TResolution, TRotation)

        Private mXDimensionCM As Single = 0.06

        Public Property XDimensionCM As Single
            Get
                Return mXDimensionCM
            End Get
            Set(ByVal value As Single)
                mXDimensionCM = value
            End Set
        End Property

        ''' <summary>The same width in thousandths of an inch.</summary>
        Public Property XDimensionMILS As Single
            Get
                Return mXDimensionCM / 2.54F * 1000
            End Get
            Set(ByVal value As Single)
                mXDimensionCM = value * 2.54F / 1000
            End Set
        End Property

        Public Property LeftMarginCM As Single = 0.2
        Public Property TopMarginCM As Single = 0.2
        ' Held only: it steers the size of the hidden control itself.
        Public Property FitControlToBarcode As Boolean = True

        ''' <summary>The symbol's modules, True for a dark one.</summary>
        Friend MustOverride Function Encode(ByVal data As String) As BitMatrix

        ''' <summary>The height of a row of modules, in module widths.</summary>
        Friend Overridable ReadOnly Property RowHeight As Single
            Get
                Return 1
            End Get
        End Property

        ''' <summary>
        ''' Each run of dark modules in a row becomes one box. Data that the symbol can't hold, or that
        ''' its settings don't fit, leaves only the quiet zone.
        ''' </summary>
        Friend Overrides Function AddSymbol(ByVal patches As List(Of Patch), ByVal pixel As Single) As SizeF
            Dim matrix As BitMatrix
            Try
                matrix = Encode(EncodedData())
            Catch ex As Exception
                matrix = New BitMatrix(1, 1)
            End Try
            Dim x As Single = Snap(XDimensionCM * 1000, pixel, 1), y As Single = Snap(XDimensionCM * 1000 * RowHeight, pixel, 1)
            Dim left As Single = Snap(LeftMarginCM * 1000, pixel), top As Single = Snap(TopMarginCM * 1000, pixel)
            For row As Integer = 0 To matrix.Height - 1
                Dim column As Integer = 0
                While column < matrix.Width
                    Dim start As Integer = column
                    While column < matrix.Width AndAlso matrix(column, row)
                        column += 1
                    End While
                    If column > start Then patches.Add(Patch.Box(left + start * x, top + row * y, (column - start) * x, y, ForeColor))
                    column += 1
                End While
            Next
            Return New SizeF(2 * left + matrix.Width * x, 2 * top + matrix.Height * y)
        End Function

    End Class

End Namespace
