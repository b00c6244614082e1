' A form of Aztec-specific options. Each handler copies one control's value into the shared
' Barcode object and redraws the preview by assigning getImage() to PicBox. Every handler returns
' at once while OnStartUp is True, so changes made then neither touch Barcode nor redraw.
Imports IDAutomation.Windows.Forms

Public Class AztecSpecificMethods
    Inherits CommonImpementation

    <STAThread()> _
    Public Shared Sub Main()
        ' Runs the message loop on the default instance of this form from My.Forms.
        Application.Run(My.Forms.AztecSpecificMethods)
    End Sub

    Private Sub cboEncodingMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEncodingMode.SelectedIndexChanged

        If OnStartUp = True Then Exit Sub

        ' The match is on the item's display text. An item other than these four strings leaves
        ' EncodingMode unchanged, but the image is still regenerated.
        If cboEncodingMode.SelectedItem.ToString = "Auto" Then
            Barcode.EncodingMode = IDAutomation.Windows.Forms.AztecBarcode.EncodingModes.Auto
        End If
        If cboEncodingMode.SelectedItem.ToString = "Byte" Then
            Barcode.EncodingMode = IDAutomation.Windows.Forms.AztecBarcode.EncodingModes.Byte
        End If
        If cboEncodingMode.SelectedItem.ToString = "Text" Then
            Barcode.EncodingMode = IDAutomation.Windows.Forms.AztecBarcode.EncodingModes.Text
        End If
        If cboEncodingMode.SelectedItem.ToString = "Numeric" Then
            Barcode.EncodingMode = IDAutomation.Windows.Forms.AztecBarcode.EncodingModes.Numeric
        End If
        PicBox.Image = getImage()

    End Sub

    Private Sub txtMessageAppend_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMessageAppend.TextChanged

        If OnStartUp = True Then Exit Sub

        Barcode.MessageAppend = txtMessageAppend.Text
        PicBox.Image = getImage()

    End Sub

    Private Sub txtNumberOfSymbols_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumberOfSymbols.TextChanged

        If OnStartUp = True Then Exit Sub

        ' An empty box maps to 1 symbol. Otherwise Val reads the leading number, so "3x" gives 3
        ' and "x" gives 0.
        If txtNumberOfSymbols.TextLength = 0 Then
            Barcode.NumberOfSymbols = 1
        Else
            Barcode.NumberOfSymbols = Val(txtNumberOfSymbols.Text)
        End If

        PicBox.Image = getImage()

    End Sub

    Private Sub ReaderInitialization_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkReaderInitialization.CheckedChanged

        If OnStartUp = True Then Exit Sub

        Barcode.readerInitialization = chkReaderInitialization.Checked
        PicBox.Image = getImage()

    End Sub

End Class
