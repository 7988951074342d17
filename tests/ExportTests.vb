''' <summary>
''' Exercises the Export EPC button end to end. Each export test writes a project with ProjectFiles,
''' opens it through Program as a user would, clicks export and then reads back the two files the
''' report stub writes beside the project: one for the English layout and one for the Greek. The
''' assertions match lines of the stub's text listing. They therefore check parameter values and the
''' Top, Width and suppression of placed report objects, not a rendered document. The last test uses
''' the Cached report classes directly inside a component container.
''' </summary>
Public Class ExportTests

    ''' <summary>
    ''' Loads the project, clicks "Export EPC" and returns the English and the Greek listing.
    ''' </summary>
    Private Shared Function Export(ByVal nct As String) As String()
        ' PerformClick runs the export handler before Click returns, so both files exist when they
        ' are read below.
        Using form = Program.Start()
            Program.Open(form, nct)
            Assert.Equal({"Finish"}, Program.Click(form.ExportReportButton))
        End Using
        ' The output names add _epc[epc] and _epc[epc_g] to the project name; despite the .pdf
        ' extension they hold the stub's text listing.
        Return {IO.File.ReadAllText(nct.Replace(".nct", "_epc[epc].pdf")), IO.File.ReadAllText(nct.Replace(".nct", "_epc[epc_g].pdf"))}
    End Function

    <Fact>
    Public Sub ExportWritesTheEnglishAndTheGreekCertificate()
        Dim reports = Export(ProjectFiles.Write())
        Dim english = reports(0), greek = reports(1)
        Assert.StartsWith("Layout: EPC_EN_CrystalReport1.rpt", english)
        ' The trailing vbLf is the listing's line end where Environment.NewLine is a line feed, so
        ' it makes the English value exactly the project name, while the Greek value below also
        ' carries the address lines.
        Assert.Contains("Parameter ProjectNameAndAddress: Villa" & vbLf, english)
        Assert.Contains("Parameter District: Ammochostos", english)
        Assert.Contains("Parameter Municipality: Agia Napa", english)
        Assert.Contains("Parameter Note: The total annual consumption of primary energy in the building is:100 kWh/m²/yr.", english)
        ' Pic1 is the actual 76.5 divided by the reference 100, the same 0.765 the form shows
        ' after loading.
        Assert.Contains("Parameter Pic1: 0.765", english)
        Assert.Contains("Parameter flag: 76" & vbLf, english)

        Assert.StartsWith("Layout: EPC_GR_CrystalReport1.rpt", greek)
        Assert.Contains("Parameter ProjectNameAndAddress: Villa" & vbCrLf & "Villa Block" & vbCrLf & "12 Sea Road", greek)
        ' The same location code 1 gives the district and municipality in Greek here.
        Assert.Contains("Parameter District: Αμμόχωστος", greek)
        Assert.Contains("Parameter Municipality: Αγία Νάπα", greek)
        Assert.Contains("Parameter ProjectComplexity: Κατοικία", greek)
        Assert.Contains("Parameter Certification: Μετά την Κατασκευή", greek)
        Assert.Contains("Parameter Note: Η συνολική ετήσια κατανάλωση πρωτογενούς ενέργειασ στο κτίριο είναι:100 kWh/m²/yr.", greek)
        For Each report In reports
            ' CO2 30: 6720 + 43 × 30 and 700 below it; RES bar 10000 × 23.5 / 76.5.
            Assert.Contains("Parameter Covalue: 30" & vbCrLf & "kgCO2/m²/yr", report)
            Assert.Contains("Object COPicture: Top 8010, Width 0, Suppressed False", report)
            Assert.Contains("Object Covalue: Top 8710, Width 0, Suppressed False", report)
            Assert.Contains("Object PictureSES: Top 0, Width 3072, Suppressed False", report)
        Next
    End Sub

    <Fact>
    Public Sub CO2Above120StaysAtItsFixedPlaceAndNoRESHidesTheBar()
        ' CO2 130 is above 120, and the all-zero sim line gives no PV or wind, so RES is 0.
        For Each report In Export(ProjectFiles.Write(co2:=130, sim:="Building,kWh/m2,0,0,0,0,0,0"))
            ' 11380 is below the 6720 + 43 × 120 = 11880 the formula would give at 120, so above
            ' 120 the picture keeps this place; Covalue stays 700 below it.
            Assert.Contains("Object COPicture: Top 11380, Width 0, Suppressed False", report)
            Assert.Contains("Object Covalue: Top 12080, Width 0, Suppressed False", report)
            ' With RES 0 the bar gets width 0 and is suppressed rather than drawn empty.
            Assert.Contains("Object PictureSES: Top 0, Width 0, Suppressed True", report)
        Next
    End Sub

    <Theory>
    <InlineData(297, "Palodeia", "Παλόδεια")>
    <InlineData(347, "Platanisteia", "Πλατανίστεια")>
    <InlineData(361, "Doros", "Δωρός")>
    Public Sub BothCertificatesNameThePlaceOfTheLocationCode(ByVal location As Integer, ByVal english As String, ByVal greek As String)
        Dim reports = Export(ProjectFiles.Write(location:=location))
        ' Appending the line end checks the whole value, so a longer name that begins with the
        ' expected one fails.
        Assert.Contains("Parameter Municipality: " & english & vbLf, reports(0))
        Assert.Contains("Parameter Municipality: " & greek & vbLf, reports(1))
    End Sub

    <Fact>
    Public Sub AFailedGreekExportIsShownAndTheExportFinishes()
        Dim nct = ProjectFiles.Write()
        ' A directory at the Greek output path makes the stub's File.WriteAllText throw
        ' UnauthorizedAccessException, while the English file can still be written.
        IO.Directory.CreateDirectory(nct.Replace(".nct", "_epc[epc_g].pdf"))
        Using form = Program.Start()
            Program.Open(form, nct)
            Dim messages = Program.Click(form.ExportReportButton)
            ' The exception text gets its own message box before Finish, so a failed Greek export
            ' neither stops the run nor skips the closing message.
            Assert.Equal(2, messages.Count)
            Assert.StartsWith("System.UnauthorizedAccessException", messages(0))
            Assert.Equal("Finish", messages(1))
            Assert.False(form.ProgressBar1.Visible)
        End Using
        Assert.StartsWith("Layout: EPC_EN_CrystalReport1.rpt", IO.File.ReadAllText(nct.Replace(".nct", "_epc[epc].pdf")))
    End Sub

    <Fact>
    Public Sub CachedComponentsCreateANewReportOfTheirOwnLayoutSitedLikeThem()
        Using container As New ComponentModel.Container()
            ' Adding to the container gives each component a Site, which CreateReport must pass on
            ' to the report it makes.
            For Each component As ComponentModel.Component In {New CachedEPC_EN_CrystalReport(), New CachedEPC_EN_CrystalReport1()}
                container.Add(component)
                Dim cached As CrystalDecisions.ReportSource.ICachedReport = component
                Dim report = cached.CreateReport()
                ' Each Cached class must create the report class of the same name without Cached,
                ' and a new instance on every call.
                Assert.Equal(component.GetType().Name.Replace("Cached", ""), report.GetType().Name)
                Assert.Same(component.Site, report.Site)
                Assert.NotSame(report, cached.CreateReport())
            Next
        End Using
    End Sub

End Class
