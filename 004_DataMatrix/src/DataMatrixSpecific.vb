' Connects the Data Matrix controls of the generator form to the Barcode object. Two combo-box
' handlers turn the selected item's text into an encoding mode or a preferred format on Barcode.
' Each handler then rebuilds PicBox.Image through getImage, so the preview matches the new
' setting. Both handlers do nothing while OnStartUp is True, so that flag must be False before any
' selection change has an effect. Main is the entry point and shows the form's default instance.
Imports System
Imports IDAutomation
Imports IDAutomation.Windows
Imports IDAutomation.Windows.Forms


Public Class DataMatrixSpecific
    Inherits CommonImpementation


	''' <summary>
	''' Entry point: Application.Run starts the message loop on the Visual Basic default instance of
	''' this form and returns when that form closes.
	''' </summary>
	Public Shared Sub Main()
		Application.Run(DataMatrixSpecific)
	End Sub 'Main


	''' <summary>
	''' Maps the selected text to an EncodingModes value through separate If tests. The five strings
	''' are distinct, so at most one test matches. Text that matches none of them leaves
	''' EncodingMode as it was.
	''' </summary>
	Private Sub cboEncodingMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEncodingMode.SelectedIndexChanged
		' While OnStartUp is True the event is ignored entirely, so neither the barcode setting
		' nor the preview changes.
		If OnStartUp = False Then
			' SelectedItem must not be Nothing here, because ToString is called on it. For
			' example, choosing "C40" fails the ASCII and AUTO tests and then sets
			' EncodingModes.C40.
			If cboEncodingMode.SelectedItem.ToString = "ASCII" Then
				Barcode.EncodingMode = DataMatrixBarcode.EncodingModes.ASCII
			End If
			If cboEncodingMode.SelectedItem.ToString = "AUTO" Then
				Barcode.EncodingMode = DataMatrixBarcode.EncodingModes.AUTO
			End If
			If cboEncodingMode.SelectedItem.ToString = "C40" Then
				Barcode.EncodingMode = DataMatrixBarcode.EncodingModes.C40
			End If
			If cboEncodingMode.SelectedItem.ToString = "Text" Then
				Barcode.EncodingMode = DataMatrixBarcode.EncodingModes.Text
			End If
			If cboEncodingMode.SelectedItem.ToString = "Base256" Then
				Barcode.EncodingMode = DataMatrixBarcode.EncodingModes.Base256
			End If

			' The preview is rebuilt after every selection made outside startup, even when no
			' branch matched and the mode did not change.
			PicBox.Image = getImage()
		End If
	End Sub 'cboEncodingMode_SelectedIndexChanged


	''' <summary>
	''' Follows the same pattern as the encoding handler: the combo text is compared with each
	''' PreferredFormats name in turn, and the matching value is assigned.
	''' </summary>
	Private Sub cboPreferredFormat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPreferredFormat.SelectedIndexChanged
		If OnStartUp = False Then
			' Every test runs even after a match. For example, selecting "C16X48" passes through
			' all the earlier comparisons before the last one assigns PreferredFormats.C16X48.
			If cboPreferredFormat.SelectedItem.ToString = "Auto" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.Auto
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C10X10" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C10X10
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C12X12" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C12X12
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C14X14" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C14X14
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C16X16" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C16X16
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C18X18" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C18X18
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C20X20" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C20X20
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C22X22" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C22X22
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C24X24" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C24X24
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C26X26" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C26X26
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C32X32" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C32X32
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C36X36" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C36X36
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C40X40" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C40X40
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C44X44" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C44X44
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C48X48" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C48X48
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C52X52" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C52X52
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C64X64" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C64X64
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C72X72" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C72X72
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C80X80" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C80X80
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C88X88" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C88X88
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C96X96" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C96X96
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C104X104" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C104X104
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C120X120" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C120X120
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C132X132" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C132X132
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C144X144" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C144X144
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C8X18" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C8X18
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C8X32" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C8X32
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C12X26" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C12X26
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C12X36" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C12X36
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C16X36" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C16X36
			End If
			If cboPreferredFormat.SelectedItem.ToString = "C16X48" Then
				Barcode.PreferredFormat = DataMatrixBarcode.PreferredFormats.C16X48
			End If

			' The picture is refreshed from getImage after any selection, so a new PreferredFormat
			' shows up at once.
			PicBox.Image = getImage()
		End If
	End Sub 'cboPreferredFormat_SelectedIndexChanged

End Class
