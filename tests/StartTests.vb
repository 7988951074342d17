''' <summary>
''' Checks the window's texts at start and after each language button, and that Exit closes the
''' window. Texts reads the current text of each named control, found anywhere in the control tree.
''' Greek reads the setting named after the control plus GR. The two arrays line up index by index,
''' so they can be compared whole.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' The form itself and the 33 controls whose texts the language buttons set.
    ''' </summary>
    Private Shared ReadOnly Names As String() = {
        "ActualLabel", "ReferenceLabel", "HeatingLabel", "CoolingLabel", "AuxiliaryLabel", "LightingLabel",
        "HotWaterLabel", "TotalLabel", "RefLabel", "ActualRaitingLabel", "EPCLabel", "EPC_Calculator", "RESLabel",
        "FindButton", "ExitButton", "ExportReportButton", "EPCresult", "DetailsTabPage", "PlanLabel", "BlockLabel",
        "PlotLabel", "ProjectNameLabel", "AddressLabel", "POBOXLabel", "MunicipalityLabel", "CityLabel",
        "ProjectComplexityLabel", "CertificationLabel", "CertificateRegNumberLabel", "IssueDateLabel",
        "ValidUntilLabel", "AssessorNameLabel", "AssessorRegNumberLabel", "NotesGroupBox"}

    Private Shared Function Texts(ByVal form As Form) As String()
        ' Single throws unless exactly one control bears the name, so a renamed or duplicated
        ' control fails the test.
        Return Names.Select(Function(name) If(name = form.Name, form, form.Controls.Find(name, True).Single()).Text).ToArray()
    End Function

    Private Shared Function Greek() As String()
        Return Names.Select(Function(name) CStr(Patch.My.MySettings.Default(name & "GR"))).ToArray()
    End Function

    <Fact>
    Public Sub StartShowsTheMainWindowInGreekWithExportDisabled()
        Using form = Program.Start()
            Assert.Equal("Θέρμανση", form.HeatingLabel.Text)
            Assert.Equal(Greek(), Texts(form))
            Assert.False(form.ExportReportButton.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ENSwitchesEveryLabelToTheDesignersEnglishAndΕΛBackToGreek()
        ' A form built with New and never started through Program keeps the designer's English
        ' texts, which is what EN must restore.
        Using form = Program.Start(), designed As New EPC_Calculator()
            Program.Click(form.ENButton)
            Assert.Equal(Texts(designed), Texts(form))
            ' No English text may equal any Greek setting, so EN must have replaced every one.
            Assert.Empty(Texts(form).Intersect(Greek()))
            Program.Click(form.GRButton)
            Assert.Equal(Greek(), Texts(form))
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' There is no Using here because Exit disposes the form itself.
        Dim form = Program.Start()
        Program.Click(form.ExitButton)
        Assert.True(form.IsDisposed)
    End Sub

End Class
