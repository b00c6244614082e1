' Windows Forms window that edits a MaxiCode barcode and previews it. Each handler copies one
' control's value onto the Barcode object, then replaces PicBox.Image with a fresh getImage()
' result, so the preview follows every edit.
Imports IDAutomation.Windows.Forms.Maxicode

Public Class MaxicodeSpecific
    Inherits CommonImpementation

    ''' <summary>
    ''' STAThread is required for the Windows Forms message loop; Run shows the default My.Forms
    ''' instance of this form.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(My.Forms.MaxicodeSpecific)
    End Sub

#Region "Methods"

    Private Sub cboEncodingMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEncodingMode.SelectedIndexChanged
        ' Matches the item's text exactly and case-sensitively; an item other than Mode2 to Mode6
        ' leaves EncodingMode unchanged but still redraws.
        If cboEncodingMode.SelectedItem.ToString = "Mode2" Then
            Barcode.EncodingMode = EncodingModes.Mode2
        End If
        If cboEncodingMode.SelectedItem.ToString = "Mode3" Then
            Barcode.EncodingMode = EncodingModes.Mode3
        End If
        If cboEncodingMode.SelectedItem.ToString = "Mode4" Then
            Barcode.EncodingMode = EncodingModes.Mode4
        End If
        If cboEncodingMode.SelectedItem.ToString = "Mode5" Then
            Barcode.EncodingMode = EncodingModes.Mode5
        End If
        If cboEncodingMode.SelectedItem.ToString = "Mode6" Then
            Barcode.EncodingMode = EncodingModes.Mode6
        End If
        PicBox.Image = getImage()
    End Sub

    Private Sub txtCountryCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCountryCode.TextChanged
        ' Runs on every keystroke, so partial text reaches the barcode before each redraw.
        Barcode.CountryCode = txtCountryCode.Text
        PicBox.Image = getImage()
    End Sub

    Private Sub txtServiceClass_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtServiceClass.TextChanged
        Barcode.ServiceClass = txtServiceClass.Text
        PicBox.Image = getImage()
    End Sub

    Private Sub txtZipCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZipCode.TextChanged
        Barcode.ZipCode = txtZipCode.Text
        PicBox.Image = getImage()
    End Sub
#End Region
End Class
