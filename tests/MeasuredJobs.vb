Imports Xunit

''' <summary>
''' The jobs of the programs whose symbols have square modules (001, 002, 004): the shared ones and the
''' X dimension and margin boxes, which are always in centimetres.
''' </summary>
Public MustInherit Class MeasuredJobs
    Inherits ProgramJobs

    ''' <summary>Values from above 0 to below 7 reach Barcode, 0 clears a margin, others leave it.</summary>
    <Fact>
    Public Sub Measurements_XDimensionAndMarginsReachBarcodeInCentimetres()
        OnUi(Sub()
                 Dim form As Object = Started()
                 Dim before As Size = Part(form, "PicBox").Image.Size
                 Part(form, "txtXCM").Text = "0.1"
                 Part(form, "txtLeftMargin").Text = "0.5"
                 Part(form, "txtTopMargin").Text = "1"
                 Assert.Equal(0.1, CDbl(Part(form, "Barcode").XDimensionCM), 4)
                 Assert.Equal(0.5, CDbl(Part(form, "Barcode").LeftMarginCM), 4)
                 Assert.Equal(1, CDbl(Part(form, "Barcode").TopMarginCM), 4)
                 Assert.True(Part(form, "PicBox").Image.Height > before.Height + 2 / 2.54 * 96 - 2)
                 Click(form, "mnuSetToInches_Click")
                 Part(form, "txtLeftMargin").Text = "8"
                 Assert.Equal(0.5, CDbl(Part(form, "Barcode").LeftMarginCM), 4)
                 Part(form, "txtTopMargin").Text = "0"
                 Assert.Equal(0, CDbl(Part(form, "Barcode").TopMarginCM))
             End Sub)
    End Sub

End Class
