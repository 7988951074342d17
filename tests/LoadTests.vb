''' <summary>
''' Checks what Find .NCT loads from a project written by ProjectFiles. The tests cover each figure
''' and text on both tabs, the EPC band at the edges of its ratio, the fuel used for hot water and
''' the message when results are missing. Each test starts a fresh form through Program and opens
''' the project through the file dialog, taking the same path a user does.
''' </summary>
Public Class LoadTests

    <Fact>
    Public Sub FindNctFillsBothTabsAndEnablesExport()
        Using form = Program.Start()
            Dim nct = ProjectFiles.Write()
            ' An empty list means no message box opened while loading.
            Assert.Empty(Program.Open(form, nct))
            Assert.Equal(nct, form.SourcePathTextBox.Text)
            Assert.Equal("15", form.AHotWaterTextBox.Text)
            Assert.Equal("54", form.BTotalTextBox.Text)
            ' AHotWaterTextBox and BTotalTextBox show the stored A_DHW and C_TOTAL as written,
            ' while the computed actual and RES figures carry two decimals.
            Assert.Equal("76.50", form.kWhActualTextBox.Text)
            Assert.Equal("100", form.kWhRefTextBox.Text)
            Assert.Equal("23.50", form.SESTextBox.Text)
            ' 76.5 / 100 = 0.765 lies between 0.51 and 1, which gives band B; the same ratio fills
            ' kgEpcLabelTextBox.
            Assert.Equal("B", form.kWhEpcLabelTextBox.Text)
            Assert.Equal("0.765", form.kgEpcLabelTextBox.Text)
            Assert.Equal("30", form.kgActualTextBox.Text)
            Assert.Equal("40", form.kgRefTextBox.Text)
            Assert.Equal("Villa", form.ProjectNameTextBox.Text)
            ' The address joins B_address_0, B_address, B_address_cont1 and B_address_cont2 with
            ' CR LF. Location code 1 gives district Ammochostos and city Agia Napa, complex 1
            ' gives Residential, and stage 2 gives After Construction.
            Assert.Equal("Villa Block" & vbCrLf & "12 Sea Road" & vbCrLf & "Agia Napa" & vbCrLf & "Cyprus", form.AddressTextBox.Text)
            Assert.Equal("5330", form.POboxTextBox.Text)
            Assert.Equal("Ammochostos", form.MunicipalityTextBox.Text)
            Assert.Equal("Agia Napa", form.CityTextBox.Text)
            Assert.Equal("Residential", form.ProjectComplexityTextBox.Text)
            Assert.Equal("After Construction", form.CertificationTextBox.Text)
            Assert.Equal("A. Assessor", form.AssessorNameTextBox.Text)
            Assert.Equal("A-17", form.AssessorRegNumberTextBox.Text)
            Assert.Equal("34/12", form.PlanTextBox.Text)
            Assert.Equal("5", form.BlockTextBox.Text)
            Assert.Equal("220", form.PlotTextBox.Text)
            ' 76.5 and 23.5 round half to even, to 76 and 24.
            Assert.Equal("The total annual consumption of primary energy in the building is:100 kWh/m²/yr." & vbCrLf &
                         "The energy consumption of conventional energy sources is: 76 kWh/m²/yr" & vbCrLf &
                         "and RES is:24 kWh/m²/yr", form.NotesTextBox.Text)
            Assert.True(form.ExportReportButton.Enabled)
        End Using
    End Sub

    ' 76.5 / 150 is exactly 0.51 and 76.5 / 76.5 exactly 1.0.
    <Theory>
    <InlineData(153.0, "A")>
    <InlineData(150.0, "B+")>
    <InlineData(76.5, "B")>
    <InlineData(76.0, "C")>
    Public Sub BandEdgesAreStrictAt051AndInclusiveAt1(ByVal reference As Double, ByVal band As String)
        Using form = Program.Start()
            Program.Open(form, ProjectFiles.Write(reference))
            ' 153 gives 0.5, band A; 150 gives exactly 0.51, already B+; 76.5 gives exactly 1.0,
            ' still B; 76 gives about 1.007, band C.
            Assert.Equal(band, form.kWhEpcLabelTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HotWaterGeneratorType11TakesTheFirstHeatingSystemsFuel()
        Using form = Program.Start()
            Program.Open(form, ProjectFiles.Write(hotWaterType:=11))
            ' Hot water 15 × 2.7 instead of 15 × 1.1: 76.5 + 24 = 100.5.
            Assert.Equal("100.50", form.kWhActualTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MissingOrUncalculatedResultsAskToCalculateTheEpc()
        Using form = Program.Start()
            Dim nct = ProjectFiles.Write()
            ' Deleting only the _epc.inp is enough to count as not calculated, and the path box
            ' stays empty, so nothing was loaded.
            IO.File.Delete(nct.Replace(".nct", "_epc.inp"))
            Assert.Equal({"Please Calculate EPC "}, Program.Open(form, nct))
            Assert.Equal("", form.SourcePathTextBox.Text)

            ' With no earlier RES to keep, the notes that follow fail to parse it.
            Dim messages As New List(Of String)
            ' A sim line whose unit is kWh rather than kWh/m2 gives the same message;
            ' Record.Exception absorbs the failure that follows so the message list can still be
            ' checked.
            Record.Exception(Sub() Program.Open(form, ProjectFiles.Write(sim:="Building,kWh,0,0,5,0,0,36"), messages))
            Assert.Equal({"Please Calculate EPC "}, messages)
            ' Export stays disabled after both failed loads.
            Assert.False(form.ExportReportButton.Enabled)
        End Using
    End Sub

End Class
