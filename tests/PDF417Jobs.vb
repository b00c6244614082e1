Imports Xunit
Imports ZXing
Imports PDF417ImageGenerator

''' <summary>002 PDF417: the shared jobs, its symbol and Macro PDF settings, and what its boxes refuse.</summary>
Public Class PDF417Jobs
    Inherits MeasuredJobs

    ''' <summary>
    ''' The shared tests build the form through this, so each of them drives this program's own
    ''' designer code and handlers.
    ''' </summary>
    Protected Overrides Function NewForm() As Form
        Return New PDF417Specific()
    End Function

    ''' <summary>
    ''' Launched by the tests that start the real program with Mono, and also used to name its error
    ''' box without the extension.
    ''' </summary>
    Protected Overrides ReadOnly Property Program As String = "PDF417ImageGenerator.exe"
    ''' <summary>
    ''' Matched whole as a window name when the tests search for the started program, so it must
    ''' equal the title bar exactly.
    ''' </summary>
    Protected Overrides ReadOnly Property Title As String = "BarcodeVendor.example PDF417 Barcode Image Generator Version 2011"
    Protected Overrides ReadOnly Property Symbology As BarcodeFormat = BarcodeFormat.PDF_417
    ''' <summary>
    ''' Started deletes this key before each test, and the start-and-exit test reads the program's
    ''' saved values from a file under this key's path in lower case.
    ''' </summary>
    Protected Overrides ReadOnly Property RegistryKey As String = "Software\IDAutomation.com\PDF417ImageGenerator"
    Protected Overrides ReadOnly Property AboutTitle As String = "Barcode Vendor Image Generator"

    <Fact>
    Public Sub SymbolSettings_ModeColumnsRowsLevelTruncationAndRatioReachTheSymbol()
        OnUi(Sub()
                 Dim form As Object = Started()
                 ' Taken before any setting changes, so the last check can show that 30 rows make
                 ' the preview taller than the first symbol.
                 Dim plain As Size = Part(form, "PicBox").Image.Size
                 Part(form, "cboEncodingMode").SelectedItem = "Binary"
                 Part(form, "txtPDFColumns").Text = "3"
                 Part(form, "txtPDFRows").Text = "30"
                 Part(form, "txtPDFEC").Text = "4"
                 Part(form, "chkTruncate").Checked = True
                 Part(form, "txtXYRatio").Text = "5"
                 Dim barcode As Object = Part(form, "Barcode")
                 ' The combo item "Binary" arrives at the barcode as the mode named "Byte", so the
                 ' check uses the barcode's name and not the item text.
                 Assert.Equal("Byte", barcode.PDFMode.ToString())
                 ' Columns, rows and error level are compared as one array, so a single assertion
                 ' covers all three settings.
                 Assert.Equal({3, 30, 4}, {CInt(barcode.PDFColumns), CInt(barcode.PDFRows), CInt(barcode.PDFErrorCorrectionLevel)})
                 Assert.True(CBool(barcode.Truncated))
                 Assert.Equal(5, CDbl(barcode.XtoYRatio))
                 Assert.True(Part(form, "PicBox").Image.Height > plain.Height)
                 ' Equal rather than EndsWith: in Binary mode the decoded preview must give back
                 ' the data box text exactly.
                 Assert.Equal(CStr(Part(form, "txtDataToEncode").Text), Preview(form))
             End Sub)
    End Sub

    ''' <summary>ZXing gives the file ID as its base-900 codewords, three digits each: 1234 is 1, 334.</summary>
    <Fact>
    Public Sub MacroPDF_FileIdSegmentAndLastSegmentReadBack()
        OnUi(Sub()
                 Dim form As Object = Started()
                 Part(form, "chkMacroPDFEnable").Checked = True
                 Part(form, "txtMacroPDFFileID").Text = "1234"
                 Part(form, "txtMacroPDFSegmentIndex").Text = "2"
                 Part(form, "chkMacroPDFLastSegment").Checked = True
                 ' ZXing puts the Macro PDF control block of the decoded picture in the
                 ' PDF417_EXTRA_METADATA entry, read here as its metadata type.
                 Dim macro As PDF417.PDF417ResultMetadata = Decoded(Part(form, "Barcode").BMPPicture, Symbology).ResultMetadata(ResultMetadataType.PDF417_EXTRA_METADATA)
                 ' 1234 = 1 × 900 + 334, so the codewords 1 and 334 are written as "001" and
                 ' "334".
                 Assert.Equal("001334", macro.FileId)
                 Assert.Equal(2, macro.SegmentIndex)
                 Assert.True(macro.IsLastSegment)
             End Sub)
    End Sub

    ''' <summary>A value that is not a number, or that the barcode refuses, puts the last one back.</summary>
    <Theory>
    <InlineData("txtPDFColumns", "PDFColumns", "5", "31")>
    <InlineData("txtPDFRows", "PDFRows", "12", "x")>
    <InlineData("txtPDFEC", "PDFErrorCorrectionLevel", "3", "9")>
    <InlineData("txtMacroPDFFileID", "MacroPDFFileID", "77", "-1")>
    <InlineData("txtMacroPDFSegmentIndex", "MacroPDFSegmentIndex", "4", "x")>
    <InlineData("txtXYRatio", "XtoYRatio", "2.5", "0")>
    Public Sub RejectedValue_PutsTheLastAcceptedOneBack(ByVal box As String, ByVal setting As String, ByVal accepted As String, ByVal rejected As String)
        ' Each row first sets a value the barcode takes, so the value that must come back is known
        ' before the refused one is typed.
        OnUi(Sub()
                 Dim form As Object = Started()
                 Part(form, box).Text = accepted
                 ' The refused values are either not a number ("x") or a number the barcode does
                 ' not take, such as 31 columns, level 9, -1 or a ratio of 0.
                 Part(form, box).Text = rejected
                 Assert.Equal(accepted, CStr(Part(form, box).Text))
                 ' The box text goes through CDbl, so "2.5" and a barcode ratio of 2.5 compare as
                 ' numbers whatever the property's type.
                 Assert.Equal(CDbl(accepted), CDbl(Part(Part(form, "Barcode"), setting)))
             End Sub)
    End Sub

End Class
