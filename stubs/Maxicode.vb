' Stand-in for the barcode control library that the designers name (outside code that can't be had):
' the MaxiCode control. No served package writes MaxiCode; MaxicodeEncoder.vb makes the symbol.
Namespace IDAutomation.Windows.Forms.Maxicode

    Public Enum EncodingModes
        Mode2 = 2
        Mode3 = 3
        Mode4 = 4
        Mode5 = 5
        Mode6 = 6
    End Enum

    Public Enum Resolutions
        Resolution_096_DPI
        Custom
    End Enum

    ' The designer's name for 0 comes second: Mono's ToString gives Zero_Degrees.
    Public Enum RotationAngles
        Zero_Degrees = 0
        RotateNoneFlipNone = 0
        Ninety_Degrees = 90
        One_Hundred_Eighty_Degrees = 180
        Two_Hundred_Seventy_Degrees = 270
    End Enum

    ''' <summary>
    ''' A MaxiCode symbol at its fixed size: 33 rows of 30 hexagons, 1.11 inches across, round a
    ''' bullseye of three dark rings, with a 1 mm quiet zone.
    ''' </summary>
    Public Class Maxicode
        Inherits BarcodeControl(Of Resolutions, RotationAngles)

        ''' <summary>A hexagon's width across its flats, in hundredths of a millimetre.</summary>
        Private Const Pitch As Single = 1.11F * 2540 / 30
        Private Const QuietZone As Single = 100

        Public Property EncodingMode As EncodingModes = EncodingModes.Mode2
        ''' <summary>Modes 2 and 3: the postal code, the 3-digit country code and service class.</summary>
        Public Property ZipCode As String = ""
        Public Property CountryCode As String = ""
        Public Property ServiceClass As String = ""
        ' Held only: structured append, which the programs leave at one symbol.
        Public Property NumberOfCodes As Integer = 1
        Public Property PositionOfCode As Integer = 1

        ''' <summary>
        ''' Odd rows sit half a hexagon to the right. The bullseye's centre is that of the area the
        ''' module grid leaves free, in row 16 between columns 14 and 15.
        ''' </summary>
        Friend Overrides Function AddSymbol(ByVal patches As List(Of Patch), ByVal pixel As Single) As SizeF
            Dim grid As Boolean(,) = MaxicodeEncoder.Encode(EncodingMode, EncodedData(), ZipCode, CountryCode, ServiceClass)
            Dim radius As Single = Pitch / CSng(Math.Sqrt(3)), rowPitch As Single = radius * 1.5F
            For row As Integer = 0 To 32
                For column As Integer = 0 To 29
                    If grid(row, column) Then
                        patches.Add(Polygon(QuietZone + (column + 0.5F + 0.5F * (row Mod 2)) * Pitch, QuietZone + radius + row * rowPitch, radius, 6, ForeColor))
                    End If
                Next
            Next
            For ring As Integer = 0 To 5
                patches.Add(Polygon(QuietZone + 14.5F * Pitch, QuietZone + radius + 16 * rowPitch, (6 - ring) * 0.7F * Pitch, 48, If(ring Mod 2 = 0, ForeColor, BackColor)))
            Next
            Return New SizeF(2 * QuietZone + 30 * Pitch, 2 * QuietZone + 2 * radius + 32 * rowPitch)
        End Function

        ''' <summary>A regular polygon with a corner at the top: a hexagon, or a circle of many corners.</summary>
        Private Shared Function Polygon(ByVal x As Single, ByVal y As Single, ByVal radius As Single, ByVal corners As Integer, ByVal color As Color) As Patch
            Dim points(corners - 1) As PointF
            For k As Integer = 0 To corners - 1
                Dim angle As Double = 2 * Math.PI * k / corners
                points(k) = New PointF(x + radius * CSng(Math.Sin(angle)), y - radius * CSng(Math.Cos(angle)))
            Next
            Return New Patch(points, color)
        End Function

    End Class

End Namespace
