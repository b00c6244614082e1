' Keeps the settings of a Data Matrix barcode control in step with the form's controls, redraws
' the preview after each change, and saves, copies, prints and stores the result. Loading runs
' CommonLoad: a non-empty command line triggers a batch run that saves images and then ends the
' program, and otherwise GetRegistryValues restores the last session. Closing or choosing Exit
' calls SetRegistryValues, which writes those settings back to the current user's registry. The
' change handlers act only while OnStartUp is False, and each one finishes by calling getImage so
' the preview shows the new property. When CMDAPP is 1, the XML and batch-file routines use the
' file name passed to them and do not show a dialog.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Xml
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.Text

Partial Public Class CommonImpementation
    Inherits Form1

#Region "Private Variables"
    ''' <summary>
    ''' Holds Barcode.BMPPicture only while the bitmap branch of the clipboard copy runs; that
    ''' branch sets it back to Nothing before it returns.
    ''' </summary>
    Protected MyBitmap As Bitmap
    ''' <summary>
    ''' Starts at 1 and goes up by one each time the save dialog is accepted with a file name.
    ''' </summary>
    Protected TempFileNumber As Integer = 1
    Protected FileTextSize As Integer = 24
    ''' <summary>
    ''' The 1-based filter index of the image save dialog, from 1 (JPEG) to 9 (one-bit BMP). It is
    ''' restored from the registry or an XML file, and written back to both.
    ''' </summary>
    Protected LastSaveExtension As Integer
    Protected TempPath As String = Path.GetTempPath()
    ''' <summary>
    ''' Stays empty until a save succeeds, and becomes the dialog's initial folder only if it still
    ''' exists on disk.
    ''' </summary>
    Protected LastSaveDirectory As String = ""
    Protected CommandLineArgs As String
    ''' <summary>
    ''' One PrintDocument is shared by every print job, so the printer name chosen for one job stays
    ''' set for the next.
    ''' </summary>
    Protected prndoc As New System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Is 0 for interactive use. CommonLoad sets it to 1 for command-line runs, and the file
    ''' routines then take their NameFile argument as the path instead of asking the user.
    ''' </summary>
    Protected CMDAPP As Integer = 0
    ''' <summary>
    ''' Passed to the three file routines by the menu handlers; those routines read it only when
    ''' CMDAPP is 1.
    ''' </summary>
    Protected NameFile As String
    Protected SaveFile As String
    Protected FileName As String
    ''' <summary>
    ''' The image save handler and the batch routine replace this dialog with a new one, but
    ''' SaveXMLFile reuses whichever instance is current.
    ''' </summary>
    Protected saveFileDialog1 As New System.Windows.Forms.SaveFileDialog()

    ''' <summary>
    ''' PartialSubKey under Software. Both registry routines create PartialSubKey under
    ''' HKCU\Software before they open this full path for writing, so the open never returns Nothing
    ''' for a missing key.
    ''' </summary>
    Private Const CompleteSubKey As String = "Software\IDAutomation.com\DataMatrixImageGenerator"

    Private Const PartialSubKey As String = "IDAutomation.com\DataMatrixImageGenerator"

    ''' <summary>
    ''' The printer picked in the last successful print dialog; it is offered as the starting choice
    ''' the next time.
    ''' </summary>
    Private PrinterToUse As String

#End Region


