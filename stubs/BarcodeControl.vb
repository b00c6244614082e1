' Stand-in for the barcode control library that the four programs' designers name (outside code that
' can't be had). This file holds what the four controls share: their common settings, the tilde rule,
' the layout of the image in hundredths of a millimetre (quiet zone, captions, rotation) and its outputs.
' Mono's GDI+ records nothing that is drawn into a Metafile, so the EMF and WMF bytes are written here.
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Namespace IDAutomation.Windows.Forms

    ''' <summary>
    ''' One filled polygon of the image, in hundredths of a millimetre.
    ''' </summary>
    Friend Class Patch
        Friend Points As PointF()
        Friend Color As Color

        Friend Sub New(ByVal points As PointF(), ByVal color As Color)
            Me.Points = points
            Me.Color = color
        End Sub

        Friend Function Bounds() As Single()
            Return {Points.Min(Function(q) q.X), Points.Min(Function(q) q.Y), Points.Max(Function(q) q.X), Points.Max(Function(q) q.Y)}
        End Function

        Friend Shared Function Box(ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal height As Single, ByVal color As Color) As Patch
            Return New Patch({New PointF(x, y), New PointF(x + width, y), New PointF(x + width, y + height), New PointF(x, y + height)}, color)
        End Function
    End Class

    ''' <summary>
    ''' The image of a symbol: the data, the captions above and below it, colours, resolution and rotation.
    ''' Each control names its own Resolutions, whose Custom takes ResolutionCustomDPI, and its own
    ''' RotationAngles, whose values are the degrees.
    ''' </summary>
    Public MustInherit Class BarcodeControl(Of TResolution As Structure, TRotation As Structure)
        Inherits Control

        Private Const PerInch As Single = 2540

        Public Property DataToEncode As String = ""
        Public Property ApplyTilde As Boolean
        Public Property CaptionAbove As String = ""
        Public Property CaptionBelow As String = ""
        Public Property CaptionTopAlignment As StringAlignment = StringAlignment.Center
        Public Property CaptionBottomAlignment As StringAlignment = StringAlignment.Center
        Public Property CaptionTopColor As Color = Color.Black
        Public Property CaptionBottomColor As Color = Color.Black
        ''' <summary>Centimetres from the image's top edge to the upper caption.</summary>
        Public Property CaptionTopSpace As Single
        ''' <summary>Centimetres from the lower caption to the image's bottom edge.</summary>
        Public Property CaptionBottomSpace As Single
        Public Property CaptionFontAbove As Font = New Font("Times New Roman", 10, GraphicsUnit.Pixel)
        Public Property CaptionFontBelow As Font = New Font("Times New Roman", 10, GraphicsUnit.Pixel)
        Public Property OneBitPerPixelImage As Boolean
        Public Property Resolution As TResolution
        Public Property RotationAngle As TRotation
        Public Property ResolutionCustomDPI As Single = 96
        ' Held only: they steer the painting of the hidden control itself.
        Public Property DoPaint As Boolean = True
        Public Property ResolutionPrinterToUse As String = ""

        Public Sub New()
            ForeColor = Color.Black
            BackColor = Color.White
        End Sub

        ''' <summary>
        ''' This stand-in is an unlicensed copy, so it always reports a demo.
        ''' </summary>
        Public ReadOnly Property IsDemo As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>
        ''' Adds the symbol with its quiet zone, from 0, 0, and returns its size; pixel as in Compose.
        ''' </summary>
        Friend MustOverride Function AddSymbol(ByVal patches As List(Of Patch), ByVal pixel As Single) As SizeF

        ''' <summary>
        ''' With ApplyTilde, "~" and three digits stand for the character with that code: "~065" is "A".
        ''' </summary>
        Friend Function EncodedData() As String
            If Not ApplyTilde Then Return DataToEncode
            Return Regex.Replace(DataToEncode, "~(\d{3})", Function(m) ChrW(CInt(m.Groups(1).Value)))
        End Function

        Private ReadOnly Property Dpi As Single
            Get
                Return If(Resolution.ToString() = "Custom" AndAlso ResolutionCustomDPI > 0, ResolutionCustomDPI, 96)
            End Get
        End Property

        ''' <summary>
        ''' The image as patches in paint order, the background first, and its size. For a bitmap, pixel
        ''' is the size of its pixels, and the symbol keeps to whole pixels.
        ''' </summary>
        Private Function Compose(ByRef size As SizeF, Optional ByVal pixel As Single = 0) As List(Of Patch)
            Dim symbol As New List(Of Patch)
            Dim symbolSize As SizeF = AddSymbol(symbol, pixel)
            Dim upper As List(Of Patch) = Caption(CaptionAbove, CaptionFontAbove, CaptionTopColor)
            Dim lower As List(Of Patch) = Caption(CaptionBelow, CaptionFontBelow, CaptionBottomColor)
            Dim width As Single = Math.Max(symbolSize.Width, Math.Max(Extent(upper).Width, Extent(lower).Width))
            Dim patches As New List(Of Patch)
            Dim top As Single = 0
            If upper.Count > 0 Then top = Shift(upper, patches, Align(upper, width, CaptionTopAlignment), CaptionTopSpace * 1000) + LineHeight(CaptionFontAbove)
            top = Snap(top, pixel)
            Shift(symbol, patches, Snap((width - symbolSize.Width) / 2, pixel), top)
            top += symbolSize.Height
            If lower.Count > 0 Then top = Shift(lower, patches, Align(lower, width, CaptionBottomAlignment), top) + LineHeight(CaptionFontBelow) + CaptionBottomSpace * 1000

            patches.Insert(0, Patch.Box(0, 0, width, top, BackColor))
            size = New SizeF(width, top)
            Dim turn As Integer = Convert.ToInt32(RotationAngle)
            For Each p As Patch In patches
                For i As Integer = 0 To p.Points.Length - 1
                    Dim x As Single = p.Points(i).X, y As Single = p.Points(i).Y
                    Select Case turn
                        Case 90 : p.Points(i) = New PointF(size.Height - y, x)
                        Case 180 : p.Points(i) = New PointF(size.Width - x, size.Height - y)
                        Case 270 : p.Points(i) = New PointF(y, size.Width - x)
                    End Select
                Next
            Next
            If turn = 90 OrElse turn = 270 Then size = New SizeF(size.Height, size.Width)
            Return patches
        End Function

        ''' <summary>A length in whole pixels, at least least of them, where pixel is set.</summary>
        Friend Shared Function Snap(ByVal length As Single, ByVal pixel As Single, Optional ByVal least As Integer = 0) As Single
            If pixel <= 0 Then Return length
            Return Math.Max(least, CSng(Math.Round(length / pixel))) * pixel
        End Function

        ''' <summary>Moves the row's patches by x, y into patches and returns y.</summary>
        Private Shared Function Shift(ByVal row As List(Of Patch), ByVal patches As List(Of Patch), ByVal x As Single, ByVal y As Single) As Single
            For Each p As Patch In row
                For i As Integer = 0 To p.Points.Length - 1
                    p.Points(i) = New PointF(p.Points(i).X + x, p.Points(i).Y + y)
                Next
            Next
            patches.AddRange(row)
            Return y
        End Function

        ''' <summary>How far to move a caption to align it in the width.</summary>
        Private Shared Function Align(ByVal row As List(Of Patch), ByVal width As Single, ByVal alignment As StringAlignment) As Single
            Dim bounds As RectangleF = Extent(row)
            Return (width - bounds.Width) * alignment / 2 - bounds.Left
        End Function

        Private Shared Function Extent(ByVal row As List(Of Patch)) As RectangleF
            If row.Count = 0 Then Return RectangleF.Empty
            Dim b As Single()() = row.Select(Function(p) p.Bounds()).ToArray()
            Return RectangleF.FromLTRB(b.Min(Function(r) r(0)), b.Min(Function(r) r(1)), b.Max(Function(r) r(2)), b.Max(Function(r) r(3)))
        End Function

        Private Shared Function EmSize(ByVal font As Font) As Single
            Return font.SizeInPoints / 72 * PerInch
        End Function

        Private Shared Function LineHeight(ByVal font As Font) As Single
            Return EmSize(font) * font.FontFamily.GetLineSpacing(font.Style) / font.FontFamily.GetEmHeight(font.Style)
        End Function

        ''' <summary>
        ''' The caption's glyphs as flattened outlines. An outline inside an odd number of others is a
        ''' hole and takes the background colour; outlines are painted from the outermost in.
        ''' </summary>
        Private Function Caption(ByVal text As String, ByVal font As Font, ByVal color As Color) As List(Of Patch)
            Dim figures As New List(Of PointF())
            If text <> "" Then
                Using path As New GraphicsPath
                    path.AddString(text, font.FontFamily, font.Style, EmSize(font), PointF.Empty, StringFormat.GenericDefault)
                    path.Flatten(Nothing, 1)
                    Dim points As PointF() = path.PathPoints, types As Byte() = path.PathTypes
                    Dim start As Integer = 0
                    For i As Integer = 1 To points.Length
                        If i = points.Length OrElse (types(i) And 7) = 0 Then
                            Dim figure(i - start - 1) As PointF
                            Array.Copy(points, start, figure, 0, figure.Length)
                            figures.Add(figure)
                            start = i
                        End If
                    Next
                End Using
            End If
            Dim depth As New List(Of Integer)
            For Each figure As PointF() In figures
                depth.Add(figures.FindAll(Function(other) other IsNot figure AndAlso Inside(figure(0), other)).Count)
            Next
            Dim patches As New List(Of Patch)
            For level As Integer = 0 To If(depth.Count = 0, -1, depth.Max())
                For i As Integer = 0 To figures.Count - 1
                    If depth(i) = level Then patches.Add(New Patch(figures(i), If(level Mod 2 = 0, color, BackColor)))
                Next
            Next
            Return patches
        End Function

        Private Shared Function Inside(ByVal point As PointF, ByVal polygon As PointF()) As Boolean
            Dim result As Boolean = False
            Dim j As Integer = polygon.Length - 1
            For i As Integer = 0 To polygon.Length - 1
                If (polygon(i).Y > point.Y) <> (polygon(j).Y > point.Y) AndAlso
                   point.X < (polygon(j).X - polygon(i).X) * (point.Y - polygon(i).Y) / (polygon(j).Y - polygon(i).Y) + polygon(i).X Then
                    result = Not result
                End If
                j = i
            Next
            Return result
        End Function

        Private Shared Sub Fill(ByVal g As Graphics, ByVal patches As List(Of Patch))
            For Each p As Patch In patches
                Using brush As New SolidBrush(p.Color)
                    g.FillPolygon(brush, p.Points)
                End Using
            Next
        End Sub

        ''' <summary>
        ''' The image as a bitmap at the resolution set: ResolutionCustomDPI when Resolution is Custom.
        ''' </summary>
        Public ReadOnly Property BMPPicture As Bitmap
            Get
                Dim size As SizeF
                Dim patches As List(Of Patch) = Compose(size, PerInch / Dpi)
                Dim scale As Single = Dpi / PerInch
                Dim image As New Bitmap(Math.Max(1, CInt(Math.Ceiling(size.Width * scale))), Math.Max(1, CInt(Math.Ceiling(size.Height * scale))))
                image.SetResolution(Dpi, Dpi)
                Using g As Graphics = Graphics.FromImage(image)
                    g.Clear(BackColor)
                    g.ScaleTransform(scale, scale)
                    Fill(g, patches)
                End Using
                Return image
            End Get
        End Property

        ''' <summary>
        ''' The image as a resolution-independent enhanced metafile.
        ''' </summary>
        Public ReadOnly Property IndependentEMF As Metafile
            Get
                Return New Metafile(New MemoryStream(EmfBytes()))
            End Get
        End Property

        ''' <summary>
        ''' Paints the image at its real size with its top left corner at x, y in g's page units.
        ''' </summary>
        Public Sub PaintOnGraphics(ByVal g As Graphics, ByVal x As Single, ByVal y As Single)
            Dim size As SizeF
            Dim patches As List(Of Patch) = Compose(size)
            Dim pageUnitsPerInch As Single
            Select Case g.PageUnit
                Case GraphicsUnit.Millimeter : pageUnitsPerInch = 25.4
                Case GraphicsUnit.Inch : pageUnitsPerInch = 1
                Case GraphicsUnit.Point : pageUnitsPerInch = 72
                Case GraphicsUnit.Document : pageUnitsPerInch = 300
                Case Else : pageUnitsPerInch = g.DpiX
            End Select
            Dim state As GraphicsState = g.Save()
            g.TranslateTransform(x, y)
            g.ScaleTransform(pageUnitsPerInch / g.PageScale / PerInch, pageUnitsPerInch / g.PageScale / PerInch)
            Fill(g, patches)
            g.Restore(state)
        End Sub

        ''' <summary>
        ''' Saves the image: EMF and WMF as metafiles, BMP with OneBitPerPixelImage as a 1-bit bitmap,
        ''' the other formats from the bitmap, through a stream so that Mono's path mapping applies. GDI+
        ''' has no EXIF encoder, and an EXIF image is a JPEG file.
        ''' </summary>
        Public Sub SaveImageAs(ByVal fileName As String, ByVal format As ImageFormat)
            If format.Equals(ImageFormat.Emf) Then
                File.WriteAllBytes(fileName, EmfBytes())
            ElseIf format.Equals(ImageFormat.Wmf) Then
                File.WriteAllBytes(fileName, WmfBytes())
            Else
                Using image As Bitmap = If(OneBitPerPixelImage AndAlso format.Equals(ImageFormat.Bmp), OneBitImage(), BMPPicture),
                      file As New FileStream(fileName, FileMode.Create)
                    image.Save(file, If(format.Equals(ImageFormat.Exif), ImageFormat.Jpeg, format))
                End Using
            End If
        End Sub

        ''' <summary>
        ''' The bitmap with each pixel made black or white by its brightness.
        ''' </summary>
        Private Function OneBitImage() As Bitmap
            Using source As Bitmap = BMPPicture
                Dim image As New Bitmap(source.Width, source.Height, PixelFormat.Format1bppIndexed)
                image.SetResolution(source.HorizontalResolution, source.VerticalResolution)
                Dim bits As BitmapData = image.LockBits(New Rectangle(Point.Empty, image.Size), ImageLockMode.WriteOnly, PixelFormat.Format1bppIndexed)
                Dim row(bits.Stride - 1) As Byte
                For y As Integer = 0 To source.Height - 1
                    Array.Clear(row, 0, row.Length)
                    For x As Integer = 0 To source.Width - 1
                        If source.GetPixel(x, y).GetBrightness() > 0.5 Then row(x \ 8) = row(x \ 8) Or CByte(&H80 >> (x Mod 8))
                    Next
                    Marshal.Copy(row, 0, bits.Scan0 + y * bits.Stride, row.Length)
                Next
                image.UnlockBits(bits)
                Return image
            End Using
        End Function

        ''' <summary>
        ''' Hundredths of a millimetre per unit of the metafiles: 1, or more where 16-bit points would not
        ''' reach across the image.
        ''' </summary>
        Private Shared Function Unit(ByVal size As SizeF) As Single
            Return Math.Max(1, Math.Max(size.Width, size.Height) / 32000)
        End Function

        Private Shared Function ColorRef(ByVal color As Color) As Integer
            Return color.R Or (CInt(color.G) << 8) Or (CInt(color.B) << 16)
        End Function

        ''' <summary>
        ''' An enhanced metafile for a 96 DPI reference device: a world transform from its units to the
        ''' device's pixels, then each patch as a polygon filled with a brush of its colour, with no pen.
        ''' </summary>
        Private Function EmfBytes() As Byte()
            Dim size As SizeF
            Dim patches As List(Of Patch) = Compose(size)
            Dim unitSize As Single = Unit(size)
            Dim stream As New MemoryStream
            Dim w As New BinaryWriter(stream)
            Dim records As Integer = 0
            Dim record = Sub(type As Integer, values As Integer())
                             w.Write(type) : w.Write(8 + 4 * values.Length)
                             For Each value As Integer In values
                                 w.Write(value)
                             Next
                             records += 1
                         End Sub
            Dim scale As Integer = BitConverter.ToInt32(BitConverter.GetBytes(unitSize * 96 / PerInch), 0)
            ' EMR_HEADER: bounds in pixels, frame in hundredths of a millimetre, signature, version, bytes,
            ' records, handles, reserved, description, palette, device 480 pixels in 127 mm, pixel format.
            record(1, {0, 0, CInt(size.Width * 96 / PerInch), CInt(size.Height * 96 / PerInch), 0, 0, CInt(size.Width), CInt(size.Height),
                       &H464D4520, &H10000, 0, 0, 2, 0, 0, 0, 480, 480, 127, 127, 0, 0, 0})
            record(36, {scale, 0, 0, scale, 0, 0, 2})         ' EMR_MODIFYWORLDTRANSFORM, left multiply
            record(37, {&H80000008})                          ' EMR_SELECTOBJECT NULL_PEN
            For Each p As Patch In patches
                record(39, {1, 0, ColorRef(p.Color), 0})      ' EMR_CREATEBRUSHINDIRECT
                record(37, {1})
                Dim values As New List(Of Integer)(From n In p.Bounds() Select CInt(n / unitSize))
                values.Add(p.Points.Length)
                values.AddRange(From q In p.Points Select (CInt(q.X / unitSize) And &HFFFF) Or (CInt(q.Y / unitSize) << 16))
                record(86, values.ToArray())                  ' EMR_POLYGON16
                record(40, {1})                               ' EMR_DELETEOBJECT
            Next
            record(14, {0, 16, 20})                           ' EMR_EOF
            stream.Position = 48 : w.Write(CInt(stream.Length)) : w.Write(records)
            Return stream.ToArray()
        End Function

        ''' <summary>
        ''' A placeable Windows metafile of the same polygons, in twips, or coarser units for a large image.
        ''' </summary>
        Private Function WmfBytes() As Byte()
            Dim size As SizeF
            Dim patches As List(Of Patch) = Compose(size)
            Dim unitsPerInch As Integer = CInt(Math.Min(1440, Math.Floor(32000 * PerInch / Math.Max(1, Math.Max(size.Width, size.Height)))))
            Dim scale As Single = unitsPerInch / PerInch
            Dim words As New List(Of Integer)
            Dim largest As Integer = 0
            Dim record = Sub(func As Integer, values As Integer())
                             words.AddRange({3 + values.Length, 0, func})
                             words.AddRange(values)
                             largest = Math.Max(largest, 3 + values.Length)
                         End Sub
            Dim width As Integer = CInt(size.Width * scale), height As Integer = CInt(size.Height * scale)
            record(&H20B, {0, 0})                             ' META_SETWINDOWORG
            record(&H20C, {height, width})                    ' META_SETWINDOWEXT
            record(&H2FA, {5, 0, 0, 0, 0})                    ' META_CREATEPENINDIRECT PS_NULL, object 0
            record(&H12D, {0})                                ' META_SELECTOBJECT
            For Each p As Patch In patches
                Dim color As Integer = ColorRef(p.Color)
                record(&H2FC, {0, color And &HFFFF, color >> 16, 0})  ' META_CREATEBRUSHINDIRECT, object 1
                record(&H12D, {1})
                Dim values As New List(Of Integer) From {p.Points.Length}
                For Each q As PointF In p.Points
                    values.AddRange({CInt(q.X * scale), CInt(q.Y * scale)})
                Next
                record(&H324, values.ToArray())               ' META_POLYGON
                record(&H1F0, {1})                            ' META_DELETEOBJECT
            Next
            record(0, {})                                     ' META_EOF
            ' Placeable header: key, handle, bounding box, units per inch, reserved, then its checksum.
            Dim header As New List(Of Integer) From {&HCDD7, &H9AC6, 0, 0, 0, width, height, unitsPerInch, 0, 0}
            header.Add(header.Aggregate(Function(a, b) a Xor b))
            ' Metafile header: type, header size, version, size in words, objects, largest record, parameters.
            header.AddRange({1, 9, &H300, (words.Count + 9) And &HFFFF, (words.Count + 9) >> 16, 2, largest And &HFFFF, largest >> 16, 0})
            header.AddRange(words)
            Return header.SelectMany(Function(word) BitConverter.GetBytes(CUShort(word And &HFFFF))).ToArray()
        End Function

    End Class

End Namespace
