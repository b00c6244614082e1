Imports System.IO
Imports Xunit
Imports ZXing
Imports MaxiCode_Barcode_Image_Generator

''' <summary>
''' 003 MaxiCode: the shared jobs, its symbol settings, and the rules its jobs rest on. ZXing.Net's
''' MaxiCode reader gives modes 2 and 3 as postal code, country and class before the data, each
''' followed by a group separator; it reads modes 2 to 5.
''' </summary>
Public Class MaxiCodeJobs
    Inherits ProgramJobs

    Protected Overrides Function NewForm() As Form
        Return New MaxicodeSpecific()
    End Function

    Protected Overrides ReadOnly Property Program As String = "MaxiCodeBarcodeImageGenerator.exe"
    Protected Overrides ReadOnly Property Title As String = "Sample Barcode Works MaxiCode Barcode Image Generator Version 2010"
    Protected Overrides ReadOnly Property Symbology As BarcodeFormat = BarcodeFormat.MAXICODE
    Protected Overrides ReadOnly Property RegistryKey As String = "Software\IDAutomation.com\MaxicodeImageGenerator"
    Protected Overrides ReadOnly Property AboutTitle As String = "Examplesoft Image Generator"

    <Fact>
    Public Sub SymbolSettings_ModePostalCodeCountryAndClassReachTheSymbol()
        OnUi(Sub()
                 Dim form As Object = Started()
                 Part(form, "txtDataToEncode").Text = "MaxiCode"
                 Part(form, "cboEncodingMode").SelectedItem = "Mode3"
                 Part(form, "txtZipCode").Text = "B1050"
                 Part(form, "txtCountryCode").Text = "056"
                 Part(form, "txtServiceClass").Text = "999"
                 Assert.Equal("Mode3", Part(form, "Barcode").EncodingMode.ToString())
                 Assert.Equal("B1050 " & ChrW(29) & "056" & ChrW(29) & "999" & ChrW(29) & "MaxiCode", Preview(form))
                 Part(form, "cboEncodingMode").SelectedItem = "Mode5"
                 Assert.Equal("MaxiCode", Preview(form))
             End Sub)
    End Sub

    ''' <summary>
    ''' Each mode from the program's own command line, with data that needs code sets B to E: lower
    ''' case, punctuation, control and Latin-1 characters, written with the tilde.
    ''' </summary>
    <Theory>
    <InlineData("Mode2", "123456789", "840", "001")>
    <InlineData("Mode3", "B1050", "056", "999")>
    <InlineData("Mode4", "", "", "")>
    <InlineData("Mode5", "", "", "")>
    Public Sub CommandLine_SymbolsOfEachModeReadBack(ByVal mode As String, ByVal zip As String, ByVal country As String, ByVal service As String)
        OnUi(Sub()
                 Dim where As String = Folder()
                 Dim form As Object = Started()
                 SetPart(form, "CMDAPP", 1)
                 Part(form, "cboEncodingMode").SelectedItem = mode
                 Part(form, "txtZipCode").Text = zip
                 Part(form, "txtCountryCode").Text = country
                 Part(form, "txtServiceClass").Text = service
                 Invoke(form, "SaveXMLFile", Path.Combine(where, "set.xml"), False, False, False)
                 Assert.Equal(0, Run(Program, "LOADVALUES+set.xml+Sets~029a-e:{}~004~233~255+out.png", where, where))
                 Dim data As String = "Sets" & ChrW(29) & "a-e:{}" & ChrW(4) & ChrW(233) & ChrW(255)
                 If mode = "Mode2" OrElse mode = "Mode3" Then data = If(mode = "Mode3", zip & " ", zip) & ChrW(29) & country & ChrW(29) & service & ChrW(29) & data
                 Assert.Equal(data, Read(Path.Combine(where, "out.png"), Symbology))
             End Sub)
    End Sub

End Class
