Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports Microsoft.Win32
Imports Xunit
Imports ZXing

''' <summary>
''' The jobs that all four programs offer (../shared/JOBS.md), each through the program's own code: its
''' form as made by the designer and its handlers, or the program itself run with Mono. Each program's
''' test class inherits these and adds its own symbol settings.
''' </summary>
Public MustInherit Class ProgramJobs

    ''' <summary>A new main form of the program, made but not shown.</summary>
    Protected MustOverride Function NewForm() As Form
    ''' <summary>The program's file, beside the tests.</summary>
    Protected MustOverride ReadOnly Property Program As String
    ''' <summary>The title bar: product name and version.</summary>
    Protected MustOverride ReadOnly Property Title As String
    ''' <summary>
    ''' The format ZXing is asked to find when the tests read back previews, saved files, copies and
    ''' printed pages.
    ''' </summary>
    Protected MustOverride ReadOnly Property Symbology As BarcodeFormat
    ''' <summary>The program's key under HKEY_CURRENT_USER.</summary>
    Protected MustOverride ReadOnly Property RegistryKey As String
    ''' <summary>The title of the program's About box.</summary>
    Protected MustOverride ReadOnly Property AboutTitle As String

    ''' <summary>
    ''' The form as a first start leaves it: settings read from an empty registry, the rotation items
    ''' that CommonLoad adds, and OnStartUp cleared so that the handlers reach Barcode.
    ''' </summary>
    Protected Function Started() As Object
        ' With False, a missing key is not an error, so the first test on a clean machine starts
        ' the same way as any later one.
        Registry.CurrentUser.DeleteSubKeyTree(RegistryKey, False)
        Return Restarted()
    End Function

    ''' <summary>The form as a later start leaves it, with the settings that the registry holds.</summary>
    Protected Function Restarted() As Object
        Dim form As Form = NewForm()
        SetPart(form, "OnStartUp", False)
        ' The item texts must match exactly, because the tests pick rotations by these texts and a
        ' saved rotation is selected by its text.
        Part(form, "cboRotation").Items.AddRange({"0 Degrees", "90 Degrees", "180 Degrees", "270 Degrees"})
        ' Read only after the rotation items exist, so a stored rotation such as "270 Degrees" can
        ' be selected on a later start.
        Invoke(form, "GetRegistryValues")
        Return form
    End Function

    ''' <summary>The text of the symbol that the preview shows.</summary>
    Protected Function Preview(ByVal form As Object) As String
        Return Read(Part(form, "PicBox").Image, Symbology)
    End Function

    <Fact>
    Public Sub Start_ShowsTheWindowWithVersionAndDemoNotice_AndExitSavesTheSettings()
        ' The one folder is passed twice, and the program's registry file is read from
        ' .mono/registry under it once the program has ended.
        Dim home As String = Folder()
        Using running As Process = Launch(Program, "", home, home)
            Try
                ' The window id found here is reused to focus the main window before each key
                ' sequence.
                Dim window As String = XDoTool("search --sync --onlyvisible --name """ & Title & """")
                Assert.NotEqual("", window)
                ' The demo notice must be showing as a window of its own alongside the main one.
                Assert.NotEqual("", XDoTool("search --onlyvisible --name ""ORDER LICENSE NOW"""))
                ' Ctrl+X in the data box cuts its text and leaves the program running: pasted twice, the data is saved doubled.
                Dim label As String = XDoTool("search --sync --onlyvisible --name ""^Data [tT]o Encode in Barcode$""")
                ' The click lands 40, 40 pixels inside the label's window; End then shift+Home
                ' select the line, and the 300 ms delay lets each edit take effect before the next
                ' key.
                XDoTool("windowfocus --sync " & window & " mousemove --window " & label & " 40 40 click 1 key --delay 300 End shift+Home ctrl+x ctrl+v ctrl+v")
                ' Alt+F then X picks Exit from the File menu; the keys are sent again for as long
                ' as the process is still running.
                Assert.True(Retrying(Function() running.HasExited, Sub() XDoTool("windowfocus --sync " & window & " key --delay 700 alt+f x")))
                Assert.Equal(0, running.ExitCode)
            Finally
                ' Kill only if the process still runs, so a failed assertion does not leave the
                ' program open for the next launch.
                If Not running.HasExited Then running.Kill()
            End Try
        End Using
        ' Mono keeps each key as a folder of values.xml under .mono/registry/CurrentUser, with the
        ' key path in lower case and backslashes turned into slashes.
        Dim saved As String = File.ReadAllText(Path.Combine(home, ".mono/registry/CurrentUser", RegistryKey.ToLower().Replace("\", "/"), "values.xml"))
        ' A line feed separates the value's name from its type attribute in the saved file, so the
        ' pattern includes it.
        Assert.Contains("""FirstTime""" & vbLf & "type=""string"">False", saved)
        ' (.+)\1 matches a value made of one text written twice: a data line "ABC" cut and pasted
        ' twice is saved as "ABCABC".
        Assert.Matches("""DataToEncode""\ntype=""string"">(.+)\1</value>", saved)
    End Sub

    <Fact>
    Public Sub DataToEncode_ReachesBarcodeAndPreview()
        OnUi(Sub()
                 Dim form As Object = Started()
                 Part(form, "txtDataToEncode").Text = "JOB 2 DATA"
                 Assert.Equal("JOB 2 DATA", CStr(Part(form, "Barcode").DataToEncode))
                 Assert.EndsWith("JOB 2 DATA", Preview(form))
             End Sub)
    End Sub

    <Fact>
    Public Sub ImageSettings_ResolutionRotationAndTilde()
        OnUi(Sub()
                 Dim form As Object = Started()
                 ' Typing a DPI switches the barcode to a Custom resolution, and the bitmap it
                 ' makes carries that DPI as its resolution.
                 Part(form, "txtImageDPI").Text = "300"
                 Assert.Equal("Custom", Part(form, "Barcode").Resolution.ToString())
                 Assert.Equal(300, CInt(Part(form, "Barcode").BMPPicture.HorizontalResolution))
                 Dim upright As Size = Part(form, "PicBox").Image.Size
                 Part(form, "cboRotation").SelectedItem = "90 Degrees"
                 Assert.Equal("Ninety_Degrees", Part(form, "Barcode").RotationAngle.ToString())
                 ' A quarter turn swaps the preview's sides: a 300 × 120 image becomes 120 × 300.
                 Assert.Equal(New Size(upright.Height, upright.Width), Part(form, "PicBox").Image.Size)
                 Part(form, "cboRotation").SelectedItem = "0 Degrees"
                 ' With tilde handling on, ~066 stands for the character with code 66, "B", so
                 ' "A~066C" reads back as "ABC".
                 Part(form, "txtDataToEncode").Text = "A~066C"
                 Assert.EndsWith("ABC", Preview(form))
                 Part(form, "ApplyTilde").Checked = False
                 Assert.EndsWith("A~066C", Preview(form))
             End Sub)
    End Sub

    <Fact>
    Public Sub Colours_FromTheColourDialogReachBarcodeAndSwatches()
        OnUi(Sub()
                 Dim form As Object = Started()
                 ' Each handler opens the same ColorDialog1, and the answer sets its colour before
                 ' it closes, so the handler takes that colour as the user's pick.
                 Answering(Choosing(Sub() Part(form, "ColorDialog1").Color = Color.DarkBlue), Sub() Click(form, "btnSetBarColor_Click"))
                 Answering(Choosing(Sub() Part(form, "ColorDialog1").Color = Color.LightYellow), Sub() Click(form, "btnSetBackgroundColor_Click"))
                 Assert.Equal(Color.DarkBlue.ToArgb(), Part(form, "Barcode").ForeColor.ToArgb())
                 ' The swatch label shows the chosen bar colour as its own background.
                 Assert.Equal(Color.DarkBlue.ToArgb(), Part(form, "lblBarColor").BackColor.ToArgb())
                 Assert.Equal(Color.LightYellow.ToArgb(), Part(form, "Barcode").BackColor.ToArgb())
                 Using picture As Bitmap = Part(form, "Barcode").BMPPicture
                     ' The top left pixel lies outside the bars, so it has the background colour.
                     Assert.Equal(Color.LightYellow.ToArgb(), picture.GetPixel(0, 0).ToArgb())
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub Captions_TextFontColourSpaceAndAlignmentReachBarcode()
        OnUi(Sub()
                 Dim form As Object = Started()
                 Dim plain As Size = Part(form, "PicBox").Image.Size
                 Part(form, "txtUpperCaption").Text = "Upper"
                 Part(form, "txtBottomCaption").Text = "Lower"
                 Answering(Choosing(Sub() Part(form, "FontDialog1").Font = New Font(FontFamily.GenericSerif, 20)), Sub() Click(form, "cmdCaptionFont_Click"))
                 Answering(Choosing(Sub() Part(form, "ColorDialog1").Color = Color.Red), Sub() Click(form, "cmdSetUpperColor_Click"))
                 ' Metric is chosen first so the spaces typed below are read as centimetres.
                 Click(form, "mnuSetToMetric_Click")
                 Part(form, "txtUpperSpace").Text = "0.5"
                 Part(form, "txtBottomSpace").Text = "0.5"
                 ' 7 is refused, and the box and barcode keep the last value, 0.5.
                 Part(form, "txtBottomSpace").Text = "7"
                 Assert.Equal(0.5, CDbl(Part(form, "Barcode").CaptionBottomSpace), 4)
                 ' Zero is taken, so the lower limit includes no space at all.
                 Part(form, "txtBottomSpace").Text = "0"
                 Assert.Equal(0, CDbl(Part(form, "Barcode").CaptionBottomSpace))
                 ' "Right" reaches the barcode as StringAlignment.Far.
                 Part(form, "cboBottomAlignment").SelectedItem = "Right"
                 Assert.Equal("Upper", CStr(Part(form, "Barcode").CaptionAbove))
                 Assert.Equal("Lower", CStr(Part(form, "Barcode").CaptionBelow))
                 Assert.Equal(20, CInt(Part(form, "Barcode").CaptionFontAbove.Size))
                 Assert.Equal(Color.Red.ToArgb(), Part(form, "Barcode").CaptionTopColor.ToArgb())
                 Assert.Equal(StringAlignment.Far, CType(Part(form, "Barcode").CaptionBottomAlignment, StringAlignment))
                 ' 0.5 cm at 96 DPI is 0.5 / 2.54 × 96 ≈ 18.9 pixels; with two captions and that
                 ' space the preview must grow by more than this.
                 Assert.True(Part(form, "PicBox").Image.Height > plain.Height + 0.5 / 2.54 * 96)
             End Sub)
    End Sub

    <Fact>
    Public Sub Units_SwitchTheCaptionSpaceLabelsAndValues()
        OnUi(Sub()
                 Dim form As Object = Started()
                 Click(form, "mnuSetToMetric_Click")
                 Part(form, "txtUpperSpace").Text = "5.08"
                 Click(form, "mnuSetToInches_Click")
                 ' 5.08 cm is exactly 2 inches, so the box shows "2" after the switch.
                 Assert.Equal("2", CStr(Part(form, "txtUpperSpace").Text))
                 Assert.Equal("Upper Caption Space (in.)", CStr(Part(form, "lblUpperCaptionSpace").Text))
                 ' The barcode keeps the space in centimetres whichever unit the box shows, so
                 ' switching units never changes the symbol.
                 Assert.Equal(5.08, CDbl(Part(form, "Barcode").CaptionTopSpace), 2)
                 Click(form, "mnuSetToMetric_Click")
                 ' Switching back gives exactly "5.08" again, so a round trip through inches loses
                 ' nothing.
                 Assert.Equal("5.08", CStr(Part(form, "txtUpperSpace").Text))
                 Assert.Equal("Upper Caption Space (CM)", CStr(Part(form, "lblUpperCaptionSpace").Text))
             End Sub)
    End Sub

    <Fact>
    Public Sub SaveImage_WritesEachOfTheNineFormats()
        OnUi(Sub()
                 Dim form As Object = Started()
                 Part(form, "txtImageDPI").Text = "300"
                 Dim where As String = Folder()
                 ' The seventh type, saved with the extension exif, is written as JPEG data, and
                 ' both the third and the ninth are BMP.
                 Dim formats As ImageFormat() = {ImageFormat.Jpeg, ImageFormat.Tiff, ImageFormat.Bmp, ImageFormat.Png, ImageFormat.Wmf, ImageFormat.Emf, ImageFormat.Jpeg, ImageFormat.Gif, ImageFormat.Bmp}
                 Dim extensions As String() = {"jpeg", "tiff", "bmp", "png", "wmf", "emf", "exif", "gif", "bmp"}
                 For index As Integer = 1 To 9
                     ' LastSaveExtension picks the file type by its position from 1 to 9; the file
                     ' name is given without an extension and the program adds one.
                     SetPart(form, "LastSaveExtension", index)
                     Dim file As String = Path.Combine(where, "image" & index)
                     Answering(FileName(file), Sub() Click(form, "btnGenerateImagefile_Click"))
                     Using image As Image = Image.FromFile(file & "." & extensions(index - 1))
                         Assert.Equal(formats(index - 1), image.RawFormat)
                         ' Only the ninth type is checked for pixel format, since it must be a
                         ' one-bit BMP; for the others the check compares the format with itself.
                         Assert.Equal(If(index = 9, PixelFormat.Format1bppIndexed, image.PixelFormat), image.PixelFormat)
                         ' The fifth type, WMF, is not read back as a symbol.
                         If index <> 5 Then Assert.EndsWith(CStr(Part(form, "txtDataToEncode").Text), Read(image, Symbology))
                     End Using
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub Copy_PutsTheMetafileOrTheBitmapOnTheClipboard()
        OnUi(Sub()
                 Dim form As Object = Started()
                 Dim data As String = CStr(Part(form, "txtDataToEncode").Text)
                 Part(form, "optIndMF").Checked = True
                 Click(form, "btnCopy2Clip_Click")
                 ' The metafile is taken both through this process's Clipboard and through
                 ' Clipped, and both copies must hold the symbol.
                 Using inside As New Metafile(New MemoryStream(CType(Clipboard.GetData(DataFormats.EnhancedMetafile), Byte()))),
                       outside As New Metafile(New MemoryStream(Clipped(DataFormats.EnhancedMetafile, " EMF", 40)))
                     Assert.EndsWith(data, Read(inside, Symbology))
                     Assert.EndsWith(data, Read(outside, Symbology))
                 End Using
                 Part(form, "optBitmap").Checked = True
                 ' The DPI is changed after choosing bitmap copies, so the pasted bitmap must
                 ' match the size of the barcode's picture at 200 DPI.
                 Part(form, "txtImageDPI").Text = "200"
                 Click(form, "btnCopy2Clip_Click")
                 Assert.True(Clipboard.ContainsImage())
                 Using picture As New Bitmap(New MemoryStream(Clipped("BITMAP", ChrW(&H89) & "PNG", 0))), made As Bitmap = Part(form, "Barcode").BMPPicture
                     Assert.Equal(made.Size, picture.Size)
                     Assert.EndsWith(data, Read(picture, Symbology))
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub Print_SendsAPageWithTheTitleAndTheBarcodeToTheChosenPrinter()
        OnUi(Sub()
                 Dim form As Object = Started()
                 form.Text = Title
                 ' Uses the first installed printer, so this test needs at least one printer set
                 ' up.
                 Dim printer As String = PrinterSettings.InstalledPrinters(0)
                 Dim pages As New PageCapture
                 ' PageCapture takes over printing, so the page is kept as a bitmap and nothing
                 ' reaches a device.
                 Part(form, "prndoc").PrintController = pages
                 ' This answers the program's own printer dialog by typing the printer's name into
                 ' its list and pressing OK.
                 Answering(Sub(dialog As Object)
                               Part(dialog, "cboPrinter").Text = printer
                               Part(dialog, "cmdOK").PerformClick()
                           End Sub, Sub() Click(form, "btnPrintImage_Click"))
                 Assert.Equal(printer, Part(form, "prndoc").PrinterSettings.PrinterName)
                 ' At 300 DPI: the title at the page's corner, the image at 20, 200 mm at its real size.
                 Dim page As Bitmap = pages.Page
                 Dim image As Image = Part(form, "PicBox").Image
                 ' At 300 DPI, 20 mm ≈ 236 and 200 mm ≈ 2362 pixels; the 96 DPI preview is scaled
                 ' by 300 / 96, so 96 pixels become 300, with 12 extra for the edges.
                 Using symbol As Bitmap = page.Clone(New Rectangle(236, 2362, image.Width * 300 \ 96 + 12, image.Height * 300 \ 96 + 12), page.PixelFormat),
                       title As Bitmap = page.Clone(New Rectangle(0, 0, page.Width, 100), page.PixelFormat)
                     Assert.EndsWith(CStr(Part(form, "txtDataToEncode").Text), Read(symbol, Symbology))
                     ' The title strip is the top 100 rows, and it must hold at least one dark
                     ' pixel (brightness below 0.5).
                     Assert.Contains(Enumerable.Range(0, title.Width * title.Height), Function(i) title.GetPixel(i Mod title.Width, i \ title.Width).GetBrightness() < 0.5)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub SettingsFile_SavesEverySettingAndLoadsItBack()
        OnUi(Sub()
                 Dim form As Object = Started()
                 SetPart(form, "CMDAPP", 1)
                 Part(form, "txtDataToEncode").Text = "SETTINGS"
                 Part(form, "txtImageDPI").Text = "250"
                 Part(form, "cboRotation").SelectedItem = "180 Degrees"
                 Part(form, "txtUpperCaption").Text = "Caption"
                 Click(form, "mnuSetToInches_Click")
                 Part(form, "optBitmap").Checked = True
                 Dim file As String = Path.Combine(Folder(), "settings.xml")
                 Invoke(form, "SaveXMLFile", file, False, False, False)
                 ' Started clears the registry, so anything the second form shows can only have
                 ' come from the settings file.
                 Dim loaded As Object = Started()
                 SetPart(loaded, "CMDAPP", 1)
                 Invoke(loaded, "LoadXMLFile", file, False)
                 Assert.Equal("SETTINGS", CStr(Part(loaded, "Barcode").DataToEncode))
                 Assert.Equal(250, CInt(Part(loaded, "Barcode").ResolutionCustomDPI))
                 Assert.Equal("One_Hundred_Eighty_Degrees", Part(loaded, "Barcode").RotationAngle.ToString())
                 Assert.Equal("Caption", CStr(Part(loaded, "Barcode").CaptionAbove))
                 Assert.True(Part(loaded, "mnuSetToInches").Checked)
                 Assert.True(Part(loaded, "optBitmap").Checked)
             End Sub)
    End Sub

    <Fact>
    Public Sub ManyBarcodes_EachDataLineBecomesANumberedImageInTheTypeOfTheLastImageLine()
        OnUi(Sub()
                 Dim form As Object = Started()
                 SetPart(form, "CMDAPP", 1)
                 Dim where As String = Folder()
                 Dim list As String = Path.Combine(where, "list.txt")
                 ' Each data line becomes a file numbered from 1, named with its data and DPI, and
                 ' given the type of the last IMAGE line above it. FIRST, with none above, is a
                 ' GIF; "image:1bmp" shows that case and spacing may vary; SVG gives a GIF again.
                 File.WriteAllLines(list, {"FIRST", "IMAGE: PNG", "SECOND", "image:1bmp", "THIRD", "IMAGE: SVG", "FOURTH"})
                 Invoke(form, "LoadExecuteDataToEncode", list)
                 Assert.EndsWith("FIRST", Read(Path.Combine(where, "1-FIRST-96DPI.gif"), Symbology))
                 Assert.EndsWith("SECOND", Read(Path.Combine(where, "2-SECOND-96DPI.png"), Symbology))
                 Using image As Image = Image.FromFile(Path.Combine(where, "3-THIRD-96DPI.bmp"))
                     Assert.Equal(PixelFormat.Format1bppIndexed, image.PixelFormat)
                 End Using
                 Assert.EndsWith("FOURTH", Read(Path.Combine(where, "4-FOURTH-96DPI.gif"), Symbology))
             End Sub)
    End Sub

    <Fact>
    Public Sub CommandLine_MakesTheImagesOfEachFormWithoutAWindow()
        OnUi(Sub()
                 Dim where As String = Folder()
                 Dim form As Object = Started()
                 SetPart(form, "CMDAPP", 1)
                 Part(form, "txtImageDPI").Text = "300"
                 Invoke(form, "SaveXMLFile", Path.Combine(where, "set.xml"), False, False, False)
                 File.WriteAllLines(Path.Combine(where, "list.txt"), {"IMAGE: PNG", "LISTED"})
                 ' Run returns the exit code. Plain data and a file name are separated by a space,
                 ' while LOADVALUES and CREATEBARCODES join their parts with "+".
                 Assert.Equal(0, Run(Program, "PLAIN out.png", where, where))
                 Assert.Equal(0, Run(Program, "LOADVALUES+set.xml+LOADED+loaded.bmp", where, where))
                 Assert.Equal(0, Run(Program, "LOADVALUES+set.xml+CREATEBARCODES+list.txt", where, where))
                 Assert.Equal(0, Run(Program, "CREATEBARCODES+list.txt", where, where))
                 Assert.EndsWith("PLAIN", Read(Path.Combine(where, "out.png"), Symbology))
                 Assert.EndsWith("LOADED", Read(Path.Combine(where, "loaded.bmp"), Symbology))
                 ' With the saved settings, the list image takes their 300 DPI into its name;
                 ' without them, the same line is made at 96 DPI.
                 Assert.EndsWith("LISTED", Read(Path.Combine(where, "1-LISTED-300DPI.png"), Symbology))
                 Assert.EndsWith("LISTED", Read(Path.Combine(where, "1-LISTED-96DPI.png"), Symbology))
             End Sub)
    End Sub

    ''' <summary>
    ''' A LOADVALUES line without its data shows the error and ends; a missing list makes nothing.
    ''' </summary>
    <Fact>
    Public Sub CommandLine_ErrorsShowTheirMessageAndEndTheProgram()
        Dim where As String = Folder()
        Using running As Process = Launch(Program, "LOADVALUES+missing.xml+DATA", where, where)
            Try
                ' The error box is titled with the program's name without its extension; Return
                ' closes it and the program then ends with code 0.
                Assert.True(Retrying(Function() running.HasExited, Sub() XDoTool("search --onlyvisible --name ""^" & IO.Path.GetFileNameWithoutExtension(Program) & "$"" windowfocus --sync key Return")))
                Assert.Equal(0, running.ExitCode)
            Finally
                If Not running.HasExited Then running.Kill()
            End Try
        End Using
        Assert.Equal(0, Run(Program, "CREATEBARCODES+missing.txt", where, where))
        ' An empty folder also shows that the failed LOADVALUES run wrote no image.
        Assert.Empty(Directory.GetFiles(where))
    End Sub

    <Fact>
    Public Sub RememberedSettings_ComeBackAtTheNextStart_AndTheFirstStartTakesUnitsFromTheCulture()
        OnUi(Sub()
                 Dim form As Object = Started()
                 Part(form, "txtDataToEncode").Text = "REMEMBERED"
                 Part(form, "cboRotation").SelectedItem = "270 Degrees"
                 Part(form, "txtImageDPI").Text = "150"
                 Click(form, "mnuSetToInches_Click")
                 ' Written to the registry just as the program saves its settings, so Restarted
                 ' reads them back through GetRegistryValues.
                 form.SetRegistryValues()
                 Dim again As Object = Restarted()
                 Assert.Equal("REMEMBERED", CStr(Part(again, "txtDataToEncode").Text))
                 Assert.Equal("270 Degrees", CStr(Part(again, "cboRotation").SelectedItem))
                 Assert.Equal("150", CStr(Part(again, "txtImageDPI").Text))
                 Assert.True(Part(again, "mnuSetToInches").Checked)
                 ' The culture is restored in Finally, so later tests on this thread do not
                 ' inherit en-GB.
                 Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
                 Try
                     Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                     ' Each Started clears the key, so the units come from the culture alone:
                     ' inches for en-US and metric for en-GB.
                     Assert.True(Part(Started(), "mnuSetToInches").Checked)
                     Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                     Assert.True(Part(Started(), "mnuSetToMetric").Checked)
                 Finally
                     Threading.Thread.CurrentThread.CurrentCulture = culture
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub About_OpensFromTheHelpMenu()
        Dim home As String = Folder()
        Using running As Process = Launch(Program, "", home, home)
            Try
                Dim window As String = XDoTool("search --sync --onlyvisible --name """ & Title & """")
                ' Alt+H then A picks About from the Help menu; the keys are sent again until a
                ' window with the About title is showing.
                Assert.True(Retrying(Function() XDoTool("search --onlyvisible --name """ & AboutTitle & """") <> "", Sub() XDoTool("windowfocus --sync " & window & " key --delay 700 alt+h a")))
            Finally
                ' The program is still open with its About box, so it is always killed, and
                ' WaitForExit lets it end before the process object is disposed.
                running.Kill()
                running.WaitForExit()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Help_WithoutAHelpFileShowsTheProgramsMessage()
        OnUi(Sub()
                 Dim form As Object = Started()
                 Dim shown As String = Nothing
                 ' Message takes the text of the dialog the handler shows, since no help file is
                 ' present.
                 Answering(Sub(dialog) shown = Message(dialog), Sub() Click(form, "btnHelp_Click"))
                 Assert.StartsWith("Help File Access: To access the help file", shown)
             End Sub)
    End Sub

    <Fact>
    Public Sub OrderLink_WithoutABrowserShowsWhereToOrder()
        OnUi(Sub()
                 Dim form As Object = Started()
                 Dim shown As String = Nothing
                 ' The handler is called directly with event args that carry no link; with no
                 ' browser to open, the program shows its ordering message instead.
                 Answering(Sub(dialog) shown = Message(dialog), Sub() Invoke(form, "DemoLinkLabel_LinkClicked", form, New LinkLabelLinkClickedEventArgs(Nothing)))
                 ' The pattern takes any address without spaces between "visit" and "to place".
                 Assert.Matches("^How to order: Please visit http://\S+ to place your order$", shown)
             End Sub)
    End Sub

End Class