#Region "Common Software Code"

    ''' <summary>
    ''' All startup work, including the command-line batch mode, runs from the form's Load event.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Call CommonLoad()
    End Sub

    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        ' Any registry error is swallowed, so a failure to save settings never stops the form from
        ' closing.
        Try
            SetRegistryValues()
        Catch
        End Try
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAbout.Click
        Dim cFrmAbout As New frmAbout
        cFrmAbout.ShowDialog()
    End Sub

    Private Sub btnGenerateImagefile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGenerateImageFile.Click, mnuSaveImage.Click


        ' A new dialog for every save, so no filter or file name is left over from the XML dialog
        ' that shares this field.
        saveFileDialog1 = New SaveFileDialog
        Try

            ' Puts the dialog back on the format chosen last time, for example 4 for PNG.
            saveFileDialog1.FilterIndex = LastSaveExtension

            ' The suggested name is the letters and digits of the data, then the DPI rounded by
            ' "###", cut to 60 characters. For data "AB-12 cd" at 300 DPI this gives
            ' "AB12cd-300DPI".
            saveFileDialog1.FileName = Mid(filterData(txtDataToEncode.Text) & "-" & Format(Convert.ToDouble(Barcode.ResolutionCustomDPI), "###") & "DPI", 1, 60)
            saveFileDialog1.Filter = "JPEG Image|*.jpeg| TIFF Image|*.tiff| Bitmap Image|*.bmp| PNG Image|*.png| WMF Image|*.wmf| EMF Image|*.emf| EXIF Image|*.exif| GIF Image|*.gif| 1 Bit per pixel BMP|*.bmp"
            saveFileDialog1.Title = "Save an Image File"
            If Directory.Exists(LastSaveDirectory) Then
                saveFileDialog1.InitialDirectory = LastSaveDirectory
            End If

        Catch
            ' If building the suggested name failed, the fallback drops the data part and suggests
            ' only "-300DPI" for 300 DPI.
            MessageBox.Show("An error occured while trying to save.  Please ensure the filename is properly formatted for the operating system.")

            saveFileDialog1.FileName = "-" & Format(Convert.ToDouble(Barcode.ResolutionCustomDPI), "###") & "DPI"
            saveFileDialog1.Filter = " JPEG Image|*.jpeg| TIFF Image|*.tiff| Bitmap Image|*.bmp| PNG Image|*.png| WMF Image|*.wmf| EMF Image|*.emf| EXIF Image|*.exif| GIF Image|*.gif| 1 Bit per pixel BMP|*.bmp"
            saveFileDialog1.Title = "Save an Image File"
            If Directory.Exists(LastSaveDirectory) Then
                saveFileDialog1.InitialDirectory = LastSaveDirectory
            End If
        End Try


        Try
            ' The save happens only when the user clicks OK and a name is present. A cancel skips
            ' this block but still records the filter index below.
            If saveFileDialog1.ShowDialog() = DialogResult.OK Then
                If saveFileDialog1.FileName <> "" Then

                    ' Resolution must be Custom for ResolutionCustomDPI to set the image's DPI.
                    ' The DPI is taken again from the text box, so a save uses what is typed now.
                    Barcode.Resolution = IDAutomation.Windows.Forms.DataMatrixBarcode.Resolutions.Custom

                    Barcode.ResolutionCustomDPI = txtImageDPI.Text

                    TempFileNumber += 1
                    LastSaveDirectory = Path.GetDirectoryName(saveFileDialog1.FileName)

                    ' The case numbers follow the order of the filter string: 1 JPEG, 2 TIFF, 3
                    ' BMP, 4 PNG, 5 WMF, 6 EMF, 7 EXIF, 8 GIF and 9 one-bit BMP.
                    Select Case saveFileDialog1.FilterIndex
                        Case 1
                            Barcode.SaveImageAs(saveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                        Case 2
                            Barcode.SaveImageAs(saveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Tiff)
                        Case 3
                            Barcode.SaveImageAs(saveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
                        Case 4
                            Barcode.SaveImageAs(saveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Png)
                        Case 5
                            Barcode.SaveImageAs(saveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Wmf)
                        Case 6
                            Barcode.SaveImageAs(saveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Emf)
                        Case 7
                            Barcode.SaveImageAs(saveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Exif)
                        Case 8
                            Barcode.SaveImageAs(saveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Gif)
                        Case 9
                            ' One bit per pixel is switched on only for this save and then off
                            ' again, so later BMP saves and the preview stay full colour.
                            Barcode.OneBitPerPixelImage = True
                            Barcode.SaveImageAs(saveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
                            Barcode.OneBitPerPixelImage = False
                    End Select
                End If
            End If
        Catch
            MsgBox("An error occured while trying to save the file. " + vbCr + _
                   "Error: Barcode Data")
        End Try
        ' Runs after both outcomes, so a cancelled dialog still updates the remembered format.
        LastSaveExtension = saveFileDialog1.FilterIndex

    End Sub

    Private Sub btnCopy2Clip_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCopy2Clip.Click, mnuCopy.Click
        ' Metafile mode clones the control's EMF so the helper can play it without touching the
        ' control's own copy. Bitmap mode places a bitmap. If neither option is checked, nothing
        ' is copied.
        If optIndMF.Checked = True Then  'Enhanced Metafile
            Dim EMF As Metafile
            EMF = CType(Barcode.IndependentEMF.Clone(), Metafile)
            ClipboardHelperFunctions.PutEnhMetafileOnClipboard(Me.Handle, EMF)

            ' Redraws the preview with a fresh metafile after the copy.
            PicBox.Invalidate()
            PicBox.Image = getImage()


        ElseIf optBitmap.Checked = True Then  'Bitmap
            Dim cb As System.Windows.Forms.DataObject = New System.Windows.Forms.DataObject()

            MyBitmap = Barcode.BMPPicture

            ' SetDataObject without the copy flag leaves the data owned by this process, so the
            ' bitmap is no longer on the clipboard once the program exits.
            cb.SetData(DataFormats.Bitmap, Barcode.BMPPicture)
            Clipboard.SetDataObject(cb)
            MyBitmap = Nothing
            cb = Nothing
        End If
    End Sub

    Private Sub mnuSetToMetric_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSetToMetric.Click
        ' Acts only when switching from inches, so a second click on the checked item does not
        ' convert the values a second time.
        If mnuSetToMetric.Checked = False Then  'Setting to CMs
            'set the values to the right text
            mnuSetToMetric.Checked = True
            mnuSetToInches.Checked = False
            Call ConvertScreenToCM()

            ' Only positive values are converted, for example "1" inch becomes "2.54". Setting the
            ' text runs txtUpperSpace_TextChanged, which now sees metric mode and passes 2.54 cm
            ' straight to the barcode.
            If Val(txtUpperSpace.Text) > 0 Then
                txtUpperSpace.Text = ConvertInchestoCM(txtUpperSpace.Text)
            End If
            If Val(txtBottomSpace.Text) > 0 Then
                txtBottomSpace.Text = ConvertInchestoCM(txtBottomSpace.Text)
            End If

        End If
    End Sub

    Private Sub mnuSetToInches_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSetToInches.Click
        ' Acts only when switching from centimetres, so values are never converted twice.
        If mnuSetToInches.Checked = False Then  'Setting to inches
            'set the values to the right text
            mnuSetToMetric.Checked = False
            mnuSetToInches.Checked = True
            Call ConvertScreenToInches()

            If Val(txtUpperSpace.Text) > 0 Then
                ' ConvertCMtoInches formats with "#.###", so 1 cm gives ".394". Rounding the
                ' parsed number and calling ToString gives "0.394", with the leading zero.
                txtUpperSpace.Text = Math.Round(Convert.ToDouble(ConvertCMtoInches(txtUpperSpace.Text)), 3).ToString
            End If
            If Val(txtBottomSpace.Text) > 0 Then
                txtBottomSpace.Text = Math.Round(Convert.ToDouble(ConvertCMtoInches(txtBottomSpace.Text)), 3).ToString
            End If
        End If

    End Sub

    Private Sub btnSetBackgroundColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSetBackgroundColor.Click
        ' The dialog's result is not checked. Cancel hands back the colour loaded here, so the
        ' barcode keeps its colour.
        ColorDialog1.Color = Barcode.BackColor
        ColorDialog1.ShowDialog()
        Barcode.BackColor = ColorDialog1.Color
        ' Setting both label colours to the same value makes the label a plain colour swatch.
        lblBackgroundColor.ForeColor = Barcode.BackColor
        lblBackgroundColor.BackColor = Barcode.BackColor

        PicBox.Image = getImage()
    End Sub

    Private Sub cmdCaptionFont_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCaptionFont.Click
        ' Cancel returns the font loaded here, so the font stays the same, and the tooltip is
        ' rebuilt so it names the current font and size.
        FontDialog1.Font = Barcode.CaptionFontAbove
        FontDialog1.ShowDialog()
        Barcode.CaptionFontAbove = FontDialog1.Font
        ToolTip1.SetToolTip(cmdCaptionFont, ("Sets the font of the top caption. Currently font is " & Barcode.CaptionFontAbove.Name & ", " & Barcode.CaptionFontAbove.Size))

        PicBox.Image = getImage()
    End Sub

    Private Sub cmdLowerColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdLowerColor.Click
        ' Uses the same swatch pattern as the background colour, applied to the bottom caption.
        ColorDialog1.Color = Barcode.CaptionBottomColor
        ColorDialog1.ShowDialog()
        Barcode.CaptionBottomColor = ColorDialog1.Color
        lblBottomCaptionColor.ForeColor = Barcode.CaptionBottomColor
        lblBottomCaptionColor.BackColor = Barcode.CaptionBottomColor

        PicBox.Image = getImage()
    End Sub

    Private Sub cmdSetUpperColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSetUpperColor.Click
        ' Uses the same swatch pattern, applied to the top caption.
        ColorDialog1.Color = Barcode.CaptionTopColor
        ColorDialog1.ShowDialog()
        Barcode.CaptionTopColor = ColorDialog1.Color
        lblUpperCaptionColor.ForeColor = Barcode.CaptionTopColor
        lblUpperCaptionColor.BackColor = Barcode.CaptionTopColor

        PicBox.Image = getImage()
    End Sub

    Private Sub btnSetBarColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSetBarColor.Click
        ' Uses the same swatch pattern, applied to the bars.
        ColorDialog1.Color = Barcode.ForeColor
        ColorDialog1.ShowDialog()
        Barcode.ForeColor = ColorDialog1.Color
        lblBarColor.ForeColor = Barcode.ForeColor
        lblBarColor.BackColor = Barcode.ForeColor
        PicBox.Image = getImage()
    End Sub

    Private Sub cmdLowerCaptionFont_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSetBottomCaptionFont.Click
        ' Rebuilds the bottom caption's tooltip the same way the top caption does.
        FontDialog1.Font = Barcode.CaptionFontBelow
        FontDialog1.ShowDialog()
        Barcode.CaptionFontBelow = FontDialog1.Font
        ToolTip1.SetToolTip(cmdSetBottomCaptionFont, ("Sets the font of the bottom caption. Currently font is " & Barcode.CaptionFontBelow.Name & ", " & Barcode.CaptionFontBelow.Size))

        PicBox.Image = getImage()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHelp.Click, mnuHelpFile.Click
        ' If opening the help file throws for any reason, a message tells the user where to find
        ' it instead.
        Try
            HelpFile.Open()
        Catch
            MsgBox("To access the help file, please choose the icon in the appropriate program group under Start - Programs - Barcode Vendor...", MsgBoxStyle.OkOnly, "Help File Access")
        End Try
    End Sub

    Private Sub mnuExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuExit.Click
        ' Saves settings before quitting, and ignores errors just as Closing does.
        Try
            SetRegistryValues()
        Catch
        End Try

        Application.Exit()
    End Sub

    Private Sub DemoLinkLabel_LinkClicked(ByVal sender As Object, _
           ByVal e As LinkLabelLinkClickedEventArgs) _
           Handles DemoLinkLabel.LinkClicked
        ' ProcessURL tries to open the order page and, if that fails, shows the address with the
        ' two description strings around it.
        ProcessURL("http://www.barcodevendor.example/generator/#ORDER", "Please visit", "to place your order", "How to order")
    End Sub

    Private Sub btnPrintImage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintImage.Click, mnuPrintImage.Click

        Try
            Dim frmDialog As New frmPrintersDialog(PrinterToUse)
            frmDialog.ShowDialog(Me)
            ' The print starts only if the dialog returns OK and a printer name was chosen. The
            ' name is kept so the dialog offers it next time.
            If frmDialog.DialogResult = DialogResult.OK And frmDialog.cboPrinter.Text <> "" Then
                PrinterToUse = frmDialog.cboPrinter.Text
                If PrinterToUse <> "" Then
                    prndoc.PrinterSettings.PrinterName = PrinterToUse
                End If
                prndoc.DocumentName = "Barcode Vendor Image Generator Printout"

                ' Removing the handler before adding it keeps exactly one handler attached,
                ' however many jobs are printed. RemoveHandler does nothing when the handler is
                ' not attached.
                RemoveHandler prndoc.PrintPage, AddressOf PrintDocumentOnPrintPage
                AddHandler prndoc.PrintPage, AddressOf PrintDocumentOnPrintPage
                ' Print raises PrintPage once here, because PrintDocumentOnPrintPage never sets
                ' HasMorePages.
                prndoc.Print()

            End If
            frmDialog = Nothing
        Catch
            MsgBox("An error occurred while trying to print; Check to make sure the print driver is installed and working properly.", MsgBoxStyle.OkOnly, "ERROR:")
        End Try
    End Sub

    Private Sub PrintDocumentOnPrintPage(ByVal sender As Object, _
          ByVal ppea As PrintPageEventArgs)
        Dim grfx As Graphics = ppea.Graphics
        ' With millimetre units at scale 1, the coordinates given below are millimetres. The
        ' form's title is written at the page's top-left corner.
        grfx.PageUnit = GraphicsUnit.Millimeter
        grfx.PageScale = 1

        grfx.DrawString(Me.Text, Me.Font, Brushes.Black, 0, 0)

        ' The barcode control paints itself onto the printer's Graphics at 20, 200 in the page
        ' units set above.
        Barcode.PaintOnGraphics(grfx, 20, 200)
    End Sub

    Private Sub mnuSaveXMLFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSaveXMLFile.Click
        ' NameFile is read only when CMDAPP is 1, so from the menu these three calls always show a
        ' file dialog.
        SaveXMLFile(NameFile)
    End Sub

    Private Sub mnuLoadXMLValues_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuLoadXMLValues.Click
        LoadXMLFile(NameFile)
    End Sub

    Private Sub mnuCreateMultipleBarcodes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCreateMultipleBarcodes.Click
        LoadExecuteDataToEncode(NameFile)
    End Sub

    Private Sub txtBottomSpace_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBottomSpace.TextChanged
        ' Val reads only the leading number, so "1.5cm" counts as 1.5 and "abc" counts as 0.
        ' Values from above 0 to below 7 are applied, 0 clears the space, and anything else leaves
        ' the barcode unchanged while the preview still redraws.
        If OnStartUp = False Then
            If Val(txtBottomSpace.Text) > 0 And Val(txtBottomSpace.Text) < 7 Then
                If mnuSetToMetric.Checked = True Then
                    Barcode.CaptionBottomSpace = Val(txtBottomSpace.Text)
                Else
                    ' In inches mode the value is stored in centimetres, for example "2" becomes
                    ' "5.08".
                    Barcode.CaptionBottomSpace = ConvertInchestoCM(txtBottomSpace.Text)
                End If
            ElseIf Val(txtBottomSpace.Text) = 0 Then
                Barcode.CaptionBottomSpace = "0"
            End If
            PicBox.Image = getImage()
        End If
    End Sub

    Private Sub txtUpperSpace_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUpperSpace.TextChanged
        ' Follows the same rule and unit conversion as the bottom caption space.
        If OnStartUp = False Then
            If Val(txtUpperSpace.Text) > 0 And Val(txtUpperSpace.Text) < 7 Then
                If mnuSetToMetric.Checked = True Then
                    Barcode.CaptionTopSpace = Val(txtUpperSpace.Text)
                Else
                    Barcode.CaptionTopSpace = ConvertInchestoCM(txtUpperSpace.Text)
                End If
            ElseIf Val(txtUpperSpace.Text) = 0 Then
                Barcode.CaptionTopSpace = "0"
            End If
            PicBox.Image = getImage()
        End If
    End Sub

    ''' <summary>
    ''' The X dimension and margins follow the caption-space rule, always in centimetres.
    ''' </summary>
    Private Sub txtXCM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXCM.TextChanged
        If OnStartUp = False Then
            ' A value of 7 or more, or a negative one, leaves the property as it was, but the
            ' preview still redraws.
            If Val(txtXCM.Text) > 0 And Val(txtXCM.Text) < 7 Then
                Barcode.XDimensionCM = Val(txtXCM.Text)
            ElseIf Val(txtXCM.Text) = 0 Then
                Barcode.XDimensionCM = "0"
            End If
            PicBox.Image = getImage()
        End If
    End Sub

    Private Sub txtLeftMargin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLeftMargin.TextChanged
        If OnStartUp = False Then
            If Val(txtLeftMargin.Text) > 0 And Val(txtLeftMargin.Text) < 7 Then
                Barcode.LeftMarginCM = Val(txtLeftMargin.Text)
            ElseIf Val(txtLeftMargin.Text) = 0 Then
                Barcode.LeftMarginCM = "0"
            End If
            PicBox.Image = getImage()
        End If
    End Sub

    Private Sub txtTopMargin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTopMargin.TextChanged
        If OnStartUp = False Then
            If Val(txtTopMargin.Text) > 0 And Val(txtTopMargin.Text) < 7 Then
                Barcode.TopMarginCM = Val(txtTopMargin.Text)
            ElseIf Val(txtTopMargin.Text) = 0 Then
                Barcode.TopMarginCM = "0"
            End If
            PicBox.Image = getImage()
        End If
    End Sub

    Private Sub cboBottomAlignment_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBottomAlignment.SelectedIndexChanged
        If OnStartUp = False Then
            ' The display words map to StringAlignment: Left to Near and Right to Far.
            ' SetRegistryValues maps them back, so FindString finds the stored text at load.
            If cboBottomAlignment.SelectedItem.ToString = "Center" Then
                Barcode.CaptionBottomAlignment = StringAlignment.Center
            ElseIf cboBottomAlignment.SelectedItem.ToString = "Left" Then
                Barcode.CaptionBottomAlignment = StringAlignment.Near
            ElseIf cboBottomAlignment.SelectedItem.ToString = "Right" Then
                Barcode.CaptionBottomAlignment = StringAlignment.Far
            End If
            PicBox.Image = getImage()
        End If
    End Sub

    Private Sub cboUpperAlignment_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUpperAlignment.SelectedIndexChanged
        If OnStartUp = False Then
            ' Uses the same mapping as the bottom caption, applied to the top caption.
            If cboUpperAlignment.SelectedItem.ToString = "Center" Then
                Barcode.CaptionTopAlignment = StringAlignment.Center
            ElseIf cboUpperAlignment.SelectedItem.ToString = "Left" Then
                Barcode.CaptionTopAlignment = StringAlignment.Near
            ElseIf cboUpperAlignment.SelectedItem.ToString = "Right" Then
                Barcode.CaptionTopAlignment = StringAlignment.Far
            End If
            PicBox.Image = getImage()
        End If
    End Sub

    Private Sub txtDatatoEncode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDataToEncode.TextChanged
        ' Each keystroke sets new data and redraws the preview.
        If OnStartUp = False Then
            Barcode.DataToEncode = (txtDataToEncode.Text)
            PicBox.Image = getImage()
        End If
    End Sub

    Private Sub txtImageDPI_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtImageDPI.TextChanged
        If OnStartUp = False Then
            ' The text is read with Val, so a non-numeric entry gives a DPI of 0.
            Barcode.Resolution = IDAutomation.Windows.Forms.DataMatrixBarcode.Resolutions.Custom
            Barcode.ResolutionCustomDPI = Val(txtImageDPI.Text)
            PicBox.Image = getImage()
        End If
    End Sub

    Private Sub ApplyTilde_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ApplyTilde.CheckedChanged
        If OnStartUp = False Then
            ' The checkbox state is copied straight to the control's ApplyTilde property.
            Barcode.ApplyTilde = ApplyTilde.Checked
            PicBox.Image = getImage()
        End If
    End Sub

    Private Sub txtUpperCaption_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUpperCaption.TextChanged
        If OnStartUp = False Then
            Barcode.CaptionAbove = txtUpperCaption.Text
            PicBox.Image = getImage()
        End If
    End Sub

    Private Sub txtBottomCaption_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBottomCaption.TextChanged
        If OnStartUp = False Then
            Barcode.CaptionBelow = txtBottomCaption.Text
            PicBox.Image = getImage()
        End If
    End Sub

    Private Sub cboRotation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRotation.SelectedIndexChanged
        If OnStartUp = False Then
            ' The four items are distinct strings, so at most one of these independent tests
            ' matches.
            If cboRotation.SelectedItem.ToString = "0 Degrees" Then
                Barcode.RotationAngle = IDAutomation.Windows.Forms.DataMatrixBarcode.RotationAngles.Zero_Degrees
            End If
            If cboRotation.SelectedItem.ToString = "90 Degrees" Then
                Barcode.RotationAngle = IDAutomation.Windows.Forms.DataMatrixBarcode.RotationAngles.Ninety_Degrees
            End If
            If cboRotation.SelectedItem.ToString = "180 Degrees" Then
                Barcode.RotationAngle = IDAutomation.Windows.Forms.DataMatrixBarcode.RotationAngles.One_Hundred_Eighty_Degrees
            End If
            If cboRotation.SelectedItem.ToString = "270 Degrees" Then
                Barcode.RotationAngle = IDAutomation.Windows.Forms.DataMatrixBarcode.RotationAngles.Two_Hundred_Seventy_Degrees
            End If

            PicBox.Image = getImage()
        End If
    End Sub

#End Region

#Region "Common Procedures"
    Private Sub CommonLoad(Optional ByRef SuppressChange As Boolean = True)
        ' The title shows only the part of ProductVersion before its first dot, which is the major
        ' number.
        Me.Text = Application.ProductName + " Version " + Application.ProductVersion.Substring(0, Application.ProductVersion.IndexOf("."))

        ' Fonts are converted to pixel units before anything else depends on control sizes.
        fixFonts(Me)

        Call SetToolTips(ToolTip1)

        Dim cmd As String
        ' Command returns all command-line arguments as one string, or an empty string when none
        ' were given.
        cmd = Microsoft.VisualBasic.Command()

        ' Any command-line text means the program runs without showing the form. The block at the
        ' next If always ends the program, even after an error message: End, since Mono's message
        ' loop fails on a form that Application.Exit closes while it loads.
        If cmd <> "" Then
            ' Hides the form before any batch work so that no window appears.
            Me.Visible = False
            Me.ShowInTaskbar = False

        End If

        ' From here on the change handlers are active, so setting control values later, as in
        ' GetRegistryValues, also pushes those values into the barcode.
        OnStartUp = False

        ' The rotation items must exist before GetRegistryValues looks one up with FindString.
        cboRotation.Items.Add("0 Degrees")
        cboRotation.Items.Add("90 Degrees")
        cboRotation.Items.Add("180 Degrees")
        cboRotation.Items.Add("270 Degrees")


        Dim del As String = "+"
        ' Splits on "+" into at most four parts, and the last part keeps any further "+". For
        ' example, "LOADVALUES+cfg.xml+HELLO+out.png" gives LOADVALUES, cfg.xml, HELLO and
        ' out.png. The keyword is upper-cased, so its case does not matter.
        Dim MyArray() As String = cmd.Split(del.ToCharArray, 4)
        Dim Argument1 As String = MyArray(0).ToUpper()
        Dim Argument2 As String  'The file name to use.

        If cmd <> "" Then
            Try
                Me.Visible = False
                Me.ShowInTaskbar = False
                ' "CREATEBARCODES+list.txt" runs the batch list named in the second field, without
                ' a dialog because CMDAPP is 1.
                If Argument1 = "CREATEBARCODES" Then
                    CMDAPP = 1
                    Me.Visible = False
                    Argument2 = MyArray(1)
                    LoadExecuteDataToEncode(Argument2)
                ElseIf Argument1 = "LOADVALUES" Then
                    Me.Visible = False
                    Me.ShowInTaskbar = False
                    CMDAPP = 1
                    Argument2 = MyArray(1)
                    LoadXMLFile(Argument2)
                    If MyArray(2).ToUpper() = "CREATEBARCODES" Then
                        CMDAPP = 1
                        Argument2 = MyArray(3)
                        Me.Visible = False
                        LoadExecuteDataToEncode(Argument2)
                    Else
                        Barcode.DataToEncode = MyArray(2)
                        Try
                            ' With an empty fourth field, the data itself is used as the file
                            ' name. A missing field, or a name with no dot, raises an index error
                            ' that the outer Catch below reports.
                            If MyArray(3) = "" Then
                                MyArray(3) = MyArray(2)
                            End If
                            del = "."
                            ' Only the first dot divides name from type, so "out.png" gives "PNG".
                            ' "a.b.png" gives "B.PNG", which falls to Case Else and is saved as
                            ' JPEG under the name given.
                            Dim MyArray2() As String = MyArray(3).Split(del.ToCharArray, 2)
                            Dim ImageFileExtension = MyArray2(1).ToUpper()
                            Try
                                Select Case ImageFileExtension.ToString
                                    Case "JPEG"
                                        Barcode.SaveImageAs(MyArray(3), System.Drawing.Imaging.ImageFormat.Jpeg)
                                    Case "GIF"
                                        Barcode.SaveImageAs(MyArray(3), System.Drawing.Imaging.ImageFormat.Gif)
                                    Case "BMP"
                                        Barcode.SaveImageAs(MyArray(3), System.Drawing.Imaging.ImageFormat.Bmp)
                                    Case "PNG"
                                        Barcode.SaveImageAs(MyArray(3), System.Drawing.Imaging.ImageFormat.Png)
                                    Case "WMF"
                                        Barcode.SaveImageAs(MyArray(3), System.Drawing.Imaging.ImageFormat.Wmf)
                                    Case "EMF"
                                        Barcode.SaveImageAs(MyArray(3), System.Drawing.Imaging.ImageFormat.Emf)
                                    Case "TIFF"
                                        Barcode.SaveImageAs(MyArray(3), System.Drawing.Imaging.ImageFormat.Tiff)
                                    ' "code.1bmp" loses its last "1" and is saved as "code.bmp"
                                    ' with one bit per pixel. The flag is then cleared again.
                                    Case "1BMP"
                                        Barcode.OneBitPerPixelImage = True
                                        Barcode.SaveImageAs(MyArray(3).Remove(MyArray(3).LastIndexOf("1"), 1), System.Drawing.Imaging.ImageFormat.Bmp)
                                        Barcode.OneBitPerPixelImage = False
                                    Case Else
                                        Barcode.SaveImageAs(MyArray(3), System.Drawing.Imaging.ImageFormat.Jpeg)
                                End Select
                            Catch
                                ' If a save throws, it is retried as JPEG with ".jpeg" added to
                                ' the name.
                                Barcode.SaveImageAs(MyArray(3) + ".jpeg", System.Drawing.Imaging.ImageFormat.Jpeg)
                            End Try
                        Catch
                            MessageBox.Show("A Data To Encode value must be entered.")
                        End Try
                    End If  'DataToEncode is specified on the command line
                ElseIf Argument1 <> "LOADVALUES" Or Argument1 <> "CREATEBARCODES" Then
                    ' Plain form "DATA filename": the command line is split at its first space, so
                    ' "HELLO out.gif" encodes HELLO and saves it as out.gif in GIF format.
                    del = " "
                    Dim MyArray2() As String = cmd.Split(del.ToCharArray, 2)
                    Barcode.DataToEncode = MyArray2(0)

                    del = "."
                    Dim ImageType As String
                    Dim ConfirmFixedFilenameandExtension As String
                    Dim FileInformation As Integer = 1

                    If MyArray2.Length > 1 Then
                        FileInformation = 1
                        ' A name without a leading dot is split at its first dot and the text
                        ' after it becomes the type. "out" has no dot, so the type is "OUT", which
                        ' falls to Case Else and is saved as JPEG with no extension added.
                        If MyArray2(FileInformation).Substring(0, 1) <> "." Then
                            Dim MyArray3() As String = MyArray2(FileInformation).Split(del.ToCharArray, 2)
                            'the file name to use. Use the last element in the array
                            ImageType = MyArray3(MyArray3.Length - 1).ToUpper()
                            ConfirmFixedFilenameandExtension = MyArray2(FileInformation)
                        Else
                            ' A name starting with a dot is split at every dot, so ".\out.png"
                            ' gives "", "\out" and "png", and the last part "PNG" becomes the
                            ' type.
                            Dim MyArray3() As String = MyArray2(FileInformation).Split(del.ToCharArray())

                            'the file name to use. Use the last element in the array
                            ImageType = MyArray3(MyArray3.Length - 1).ToUpper()
                            ConfirmFixedFilenameandExtension = MyArray2(FileInformation)
                        End If
                    Else
                        ' Without a file name, a JPEG is written to the current directory and
                        ' named after the data: "HELLO" becomes "HELLO.jpeg" there.
                        FileInformation = 0
                        ImageType = "JPEG"
                        ConfirmFixedFilenameandExtension = Environment.CurrentDirectory + "\" + MyArray2(FileInformation) + ".jpeg"

                    End If
                    Try
                        Select Case ImageType
                            Case "JPEG"
                                Barcode.SaveImageAs(ConfirmFixedFilenameandExtension, System.Drawing.Imaging.ImageFormat.Jpeg)
                            Case "GIF"
                                Barcode.SaveImageAs(ConfirmFixedFilenameandExtension, System.Drawing.Imaging.ImageFormat.Gif)
                            Case "BMP"
                                Barcode.SaveImageAs(ConfirmFixedFilenameandExtension, System.Drawing.Imaging.ImageFormat.Bmp)
                            Case "PNG"
                                Barcode.SaveImageAs(ConfirmFixedFilenameandExtension, System.Drawing.Imaging.ImageFormat.Png)
                            Case "WMF"
                                Barcode.SaveImageAs(ConfirmFixedFilenameandExtension, System.Drawing.Imaging.ImageFormat.Wmf)
                            Case "EMF"
                                Barcode.SaveImageAs(ConfirmFixedFilenameandExtension, System.Drawing.Imaging.ImageFormat.Emf)
                            Case "TIFF"
                                Barcode.SaveImageAs(ConfirmFixedFilenameandExtension, System.Drawing.Imaging.ImageFormat.Tiff)
                            Case "1BMP"
                                Barcode.OneBitPerPixelImage = True
                                ' Removes the last "1" from the name, as the LOADVALUES branch
                                ' does, and saves a one-bit BMP.
                                Barcode.SaveImageAs(ConfirmFixedFilenameandExtension.Remove(ConfirmFixedFilenameandExtension.LastIndexOf("1"), 1), System.Drawing.Imaging.ImageFormat.Bmp)
                                Barcode.OneBitPerPixelImage = False
                            Case Else
                                Barcode.SaveImageAs(ConfirmFixedFilenameandExtension, System.Drawing.Imaging.ImageFormat.Jpeg)
                        End Select
                    Catch
                        ' A failed save is retried once as JPEG under the same name plus ".jpeg".
                        ' A second failure reaches the outer Catch.
                        Barcode.SaveImageAs(ConfirmFixedFilenameandExtension + ".jpeg", System.Drawing.Imaging.ImageFormat.Jpeg)
                    End Try
                End If
            Catch e As Exception
                ' Any error in the batch branches is shown in a message box, and then the End that
                ' follows stops the program.
                MsgBox(e.Message)
            End Try
            End
        End If

        ' Tooltips appear after 1500 ms, and their other delays follow from this value.
        ToolTip1.AutomaticDelay = 1500

        ' The notice and order link are shown only when the barcode control reports that it is a
        ' demo build.
        If Barcode.IsDemo = True Then
            DemoText.Visible = True
            DemoText.AutoSize = True
            DemoText.Text = "NOTICE: This is a demo version of the " + Application.ProductName + " and may be used for evaluation purposes only. Please click the link below to order."
            DemoText.ReadOnly = True
            DemoLinkLabel.Visible = True
            DemoText.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            DemoLinkLabel.Anchor = AnchorStyles.Top Or AnchorStyles.Left
        End If

        ' Runs after the combo items are filled and the handlers are active, so the stored values
        ' both select list items and reach the barcode.
        GetRegistryValues()

        OnStartUp = False

    End Sub

    ''' <summary>
    ''' Tries Process.Start first, then Shell. If both fail, it shows the address between the two
    ''' descriptions, using the product name as the title when none is given.
    ''' </summary>
    Public Shared Sub ProcessURL(ByVal url As String, Optional ByVal description1 As String = "Please open", Optional ByVal description2 As String = "", Optional ByVal Title As String = "")
        Try
            System.Diagnostics.Process.Start(url)
        Catch excpt As System.Exception

            Try
                Shell(url)
            Catch ex As Exception
                If Title = "" Then Title = Application.ProductName
                MsgBox(description1 & " " & url & " " & description2, Title:=Title)
            End Try

        End Try

    End Sub

    ''' <summary>
    ''' VB's And binds more tightly than Or, so each pair of bounds is tested as one range. Letters
    ''' outside A–Z, such as "é", are dropped, and "AB-12 cd!" becomes "AB12cd".
    ''' </summary>
    Function filterData(ByVal DataToFilter As String) As String
        ' Drop all characters except the 10 digits and the capital and small letters
        Dim ch() As Char = DataToFilter.ToCharArray()
        Dim resultstr As String = ""
        Dim j As Integer

        For j = 0 To DataToFilter.Length - 1
            If ((ch(j) >= "0") And (ch(j) <= "9") Or _
            (ch(j) >= "A") And (ch(j) <= "Z") Or _
            (ch(j) >= "a") And (ch(j) <= "z")) Then
                resultstr += ch(j)
            End If
        Next
        filterData = resultstr

    End Function

    Protected Function ConvertCMtoInches(ByVal inputCM As String) As String
        Dim outputIN As String
        Dim tmpIN As Double
        Try
            ' Val never fails on text, so the Catch is reached only if formatting throws.
            tmpIN = (Val(inputCM) / 2.54)
            ' "#.###" keeps up to three decimals and no leading zero: "5.08" gives "2", "1" gives
            ' ".394", and 0 gives an empty string, which is why callers pass only positive values.
            outputIN = Format(tmpIN, "#.###")
        Catch
            outputIN = inputCM
        End Try
        Return outputIN
    End Function

    Protected Function ConvertInchestoCM(ByVal inputIN As String) As String
        Dim outputCM As String
        Dim tmpCM As Double
        Try
            ' For example "1" gives "2.54" and "0.5" gives "1.27". The same "#.###" rules apply as
            ' in ConvertCMtoInches.
            tmpCM = (Val(inputIN) * 2.54)
            outputCM = Format(tmpCM, "#.###")
        Catch
            outputCM = inputIN
        End Try

        Return outputCM
    End Function


    ''' <summary>
    ''' There is no As clause, so the function returns Object. Every preview refresh reads the
    ''' control's resolution-independent EMF through this call.
    ''' </summary>
    Protected Function getImage()
        Return Barcode.IndependentEMF
    End Function


    ''' <summary>
    ''' Reads a list file. Each line is either an "IMAGE:" line that chooses the format for the
    ''' lines after it, or a data line that is encoded and saved as one image. The format starts as
    ''' GIF.
    ''' </summary>
    Private Sub LoadExecuteDataToEncode(ByRef NameFile As String)

        Dim SaveFile As String = ""
        Dim DestinationDirectory As String = ""
        Dim fileNumberCounter As Integer
        Dim openFileDialog1 As New System.Windows.Forms.OpenFileDialog()
        fileNumberCounter = 1
        Dim line As String
        Dim SR As StreamReader

        Try
            If CMDAPP = 1 Then
                SaveFile = ""
                SaveFile = NameFile
                Me.Visible = False
            Else
                With openFileDialog1
                    .FileName = SaveFile
                    If .Filter <> "TXT files (*.txt)|*.txt|All files|*.*" Then
                        SaveFile = ""
                    End If
                    .Filter = "TXT files (*.txt)|*.txt|All files|*.*"
                    If .ShowDialog() = DialogResult.OK Then
                        SaveFile = .FileName
                    End If
                End With
            End If
        Catch
            MessageBox.Show("An error occured while trying to load the file.  Please ensure the filename is properly formatted for the operating system.")
        End Try

        If SaveFile <> "" Then
            Try
                ' Code page 28591 (ISO-8859-1) maps every byte to one character, so no byte in the
                ' list is rejected or merged.
                SR = New StreamReader(SaveFile, System.Text.Encoding.GetEncoding(28591))

                Dim isImageLine As Boolean = True
                Dim strFileType As String = "GIF"
                Dim strFileExtension As String = ".gif"
                Dim fileImageType As System.Drawing.Imaging.ImageFormat
                fileImageType = System.Drawing.Imaging.ImageFormat.Gif
                Dim ImageMode As Boolean = True
                Dim strSaveFileName As String
                Dim IndicatorFound As Integer
                Dim strTempLine As String
                While SR.Peek() <> -1 'Loop until the end of the file.
                    line = SR.ReadLine() 'The next line is returned as a string.
                    strTempLine = line.ToUpper().Trim()
                    IndicatorFound = strTempLine.IndexOf("IMAGE:")

                    ' A line counts as a format line only if "IMAGE:" begins the trimmed,
                    ' upper-cased line. Everything else is data, including an empty line, whose
                    ' IndexOf is -1.
                    If IndicatorFound <> 0 Then
                        Barcode.DataToEncode = line
                        ' Setting the text box also fires txtDatatoEncode_TextChanged, so the
                        ' preview follows each line of the batch.
                        txtDataToEncode.Text = Barcode.DataToEncode
                        isImageLine = False
                    Else
                        isImageLine = True
                    End If

                    If isImageLine = False Then  'this indicates printing of the image

                        ' This dialog is never shown. It only carries the filter index and
                        ' starting folder while the file is written.
                        saveFileDialog1 = New SaveFileDialog

                        strSaveFileName = Mid(txtDataToEncode.Text, 1, 60)
                        saveFileDialog1.FilterIndex = LastSaveExtension

                        DestinationDirectory = Path.GetDirectoryName(Path.GetFullPath(SaveFile))

                        saveFileDialog1.InitialDirectory = DestinationDirectory
                        ' Images go next to the list file. For example, a third data line
                        ' "Order#77" at 300 DPI after "IMAGE: png" becomes "3-Order77-300DPI.png"
                        ' in that folder.
                        Barcode.SaveImageAs(DestinationDirectory + "\" + fileNumberCounter.ToString + "-" + filterData(strSaveFileName) + "-" + Format(Convert.ToDouble(Barcode.ResolutionCustomDPI), "###") + "DPI" + strFileExtension, fileImageType)
                        LastSaveExtension = saveFileDialog1.FilterIndex
                        ' The counter counts data lines only, so format lines do not create gaps
                        ' in the numbering.
                        fileNumberCounter += 1
                        strSaveFileName = ""
                    Else    ' this is image information
                        'This determines the image type to encode.
                        strFileType = Trim(line.Substring(line.IndexOf(":") + 1).ToUpper())
                        ImageMode = True
                        Select Case strFileType
                            Case "JPEG"
                                fileImageType = System.Drawing.Imaging.ImageFormat.Jpeg
                            Case "GIF"
                                fileImageType = System.Drawing.Imaging.ImageFormat.Gif
                            Case "BMP"
                                fileImageType = System.Drawing.Imaging.ImageFormat.Bmp
                            Case "PNG"
                                fileImageType = System.Drawing.Imaging.ImageFormat.Png
                            Case "WMF"
                                fileImageType = System.Drawing.Imaging.ImageFormat.Wmf
                            Case "EMF"
                                fileImageType = System.Drawing.Imaging.ImageFormat.Emf
                            Case "TIFF"
                                fileImageType = System.Drawing.Imaging.ImageFormat.Tiff
                            ' One-bit output stays on for every later line until another IMAGE
                            ' line chooses a different type.
                            Case "1BMP"
                                fileImageType = System.Drawing.Imaging.ImageFormat.Bmp
                                Barcode.OneBitPerPixelImage = True
                                strFileExtension = ".bmp"
                            Case Else
                                'Default to gif because everyone should be able to see at least some of the data gif if it is 1 bit per pixel.
                                fileImageType = System.Drawing.Imaging.ImageFormat.Gif
                                Barcode.OneBitPerPixelImage = False
                                strFileExtension = ".gif"
                                ' An unknown type falls back to GIF with ".gif" and turns one-bit
                                ' output off. ImageMode False keeps the extension rule below from
                                ' renaming it.
                                ImageMode = False

                        End Select
                        If strFileType <> "1BMP" And ImageMode = True Then
                            Barcode.OneBitPerPixelImage = False
                            ' A known type becomes its own lower-case extension, so "JPEG" gives
                            ' ".jpeg" and "TIFF" gives ".tiff".
                            strFileExtension = "." + strFileType.ToLower
                        End If
                    End If
                End While
                SR.Close()
            Catch
                ' Any error ends the batch quietly. Images saved before the error stay on disk.
                If Not (SR Is Nothing) Then SR.Close()
            End Try
        End If
        ' Resets the local counter, so each batch run numbers its files from 1.
        fileNumberCounter = 1
    End Sub

    ''' <summary>
    ''' Elements may come in any order and unknown names are skipped. Setting a text box or combo
    ''' box fires its change handler, which passes the value on to the barcode.
    ''' </summary>
    Private Sub LoadXMLFile(ByVal NameFile As String, Optional ByRef SuppressChange As Boolean = False)

        Dim SaveFile As String = ""

        Dim openFileDialog1 As New System.Windows.Forms.OpenFileDialog

        'Load the filter and filename and show the dialog.
        Try
            If CMDAPP = 1 Then
                SaveFile = ""
                SaveFile = NameFile
            Else
                With openFileDialog1
                    .FileName = SaveFile
                    If .Filter <> "XML files (*.xml)|*.xml|All files|*.*" Then
                        SaveFile = ""
                    End If
                    .Filter = "XML files (*.xml)|*.xml|All files|*.*"
                    If .ShowDialog() = DialogResult.OK Then
                        SaveFile = .FileName
                    End If
                End With
            End If
        Catch
            MessageBox.Show("An error occured while trying to load the file.  Please ensure the filename is properly formatted for the operating system.")
        End Try

        If SaveFile <> "" Then

            Dim xmlReader As XmlTextReader = Nothing
            Try
                xmlReader = New XmlTextReader(SaveFile)
                ' With no resolver, references to outside resources in the file are not fetched.
                xmlReader.XmlResolver = Nothing

                Do While (xmlReader.Read())

                    Select Case xmlReader.Name
                        Case "ApplyTilde"
                            ' Option Strict is off, so the text "True" or "False" converts to
                            ' Boolean, and the integers below convert from their text.
                            ApplyTilde.Checked = xmlReader.ReadElementString("ApplyTilde")
                        Case "BarColor"
                            ' Colours are stored as signed ARGB integers; opaque black, for
                            ' example, is -16777216.
                            Barcode.ForeColor = Color.FromArgb(xmlReader.ReadElementString("BarColor"))
                        Case "BackColor"
                            Barcode.BackColor = Color.FromArgb(xmlReader.ReadElementString("BackColor"))
                        Case "CaptionAbove"
                            txtUpperCaption.Text = xmlReader.ReadElementString("CaptionAbove")
                        Case "CaptionBelow"
                            txtBottomCaption.Text = xmlReader.ReadElementString("CaptionBelow")
                        Case "CaptionBottomAlignment"
                            cboBottomAlignment.SelectedItem = xmlReader.ReadElementString("CaptionBottomAlignment")
                        Case "CaptionBottomColor"
                            Barcode.CaptionBottomColor = Color.FromArgb(xmlReader.ReadElementString("CaptionBottomColor"))
                        Case "CaptionBottomSpace"
                            txtBottomSpace.Text = xmlReader.ReadElementString("CaptionBottomSpace")
                        Case "CaptionTopAlignment"
                            cboUpperAlignment.SelectedItem = xmlReader.ReadElementString("CaptionTopAlignment")
                        Case "CaptionTopColor"
                            Barcode.CaptionTopColor = Color.FromArgb(xmlReader.ReadElementString("CaptionTopColor"))
                        Case "CaptionTopSpace"
                            txtUpperSpace.Text = xmlReader.ReadElementString("CaptionTopSpace")
                        Case "DataToEncode"
                            txtDataToEncode.Text = xmlReader.ReadElementString("DataToEncode")
                        Case "ImageResolution"
                            ' Setting the text fires txtImageDPI_TextChanged. The two lines below
                            ' then set the DPI again from the same text.
                            txtImageDPI.Text = xmlReader.ReadElementString("ImageResolution")
                            Barcode.Resolution = IDAutomation.Windows.Forms.DataMatrixBarcode.Resolutions.Custom
                            Barcode.ResolutionCustomDPI = txtImageDPI.Text
                        Case "LastSaveDirectory"
                            LastSaveDirectory = xmlReader.ReadElementString("LastSaveDirectory")
                        Case "LastSaveExtension"
                            LastSaveExtension = xmlReader.ReadElementString("LastSaveExtension")
                        Case "Orientation"
                            cboRotation.SelectedItem = xmlReader.ReadElementString("Orientation")
                        Case "SetUnitInches"
                            mnuSetToInches.Checked = xmlReader.ReadElementString("SetUnitInches")
                        Case "SetUnitMetric"
                            mnuSetToMetric.Checked = xmlReader.ReadElementString("SetUnitMetric")
                        Case "Width"
                            Barcode.Width = xmlReader.ReadElementString("Width")
                        Case "Top"
                            Barcode.Top = xmlReader.ReadElementString("Top")
                        Case "Left"
                            Barcode.Left = xmlReader.ReadElementString("Left")
                        Case "Height"
                            Barcode.Height = xmlReader.ReadElementString("Height")
                        Case "Bitmap"
                            ' SaveXMLFile writes True here for bitmap mode, so False selects the
                            ' metafile option.
                            If xmlReader.ReadElementString("Bitmap") Then
                                optBitmap.Checked = True
                                optIndMF.Checked = False
                            Else
                                optBitmap.Checked = False
                                optIndMF.Checked = True
                            End If
                        Case "EncodingMode"
                            cboEncodingMode.SelectedItem = xmlReader.ReadElementString("EncodingMode")
                        Case "PreferredFormat"
                            cboPreferredFormat.SelectedItem = xmlReader.ReadElementString("PreferredFormat")
                        Case "XDimensionCM"
                            txtXCM.Text = xmlReader.ReadElementString("XDimensionCM")
                        Case "LeftMarginCM"
                            txtLeftMargin.Text = xmlReader.ReadElementString("LeftMarginCM")
                        Case "TopMarginCM"
                            txtTopMargin.Text = xmlReader.ReadElementString("TopMarginCM")

                    End Select


                Loop

            Catch excp As XmlException
                ' Only XML syntax errors are reported here. A value that fails to convert raises
                ' an exception to the caller, and Finally still closes the reader.
                MessageBox.Show("Problem loading file:" + SaveFile)
            Finally
                If Not (xmlReader Is Nothing) Then xmlReader.Close()
            End Try

        End If

        ' Brings the colour swatches in line with whatever colours the file set on the barcode.
        lblBackgroundColor.BackColor = Barcode.BackColor
        lblBackgroundColor.ForeColor = Barcode.BackColor
        Barcode.BackColor = lblBackgroundColor.BackColor
        Barcode.BackColor = Barcode.BackColor

        lblBarColor.ForeColor = Barcode.ForeColor
        lblBarColor.BackColor = Barcode.ForeColor
        Barcode.ForeColor = lblBarColor.ForeColor

        lblUpperCaptionColor.ForeColor = Barcode.CaptionTopColor
        lblUpperCaptionColor.BackColor = Barcode.CaptionTopColor
        Barcode.CaptionTopColor = lblUpperCaptionColor.BackColor

        lblBottomCaptionColor.ForeColor = Barcode.CaptionBottomColor
        lblBottomCaptionColor.BackColor = Barcode.CaptionBottomColor
        Barcode.CaptionBottomColor = lblBottomCaptionColor.ForeColor

        ' In metric mode the caption spaces are taken as centimetres from the text boxes.
        If mnuSetToInches.Checked = False Then  'Setting to CMs
            If mnuSetToMetric.Checked = True Then

                'set the values to the right text
                Call ConvertScreenToCM()
                Barcode.CaptionTopSpace = Val(txtUpperSpace.Text)
                Barcode.CaptionBottomSpace = Val(txtBottomSpace.Text)
            Else
                Barcode.CaptionTopSpace = Val(ConvertInchestoCM(txtUpperSpace.Text))
                Barcode.CaptionBottomSpace = Val(ConvertInchestoCM(txtBottomSpace.Text))
            End If
        End If

        If mnuSetToMetric.Checked = False Then  'Setting to inches
            ' In inches mode the text values are multiplied by 2.54, so "1" becomes 2.54 cm on the
            ' barcode.
            If mnuSetToInches.Checked = True Then

                'set the values to the right text
                Call ConvertScreenToInches()

                Barcode.CaptionTopSpace = Val(txtUpperSpace.Text) * 2.54
                Barcode.CaptionBottomSpace = Val(txtBottomSpace.Text) * 2.54
            Else
                Barcode.CaptionTopSpace = Val(ConvertCMtoInches(txtUpperSpace.Text))
                Barcode.CaptionBottomSpace = Val(ConvertCMtoInches(txtBottomSpace.Text))
            End If
        End If

        ' The preview is refreshed once all the settings have been applied.
        PicBox.Image = getImage()


    End Sub

    ''' <summary>
    ''' Writes the same element names that LoadXMLFile reads, so a saved file loads back. Caption
    ''' spaces are stored as typed, in the units the flags record.
    ''' </summary>
    Private Sub SaveXMLFile(ByVal NameFile As String, Optional ByRef VCARD As Boolean = False, Optional ByRef DTE As Boolean = False, Optional ByRef Common As Boolean = False)

        Dim SaveFile As String = ""


        Try
            With saveFileDialog1
                ' In batch mode the given name is used directly and the shared dialog is not
                ' shown.
                If CMDAPP = 1 Then
                    SaveFile = NameFile
                    Me.Visible = False

                Else
                    .FileName = SaveFile
                    ' When the dialog's filter was not already the XML one, the name starts empty.
                    If .Filter <> "XML files (*.xml)|*.xml|All files|*.*" Then
                        SaveFile = ""
                    End If
                    .Filter = "XML files (*.xml)|*.xml|All files|*.*"
                    If .ShowDialog() = DialogResult.OK Then
                        SaveFile = .FileName
                    End If
                End If
            End With
        Catch
            MessageBox.Show("An error occured while trying to save the file.  Please ensure the filename is properly formatted for the operating system.")
        End Try

        If SaveFile <> "" Then
            Try
                Dim xmlWriter As XmlTextWriter
                xmlWriter = New XmlTextWriter(SaveFile, System.Text.Encoding.UTF8)
                ' Indented output places each setting on its own line under the root element.
                xmlWriter.Formatting = Formatting.Indented

                ' Passing False writes standalone="no" in the XML declaration.
                xmlWriter.WriteStartDocument(False)
                xmlWriter.WriteStartElement("xmlfile")
                xmlWriter.WriteElementString("ApplyTilde", ApplyTilde.Checked)

                ' ToArgb gives the signed integer form that Color.FromArgb accepts when the file
                ' is loaded.
                xmlWriter.WriteElementString("BarColor", Barcode.ForeColor.ToArgb)
                xmlWriter.WriteElementString("BackColor", Barcode.BackColor.ToArgb)
                xmlWriter.WriteElementString("CaptionAbove", txtUpperCaption.Text)
                xmlWriter.WriteElementString("CaptionBelow", txtBottomCaption.Text)

                xmlWriter.WriteElementString("CaptionBottomAlignment", cboBottomAlignment.SelectedItem.ToString)

                xmlWriter.WriteElementString("CaptionBottomColor", Barcode.CaptionBottomColor.ToArgb)
                xmlWriter.WriteElementString("CaptionBottomSpace", txtBottomSpace.Text)
                xmlWriter.WriteElementString("CaptionTopAlignment", cboUpperAlignment.SelectedItem.ToString)
                xmlWriter.WriteElementString("CaptionTopColor", Barcode.CaptionTopColor.ToArgb)
                xmlWriter.WriteElementString("CaptionTopSpace", txtUpperSpace.Text)
                xmlWriter.WriteElementString("DataToEncode", txtDataToEncode.Text)
                xmlWriter.WriteElementString("ImageResolution", Barcode.ResolutionCustomDPI)
                xmlWriter.WriteElementString("LastSaveDirectory", LastSaveDirectory)
                xmlWriter.WriteElementString("LastSaveExtension", LastSaveExtension)
                xmlWriter.WriteElementString("Orientation", cboRotation.SelectedItem)
                xmlWriter.WriteElementString("SetUnitInches", mnuSetToInches.Checked)
                xmlWriter.WriteElementString("SetUnitMetric", mnuSetToMetric.Checked)

                xmlWriter.WriteElementString("Width", Barcode.Width)
                xmlWriter.WriteElementString("Top", Barcode.Top)
                xmlWriter.WriteElementString("Left", Barcode.Left)
                xmlWriter.WriteElementString("Height", Barcode.Height)

                ' The file stores the inverse of the metafile option: True means bitmap mode.
                If optIndMF.Checked Then
                    xmlWriter.WriteElementString("Bitmap", False)
                Else
                    xmlWriter.WriteElementString("Bitmap", True)
                End If

                xmlWriter.WriteElementString("XDimensionCM", txtXCM.Text)
                xmlWriter.WriteElementString("LeftMarginCM", txtLeftMargin.Text)
                xmlWriter.WriteElementString("TopMarginCM", txtTopMargin.Text)
                xmlWriter.WriteElementString("EncodingMode", cboEncodingMode.SelectedItem)
                xmlWriter.WriteElementString("PreferredFormat", cboPreferredFormat.SelectedItem)

                xmlWriter.WriteEndElement()
                xmlWriter.Flush()
                xmlWriter.Close()
            Catch
                MessageBox.Show("An error occured while trying to save the file.  Please ensure the filename is properly formatted for the operating system.")
            End Try
        End If

    End Sub


    Private Sub GetRegistryValues()
        Dim RegKey As Microsoft.Win32.RegistryKey
        Dim strTemp As String
        Dim ComboBoxNum As Integer
        Dim StartingValue As String
        Dim SetToInches As Boolean
        Dim tmpInches As Double
        Dim CaptionAboveFontName As String
        Dim CaptionAboveFontSize As Double
        Dim CaptionBelowFontName As String
        Dim CaptionBelowFontSize As Double

        ' Opening Software for writing and creating the sub-key first means CompleteSubKey exists
        ' when it is opened below.
        RegKey = Registry.CurrentUser.OpenSubKey("Software", True)
        RegKey.CreateSubKey(PartialSubKey).Close()
        RegKey.Close()
        RegKey = Registry.CurrentUser.OpenSubKey(CompleteSubKey, True)

        ' Get DataToEncode
        strTemp = RegKey.GetValue("DataToEncode", Barcode.DataToEncode)
        txtDataToEncode.Text = strTemp.ToString()

        ' FirstTime stays "True" until SetRegistryValues writes "False", so the culture is checked
        ' only before the first save.
        strTemp = RegKey.GetValue("FirstTime", "True")
        SetToInches = False
        If strTemp.Equals("True") Then
            SetToInches = IsWesternLangSetting()
        End If

        'Get set to inches or cm
        If SetToInches = False Then
            strTemp = RegKey.GetValue("UnitsOfMeasurement", "CM")
        Else
            ' On that first run under US English, the units are forced to Inches whatever is
            ' stored.
            strTemp = RegKey.GetValue("UnitsOfMeasurement", "Inches")
            strTemp = "Inches"
        End If
        If strTemp = "CM" Then 'Setting to CMs
            'set the values to the right text
            mnuSetToMetric.Checked = True
            mnuSetToInches.Checked = False
            Call ConvertScreenToCM()
        Else
            mnuSetToMetric.Checked = False
            mnuSetToInches.Checked = True
            Call ConvertScreenToInches()
        End If

        'Encoding mode
        strTemp = RegKey.GetValue("EncodingMode", Barcode.EncodingMode.ToString)
        ' FindString returns -1 when nothing matches, and setting SelectedIndex to -1 leaves the
        ' combo box with no selection.
        ComboBoxNum = cboEncodingMode.FindString(strTemp)
        cboEncodingMode.SelectedIndex = ComboBoxNum

        ' Get Preferred Format
        strTemp = RegKey.GetValue("PreferredFormat", Barcode.PreferredFormat.ToString)
        ComboBoxNum = cboPreferredFormat.FindString(strTemp)
        cboPreferredFormat.SelectedIndex = ComboBoxNum

        ' Get X Dimension
        strTemp = RegKey.GetValue("XDimensionCM", Barcode.XDimensionCM)
        ' Setting these boxes fires their handlers, which apply the value only within the range
        ' above 0 and below 7.
        txtXCM.Text = strTemp

        ' Get Left Margin
        strTemp = RegKey.GetValue("LeftMarginCM", Barcode.LeftMarginCM)
        txtLeftMargin.Text = strTemp

        ' Get Top Margin
        strTemp = RegKey.GetValue("TopMarginCM", Barcode.TopMarginCM)
        txtTopMargin.Text = strTemp

        ' Get Application Tilde
        strTemp = RegKey.GetValue("ApplyTilde", Barcode.ApplyTilde.ToString)
        If strTemp.Equals("True") Then
            ApplyTilde.Checked = True
        Else
            ApplyTilde.Checked = False
        End If
        Barcode.ApplyTilde = ApplyTilde.Checked

        'Get Resolution
        strTemp = RegKey.GetValue("ImageResolution", Barcode.ResolutionCustomDPI.ToString)
        txtImageDPI.Text = strTemp
        Barcode.Resolution = IDAutomation.Windows.Forms.DataMatrixBarcode.Resolutions.Custom
        ' Resolution must be Custom before the stored DPI takes effect, as in the save handler.
        Barcode.ResolutionCustomDPI = strTemp

        'Rotate the image here.
        strTemp = RegKey.GetValue("Orientation", Barcode.RotationAngle.ToString)
        ' The enum name stored by SetRegistryValues is mapped to the combo box text, for example
        ' "Ninety_Degrees" to "90 Degrees".
        If strTemp = "Zero_Degrees" Then
            StartingValue = "0 Degrees"
        ElseIf strTemp = "Ninety_Degrees" Then
            StartingValue = "90 Degrees"
        ElseIf strTemp = "One_Hundred_Eighty_Degrees" Then
            StartingValue = "180 Degrees"
        ElseIf strTemp = "Two_Hundred_Seventy_Degrees" Then
            StartingValue = "270 Degrees"
        End If
        ComboBoxNum = cboRotation.FindString(StartingValue)
        cboRotation.SelectedIndex = ComboBoxNum

        ' A stored value other than these two leaves both option buttons as they are.
        strTemp = RegKey.GetValue("ImageToUse", "Independent")
        If strTemp = "Independent" Then
            optIndMF.Checked = True
            optBitmap.Checked = False
        ElseIf strTemp = "Bitmap" Then
            optBitmap.Checked = True
            optIndMF.Checked = False
        End If

        strTemp = RegKey.GetValue("CaptionAbove", Barcode.CaptionAbove)
        txtUpperCaption.Text = strTemp

        strTemp = RegKey.GetValue("CaptionBelow", Barcode.CaptionBelow)
        txtBottomCaption.Text = strTemp


        '------------- SETTING THE TEXT BOXES --------------

        If mnuSetToInches.Checked = False Then  'Setting to CMs
            strTemp = RegKey.GetValue("CaptionTopSpace", Barcode.CaptionTopSpace)
            Barcode.CaptionTopSpace = Val(strTemp)
        Else
            ' The registry holds the control's centimetre value. In inches mode the box shows that
            ' value in inches ("2.54" becomes "1") and the barcode gets the value back in
            ' centimetres.
            strTemp = ConvertCMtoInches(RegKey.GetValue("CaptionTopSpace", Barcode.CaptionTopSpace))
            tmpInches = Val(strTemp)
            Barcode.CaptionTopSpace = Val(ConvertInchestoCM(Format(tmpInches, "#.###")))
        End If
        txtUpperSpace.Text = strTemp

        If mnuSetToInches.Checked = False Then  'Setting to CMs
            strTemp = RegKey.GetValue("CaptionBottomSpace", Barcode.CaptionBottomSpace)
            Barcode.CaptionBottomSpace = Val(strTemp)
        Else
            strTemp = ConvertCMtoInches(RegKey.GetValue("CaptionBottomSpace", Barcode.CaptionBottomSpace))
            tmpInches = Val(strTemp)
            Barcode.CaptionBottomSpace = Val(ConvertInchestoCM(Format(tmpInches, "#.###")))
        End If
        txtBottomSpace.Text = strTemp


        ' The stored words Left, Center and Right are the combo box items, matching how
        ' SetRegistryValues writes them.
        strTemp = RegKey.GetValue("CaptionTopAlignment", Barcode.CaptionTopAlignment.ToString)
        ComboBoxNum = cboUpperAlignment.FindString(strTemp)
        cboUpperAlignment.SelectedIndex = ComboBoxNum

        strTemp = RegKey.GetValue("CaptionBottomAlignment", Barcode.CaptionBottomAlignment.ToString)
        ComboBoxNum = cboBottomAlignment.FindString(strTemp)
        cboBottomAlignment.SelectedIndex = ComboBoxNum


        ' The ARGB integer comes back as text and Convert.ToInt32 parses it. Both the swatch and
        ' the barcode get the colour.
        strTemp = RegKey.GetValue("CaptionBottomColor", Barcode.CaptionBottomColor.ToArgb)
        lblBottomCaptionColor.ForeColor = Color.FromArgb(Convert.ToInt32(strTemp))
        lblBottomCaptionColor.BackColor = Color.FromArgb(Convert.ToInt32(strTemp))
        Barcode.CaptionBottomColor = Color.FromArgb(Convert.ToInt32(strTemp))

        strTemp = RegKey.GetValue("CaptionTopColor", Barcode.CaptionTopColor.ToArgb)
        lblUpperCaptionColor.ForeColor = Color.FromArgb(Convert.ToInt32(strTemp))
        lblUpperCaptionColor.BackColor = Color.FromArgb(Convert.ToInt32(strTemp))
        Barcode.CaptionTopColor = Color.FromArgb(Convert.ToInt32(strTemp))

        strTemp = RegKey.GetValue("BarColor", Barcode.ForeColor.ToArgb)
        lblBarColor.ForeColor = Color.FromArgb(Convert.ToInt32(strTemp))
        lblBarColor.BackColor = Color.FromArgb(Convert.ToInt32(strTemp))
        Barcode.ForeColor = Color.FromArgb(Convert.ToInt32(strTemp))


        strTemp = RegKey.GetValue("BackColor", Barcode.BackColor.ToArgb)
        lblBackgroundColor.ForeColor = Color.FromArgb(Convert.ToInt32(strTemp))
        lblBackgroundColor.BackColor = Color.FromArgb(Convert.ToInt32(strTemp))
        Barcode.BackColor = Color.FromArgb(Convert.ToInt32(strTemp))

        CaptionAboveFontName = RegKey.GetValue("CaptionFontNameAbove", Barcode.CaptionFontAbove.Name)
        ' The size returns as text and is parsed as a Double. A missing value falls back to the
        ' current font's name or size.
        strTemp = RegKey.GetValue("CaptionFontSizeAbove", Barcode.CaptionFontAbove.Size)
        CaptionAboveFontSize = Convert.ToDouble(strTemp)
        Barcode.CaptionFontAbove = New System.Drawing.Font(CaptionAboveFontName, CaptionAboveFontSize)
        ToolTip1.SetToolTip(cmdCaptionFont, ("Sets the font of the top caption. Currently font is " & Barcode.CaptionFontAbove.Name & ", " & Barcode.CaptionFontAbove.Size))
        CaptionBelowFontName = RegKey.GetValue("CaptionFontNameBelow", Barcode.CaptionFontBelow.Name)
        strTemp = RegKey.GetValue("CaptionFontSizeBelow", Barcode.CaptionFontBelow.Size)
        CaptionBelowFontSize = Convert.ToDouble(strTemp)
        Barcode.CaptionFontBelow = New System.Drawing.Font(CaptionBelowFontName, CaptionBelowFontSize)
        ToolTip1.SetToolTip(cmdSetBottomCaptionFont, ("Sets the font of the bottom caption. Currently font is " & Barcode.CaptionFontBelow.Name & ", " & Barcode.CaptionFontBelow.Size))

        ' Missing values keep the form's current size and position.
        Me.Height = Convert.ToInt32(RegKey.GetValue("Height", Me.Height))
        Me.Width = Convert.ToInt32(RegKey.GetValue("Width", Me.Width))
        Me.Top = Convert.ToInt32(RegKey.GetValue("Top", Me.Top))
        Me.Left = Convert.ToInt32(RegKey.GetValue("Left", Me.Left))

        strTemp = RegKey.GetValue("LastSaveExtension", LastSaveExtension)
        LastSaveExtension = strTemp
        ' The remembered save format and the last open tab are restored last, before the first
        ' preview is drawn.
        strTemp = RegKey.GetValue("SelectedTab", TabControl1.SelectedIndex)
        TabControl1.SelectedIndex = strTemp

        PicBox.Image = getImage()

        RegKey.Close()

    End Sub

    Protected Sub ConvertScreenToCM()
        ' Only the labels change here. Callers convert the values themselves.
        lblUpperCaptionSpace.Text = "Upper Caption Space (CM)"
        lblLowerCaptionSpace.Text = "Lower Caption Space (CM)"
    End Sub

    Protected Sub ConvertScreenToInches()
        lblUpperCaptionSpace.Text = "Upper Caption Space (in.)"
        lblLowerCaptionSpace.Text = "Lower Caption Space (in.)"
    End Sub

    Public Sub SetRegistryValues()

        ' With Resume Next, a SetValue that fails is skipped and the rest are still written.
        On Error Resume Next

        Dim RegKey As RegistryKey
        RegKey = Registry.CurrentUser.OpenSubKey("Software", True)
        RegKey.CreateSubKey(PartialSubKey).Close()
        RegKey.Close()
        RegKey = Registry.CurrentUser.OpenSubKey(CompleteSubKey, True)

        ' Set DataToEncode
        RegKey.SetValue("DataToEncode", Barcode.DataToEncode)

        ' Set Application Tilde
        RegKey.SetValue("ApplyTilde", Barcode.ApplyTilde.ToString)

        'Set Resolution
        RegKey.SetValue("ImageResolution", txtImageDPI.Text)

        'Set Rotation Angle
        RegKey.SetValue("Orientation", Barcode.RotationAngle.ToString)

        ' Set X Dimension
        RegKey.SetValue("XDimensionCM", Barcode.XDimensionCM)

        ' Set Left Margin
        RegKey.SetValue("LeftMarginCM", Barcode.LeftMarginCM)

        ' Set Top Margin
        RegKey.SetValue("TopMarginCM", Barcode.TopMarginCM)

        ' Set Encoding mode
        RegKey.SetValue("EncodingMode", Barcode.EncodingMode.ToString)

        ' Set Preferred Format
        RegKey.SetValue("PreferredFormat", Barcode.PreferredFormat.ToString)


        'Set Inches or CM
        If mnuSetToInches.Checked = True Then
            RegKey.SetValue("UnitsOfMeasurement", "Inches")
        Else
            RegKey.SetValue("UnitsOfMeasurement", "CM")
        End If

        'Set Image Bitmap or MF 
        If optIndMF.Checked = True Then
            RegKey.SetValue("ImageToUse", "Independent")
        ElseIf optBitmap.Checked Then
            RegKey.SetValue("ImageToUse", "Bitmap")
        End If

        RegKey.SetValue("CaptionAbove", Barcode.CaptionAbove.ToString)
        RegKey.SetValue("CaptionBelow", Barcode.CaptionBelow.ToString)

        RegKey.SetValue("CaptionTopSpace", Barcode.CaptionTopSpace)
        RegKey.SetValue("CaptionBottomSpace", Barcode.CaptionBottomSpace)
        ' Writes the alignment as the combo box word, Near as Left and Far as Right, so FindString
        ' matches it at the next load.
        If Barcode.CaptionTopAlignment.ToString = "Near" Then
            RegKey.SetValue("CaptionTopAlignment", "Left")
        ElseIf Barcode.CaptionTopAlignment.ToString = "Center" Then
            RegKey.SetValue("CaptionTopAlignment", "Center")
        ElseIf Barcode.CaptionTopAlignment.ToString = "Far" Then  'Right aligned
            RegKey.SetValue("CaptionTopAlignment", "Right")
        End If

        If Barcode.CaptionBottomAlignment.ToString = "Near" Then
            RegKey.SetValue("CaptionBottomAlignment", "Left")
        ElseIf Barcode.CaptionBottomAlignment.ToString = "Center" Then
            RegKey.SetValue("CaptionBottomAlignment", "Center")
        ElseIf Barcode.CaptionBottomAlignment.ToString = "Far" Then  'Right aligned
            RegKey.SetValue("CaptionBottomAlignment", "Right")
        End If

        ' Colours are stored as ARGB integers, the form that GetRegistryValues parses with
        ' Convert.ToInt32.
        RegKey.SetValue("CaptionBottomColor", Barcode.CaptionBottomColor.ToArgb)
        RegKey.SetValue("CaptionTopColor", Barcode.CaptionTopColor.ToArgb)
        RegKey.SetValue("BarColor", Barcode.ForeColor.ToArgb)
        RegKey.SetValue("BackColor", Barcode.BackColor.ToArgb)


        RegKey.SetValue("CaptionFontNameBelow", Barcode.CaptionFontBelow.Name)
        RegKey.SetValue("CaptionFontSizeBelow", Barcode.CaptionFontBelow.Size)

        RegKey.SetValue("CaptionFontNameAbove", Barcode.CaptionFontAbove.Name)
        RegKey.SetValue("CaptionFontSizeAbove", Barcode.CaptionFontAbove.Size)

        ' Save the form size and location, but not a minimized window's, which lies off the screen
        If Me.WindowState <> FormWindowState.Minimized Then
            RegKey.SetValue("Height", Me.Height.ToString)
            RegKey.SetValue("Width", Me.Width.ToString)
            RegKey.SetValue("Top", Me.Top.ToString)
            RegKey.SetValue("Left", Me.Left.ToString)
        End If

        ' Stops the culture check from deciding the units on later starts.
        RegKey.SetValue("FirstTime", "False")
        ' The save format and the selected tab are stored for GetRegistryValues to restore at the
        ' next start.
        RegKey.SetValue("LastSaveExtension", LastSaveExtension)
        RegKey.SetValue("SelectedTab", TabControl1.SelectedIndex)

        ' Close the Key
        RegKey.Close()

    End Sub

    Function IsWesternLangSetting() As Boolean
        Dim MyCurrentThread As System.Threading.Thread = System.Threading.Thread.CurrentThread

        ' Get the current culture from the current thread.
        Dim culture As System.Globalization.CultureInfo = MyCurrentThread.CurrentCulture
        Dim RetVal As Boolean = False

        ' True only when the culture's English name is exactly "English (United States)". English
        ' (United Kingdom), for example, returns False.
        If culture.EnglishName.Equals("English (United States)") Then RetVal = True

        Return RetVal
    End Function

    Public Sub fixFonts(ByVal cA As Control)
        For Each c As Control In cA.Controls
            ' Only panels, group boxes, tab controls and tab pages are searched for child
            ' controls. The container's own font is converted after its children.
            If TypeOf c Is Panel Or _
               TypeOf c Is GroupBox Or _
               TypeOf c Is TabControl Or _
               TypeOf c Is TabPage Then
                fixFonts(c)
            End If
            'Scales Font units from Points to Pixels
            c.Font = New System.Drawing.Font(c.Font.FontFamily, c.Font.Size * 96 / 72, c.Font.Style, System.Drawing.GraphicsUnit.Pixel)
        Next
    End Sub

    Public Sub txtBoxSelectAll(ByRef txtBox As TextBox)
        txtBox.SelectAll()
    End Sub

    ''' <summary>
    ''' The parameter has the same name as the form's tooltip component and is passed that component
    ''' at load. Each control gets one fixed help text.
    ''' </summary>
    Private Sub SetToolTips(ByRef ToolTip1 As System.Windows.Forms.ToolTip)

        'Tool Tips 
        ToolTip1.SetToolTip(txtDataToEncode, "The data that will be encoded in the barcode.")
        ToolTip1.SetToolTip(txtImageDPI, "The resolution, in dots per inch, of the image that will be created.")
        ToolTip1.SetToolTip(cboRotation, "The rotation of the image, in degrees.")
        ToolTip1.SetToolTip(txtUpperCaption, "Caption that will appear above the barcode.")
        ToolTip1.SetToolTip(txtBottomCaption, "Caption that will appear below the barcode.")
        ToolTip1.SetToolTip(txtUpperSpace, "Sets the distance between the top of the image and the top of the upper caption.")
        ToolTip1.SetToolTip(txtBottomSpace, "Sets the distance between the caption on the bottom and the bottom of the text below the barcode.")
        ToolTip1.SetToolTip(optIndMF, "If selected the image that is copied to the clipboard will be a metafile, independent of the resolution specified in the Image DPI text box.")
        ToolTip1.SetToolTip(optBitmap, "If selected the image that is copied to the clipboard will be a bitmap, dependent on the resolution specified in the Image DPI text box.")
        ToolTip1.SetToolTip(txtXCM, "The width of one module (X dimension) in centimetres.")
        ToolTip1.SetToolTip(txtLeftMargin, "The quiet zone left of the barcode, in centimetres.")
        ToolTip1.SetToolTip(txtTopMargin, "The quiet zone above the barcode, in centimetres.")
        ToolTip1.SetToolTip(ApplyTilde, "Specify whether a tilde in the barcode data prefaces ASCII character values.")
        ToolTip1.SetToolTip(cboEncodingMode, "Specifies the method of encoding the data into the barcode")
        ToolTip1.SetToolTip(cboPreferredFormat, "The smallest symbol size, rows X columns, to use; Auto picks the size from the data.")

    End Sub

#End Region

End Class
