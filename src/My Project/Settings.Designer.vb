Namespace My

    ''' <summary>
    ''' The label texts of the main window, in English and, under the same name with the suffix GR,
    ''' in Greek. All are application-scoped, so each value is its default.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Actual")> _
        Public ReadOnly Property ActualLabel() As String
            Get
                Return CType(Me("ActualLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Reference")> _
        Public ReadOnly Property ReferenceLabel() As String
            Get
                Return CType(Me("ReferenceLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Heating")> _
        Public ReadOnly Property HeatingLabel() As String
            Get
                Return CType(Me("HeatingLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Cooling")> _
        Public ReadOnly Property CoolingLabel() As String
            Get
                Return CType(Me("CoolingLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Auxiliary")> _
        Public ReadOnly Property AuxiliaryLabel() As String
            Get
                Return CType(Me("AuxiliaryLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Lighting")> _
        Public ReadOnly Property LightingLabel() As String
            Get
                Return CType(Me("LightingLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Hot Water")> _
        Public ReadOnly Property HotWaterLabel() As String
            Get
                Return CType(Me("HotWaterLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Total")> _
        Public ReadOnly Property TotalLabel() As String
            Get
                Return CType(Me("TotalLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Ref B-C")> _
        Public ReadOnly Property RefLabel() As String
            Get
                Return CType(Me("RefLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Actual")> _
        Public ReadOnly Property ActualRaitingLabel() As String
            Get
                Return CType(Me("ActualRaitingLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("EPC Label")> _
        Public ReadOnly Property EPCLabel() As String
            Get
                Return CType(Me("EPCLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("EPC Calculator")> _
        Public ReadOnly Property EPC_Calculator() As String
            Get
                Return CType(Me("EPC_Calculator"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("RES")> _
        Public ReadOnly Property RESLabel() As String
            Get
                Return CType(Me("RESLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Find .NCT")> _
        Public ReadOnly Property FindButton() As String
            Get
                Return CType(Me("FindButton"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Exit")> _
        Public ReadOnly Property ExitButton() As String
            Get
                Return CType(Me("ExitButton"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Export EPC")> _
        Public ReadOnly Property ExportReportButton() As String
            Get
                Return CType(Me("ExportReportButton"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("EPC Raiting")> _
        Public ReadOnly Property EPCresult() As String
            Get
                Return CType(Me("EPCresult"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Details")> _
        Public ReadOnly Property DetailsTabPage() As String
            Get
                Return CType(Me("DetailsTabPage"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("PLAN")> _
        Public ReadOnly Property PlanLabel() As String
            Get
                Return CType(Me("PlanLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("BLOCK")> _
        Public ReadOnly Property BlockLabel() As String
            Get
                Return CType(Me("BlockLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("PLOT")> _
        Public ReadOnly Property PlotLabel() As String
            Get
                Return CType(Me("PlotLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Project Name")> _
        Public ReadOnly Property ProjectNameLabel() As String
            Get
                Return CType(Me("ProjectNameLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Address")> _
        Public ReadOnly Property AddressLabel() As String
            Get
                Return CType(Me("AddressLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("P.O box")> _
        Public ReadOnly Property POBOXLabel() As String
            Get
                Return CType(Me("POBOXLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Municipality")> _
        Public ReadOnly Property MunicipalityLabel() As String
            Get
                Return CType(Me("MunicipalityLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("City")> _
        Public ReadOnly Property CityLabel() As String
            Get
                Return CType(Me("CityLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Project Complexity")> _
        Public ReadOnly Property ProjectComplexityLabel() As String
            Get
                Return CType(Me("ProjectComplexityLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Certification")> _
        Public ReadOnly Property CertificationLabel() As String
            Get
                Return CType(Me("CertificationLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Certificate Reg. Number")> _
        Public ReadOnly Property CertificateRegNumberLabel() As String
            Get
                Return CType(Me("CertificateRegNumberLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Issue Date")> _
        Public ReadOnly Property IssueDateLabel() As String
            Get
                Return CType(Me("IssueDateLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Valid Until")> _
        Public ReadOnly Property ValidUntilLabel() As String
            Get
                Return CType(Me("ValidUntilLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Assessor Name")> _
        Public ReadOnly Property AssessorNameLabel() As String
            Get
                Return CType(Me("AssessorNameLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Assessor Reg. Number")> _
        Public ReadOnly Property AssessorRegNumberLabel() As String
            Get
                Return CType(Me("AssessorRegNumberLabel"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Notes")> _
        Public ReadOnly Property NotesGroupBox() As String
            Get
                Return CType(Me("NotesGroupBox"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Πραγματικό")> _
        Public ReadOnly Property ActualLabelGR() As String
            Get
                Return CType(Me("ActualLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Αναφοράς")> _
        Public ReadOnly Property ReferenceLabelGR() As String
            Get
                Return CType(Me("ReferenceLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Θέρμανση")> _
        Public ReadOnly Property HeatingLabelGR() As String
            Get
                Return CType(Me("HeatingLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Ψύξη")> _
        Public ReadOnly Property CoolingLabelGR() As String
            Get
                Return CType(Me("CoolingLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Βοηθητικά")> _
        Public ReadOnly Property AuxiliaryLabelGR() As String
            Get
                Return CType(Me("AuxiliaryLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Φωτισμός")> _
        Public ReadOnly Property LightingLabelGR() As String
            Get
                Return CType(Me("LightingLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Ζεστό Νερό")> _
        Public ReadOnly Property HotWaterLabelGR() As String
            Get
                Return CType(Me("HotWaterLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Σύνολο")> _
        Public ReadOnly Property TotalLabelGR() As String
            Get
                Return CType(Me("TotalLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Αναφορά Β-Γ")> _
        Public ReadOnly Property RefLabelGR() As String
            Get
                Return CType(Me("RefLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Πραγματικό")> _
        Public ReadOnly Property ActualRaitingLabelGR() As String
            Get
                Return CType(Me("ActualRaitingLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Κατηγορία ΠΕΑ")> _
        Public ReadOnly Property EPCLabelGR() As String
            Get
                Return CType(Me("EPCLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Υπολογισμός ΠΕΑ")> _
        Public ReadOnly Property EPC_CalculatorGR() As String
            Get
                Return CType(Me("EPC_CalculatorGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("ΑΠΕ")> _
        Public ReadOnly Property RESLabelGR() As String
            Get
                Return CType(Me("RESLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Εύρεση .NCT")> _
        Public ReadOnly Property FindButtonGR() As String
            Get
                Return CType(Me("FindButtonGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Έξοδος")> _
        Public ReadOnly Property ExitButtonGR() As String
            Get
                Return CType(Me("ExitButtonGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Εξαγωγή ΠΕΑ")> _
        Public ReadOnly Property ExportReportButtonGR() As String
            Get
                Return CType(Me("ExportReportButtonGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Κατάταξη ΠΕΑ")> _
        Public ReadOnly Property EPCresultGR() As String
            Get
                Return CType(Me("EPCresultGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Στοιχεία")> _
        Public ReadOnly Property DetailsTabPageGR() As String
            Get
                Return CType(Me("DetailsTabPageGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("ΦΥΛΛΟ/ΣΧΕΔΙΟ")> _
        Public ReadOnly Property PlanLabelGR() As String
            Get
                Return CType(Me("PlanLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("ΤΜΗΜΑ")> _
        Public ReadOnly Property BlockLabelGR() As String
            Get
                Return CType(Me("BlockLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("ΤΕΜΑΧΙΟ")> _
        Public ReadOnly Property PlotLabelGR() As String
            Get
                Return CType(Me("PlotLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Όνομα Έργου")> _
        Public ReadOnly Property ProjectNameLabelGR() As String
            Get
                Return CType(Me("ProjectNameLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Διεύθυνση")> _
        Public ReadOnly Property AddressLabelGR() As String
            Get
                Return CType(Me("AddressLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Ταχ. Θυρίδα")> _
        Public ReadOnly Property POBOXLabelGR() As String
            Get
                Return CType(Me("POBOXLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Δήμος")> _
        Public ReadOnly Property MunicipalityLabelGR() As String
            Get
                Return CType(Me("MunicipalityLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Πόλη")> _
        Public ReadOnly Property CityLabelGR() As String
            Get
                Return CType(Me("CityLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Πολυπλοκότητα Έργου")> _
        Public ReadOnly Property ProjectComplexityLabelGR() As String
            Get
                Return CType(Me("ProjectComplexityLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Πιστοποίηση")> _
        Public ReadOnly Property CertificationLabelGR() As String
            Get
                Return CType(Me("CertificationLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Αρ. Μητρώου Πιστοποιητικού")> _
        Public ReadOnly Property CertificateRegNumberLabelGR() As String
            Get
                Return CType(Me("CertificateRegNumberLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Ημερομηνία Έκδοσης")> _
        Public ReadOnly Property IssueDateLabelGR() As String
            Get
                Return CType(Me("IssueDateLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Ισχύει Μέχρι")> _
        Public ReadOnly Property ValidUntilLabelGR() As String
            Get
                Return CType(Me("ValidUntilLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Όνομα Εμπειρογνώμονα")> _
        Public ReadOnly Property AssessorNameLabelGR() As String
            Get
                Return CType(Me("AssessorNameLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Αρ. Μητρώου Εμπειρογνώμονα")> _
        Public ReadOnly Property AssessorRegNumberLabelGR() As String
            Get
                Return CType(Me("AssessorRegNumberLabelGR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Σημειώσεις")> _
        Public ReadOnly Property NotesGroupBoxGR() As String
            Get
                Return CType(Me("NotesGroupBoxGR"), String)
            End Get
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Patch.My.MySettings
            Get
                Return Global.Patch.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
