' A Windows Forms window, inheriting CommonImpementation, that lets the user edit PDF417 barcode
' settings and see the result at once. Each handler copies its control's value onto the shared
' Barcode object and then assigns getImage to PicBox.Image, so the preview always reflects the
' latest setting. Numeric text boxes convert their text, and if conversion or the property setter
' throws, they put back the property's previous value.
Imports System.Drawing.Imaging
Imports IDAutomation.Windows.Forms
Imports System.Resources

Public Class PDF417Specific
    Inherits CommonImpementation

    ''' <summary>
    ''' Windows Forms needs the UI thread in a single-threaded apartment. Application.Run shows the
    ''' form's default instance and returns when it closes.
    ''' </summary>
    <STAThread()> _
     Public Shared Sub Main()
        System.Windows.Forms.Application.Run(My.Forms.PDF417Specific)
    End Sub

#Region "PDF417 Specific"

    Private Sub chkTruncated_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTruncate.CheckedChanged
        ' While OnStartUp is true the handler does nothing, so events raised while controls are
        ' being filled neither change Barcode nor redraw.
        If OnStartUp = False Then
            Barcode.Truncated = chkTruncate.Checked
            PicBox.Image = Me.getImage
        End If
    End Sub

    Private Sub cboPDFMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEncodingMode.SelectedIndexChanged
        If OnStartUp = False Then
            ' Only the items "Binary" and "Text" change PDFMode. Any other item leaves the mode as
            ' it was, but the preview is still redrawn.
            If cboEncodingMode.SelectedItem.ToString = "Binary" Then Barcode.PDFMode = PDF417Barcode.PDF417Modes.Byte
            If cboEncodingMode.SelectedItem.ToString = "Text" Then Barcode.PDFMode = PDF417Barcode.PDF417Modes.Text
            PicBox.Image = Me.getImage
        End If
    End Sub

    Private Sub txtPDFColumns_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDFColumns.TextChanged

        If OnStartUp = False Then
            ' Empty text skips the update but still redraws, so clearing the box keeps the last
            ' column count.
            If txtPDFColumns.Text <> "" Then
                ' The backup is read before the assignment. For example, if the box holds "4" and
                ' the user types "4x", the conversion throws and the text goes back to "4".
                ' Setting Text raises this event again, and that pass converts "4" without error
                ' and redraws.
                Dim strBackup As String = Barcode.PDFColumns.ToString

                Try
                    Barcode.PDFColumns = Convert.ToInt32(txtPDFColumns.Text)
                Catch
                    txtPDFColumns.Text = strBackup
                End Try
            End If
            PicBox.Image = Me.getImage
        End If

    End Sub

    Private Sub txtPDFRows_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDFRows.TextChanged
        If OnStartUp = False Then
            If txtPDFRows.Text <> "" Then
                ' The same restore pattern applies to the row count. The value is whatever
                ' Convert.ToInt32 and the PDFRows setter accept.
                Dim strBackup As String = Barcode.PDFRows.ToString
                Try
                    Barcode.PDFRows = Convert.ToInt32(txtPDFRows.Text)
                Catch
                    txtPDFRows.Text = strBackup
                End Try
            End If
            PicBox.Image = Me.getImage
        End If
    End Sub

    Private Sub txtPDFEC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDFEC.TextChanged
        If OnStartUp = False Then
            If txtPDFEC.Text <> "" Then
                ' The box is restored whenever either the conversion or the
                ' PDFErrorCorrectionLevel setter throws.
                Dim strBackup As String = Barcode.PDFErrorCorrectionLevel.ToString

                Try
                    Barcode.PDFErrorCorrectionLevel = Convert.ToInt32(txtPDFEC.Text)
                Catch
                    txtPDFEC.Text = strBackup
                End Try
            End If
            PicBox.Image = Me.getImage
        End If
    End Sub

    Private Sub chkMacroPDFEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMacroPDFEnable.CheckedChanged
        If OnStartUp = False Then
            Barcode.MacroPDFEnable = chkMacroPDFEnable.Checked
            PicBox.Image = Me.getImage
        End If
    End Sub

    Private Sub chkMacroPDFLastSegment_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMacroPDFLastSegment.CheckedChanged
        If OnStartUp = False Then
            Barcode.MacroPDFLastSegment = chkMacroPDFLastSegment.Checked
            PicBox.Image = Me.getImage
        End If
    End Sub

    Private Sub txtMacroPDFFileID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMacroPDFFileID.TextChanged
        If OnStartUp = False Then
            If txtMacroPDFFileID.Text <> "" Then
                ' The file ID is parsed as an Int32. Text that is not an integer restores the
                ' prior ID.
                Dim strBackup As String = Barcode.MacroPDFFileID.ToString
                Try
                    Barcode.MacroPDFFileID = Convert.ToInt32(txtMacroPDFFileID.Text)
                Catch
                    txtMacroPDFFileID.Text = strBackup
                End Try
            End If
            PicBox.Image = Me.getImage
        End If
    End Sub

    Private Sub txtMacroPDFSegmentIndex_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMacroPDFSegmentIndex.TextChanged
        If OnStartUp = False Then
            If txtMacroPDFSegmentIndex.Text <> "" Then
                Dim strBackup As String = Barcode.MacroPDFSegmentIndex.ToString
                Try
                    Barcode.MacroPDFSegmentIndex = Convert.ToInt32(txtMacroPDFSegmentIndex.Text)
                Catch
                    txtMacroPDFSegmentIndex.Text = strBackup
                End Try
            End If
            PicBox.Image = Me.getImage
        End If
    End Sub

    Private Sub txtXtoYRatio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXYRatio.TextChanged
        If OnStartUp = False Then
            If txtXYRatio.Text <> "" And txtXYRatio.Text <> "." Then
                Dim strBackup As String = Barcode.XtoYRatio.ToString
                Try
                    Barcode.XtoYRatio = Convert.ToDouble(txtXYRatio.Text)
                Catch
                    txtXYRatio.Text = strBackup
                End Try
            End If
            PicBox.Image = Me.getImage
        End If
    End Sub

#End Region

End Class
