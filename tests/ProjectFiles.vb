Imports Mono.Data.Sqlite

''' <summary>
''' Writes a project in a new temporary folder as the program reads it: house.nct (here an SQLite
''' database), house_sim.csv and house_epc.inp. Returns the path of the .nct.
''' Heating is (100 × 11 × 2.7 + 50 × 36 × 1.1) / 150 = 33 from the two systems with ID &gt; 10;
''' hot water 15 × 1.1 (its own fuel) or 15 × 2.7 (type 11: the first system's fuel); cooling,
''' auxiliary and lighting (5 + 2 + 8) × 2.7 = 40.5. The default _sim.csv line takes 5 × 2.7 off
''' and gives RES 36 / 3.6 + 5 × 2.7 = 23.5, so the actual primary energy is 76.5.
''' </summary>
Friend Module ProjectFiles

    Public Const SimLine As String = "Building,kWh/m2,0,0,5,0,0,36"

    Public Function Write(Optional ByVal reference As Double = 100, Optional ByVal co2 As Double = 30,
                          Optional ByVal hotWaterType As Integer = 1, Optional ByVal sim As String = SimLine,
                          Optional ByVal location As Integer = 1) As String
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim nct = IO.Path.Combine(folder, "house.nct")
        Using connection As New SqliteConnection("Data Source=" & nct)
            connection.Open()
            Insert(connection, "PROJECT_RATING (A_HEATING, A_COOLING, A_AUX, A_LIGHT, A_DHW, A_TOTAL, C_HEATING, C_COOLING, C_AUX, C_LIGHT, C_DHW, C_TOTAL, PEU_NOT, CO2_NOT, CO2_ACT)",
                   33, 5, 2, 8, 15, 63, 30, 4, 2, 6, 12, 54, reference, 40, co2)
            Insert(connection, "PROJECT (Project_name, B_address, B_pc, W_location, EPC_PROJ_COMPLEX, BR_STAGE, C_name, C_number, [B-PLAN], [B-BLOCK], [B-PLOT], B_address_0, B_address_cont1, B_address_cont2)",
                   "Villa", "12 Sea Road", "5330", location, 1, 2, "A. Assessor", "A-17", "34/12", "5", "220", "Villa Block", "Agia Napa", "Cyprus")
            Insert(connection, "[HVAC-SYSTEM] (ID, NAME, HEAT_FUEL_TYPE)", 5, "Old", 13)
            Insert(connection, "[HVAC-SYSTEM] (ID, NAME, HEAT_FUEL_TYPE)", 11, "Αβώ", 10)
            Insert(connection, "[HVAC-SYSTEM] (ID, NAME, HEAT_FUEL_TYPE)", 12, "Sys2", 1)
            Insert(connection, "[DHW-GENERATOR] (ID, [HEAT-GEN-TYPE], [FUEL-TYPE])", 11, hotWaterType, 1)
        End Using
        IO.File.WriteAllText(nct.Replace(".nct", "_sim.csv"), "Name,Unit,a,b,PV,c,d,Wind" & vbCrLf & sim & vbCrLf)
        ' The first system's name is written in the file's letter codes.
        IO.File.WriteAllText(nct.Replace(".nct", "_epc.inp"), Block("""Old""", 1000, 999) & Block("""&24&01&65""", 100, 11) & Block("""Sys2""", 50, 36))
        Return nct
    End Function

    Private Function Block(ByVal name As String, ByVal area As Double, ByVal heating As Double) As String
        Return name & " = HVAC-SYSTEM" & vbCrLf & "   AREA = " & area & vbCrLf &
               "   TYPE = X" & vbCrLf & "   A = 1" & vbCrLf & "   B = 1" & vbCrLf & "   C = 1" & vbCrLf & "   D = 1" & vbCrLf &
               "   KWH/M2-HEAT = " & heating & vbCrLf
    End Function

    Private Sub Insert(ByVal connection As SqliteConnection, ByVal table As String, ByVal ParamArray values() As Object)
        Using create As New SqliteCommand("CREATE TABLE IF NOT EXISTS " & table, connection)
            create.ExecuteNonQuery()
        End Using
        Dim names = Enumerable.Range(0, values.Length).Select(Function(i) "@p" & i).ToArray()
        Using command As New SqliteCommand("INSERT INTO " & table & " VALUES (" & String.Join(", ", names) & ")", connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue(names(i), values(i))
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

End Module
