Imports System.Drawing.Imaging

''' <summary>
''' Puts a metafile on the clipboard through WinForms' own Clipboard and DataObject, as the bytes of an
''' enhanced metafile under DataFormats.EnhancedMetafile. Mono can neither save nor serialize a
''' Metafile, so the bytes are traced from the metafile played at twice its size: each run of one
''' colour in a row of pixels becomes a filled rectangle.
''' </summary>
Public Class ClipboardHelperFunctions

    ''' <summary>
    ''' hWnd is the window that would own the clipboard under Windows; WinForms uses its own here.
    ''' </summary>
    Public Shared Function PutEnhMetafileOnClipboard(ByVal hWnd As IntPtr, ByVal mf As Metafile) As Boolean
        Const Scale As Integer = 2
        Dim half As Integer = BitConverter.ToInt32(BitConverter.GetBytes(1.0F / Scale), 0)
        ' Each record: its type, then its values. A world transform to the 96 DPI device, no pen.
        Dim records As New List(Of Integer()) From {New Integer() {36, half, 0, 0, half, 0, 0, 2}, New Integer() {37, &H80000008}}
        Dim width As Integer = mf.Width, height As Integer = mf.Height
        Using picture As New Bitmap(width * Scale, height * Scale)
            Using g As Graphics = Graphics.FromImage(picture)
                g.Clear(Color.White)
                g.DrawImage(mf, 0, 0, picture.Width, picture.Height)
            End Using
            For y As Integer = 0 To picture.Height - 1
                Dim x As Integer = 0
                While x < picture.Width
                    Dim start As Integer = x
                    Dim colour As Color = picture.GetPixel(x, y)
                    While x < picture.Width AndAlso picture.GetPixel(x, y) = colour
                        x += 1
                    End While
                    records.Add(New Integer() {39, 1, 0, colour.R Or (CInt(colour.G) << 8) Or (CInt(colour.B) << 16), 0})
                    records.Add(New Integer() {37, 1})
                    records.Add(New Integer() {86, start, y, x, y + 1, 4, start Or (y << 16), x Or (y << 16), x Or ((y + 1) << 16), start Or ((y + 1) << 16)})
                    records.Add(New Integer() {40, 1})
                End While
            Next
        End Using
        records.Add(New Integer() {14, 0, 16, 20})
        ' The header: bounds in pixels, frame in hundredths of a millimetre, signature, version, bytes,
        ' records, handles, description, palette, a device of 480 pixels in 127 mm, pixel format.
        records.Insert(0, New Integer() {1, 0, 0, width, height, 0, 0, width * 2540 \ 96, height * 2540 \ 96, &H464D4520, &H10000,
                                         records.Sum(Function(r) 4 + 4 * r.Length) + 100, records.Count + 1, 2, 0, 0, 0, 480, 480, 127, 127, 0, 0, 0})
        Dim stream As New IO.MemoryStream
        Dim writer As New IO.BinaryWriter(stream)
        For Each r As Integer() In records
            writer.Write(r(0))
            writer.Write(4 + 4 * r.Length)
            For i As Integer = 1 To r.Length - 1
                writer.Write(r(i))
            Next
        Next
        Dim data As New DataObject()
        data.SetData(DataFormats.EnhancedMetafile, stream.ToArray())
        Clipboard.SetDataObject(data, True)
        Return True
    End Function

End Class
