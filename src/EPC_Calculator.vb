''' <summary>
''' Reads a building's energy rating from the chosen .nct project file, works out an actual primary
''' energy figure and a renewable share, grades the result with a letter, and exports English and
''' Greek certificates as PDF reports. FindButton_Click derives two companion file paths from the
''' chosen .nct and calls LoadFromNct only if both files exist. LoadFromNct opens the shared
''' connection and, while it is open, calls findHeatingSource and findHotwaterSource, then getSES,
''' which reads the _sim.csv file and also rewrites the actual total. Results are kept in the form's
''' text boxes and in the Greek string fields, and reportEn and reportGR read them back when
''' ExportReportButton is clicked; LoadFromNct enables that button at its end. The Load handler must
''' fill the lookup tables in locations and fuel before any file is opened.
''' </summary>
Public Class EPC_Calculator
    ''' <summary>
    ''' Path of the _sim.csv file beside the .nct. FindButton_Click sets it and getSES reads it.
    ''' </summary>
    Dim sourcePathInp As String
    ''' <summary>
    ''' Path of the _epc.inp file beside the .nct. findHeatingSource reopens it once per heating
    ''' system.
    ''' </summary>
    Dim sourcePathEPCInp As String
    ''' <summary>
    ''' Region and location name tables, keyed by the W_location value. The Load handler fills them.
    ''' </summary>
    Dim locations As New AllLocations
    ''' <summary>
    ''' Fuel factor table keyed by fuel type code. The Load handler fills it, and findHeatingSource
    ''' and findHotwaterSource both use it.
    ''' </summary>
    Dim fuel As New fuelSource
    ''' <summary>
    ''' Greek counterparts of the municipality, city, project type and certification text boxes.
    ''' LoadFromNct sets them and only reportGR reads them.
    ''' </summary>
    Dim MunicipalityGR As String
    Dim CityGR As String
    Dim ProjectComplexityGR As String
    Dim CertificationGR As String
    ''' <summary>
    ''' Connection shared by LoadFromNct and the two find functions. The find functions run their
    ''' queries on it, so they work only while LoadFromNct holds it open.
    ''' </summary>
    Dim con As OleDb.OleDbConnection

    ''' <summary>
    ''' Fills both tabs from the project file. It reads the first PROJECT_RATING row into the rating
    ''' boxes, builds the actual primary energy and its letter grade, then reads the first PROJECT
    ''' row for the project details. Last, it writes the notes text and enables export.
    ''' </summary>
    Private Sub LoadFromNct()
        ' The Jet provider opens the .nct as an Access-format database.
        con = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; data source=" + Me.SourcePathTextBox.Text)
        con.Open()
        Dim selectCmd As OleDb.OleDbCommand
        selectCmd = New OleDb.OleDbCommand("Select A_HEATING,A_COOLING,A_AUX,A_LIGHT,A_DHW,A_TOTAL,C_HEATING,C_COOLING,C_AUX,C_LIGHT,C_DHW,C_TOTAL,PEU_NOT,CO2_NOT,CO2_ACT FROM PROJECT_RATING", con)
        Dim reader As OleDb.OleDbDataReader
        reader = selectCmd.ExecuteReader()
        ' Only the first rating row is used. With no row, every rating box keeps its previous
        ' value.
        If reader.Read Then
            ' Any exception in this block, such as a parse failure or an error from the find
            ' functions, skips the remaining assignments and shows a message. The project details
            ' below are still read.
            Try
                Me.AHeatingTextBox.Text = reader.Item(0).ToString
                Me.ACoolingTextBox.Text = reader.Item(1).ToString
                Me.AAuxiliaryTextBox.Text = reader.Item(2).ToString
                Me.ALightingTextBox.Text = reader.Item(3).ToString
                Me.AHotWaterTextBox.Text = reader.Item(4).ToString
                Me.ATotalTextBox.Text = reader.Item(5).ToString


                ' The C_ columns fill the B boxes.
                Me.BHeatingTextBox.Text = reader.Item(6).ToString
                Me.BCoolingTextBox.Text = reader.Item(7).ToString
                Me.BAuxiliaryTextBox.Text = reader.Item(8).ToString
                Me.BLightingTextBox.Text = reader.Item(9).ToString
                Me.BHotWaterTextBox.Text = reader.Item(10).ToString
                Me.BTotalTextBox.Text = reader.Item(11).ToString

                ' PEU_NOT supplies the reference figure. The actual figure is computed below
                ' rather than read from a column.
                Me.kWhRefTextBox.Text = reader.Item(12).ToString
                ' Area-weighted primary heating per m² over the heating systems. It must run while
                ' con is open.
                Dim heating = findHeatingSource()
                ' Actual = heating + hot water × hot water fuel factor + (cooling + auxiliary +
                ' lighting) × 2.7. For example, heating 63.33, hot water 10 with factor 1.1, and 5
                ' + 2 + 8 for the other three give 63.33 + 11 + 40.5 = 114.83.
                Me.kWhActualTextBox.Text = Format(heating + Double.Parse(Me.AHotWaterTextBox.Text) * findHotwaterSource + (Double.Parse(Me.ACoolingTextBox.Text) + Double.Parse(Me.AAuxiliaryTextBox.Text) + Double.Parse(Me.ALightingTextBox.Text)) * 2.7, "0.00")
                ' getSES must run after the line above, because it subtracts its own share from
                ' the value now in kWhActualTextBox. When it returns "false", SESTextBox keeps
                ' whatever it held before.
                Dim SES As String = getSES()
                If SES <> "false" Then
                    Me.SESTextBox.Text = Format(Double.Parse(SES), "0.00")
                End If
                ' The ratio uses the actual value after getSES has reduced it. Continuing the
                ' example, a reduction of 8.1 gives 106.73 / 120 ≈ 0.889, which falls in the B
                ' band.
                Dim ratio As Double = Double.Parse(Me.kWhActualTextBox.Text) / Double.Parse(Me.kWhRefTextBox.Text)
                ' Bands are checked in rising order, so each ElseIf sees only ratios above the
                ' previous bound. The 0.51 bound is exclusive and the others are inclusive, so
                ' exactly 0.75 gives B+.
                If ratio < 0.51 Then
                    Me.kWhEpcLabelTextBox.Text = "A"
                ElseIf ratio <= 0.75 Then
                    Me.kWhEpcLabelTextBox.Text = "B+"
                ElseIf ratio <= 1.0 Then
                    Me.kWhEpcLabelTextBox.Text = "B"
                ElseIf ratio <= 1.5 Then
                    Me.kWhEpcLabelTextBox.Text = "C"
                ElseIf ratio <= 2.0 Then
                    Me.kWhEpcLabelTextBox.Text = "D"
                ElseIf ratio <= 2.5 Then
                    Me.kWhEpcLabelTextBox.Text = "E"
                ElseIf ratio <= 3.0 Then
                    Me.kWhEpcLabelTextBox.Text = "F"
                Else
                    Me.kWhEpcLabelTextBox.Text = "G"
                End If

                ' The CO2 reference and actual values are copied as stored, not calculated.
                Me.kgRefTextBox.Text = reader.Item(13).ToString
                Me.kgActualTextBox.Text = reader.Item(14).ToString
                ' kgEpcLabelTextBox receives the energy ratio to three decimals, not a CO2 value.
                ' Both reports pass it on as Pic1.
                Me.kgEpcLabelTextBox.Text = Format(ratio, "0.000")

                ' getSES stored an unformatted number, so this line restores two decimals.
                Me.kWhActualTextBox.Text = Format(Double.Parse(Me.kWhActualTextBox.Text), "0.00")

            Catch ex As Exception
                MsgBox("Please Save and Close iSbemcy", MsgBoxStyle.Critical, Nothing)
            End Try
        End If
        ' This second query reuses selectCmd and reader. Only the first PROJECT row is read.
        selectCmd = New OleDb.OleDbCommand("Select Project_name,B_address,B_pc,W_location,EPC_PROJ_COMPLEX, BR_STAGE,C_name, C_number, [B-PLAN], [B-BLOCK],[B-PLOT],B_address_0,B_address_cont1,B_address_cont2 FROM PROJECT", con)
        reader = selectCmd.ExecuteReader()
        If reader.Read Then
            Me.ProjectNameTextBox.Text = reader.Item(0).ToString
            ' The address lines are placed in the order B_address_0, B_address, B_address_cont1,
            ' B_address_cont2, one per line.
            Me.AddressTextBox.Text = reader.Item(11).ToString + vbCrLf + reader.Item(1).ToString + vbCrLf + reader.Item(12).ToString + vbCrLf + reader.Item(13).ToString
            Me.POboxTextBox.Text = reader.Item(2).ToString
            ' The same W_location value keys all four tables. English names go to the text boxes
            ' and Greek names go to fields for the Greek report.
            MunicipalityGR = locations.AllRegionGR(reader.Item(3).ToString())
            Me.MunicipalityTextBox.Text = locations.AllRegionEn(reader.Item(3).ToString())
            CityGR = locations.AllLocationsGR(reader.Item(3).ToString())
            Me.CityTextBox.Text = locations.AllLocationsEn(reader.Item(3).ToString())
            ' The column text is compared numerically with 1. Any other number, including 0, is
            ' treated as non-residential.
            If reader.Item(4).ToString = 1 Then
                Me.ProjectComplexityTextBox.Text = "Residential"
                ProjectComplexityGR = "Κατοικία"
            Else
                Me.ProjectComplexityTextBox.Text = "Non-residential"
                ProjectComplexityGR = "Μη Κατοικία"
            End If
            ' BR_STAGE follows the same rule: 1 gives before construction and anything else gives
            ' after.
            If reader.Item(5).ToString = 1 Then
                Me.CertificationTextBox.Text = "Before Construction"
                CertificationGR = "Πριν την Κατασκευή"
            Else
                Me.CertificationTextBox.Text = "After Construction"
                CertificationGR = "Μετά την Κατασκευή"
            End If
            Me.AssessorNameTextBox.Text = reader.Item(6).ToString
            Me.AssessorRegNumberTextBox.Text = reader.Item(7).ToString
            Me.PlanTextBox.Text = reader.Item(8).ToString
            Me.BlockTextBox.Text = reader.Item(9).ToString
            Me.PlotTextBox.Text = reader.Item(10).ToString

        End If
        reader.Close()
        con.Close()
        ' CInt rounds each figure separately, and the total is the sum of the rounded parts. For
        ' example, 106.73 and 12.6 give 107 + 13 = 120.
        Me.NotesTextBox.Text = "The total annual consumption of primary energy in the building is:" + (CInt(Double.Parse(kWhActualTextBox.Text)) + CInt(Double.Parse(SESTextBox.Text))).ToString + " kWh/m²/yr." + vbCrLf + "The energy consumption of conventional energy sources is: " + CInt(Double.Parse(kWhActualTextBox.Text)).ToString + " kWh/m²/yr" + vbCrLf + "and RES is:" + CInt(Double.Parse(SESTextBox.Text)).ToString + " kWh/m²/yr"
        ' Export becomes available only after a load reaches this point.
        ExportReportButton.Enabled = True
    End Sub


    ''' <summary>
    ''' Computes the area-weighted mean primary heating energy. For each HVAC-SYSTEM row with ID
    ''' above 10, it scans the _epc.inp file for the system's quoted name, reads the area and
    ''' KWH/M2-HEAT after it, and multiplies the heat figure by the fuel factor for HEAT_FUEL_TYPE.
    ''' For example, 100 m² at 50 with factor 1.1 and 50 m² at 80 with factor 1.0 give (5500 + 4000)
    ''' / 150 ≈ 63.33.
    ''' </summary>
    Public Function findHeatingSource()
        Dim selectCmd As OleDb.OleDbCommand
        selectCmd = New OleDb.OleDbCommand("Select ID, NAME,HEAT_FUEL_TYPE FROM [HVAC-SYSTEM] where ID>10", con)
        Dim reader As OleDb.OleDbDataReader
        reader = selectCmd.ExecuteReader()
        ' Running totals over the matched systems. A system whose name is not found adds nothing
        ' to either total.
        Dim totalArea As Double = 0
        Dim weightedSum As Double = 0
        ' Reset for every system so that each scan stops at its own first match.
        Dim searching = True
        While reader.Read
            ' Reopening the file for each database row restarts the scan from the top, so systems
            ' may appear in the file in any order.
            Using sr As New System.IO.StreamReader(sourcePathEPCInp)
                searching = True
                While sr.EndOfStream = False And searching
                    Dim line As String
                    line = sr.ReadLine()
                    ' These codes are turned into Greek letters, so that names stored this way in
                    ' the file can match the database NAME. The accented letters go first, so that
                    ' &65 is read as ώ before the χ line below can take the same code.
                    line = line.Replace("&58", "ά").Replace("&59", "έ").Replace("&60", "ή")
                    line = line.Replace("&61", "ί").Replace("&63", "ό").Replace("&64", "ύ").Replace("&65", "ώ")

                    line = line.Replace("&00", "α").Replace("&01", "β").Replace("&02", "γ")
                    line = line.Replace("&03", "δ").Replace("&04", "ε").Replace("&05", "ζ")
                    line = line.Replace("&06", "η").Replace("&07", "θ").Replace("&08", "ι")
                    line = line.Replace("&09", "κ").Replace("&10", "λ").Replace("&11", "μ")
                    line = line.Replace("&12", "ν").Replace("&13", "ξ").Replace("&14", "ο")
                    line = line.Replace("&15", "π").Replace("&16", "ρ").Replace("&17", "ς")
                    line = line.Replace("&18", "σ").Replace("&19", "τ").Replace("&20", "υ")
                    line = line.Replace("&21", "φ").Replace("&65", "χ").Replace("&22", "ψ").Replace("&23", "ω")

                    line = line.Replace("&24", "Α").Replace("&25", "Β").Replace("&26", "Γ")
                    line = line.Replace("&27", "Δ").Replace("&28", "Ε").Replace("&29", "Ζ")
                    line = line.Replace("&30", "Η").Replace("&31", "Θ").Replace("&32", "Ι")
                    line = line.Replace("&33", "Κ").Replace("&34", "Λ").Replace("&35", "Μ")
                    line = line.Replace("&36", "Ν").Replace("&37", "Ξ").Replace("&38", "Ο")
                    line = line.Replace("&39", "Π").Replace("&40", "Ρ").Replace("&41", "Σ")
                    line = line.Replace("&42", "Τ").Replace("&43", "Υ").Replace("&44", "Φ")
                    line = line.Replace("&45", "Χ").Replace("&46", "Ψ").Replace("&47", "Ω")

                    ' With quotes on both sides, the name matches only as a whole quoted string. A
                    ' name that is a prefix of another name therefore does not match it.
                    If (line.Contains("""" & reader.Item(1).ToString & """")) Then
                        Dim area As Double = 0
                        Dim primaryKwh As Double = 0
                        ' This relies on the file layout. AREA is the first line after the name,
                        ' and KWH/M2-HEAT is the seventh. A line in another form makes
                        ' Double.Parse throw.
                        area = Double.Parse(sr.ReadLine().Replace("=", "").Replace("AREA", "").Trim)
                        sr.ReadLine()
                        sr.ReadLine()
                        sr.ReadLine()
                        sr.ReadLine()
                        sr.ReadLine()
                        Dim localKwh = Double.Parse(sr.ReadLine().Replace("=", "").Replace("KWH/M2-HEAT", "").Trim)
                        ' The factor comes from the fuel table filled in the Load handler, keyed
                        ' by the stored HEAT_FUEL_TYPE.
                        Dim factor = fuel.source(reader.Item(2))
                        primaryKwh = localKwh * factor
                        ' Ends the line loop for this system, so later entries with the same name
                        ' are ignored.
                        searching = False
                        totalArea = totalArea + area
                        weightedSum = weightedSum + (primaryKwh * area)
                    End If
                End While
                sr.Close()
            End Using
        End While
        reader.Close()
        ' When no system matches, both sums are 0 and the division yields Double.NaN.
        Return weightedSum / totalArea
    End Function
    ''' <summary>
    ''' Returns a fuel factor for hot water, not an energy value; LoadFromNct multiplies it by the
    ''' hot water figure. Only the first DHW-GENERATOR row with ID above 10 is used.
    ''' </summary>
    Public Function findHotwaterSource()
        Dim selectCmd As OleDb.OleDbCommand
        selectCmd = New OleDb.OleDbCommand("Select [HEAT-GEN-TYPE],[FUEL-TYPE] FROM [DHW-GENERATOR] where ID>10", con)
        Dim reader As OleDb.OleDbDataReader
        reader = selectCmd.ExecuteReader()
        reader.Read()
        Dim factor As Object = 0
        Dim generatorType = reader.Item(0)
        ' Generator type 11 takes its fuel from the first heating system's HEAT_FUEL_TYPE. Any
        ' other type uses its own FUEL-TYPE column.
        If generatorType = 11 Then
            selectCmd = New OleDb.OleDbCommand("Select HEAT_FUEL_TYPE FROM [HVAC-SYSTEM] where ID>10", con)
            reader = selectCmd.ExecuteReader()
            reader.Read()
            factor = fuel.source(reader.Item(0))
        Else
            factor = fuel.source(reader.Item(1))
        End If
        reader.Close()
        Return factor
    End Function

    ''' <summary>
    ''' Reads the _sim.csv file and uses the first line containing "kWh/m2". It returns field 7 /
    ''' 3.6 + field 4 × 2.7 as a Double. As a side effect, it lowers kWhActualTextBox by field 4 ×
    ''' 2.7, which moves that part from the conventional figure into the renewable one. With field 4
    ''' = 3 and field 7 = 16.2, it returns 4.5 + 8.1 = 12.6 and takes 8.1 off the actual value.
    ''' </summary>
    Public Function getSES()
        Try
            Using sr As New System.IO.StreamReader(sourcePathInp)
                While sr.EndOfStream = False
                    Dim line As String
                    line = sr.ReadLine()
                    If line.Contains("kWh/m2") Then
                        ' Fields are counted from 0 after splitting on commas. A line with fewer
                        ' than eight fields throws and ends up in the Catch.
                        Me.kWhActualTextBox.Text = Double.Parse(Me.kWhActualTextBox.Text) - Double.Parse(line.Split(","c)(4).Trim()) * 2.7
                        Return Double.Parse(line.Split(","c)(7).Trim()) / 3.6 + Double.Parse(line.Split(","c)(4).Trim()) * 2.7
                    End If
                End While
            End Using
        Catch ex As Exception
            ' A missing file, a short line or an unparsable number all lead here and return the
            ' string "false".
            MsgBox("Please Calculate EPC ", MsgBoxStyle.Critical, Nothing)
            Return "false"
        End Try
        ' Reached only when the file has no "kWh/m2" line.
        MsgBox("Please Calculate EPC ", MsgBoxStyle.Critical, Nothing)
        Return "false"
    End Function
    ''' <summary>
    ''' Sets the progress bar range that the export steps use. It then derives the two companion
    ''' files by replacing ".nct" in the chosen path.
    ''' </summary>
    Private Sub FindButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindButton.Click
        Me.ProgressBar1.Minimum = 0
        Me.ProgressBar1.Maximum = 10
        If Me.NctOpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.SourcePathTextBox.Text = Me.NctOpenFileDialog.FileName
            sourcePathInp = Me.SourcePathTextBox.Text.Replace(".nct", "_sim.csv")
            sourcePathEPCInp = Me.SourcePathTextBox.Text.Replace(".nct", "_epc.inp")
            ' getSES and findHeatingSource read both companion files, so both must exist before
            ' LoadFromNct runs. Otherwise the path box is cleared and nothing loads.
            If System.IO.File.Exists(sourcePathInp) And System.IO.File.Exists(sourcePathEPCInp) Then
                LoadFromNct()
            Else
                MsgBox("Please Calculate EPC ", MsgBoxStyle.Critical, Nothing)
                Me.SourcePathTextBox.Text = ""
            End If

        End If
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the lookup tables that LoadFromNct needs, then sets the Greek captions, so the form
    ''' opens in Greek.
    ''' </summary>
    Private Sub EPC_Calculator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        locations.InitAllLocationsEn()
        locations.InitAllRegionEn()
        locations.InitAllLocationsGR()
        locations.InitAllRegionGR()
        fuel.Initfuel()
        Me.ActualLabel.Text = My.Settings.ActualLabelGR
        Me.ReferenceLabel.Text = My.Settings.ReferenceLabelGR
        Me.HeatingLabel.Text = My.Settings.HeatingLabelGR
        Me.CoolingLabel.Text = My.Settings.CoolingLabelGR
        Me.AuxiliaryLabel.Text = My.Settings.AuxiliaryLabelGR
        Me.LightingLabel.Text = My.Settings.LightingLabelGR
        Me.HotWaterLabel.Text = My.Settings.HotWaterLabelGR
        Me.TotalLabel.Text = My.Settings.TotalLabelGR
        Me.RefLabel.Text = My.Settings.RefLabelGR
        Me.ActualRaitingLabel.Text = My.Settings.ActualRaitingLabelGR
        Me.EPCLabel.Text = My.Settings.EPCLabelGR
        Me.Text = My.Settings.EPC_CalculatorGR
        Me.RESLabel.Text = My.Settings.RESLabelGR
        Me.FindButton.Text = My.Settings.FindButtonGR
        Me.ExitButton.Text = My.Settings.ExitButtonGR
        Me.ExportReportButton.Text = My.Settings.ExportReportButtonGR
        Me.EPCresult.Text = My.Settings.EPCresultGR
        Me.DetailsTabPage.Text = My.Settings.DetailsTabPageGR
        Me.PlanLabel.Text = My.Settings.PlanLabelGR
        Me.BlockLabel.Text = My.Settings.BlockLabelGR
        Me.PlotLabel.Text = My.Settings.PlotLabelGR
        Me.ProjectNameLabel.Text = My.Settings.ProjectNameLabelGR
        Me.AddressLabel.Text = My.Settings.AddressLabelGR
        Me.POBOXLabel.Text = My.Settings.POBOXLabelGR
        Me.MunicipalityLabel.Text = My.Settings.MunicipalityLabelGR
        Me.CityLabel.Text = My.Settings.CityLabelGR
        Me.ProjectComplexityLabel.Text = My.Settings.ProjectComplexityLabelGR
        Me.CertificationLabel.Text = My.Settings.CertificationLabelGR
        Me.CertificateRegNumberLabel.Text = My.Settings.CertificateRegNumberLabelGR
        Me.IssueDateLabel.Text = My.Settings.IssueDateLabelGR
        Me.ValidUntilLabel.Text = My.Settings.ValidUntilLabelGR
        Me.AssessorNameLabel.Text = My.Settings.AssessorNameLabelGR
        Me.AssessorRegNumberLabel.Text = My.Settings.AssessorRegNumberLabelGR
        Me.NotesGroupBox.Text = My.Settings.NotesGroupBoxGR

    End Sub

    ''' <summary>
    ''' Runs reportEn, then reportGR, and the bar steps through the values each report sets, ending
    ''' at 10. A failed export shows its error, but the next report still runs.
    ''' </summary>
    Private Sub ExportReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportReportButton.Click
        Me.ProgressBar1.Visible = True
        Me.ProgressBar1.Value = 1

        reportEn()
        Me.ProgressBar1.Value = 5
        reportGR()
        Me.ProgressBar1.Value = 10
        MsgBox("Finish", MsgBoxStyle.OkOnly, Nothing)
        Me.ProgressBar1.Visible = False

    End Sub


    ''' <summary>
    ''' Switches the captions only. Text box contents are not changed.
    ''' </summary>
    Private Sub ENButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ENButton.Click


        Me.ActualLabel.Text = My.Settings.ActualLabel
        Me.ReferenceLabel.Text = My.Settings.ReferenceLabel
        Me.HeatingLabel.Text = My.Settings.HeatingLabel
        Me.CoolingLabel.Text = My.Settings.CoolingLabel
        Me.AuxiliaryLabel.Text = My.Settings.AuxiliaryLabel
        Me.LightingLabel.Text = My.Settings.LightingLabel
        Me.HotWaterLabel.Text = My.Settings.HotWaterLabel
        Me.TotalLabel.Text = My.Settings.TotalLabel
        Me.RefLabel.Text = My.Settings.RefLabel
        Me.ActualRaitingLabel.Text = My.Settings.ActualRaitingLabel
        Me.EPCLabel.Text = My.Settings.EPCLabel
        Me.Text = My.Settings.EPC_Calculator
        Me.RESLabel.Text = My.Settings.RESLabel
        Me.FindButton.Text = My.Settings.FindButton
        Me.ExitButton.Text = My.Settings.ExitButton
        Me.ExportReportButton.Text = My.Settings.ExportReportButton
        Me.EPCresult.Text = My.Settings.EPCresult
        Me.DetailsTabPage.Text = My.Settings.DetailsTabPage
        Me.PlanLabel.Text = My.Settings.PlanLabel
        Me.BlockLabel.Text = My.Settings.BlockLabel
        Me.PlotLabel.Text = My.Settings.PlotLabel
        Me.ProjectNameLabel.Text = My.Settings.ProjectNameLabel
        Me.AddressLabel.Text = My.Settings.AddressLabel
        Me.POBOXLabel.Text = My.Settings.POBOXLabel
        Me.MunicipalityLabel.Text = My.Settings.MunicipalityLabel
        Me.CityLabel.Text = My.Settings.CityLabel
        Me.ProjectComplexityLabel.Text = My.Settings.ProjectComplexityLabel
        Me.CertificationLabel.Text = My.Settings.CertificationLabel
        Me.CertificateRegNumberLabel.Text = My.Settings.CertificateRegNumberLabel
        Me.IssueDateLabel.Text = My.Settings.IssueDateLabel
        Me.ValidUntilLabel.Text = My.Settings.ValidUntilLabel
        Me.AssessorNameLabel.Text = My.Settings.AssessorNameLabel
        Me.AssessorRegNumberLabel.Text = My.Settings.AssessorRegNumberLabel
        Me.NotesGroupBox.Text = My.Settings.NotesGroupBox

    End Sub

    ''' <summary>
    ''' Restores the Greek captions that the Load handler sets.
    ''' </summary>
    Private Sub GRButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GRButton.Click
        Me.ActualLabel.Text = My.Settings.ActualLabelGR
        Me.ReferenceLabel.Text = My.Settings.ReferenceLabelGR
        Me.HeatingLabel.Text = My.Settings.HeatingLabelGR
        Me.CoolingLabel.Text = My.Settings.CoolingLabelGR
        Me.AuxiliaryLabel.Text = My.Settings.AuxiliaryLabelGR
        Me.LightingLabel.Text = My.Settings.LightingLabelGR
        Me.HotWaterLabel.Text = My.Settings.HotWaterLabelGR
        Me.TotalLabel.Text = My.Settings.TotalLabelGR
        Me.RefLabel.Text = My.Settings.RefLabelGR
        Me.ActualRaitingLabel.Text = My.Settings.ActualRaitingLabelGR
        Me.EPCLabel.Text = My.Settings.EPCLabelGR
        Me.Text = My.Settings.EPC_CalculatorGR
        Me.RESLabel.Text = My.Settings.RESLabelGR
        Me.FindButton.Text = My.Settings.FindButtonGR
        Me.ExitButton.Text = My.Settings.ExitButtonGR
        Me.ExportReportButton.Text = My.Settings.ExportReportButtonGR
        Me.EPCresult.Text = My.Settings.EPCresultGR
        Me.DetailsTabPage.Text = My.Settings.DetailsTabPageGR
        Me.PlanLabel.Text = My.Settings.PlanLabelGR
        Me.BlockLabel.Text = My.Settings.BlockLabelGR
        Me.PlotLabel.Text = My.Settings.PlotLabelGR
        Me.ProjectNameLabel.Text = My.Settings.ProjectNameLabelGR
        Me.AddressLabel.Text = My.Settings.AddressLabelGR
        Me.POBOXLabel.Text = My.Settings.POBOXLabelGR
        Me.MunicipalityLabel.Text = My.Settings.MunicipalityLabelGR
        Me.CityLabel.Text = My.Settings.CityLabelGR
        Me.ProjectComplexityLabel.Text = My.Settings.ProjectComplexityLabelGR
        Me.CertificationLabel.Text = My.Settings.CertificationLabelGR
        Me.CertificateRegNumberLabel.Text = My.Settings.CertificateRegNumberLabelGR
        Me.IssueDateLabel.Text = My.Settings.IssueDateLabelGR
        Me.ValidUntilLabel.Text = My.Settings.ValidUntilLabelGR
        Me.AssessorNameLabel.Text = My.Settings.AssessorNameLabelGR
        Me.AssessorRegNumberLabel.Text = My.Settings.AssessorRegNumberLabelGR
        Me.NotesGroupBox.Text = My.Settings.NotesGroupBoxGR

    End Sub

    ''' <summary>
    ''' Builds the English certificate from the text boxes. It exports the certificate as a PDF
    ''' beside the .nct, named by replacing ".nct" with "_epc[epc].pdf".
    ''' </summary>
    Private Sub reportEn()
        Dim cryRpt As New EPC_EN_CrystalReport1
        cryRpt.Section3.ReportObjects("COPicture").Top = 6720
        ' The CO2 marker moves down 43 units per kg, and the value always sits 700 below the
        ' picture. For example, 50 kg puts the picture at 6720 + 2150 = 8870 and the value at
        ' 9570. Above 120, both are fixed at 11380 and 12080.
        If Double.Parse(kgActualTextBox.Text) > 120 Then
            cryRpt.Section3.ReportObjects("COPicture").Top = 11380
            cryRpt.Section3.ReportObjects("Covalue").Top = 12080
        Else
            cryRpt.Section3.ReportObjects("COPicture").Top = 6720 + Double.Parse(kgActualTextBox.Text) * 43
            cryRpt.Section3.ReportObjects("Covalue").Top = 7420 + Double.Parse(kgActualTextBox.Text) * 43
        End If
        Me.ProgressBar1.Value = 2
        cryRpt.SetParameterValue("ProjectNameAndAddress", ProjectNameTextBox.Text)
        cryRpt.SetParameterValue("address", AddressTextBox.Text)
        cryRpt.SetParameterValue("PO_BOX", POboxTextBox.Text)
        cryRpt.SetParameterValue("District", MunicipalityTextBox.Text)
        cryRpt.SetParameterValue("Municipality", CityTextBox.Text)
        cryRpt.SetParameterValue("ProjectComplexity", ProjectComplexityTextBox.Text)
        cryRpt.SetParameterValue("Certification", CertificationTextBox.Text)
        ' Passes fixed text in place of a certificate number.
        cryRpt.SetParameterValue("CertificateRegNumber", "<none set>")
        cryRpt.SetParameterValue("IssueDate", Date.Today)
        ' Validity runs ten years from the day of export.
        cryRpt.SetParameterValue("ValidDate", Date.Today.AddYears(10))
        Me.ProgressBar1.Value = 3
        cryRpt.SetParameterValue("AssessorName", AssessorNameTextBox.Text)
        cryRpt.SetParameterValue("AssessorReg", AssessorRegNumberTextBox.Text)
        cryRpt.SetParameterValue("SHPL", PlanTextBox.Text)
        cryRpt.SetParameterValue("Block", BlockTextBox.Text)
        cryRpt.SetParameterValue("PLOT", PlotTextBox.Text)

        cryRpt.SetParameterValue("Covalue", kgActualTextBox.Text + vbCrLf + "kgCO2/m²/yr")
        cryRpt.SetParameterValue("Pic1", Double.Parse(kgEpcLabelTextBox.Text))
        ' The renewable bar width scales with SES over the reduced actual value, for example 10000
        ' × 12.6 / 106.73 ≈ 1180.5. A zero width hides the picture instead.
        Dim SESWidth = 10000 * (Double.Parse(SESTextBox.Text) / Double.Parse(Me.kWhActualTextBox.Text))
        If SESWidth = 0 Then
            cryRpt.Section3.ReportObjects("PictureSES").ObjectFormat.EnableSuppress = True
        Else

            cryRpt.Section3.ReportObjects("PictureSES").Width = SESWidth
        End If
        Me.ProgressBar1.Value = 4
        cryRpt.SetParameterValue("Note", "The total annual consumption of primary energy in the building is:" + (CInt(Double.Parse(kWhActualTextBox.Text)) + CInt(Double.Parse(SESTextBox.Text))).ToString + " kWh/m²/yr." + vbCrLf + "The energy consumption of conventional energy sources is: " + CInt(Double.Parse(kWhActualTextBox.Text)).ToString + " kWh/m²/yr" + vbCrLf + "and RES is:" + CInt(Double.Parse(SESTextBox.Text)).ToString + " kWh/m²/yr")
        ' CInt on the text rounds to a whole number, so "106.73" gives 107.
        cryRpt.SetParameterValue("flag", CInt(Me.kWhActualTextBox.Text))
        Dim crDiskFileDestinationOptions As New CrystalDecisions.Shared.DiskFileDestinationOptions()
        Dim crExportOptions As CrystalDecisions.Shared.ExportOptions
        Dim crFormatTypeOptions1 As New CrystalDecisions.Shared.PdfRtfWordFormatOptions()
        With crDiskFileDestinationOptions
            .DiskFileName = Me.SourcePathTextBox.Text.Replace(".nct", "_epc[epc].pdf")
        End With

        ' Only export failures are caught and shown here. Parse errors earlier in the method are
        ' not.
        Try
            crExportOptions = cryRpt.ExportOptions
            With crExportOptions

                .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                .DestinationOptions = crDiskFileDestinationOptions
                .FormatOptions = crFormatTypeOptions1
            End With
            cryRpt.Export()

        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try


    End Sub

    ''' <summary>
    ''' Greek counterpart of reportEn with the same layout rules. It uses the Greek fields set in
    ''' LoadFromNct and writes "_epc[epc_g].pdf".
    ''' </summary>
    Private Sub reportGR()
        Dim cryRpt As New EPC_GR_CrystalReport1
        Me.ProgressBar1.Value = 6

        cryRpt.Section3.ReportObjects("COPicture").Top = 6720
        If Double.Parse(kgActualTextBox.Text) > 120 Then
            cryRpt.Section3.ReportObjects("COPicture").Top = 11380
            cryRpt.Section3.ReportObjects("Covalue").Top = 12080
        Else
            cryRpt.Section3.ReportObjects("COPicture").Top = 6720 + Double.Parse(kgActualTextBox.Text) * 43
            cryRpt.Section3.ReportObjects("Covalue").Top = 7420 + Double.Parse(kgActualTextBox.Text) * 43
        End If

        ' Unlike reportEn, this report puts the address under the project name in the same
        ' parameter.
        cryRpt.SetParameterValue("ProjectNameAndAddress", ProjectNameTextBox.Text + vbCrLf + AddressTextBox.Text)
        cryRpt.SetParameterValue("address", AddressTextBox.Text)
        cryRpt.SetParameterValue("PO_BOX", POboxTextBox.Text)
        cryRpt.SetParameterValue("District", MunicipalityGR)
        cryRpt.SetParameterValue("Municipality", CityGR)
        cryRpt.SetParameterValue("ProjectComplexity", ProjectComplexityGR)
        cryRpt.SetParameterValue("Certification", CertificationGR)
        cryRpt.SetParameterValue("CertificateRegNumber", "<none set>")
        cryRpt.SetParameterValue("IssueDate", Date.Today)
        cryRpt.SetParameterValue("ValidDate", Date.Today.AddYears(10))

        Me.ProgressBar1.Value = 7
        cryRpt.SetParameterValue("AssessorName", AssessorNameTextBox.Text)
        cryRpt.SetParameterValue("AssessorReg", AssessorRegNumberTextBox.Text)
        cryRpt.SetParameterValue("SHPL", PlanTextBox.Text)
        cryRpt.SetParameterValue("Block", BlockTextBox.Text)
        cryRpt.SetParameterValue("PLOT", PlotTextBox.Text)

        cryRpt.SetParameterValue("Covalue", kgActualTextBox.Text + vbCrLf + "kgCO2/m²/yr")
        cryRpt.SetParameterValue("Pic1", Double.Parse(kgEpcLabelTextBox.Text))

        Dim SESWidth = 10000 * (Double.Parse(SESTextBox.Text) / Double.Parse(Me.kWhActualTextBox.Text))
        If SESWidth = 0 Then
            cryRpt.Section3.ReportObjects("PictureSES").ObjectFormat.EnableSuppress = True
        Else

            cryRpt.Section3.ReportObjects("PictureSES").Width = SESWidth
        End If
        Me.ProgressBar1.Value = 8
        ' Uses the same per-figure rounding as the English note, with Greek text.
        cryRpt.SetParameterValue("Note", "Η συνολική ετήσια κατανάλωση πρωτογενούς ενέργειασ στο κτίριο είναι:" + (CInt(Double.Parse(kWhActualTextBox.Text)) + CInt(Double.Parse(SESTextBox.Text))).ToString + " kWh/m²/yr." + vbCrLf + "Η κατανάλωση ενέργειας από συμβατικές πηγές είναι:" + CInt(Double.Parse(kWhActualTextBox.Text)).ToString + " kWh/m²/yr" + vbCrLf + "και από ΑΠΕ είναι:" + CInt(Double.Parse(SESTextBox.Text)).ToString + " kWh/m²/yr")
        cryRpt.SetParameterValue("flag", CInt(Me.kWhActualTextBox.Text))
        Dim crDiskFileDestinationOptions As New CrystalDecisions.Shared.DiskFileDestinationOptions()
        Dim crExportOptions As CrystalDecisions.Shared.ExportOptions
        Dim crFormatTypeOptions1 As New CrystalDecisions.Shared.PdfRtfWordFormatOptions()
        With crDiskFileDestinationOptions
            .DiskFileName = Me.SourcePathTextBox.Text.Replace(".nct", "_epc[epc_g].pdf")
        End With
        crExportOptions = cryRpt.ExportOptions
        With crExportOptions
            .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
            .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
            .DestinationOptions = crDiskFileDestinationOptions
            .FormatOptions = crFormatTypeOptions1
        End With
        Me.ProgressBar1.Value = 9
        ' Only the export call is inside the Try; setting the options above is not.
        Try
            cryRpt.Export()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

End Class
