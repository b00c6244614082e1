Imports Xunit
Imports ZXing
Imports Aztec

''' <summary>001 Aztec: the shared jobs, its symbol settings, and the rules of its own boxes.</summary>
Public Class AztecJobs
    Inherits MeasuredJobs

    ''' <summary>
    ''' The form that the inherited jobs build and drive through this override.
    ''' </summary>
    Protected Overrides Function NewForm() As Form
        Return New AztecSpecificMethods()
    End Function

    Protected Overrides ReadOnly Property Program As String = "Aztec.exe"
    Protected Overrides ReadOnly Property Title As String = "Example Barcode Co. Aztec Image Generator Version 2010"
    ''' <summary>
    ''' Symbology is the format that ZXing.Net is told to look for when a job reads a symbol back.
    ''' </summary>
    Protected Overrides ReadOnly Property Symbology As BarcodeFormat = BarcodeFormat.AZTEC
    Protected Overrides ReadOnly Property RegistryKey As String = "Software\IDAutomation.com\AztecImageGenerator"
    Protected Overrides ReadOnly Property AboutTitle As String = "Examplesoft Image Generator"

    <Fact>
    Public Sub SymbolSettings_EncodingModeMessageAppendSymbolsAndReaderInitializationReachBarcode()
        ' Each box is changed on the form, then its value is read back from the late-bound Barcode
        ' control. The enum is compared through ToString, and the other values are converted with
        ' CStr, CInt and CBool.
        OnUi(Sub()
                 Dim form As Object = Started()
                 Part(form, "cboEncodingMode").SelectedItem = "Numeric"
                 Part(form, "txtMessageAppend").Text = "APPEND"
                 Part(form, "txtNumberOfSymbols").Text = "3"
                 Part(form, "chkReaderInitialization").Checked = True
                 Dim barcode As Object = Part(form, "Barcode")
                 Assert.Equal("Numeric", barcode.EncodingMode.ToString())
                 Assert.Equal("APPEND", CStr(barcode.MessageAppend))
                 Assert.Equal(3, CInt(barcode.NumberOfSymbols))
                 Assert.True(CBool(barcode.readerInitialization))
                 ' The symbol must still read back as the same text once all these settings are
                 ' applied.
                 Assert.Equal("Example Barcode Co.", Preview(form))
             End Sub)
    End Sub

    ''' <summary>An empty box means one symbol; Val reads the leading number, so "x" gives 0.</summary>
    <Theory>
    <InlineData("", 1)>
    <InlineData("3x", 3)>
    Public Sub NumberOfSymbols_TextGivesTheCount(ByVal text As String, ByVal count As Integer)
        OnUi(Sub()
                 Dim form As Object = Started()
                 ' Putting 5 in first makes each case a change away from a count above 1. A result
                 ' of 1 for the empty box therefore cannot be a value left over from before.
                 Part(form, "txtNumberOfSymbols").Text = "5"
                 Part(form, "txtNumberOfSymbols").Text = text
                 ' For "3x" the count is the leading 3, and for "" it is 1.
                 Assert.Equal(count, CInt(Part(form, "Barcode").NumberOfSymbols))
             End Sub)
    End Sub

End Class
