Imports Xunit
Imports ZXing
Imports DataMatrix

''' <summary>004 Data Matrix: the shared jobs and its encoding modes and preferred formats.</summary>
Public Class DataMatrixJobs
    Inherits MeasuredJobs

    ''' <summary>
    ''' The form that the inherited jobs build and drive through this override.
    ''' </summary>
    Protected Overrides Function NewForm() As Form
        Return New DataMatrixSpecific()
    End Function

    Protected Overrides ReadOnly Property Program As String = "DataMatrix.exe"
    Protected Overrides ReadOnly Property Title As String = "Sample Labs Data Matrix Image Generator Version 2020"
    ''' <summary>
    ''' Symbology is also the format handed to Read when the bitmap is decoded below.
    ''' </summary>
    Protected Overrides ReadOnly Property Symbology As BarcodeFormat = BarcodeFormat.DATA_MATRIX
    Protected Overrides ReadOnly Property RegistryKey As String = "Software\IDAutomation.com\DataMatrixImageGenerator"
    Protected Overrides ReadOnly Property AboutTitle As String = "Barcode Vendor Image Generator"

    <Fact>
    Public Sub SymbolSettings_EachEncodingModeReadsBack()
        ' The data text stays the same while each mode is chosen in turn on one form. The control
        ' must report the chosen mode, and the preview must still read back that text, so a mode
        ' that could not carry it fails here.
        OnUi(Sub()
                 Dim form As Object = Started()
                 Part(form, "txtDataToEncode").Text = "Data Matrix 2010"
                 For Each mode As String In {"ASCII", "AUTO", "C40", "Text", "Base256"}
                     Part(form, "cboEncodingMode").SelectedItem = mode
                     Assert.Equal(mode, Part(form, "Barcode").EncodingMode.ToString())
                     Assert.Equal("Data Matrix 2010", Preview(form))
                 Next
             End Sub)
    End Sub

    ''' <summary>
    ''' At 254 DPI a 0.06 cm module is 6 pixels and a 0.1 cm margin 10: the image is the preferred
    ''' format's rows and columns of modules within the margins.
    ''' </summary>
    <Theory>
    <InlineData("C24X24", 24, 24)>
    <InlineData("C16X48", 16, 48)>
    Public Sub PreferredFormat_GivesTheSymbolSize(ByVal format As String, ByVal rows As Integer, ByVal columns As Integer)
        OnUi(Sub()
                 Dim form As Object = Started()
                 ' At 254 DPI one centimetre is 100 pixels, so the module and margin sizes come
                 ' out as whole numbers of pixels.
                 Part(form, "txtImageDPI").Text = "254"
                 Part(form, "cboPreferredFormat").SelectedItem = format
                 Assert.Equal(format, Part(form, "Barcode").PreferredFormat.ToString())
                 ' The Using block disposes the bitmap taken from BMPPicture once it has been
                 ' measured and read.
                 Using picture As Bitmap = Part(form, "Barcode").BMPPicture
                     ' For C16X48 this is 48 × 6 + 20 = 308 pixels wide and 16 × 6 + 20 = 116
                     ' high. The 20 is a 10-pixel margin on each side.
                     Assert.Equal(New Size(columns * 6 + 20, rows * 6 + 20), picture.Size)
                     ' The rendered bitmap must also decode to whatever the data box holds.
                     Assert.Equal(CStr(Part(form, "txtDataToEncode").Text), Read(picture, Symbology))
                 End Using
             End Sub)
    End Sub

End Class
