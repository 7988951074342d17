<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EPC_Calculator
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SourcePathTextBox = New System.Windows.Forms.TextBox
        Me.FindButton = New System.Windows.Forms.Button
        Me.ExitButton = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.ExportReportButton = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.kgEpcLabelTextBox = New System.Windows.Forms.TextBox
        Me.kWhEpcLabelTextBox = New System.Windows.Forms.TextBox
        Me.kWhActualTextBox = New System.Windows.Forms.TextBox
        Me.kgRefTextBox = New System.Windows.Forms.TextBox
        Me.kWhRefTextBox = New System.Windows.Forms.TextBox
        Me.EPCLabel = New System.Windows.Forms.Label
        Me.ActualRaitingLabel = New System.Windows.Forms.Label
        Me.RefLabel = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.kWh_m2_yrLabel = New System.Windows.Forms.Label
        Me.kgActualTextBox = New System.Windows.Forms.TextBox
        Me.RESLabel = New System.Windows.Forms.Label
        Me.SESTextBox = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.ALightingTextBox = New System.Windows.Forms.TextBox
        Me.BAuxiliaryTextBox = New System.Windows.Forms.TextBox
        Me.AAuxiliaryTextBox = New System.Windows.Forms.TextBox
        Me.ACoolingTextBox = New System.Windows.Forms.TextBox
        Me.BHeatingTextBox = New System.Windows.Forms.TextBox
        Me.AHeatingTextBox = New System.Windows.Forms.TextBox
        Me.AuxiliaryLabel = New System.Windows.Forms.Label
        Me.CoolingLabel = New System.Windows.Forms.Label
        Me.HeatingLabel = New System.Windows.Forms.Label
        Me.ReferenceLabel = New System.Windows.Forms.Label
        Me.ActualLabel = New System.Windows.Forms.Label
        Me.LightingLabel = New System.Windows.Forms.Label
        Me.HotWaterLabel = New System.Windows.Forms.Label
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.BCoolingTextBox = New System.Windows.Forms.TextBox
        Me.BLightingTextBox = New System.Windows.Forms.TextBox
        Me.AHotWaterTextBox = New System.Windows.Forms.TextBox
        Me.BHotWaterTextBox = New System.Windows.Forms.TextBox
        Me.ATotalTextBox = New System.Windows.Forms.TextBox
        Me.BTotalTextBox = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.NctOpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.TabControlResult = New System.Windows.Forms.TabControl
        Me.EPCresult = New System.Windows.Forms.TabPage
        Me.DetailsTabPage = New System.Windows.Forms.TabPage
        Me.PlotLabel = New System.Windows.Forms.Label
        Me.BlockLabel = New System.Windows.Forms.Label
        Me.PlanLabel = New System.Windows.Forms.Label
        Me.PlotTextBox = New System.Windows.Forms.TextBox
        Me.BlockTextBox = New System.Windows.Forms.TextBox
        Me.PlanTextBox = New System.Windows.Forms.TextBox
        Me.NotesGroupBox = New System.Windows.Forms.GroupBox
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.AssessorRegNumberTextBox = New System.Windows.Forms.TextBox
        Me.AssessorNameTextBox = New System.Windows.Forms.TextBox
        Me.ValidUntilTextBox = New System.Windows.Forms.TextBox
        Me.IssueDateTextBox = New System.Windows.Forms.TextBox
        Me.CertificateRegTextBox = New System.Windows.Forms.TextBox
        Me.CertificationTextBox = New System.Windows.Forms.TextBox
        Me.ProjectComplexityTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.MunicipalityTextBox = New System.Windows.Forms.TextBox
        Me.POboxTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.ProjectNameLabel = New System.Windows.Forms.Label
        Me.AddressLabel = New System.Windows.Forms.Label
        Me.POBOXLabel = New System.Windows.Forms.Label
        Me.MunicipalityLabel = New System.Windows.Forms.Label
        Me.CityLabel = New System.Windows.Forms.Label
        Me.ProjectComplexityLabel = New System.Windows.Forms.Label
        Me.CertificationLabel = New System.Windows.Forms.Label
        Me.CertificateRegNumberLabel = New System.Windows.Forms.Label
        Me.IssueDateLabel = New System.Windows.Forms.Label
        Me.ValidUntilLabel = New System.Windows.Forms.Label
        Me.AssessorNameLabel = New System.Windows.Forms.Label
        Me.AssessorRegNumberLabel = New System.Windows.Forms.Label
        Me.ProjectNameTextBox = New System.Windows.Forms.TextBox
        Me.GRButton = New System.Windows.Forms.Button
        Me.ENButton = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TabControlResult.SuspendLayout()
        Me.EPCresult.SuspendLayout()
        Me.DetailsTabPage.SuspendLayout()
        Me.NotesGroupBox.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'SourcePathTextBox
        '
        Me.SourcePathTextBox.Enabled = False
        Me.SourcePathTextBox.Location = New System.Drawing.Point(133, 16)
        Me.SourcePathTextBox.Multiline = True
        Me.SourcePathTextBox.Name = "SourcePathTextBox"
        Me.SourcePathTextBox.Size = New System.Drawing.Size(545, 32)
        Me.SourcePathTextBox.TabIndex = 0
        '
        'FindButton
        '
        Me.FindButton.Location = New System.Drawing.Point(6, 16)
        Me.FindButton.Name = "FindButton"
        Me.FindButton.Size = New System.Drawing.Size(121, 32)
        Me.FindButton.TabIndex = 1
        Me.FindButton.Text = "Find .NCT"
        Me.FindButton.UseVisualStyleBackColor = True
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(496, 15)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(172, 66)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "Exit"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.ExportReportButton)
        Me.GroupBox1.Controls.Add(Me.ExitButton)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 313)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(688, 90)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(7, 15)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(304, 66)
        Me.ProgressBar1.TabIndex = 10
        Me.ProgressBar1.Visible = False
        '
        'ExportReportButton
        '
        Me.ExportReportButton.Enabled = False
        Me.ExportReportButton.Location = New System.Drawing.Point(317, 15)
        Me.ExportReportButton.Name = "ExportReportButton"
        Me.ExportReportButton.Size = New System.Drawing.Size(172, 66)
        Me.ExportReportButton.TabIndex = 9
        Me.ExportReportButton.Text = "Export EPC"
        Me.ExportReportButton.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SourcePathTextBox)
        Me.GroupBox2.Controls.Add(Me.FindButton)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 23)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(688, 54)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 94)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(688, 199)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 7
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.80418!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.80418!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.32637!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.06527!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.kgEpcLabelTextBox, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.kWhEpcLabelTextBox, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.kWhActualTextBox, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.kgRefTextBox, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.kWhRefTextBox, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.EPCLabel, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.ActualRaitingLabel, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RefLabel, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.kWh_m2_yrLabel, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.kgActualTextBox, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.RESLabel, 5, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.SESTextBox, 6, 1)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(6, 103)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(672, 90)
        Me.TableLayoutPanel3.TabIndex = 5
        '
        'kgEpcLabelTextBox
        '
        Me.kgEpcLabelTextBox.BackColor = System.Drawing.Color.White
        Me.kgEpcLabelTextBox.Enabled = False
        Me.kgEpcLabelTextBox.Location = New System.Drawing.Point(226, 63)
        Me.kgEpcLabelTextBox.Name = "kgEpcLabelTextBox"
        Me.kgEpcLabelTextBox.ReadOnly = True
        Me.kgEpcLabelTextBox.Size = New System.Drawing.Size(68, 20)
        Me.kgEpcLabelTextBox.TabIndex = 6
        Me.kgEpcLabelTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'kWhEpcLabelTextBox
        '
        Me.kWhEpcLabelTextBox.BackColor = System.Drawing.Color.White
        Me.kWhEpcLabelTextBox.Enabled = False
        Me.kWhEpcLabelTextBox.Location = New System.Drawing.Point(226, 33)
        Me.kWhEpcLabelTextBox.Name = "kWhEpcLabelTextBox"
        Me.kWhEpcLabelTextBox.ReadOnly = True
        Me.kWhEpcLabelTextBox.Size = New System.Drawing.Size(68, 20)
        Me.kWhEpcLabelTextBox.TabIndex = 6
        Me.kWhEpcLabelTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'kWhActualTextBox
        '
        Me.kWhActualTextBox.BackColor = System.Drawing.Color.White
        Me.kWhActualTextBox.Enabled = False
        Me.kWhActualTextBox.Location = New System.Drawing.Point(151, 33)
        Me.kWhActualTextBox.Name = "kWhActualTextBox"
        Me.kWhActualTextBox.ReadOnly = True
        Me.kWhActualTextBox.Size = New System.Drawing.Size(69, 20)
        Me.kWhActualTextBox.TabIndex = 6
        Me.kWhActualTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'kgRefTextBox
        '
        Me.kgRefTextBox.BackColor = System.Drawing.Color.White
        Me.kgRefTextBox.Enabled = False
        Me.kgRefTextBox.Location = New System.Drawing.Point(77, 63)
        Me.kgRefTextBox.Name = "kgRefTextBox"
        Me.kgRefTextBox.ReadOnly = True
        Me.kgRefTextBox.Size = New System.Drawing.Size(68, 20)
        Me.kgRefTextBox.TabIndex = 6
        Me.kgRefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'kWhRefTextBox
        '
        Me.kWhRefTextBox.BackColor = System.Drawing.Color.White
        Me.kWhRefTextBox.Enabled = False
        Me.kWhRefTextBox.Location = New System.Drawing.Point(77, 33)
        Me.kWhRefTextBox.Name = "kWhRefTextBox"
        Me.kWhRefTextBox.ReadOnly = True
        Me.kWhRefTextBox.Size = New System.Drawing.Size(68, 20)
        Me.kWhRefTextBox.TabIndex = 5
        Me.kWhRefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EPCLabel
        '
        Me.EPCLabel.AutoSize = True
        Me.EPCLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EPCLabel.Location = New System.Drawing.Point(226, 0)
        Me.EPCLabel.Name = "EPCLabel"
        Me.EPCLabel.Size = New System.Drawing.Size(68, 30)
        Me.EPCLabel.TabIndex = 7
        Me.EPCLabel.Text = "EPC Label"
        Me.EPCLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ActualRaitingLabel
        '
        Me.ActualRaitingLabel.AutoSize = True
        Me.ActualRaitingLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ActualRaitingLabel.Location = New System.Drawing.Point(151, 0)
        Me.ActualRaitingLabel.Name = "ActualRaitingLabel"
        Me.ActualRaitingLabel.Size = New System.Drawing.Size(69, 30)
        Me.ActualRaitingLabel.TabIndex = 5
        Me.ActualRaitingLabel.Text = "Actual"
        Me.ActualRaitingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RefLabel
        '
        Me.RefLabel.AutoSize = True
        Me.RefLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RefLabel.Location = New System.Drawing.Point(77, 0)
        Me.RefLabel.Name = "RefLabel"
        Me.RefLabel.Size = New System.Drawing.Size(68, 30)
        Me.RefLabel.TabIndex = 6
        Me.RefLabel.Text = "Ref B-C"
        Me.RefLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Location = New System.Drawing.Point(3, 60)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 30)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "kgCO2/m2/yr"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kWh_m2_yrLabel
        '
        Me.kWh_m2_yrLabel.AutoSize = True
        Me.kWh_m2_yrLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.kWh_m2_yrLabel.Location = New System.Drawing.Point(3, 30)
        Me.kWh_m2_yrLabel.Name = "kWh_m2_yrLabel"
        Me.kWh_m2_yrLabel.Size = New System.Drawing.Size(68, 30)
        Me.kWh_m2_yrLabel.TabIndex = 0
        Me.kWh_m2_yrLabel.Text = "kWh/m2/yr"
        Me.kWh_m2_yrLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kgActualTextBox
        '
        Me.kgActualTextBox.BackColor = System.Drawing.Color.White
        Me.kgActualTextBox.Enabled = False
        Me.kgActualTextBox.Location = New System.Drawing.Point(151, 63)
        Me.kgActualTextBox.Name = "kgActualTextBox"
        Me.kgActualTextBox.ReadOnly = True
        Me.kgActualTextBox.Size = New System.Drawing.Size(69, 20)
        Me.kgActualTextBox.TabIndex = 11
        Me.kgActualTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RESLabel
        '
        Me.RESLabel.AutoSize = True
        Me.RESLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RESLabel.Location = New System.Drawing.Point(398, 30)
        Me.RESLabel.Name = "RESLabel"
        Me.RESLabel.Size = New System.Drawing.Size(89, 30)
        Me.RESLabel.TabIndex = 12
        Me.RESLabel.Text = "RES"
        Me.RESLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SESTextBox
        '
        Me.SESTextBox.BackColor = System.Drawing.Color.White
        Me.SESTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SESTextBox.Enabled = False
        Me.SESTextBox.Location = New System.Drawing.Point(493, 33)
        Me.SESTextBox.Name = "SESTextBox"
        Me.SESTextBox.ReadOnly = True
        Me.SESTextBox.Size = New System.Drawing.Size(176, 20)
        Me.SESTextBox.TabIndex = 13
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.Controls.Add(Me.ALightingTextBox, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BAuxiliaryTextBox, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.AAuxiliaryTextBox, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ACoolingTextBox, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BHeatingTextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.AHeatingTextBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.AuxiliaryLabel, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CoolingLabel, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.HeatingLabel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ReferenceLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ActualLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LightingLabel, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.HotWaterLabel, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TotalLabel, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BCoolingTextBox, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BLightingTextBox, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.AHotWaterTextBox, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BHotWaterTextBox, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ATotalTextBox, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BTotalTextBox, 6, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 14)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(672, 83)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'ALightingTextBox
        '
        Me.ALightingTextBox.BackColor = System.Drawing.Color.White
        Me.ALightingTextBox.Enabled = False
        Me.ALightingTextBox.Location = New System.Drawing.Point(386, 30)
        Me.ALightingTextBox.Name = "ALightingTextBox"
        Me.ALightingTextBox.ReadOnly = True
        Me.ALightingTextBox.Size = New System.Drawing.Size(90, 20)
        Me.ALightingTextBox.TabIndex = 6
        Me.ALightingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BAuxiliaryTextBox
        '
        Me.BAuxiliaryTextBox.BackColor = System.Drawing.Color.White
        Me.BAuxiliaryTextBox.Enabled = False
        Me.BAuxiliaryTextBox.Location = New System.Drawing.Point(290, 57)
        Me.BAuxiliaryTextBox.Name = "BAuxiliaryTextBox"
        Me.BAuxiliaryTextBox.ReadOnly = True
        Me.BAuxiliaryTextBox.Size = New System.Drawing.Size(90, 20)
        Me.BAuxiliaryTextBox.TabIndex = 6
        Me.BAuxiliaryTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AAuxiliaryTextBox
        '
        Me.AAuxiliaryTextBox.BackColor = System.Drawing.Color.White
        Me.AAuxiliaryTextBox.Enabled = False
        Me.AAuxiliaryTextBox.Location = New System.Drawing.Point(290, 30)
        Me.AAuxiliaryTextBox.Name = "AAuxiliaryTextBox"
        Me.AAuxiliaryTextBox.ReadOnly = True
        Me.AAuxiliaryTextBox.Size = New System.Drawing.Size(90, 20)
        Me.AAuxiliaryTextBox.TabIndex = 6
        Me.AAuxiliaryTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACoolingTextBox
        '
        Me.ACoolingTextBox.BackColor = System.Drawing.Color.White
        Me.ACoolingTextBox.Enabled = False
        Me.ACoolingTextBox.Location = New System.Drawing.Point(194, 30)
        Me.ACoolingTextBox.Name = "ACoolingTextBox"
        Me.ACoolingTextBox.ReadOnly = True
        Me.ACoolingTextBox.Size = New System.Drawing.Size(90, 20)
        Me.ACoolingTextBox.TabIndex = 6
        Me.ACoolingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHeatingTextBox
        '
        Me.BHeatingTextBox.BackColor = System.Drawing.Color.White
        Me.BHeatingTextBox.Enabled = False
        Me.BHeatingTextBox.Location = New System.Drawing.Point(98, 57)
        Me.BHeatingTextBox.Name = "BHeatingTextBox"
        Me.BHeatingTextBox.ReadOnly = True
        Me.BHeatingTextBox.Size = New System.Drawing.Size(90, 20)
        Me.BHeatingTextBox.TabIndex = 6
        Me.BHeatingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AHeatingTextBox
        '
        Me.AHeatingTextBox.BackColor = System.Drawing.Color.White
        Me.AHeatingTextBox.Enabled = False
        Me.AHeatingTextBox.Location = New System.Drawing.Point(98, 30)
        Me.AHeatingTextBox.Name = "AHeatingTextBox"
        Me.AHeatingTextBox.ReadOnly = True
        Me.AHeatingTextBox.Size = New System.Drawing.Size(90, 20)
        Me.AHeatingTextBox.TabIndex = 5
        Me.AHeatingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AuxiliaryLabel
        '
        Me.AuxiliaryLabel.AutoSize = True
        Me.AuxiliaryLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AuxiliaryLabel.Location = New System.Drawing.Point(290, 0)
        Me.AuxiliaryLabel.Name = "AuxiliaryLabel"
        Me.AuxiliaryLabel.Size = New System.Drawing.Size(90, 27)
        Me.AuxiliaryLabel.TabIndex = 7
        Me.AuxiliaryLabel.Text = "Auxiliary"
        Me.AuxiliaryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CoolingLabel
        '
        Me.CoolingLabel.AutoSize = True
        Me.CoolingLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CoolingLabel.Location = New System.Drawing.Point(194, 0)
        Me.CoolingLabel.Name = "CoolingLabel"
        Me.CoolingLabel.Size = New System.Drawing.Size(90, 27)
        Me.CoolingLabel.TabIndex = 5
        Me.CoolingLabel.Text = "Cooling"
        Me.CoolingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HeatingLabel
        '
        Me.HeatingLabel.AutoSize = True
        Me.HeatingLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HeatingLabel.Location = New System.Drawing.Point(98, 0)
        Me.HeatingLabel.Name = "HeatingLabel"
        Me.HeatingLabel.Size = New System.Drawing.Size(90, 27)
        Me.HeatingLabel.TabIndex = 6
        Me.HeatingLabel.Text = "Heating"
        Me.HeatingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReferenceLabel
        '
        Me.ReferenceLabel.AutoSize = True
        Me.ReferenceLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReferenceLabel.Location = New System.Drawing.Point(3, 54)
        Me.ReferenceLabel.Name = "ReferenceLabel"
        Me.ReferenceLabel.Size = New System.Drawing.Size(89, 29)
        Me.ReferenceLabel.TabIndex = 5
        Me.ReferenceLabel.Text = "Reference"
        Me.ReferenceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ActualLabel
        '
        Me.ActualLabel.AutoSize = True
        Me.ActualLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ActualLabel.Location = New System.Drawing.Point(3, 27)
        Me.ActualLabel.Name = "ActualLabel"
        Me.ActualLabel.Size = New System.Drawing.Size(89, 27)
        Me.ActualLabel.TabIndex = 0
        Me.ActualLabel.Text = "Actual"
        Me.ActualLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LightingLabel
        '
        Me.LightingLabel.AutoSize = True
        Me.LightingLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LightingLabel.Location = New System.Drawing.Point(386, 0)
        Me.LightingLabel.Name = "LightingLabel"
        Me.LightingLabel.Size = New System.Drawing.Size(90, 27)
        Me.LightingLabel.TabIndex = 8
        Me.LightingLabel.Text = "Lighting"
        Me.LightingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HotWaterLabel
        '
        Me.HotWaterLabel.AutoSize = True
        Me.HotWaterLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HotWaterLabel.Location = New System.Drawing.Point(482, 0)
        Me.HotWaterLabel.Name = "HotWaterLabel"
        Me.HotWaterLabel.Size = New System.Drawing.Size(90, 27)
        Me.HotWaterLabel.TabIndex = 9
        Me.HotWaterLabel.Text = "Hot Water"
        Me.HotWaterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalLabel
        '
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalLabel.Location = New System.Drawing.Point(578, 0)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(91, 27)
        Me.TotalLabel.TabIndex = 10
        Me.TotalLabel.Text = "Total"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BCoolingTextBox
        '
        Me.BCoolingTextBox.BackColor = System.Drawing.Color.White
        Me.BCoolingTextBox.Enabled = False
        Me.BCoolingTextBox.Location = New System.Drawing.Point(194, 57)
        Me.BCoolingTextBox.Name = "BCoolingTextBox"
        Me.BCoolingTextBox.ReadOnly = True
        Me.BCoolingTextBox.Size = New System.Drawing.Size(90, 20)
        Me.BCoolingTextBox.TabIndex = 11
        Me.BCoolingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BLightingTextBox
        '
        Me.BLightingTextBox.BackColor = System.Drawing.Color.White
        Me.BLightingTextBox.Enabled = False
        Me.BLightingTextBox.Location = New System.Drawing.Point(386, 57)
        Me.BLightingTextBox.Name = "BLightingTextBox"
        Me.BLightingTextBox.ReadOnly = True
        Me.BLightingTextBox.Size = New System.Drawing.Size(90, 20)
        Me.BLightingTextBox.TabIndex = 12
        Me.BLightingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AHotWaterTextBox
        '
        Me.AHotWaterTextBox.BackColor = System.Drawing.Color.White
        Me.AHotWaterTextBox.Enabled = False
        Me.AHotWaterTextBox.Location = New System.Drawing.Point(482, 30)
        Me.AHotWaterTextBox.Name = "AHotWaterTextBox"
        Me.AHotWaterTextBox.ReadOnly = True
        Me.AHotWaterTextBox.Size = New System.Drawing.Size(90, 20)
        Me.AHotWaterTextBox.TabIndex = 13
        Me.AHotWaterTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHotWaterTextBox
        '
        Me.BHotWaterTextBox.BackColor = System.Drawing.Color.White
        Me.BHotWaterTextBox.Enabled = False
        Me.BHotWaterTextBox.Location = New System.Drawing.Point(482, 57)
        Me.BHotWaterTextBox.Name = "BHotWaterTextBox"
        Me.BHotWaterTextBox.ReadOnly = True
        Me.BHotWaterTextBox.Size = New System.Drawing.Size(90, 20)
        Me.BHotWaterTextBox.TabIndex = 14
        Me.BHotWaterTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ATotalTextBox
        '
        Me.ATotalTextBox.BackColor = System.Drawing.Color.White
        Me.ATotalTextBox.Enabled = False
        Me.ATotalTextBox.Location = New System.Drawing.Point(578, 30)
        Me.ATotalTextBox.Name = "ATotalTextBox"
        Me.ATotalTextBox.ReadOnly = True
        Me.ATotalTextBox.Size = New System.Drawing.Size(90, 20)
        Me.ATotalTextBox.TabIndex = 15
        Me.ATotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BTotalTextBox
        '
        Me.BTotalTextBox.BackColor = System.Drawing.Color.White
        Me.BTotalTextBox.Enabled = False
        Me.BTotalTextBox.Location = New System.Drawing.Point(578, 57)
        Me.BTotalTextBox.Name = "BTotalTextBox"
        Me.BTotalTextBox.ReadOnly = True
        Me.BTotalTextBox.Size = New System.Drawing.Size(90, 20)
        Me.BTotalTextBox.TabIndex = 16
        Me.BTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox13, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox14, 3, 2)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(115, 23)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(22, 20)
        Me.TextBox13.TabIndex = 6
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(87, 43)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(22, 20)
        Me.TextBox14.TabIndex = 6
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(36, 9)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(5, 20)
        Me.TextBox15.TabIndex = 6
        '
        'NctOpenFileDialog
        '
        Me.NctOpenFileDialog.FileName = "OpenFileDialog1"
        Me.NctOpenFileDialog.Filter = "NCT files (*.nct)|*.NCT|All files (*.*)|*.*"
        '
        'TabControlResult
        '
        Me.TabControlResult.Controls.Add(Me.EPCresult)
        Me.TabControlResult.Controls.Add(Me.DetailsTabPage)
        Me.TabControlResult.Location = New System.Drawing.Point(12, 12)
        Me.TabControlResult.Name = "TabControlResult"
        Me.TabControlResult.SelectedIndex = 0
        Me.TabControlResult.Size = New System.Drawing.Size(728, 458)
        Me.TabControlResult.TabIndex = 8
        '
        'EPCresult
        '
        Me.EPCresult.BackColor = System.Drawing.SystemColors.Control
        Me.EPCresult.Controls.Add(Me.GroupBox2)
        Me.EPCresult.Controls.Add(Me.GroupBox1)
        Me.EPCresult.Controls.Add(Me.GroupBox3)
        Me.EPCresult.Location = New System.Drawing.Point(4, 22)
        Me.EPCresult.Name = "EPCresult"
        Me.EPCresult.Padding = New System.Windows.Forms.Padding(3)
        Me.EPCresult.Size = New System.Drawing.Size(720, 432)
        Me.EPCresult.TabIndex = 0
        Me.EPCresult.Text = "EPC Raiting"
        '
        'DetailsTabPage
        '
        Me.DetailsTabPage.BackColor = System.Drawing.SystemColors.Control
        Me.DetailsTabPage.Controls.Add(Me.PlotLabel)
        Me.DetailsTabPage.Controls.Add(Me.BlockLabel)
        Me.DetailsTabPage.Controls.Add(Me.PlanLabel)
        Me.DetailsTabPage.Controls.Add(Me.PlotTextBox)
        Me.DetailsTabPage.Controls.Add(Me.BlockTextBox)
        Me.DetailsTabPage.Controls.Add(Me.PlanTextBox)
        Me.DetailsTabPage.Controls.Add(Me.NotesGroupBox)
        Me.DetailsTabPage.Controls.Add(Me.TableLayoutPanel4)
        Me.DetailsTabPage.Location = New System.Drawing.Point(4, 22)
        Me.DetailsTabPage.Name = "DetailsTabPage"
        Me.DetailsTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.DetailsTabPage.Size = New System.Drawing.Size(720, 432)
        Me.DetailsTabPage.TabIndex = 1
        Me.DetailsTabPage.Text = "Details"
        '
        'PlotLabel
        '
        Me.PlotLabel.AutoSize = True
        Me.PlotLabel.Location = New System.Drawing.Point(309, 7)
        Me.PlotLabel.Name = "PlotLabel"
        Me.PlotLabel.Size = New System.Drawing.Size(35, 13)
        Me.PlotLabel.TabIndex = 7
        Me.PlotLabel.Text = "PLOT"
        '
        'BlockLabel
        '
        Me.BlockLabel.AutoSize = True
        Me.BlockLabel.Location = New System.Drawing.Point(167, 7)
        Me.BlockLabel.Name = "BlockLabel"
        Me.BlockLabel.Size = New System.Drawing.Size(42, 13)
        Me.BlockLabel.TabIndex = 6
        Me.BlockLabel.Text = "BLOCK"
        '
        'PlanLabel
        '
        Me.PlanLabel.AutoSize = True
        Me.PlanLabel.Location = New System.Drawing.Point(31, 7)
        Me.PlanLabel.Name = "PlanLabel"
        Me.PlanLabel.Size = New System.Drawing.Size(35, 13)
        Me.PlanLabel.TabIndex = 5
        Me.PlanLabel.Text = "PLAN"
        '
        'PlotTextBox
        '
        Me.PlotTextBox.BackColor = System.Drawing.Color.White
        Me.PlotTextBox.Enabled = False
        Me.PlotTextBox.Location = New System.Drawing.Point(312, 26)
        Me.PlotTextBox.Name = "PlotTextBox"
        Me.PlotTextBox.ReadOnly = True
        Me.PlotTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PlotTextBox.TabIndex = 4
        '
        'BlockTextBox
        '
        Me.BlockTextBox.BackColor = System.Drawing.Color.White
        Me.BlockTextBox.Enabled = False
        Me.BlockTextBox.Location = New System.Drawing.Point(170, 26)
        Me.BlockTextBox.Name = "BlockTextBox"
        Me.BlockTextBox.ReadOnly = True
        Me.BlockTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BlockTextBox.TabIndex = 3
        '
        'PlanTextBox
        '
        Me.PlanTextBox.BackColor = System.Drawing.Color.White
        Me.PlanTextBox.Enabled = False
        Me.PlanTextBox.Location = New System.Drawing.Point(34, 26)
        Me.PlanTextBox.Name = "PlanTextBox"
        Me.PlanTextBox.ReadOnly = True
        Me.PlanTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PlanTextBox.TabIndex = 2
        '
        'NotesGroupBox
        '
        Me.NotesGroupBox.Controls.Add(Me.NotesTextBox)
        Me.NotesGroupBox.Location = New System.Drawing.Point(421, 6)
        Me.NotesGroupBox.Name = "NotesGroupBox"
        Me.NotesGroupBox.Size = New System.Drawing.Size(294, 197)
        Me.NotesGroupBox.TabIndex = 1
        Me.NotesGroupBox.TabStop = False
        Me.NotesGroupBox.Text = "Notes"
        '
        'NotesTextBox
        '
        Me.NotesTextBox.BackColor = System.Drawing.Color.White
        Me.NotesTextBox.Enabled = False
        Me.NotesTextBox.Location = New System.Drawing.Point(7, 20)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.ReadOnly = True
        Me.NotesTextBox.Size = New System.Drawing.Size(281, 171)
        Me.NotesTextBox.TabIndex = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.17571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.82429!))
        Me.TableLayoutPanel4.Controls.Add(Me.AssessorRegNumberTextBox, 1, 11)
        Me.TableLayoutPanel4.Controls.Add(Me.AssessorNameTextBox, 1, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.ValidUntilTextBox, 1, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.IssueDateTextBox, 1, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.CertificateRegTextBox, 1, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.CertificationTextBox, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.ProjectComplexityTextBox, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.CityTextBox, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.MunicipalityTextBox, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.POboxTextBox, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.AddressTextBox, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.ProjectNameLabel, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.AddressLabel, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.POBOXLabel, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.MunicipalityLabel, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.CityLabel, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.ProjectComplexityLabel, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.CertificationLabel, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.CertificateRegNumberLabel, 0, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.IssueDateLabel, 0, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.ValidUntilLabel, 0, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.AssessorNameLabel, 0, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.AssessorRegNumberLabel, 0, 11)
        Me.TableLayoutPanel4.Controls.Add(Me.ProjectNameTextBox, 1, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(28, 53)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 12
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(387, 373)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'AssessorRegNumberTextBox
        '
        Me.AssessorRegNumberTextBox.BackColor = System.Drawing.Color.White
        Me.AssessorRegNumberTextBox.Dock = System.Windows.Forms.DockStyle.Left
        Me.AssessorRegNumberTextBox.Enabled = False
        Me.AssessorRegNumberTextBox.Location = New System.Drawing.Point(142, 353)
        Me.AssessorRegNumberTextBox.Name = "AssessorRegNumberTextBox"
        Me.AssessorRegNumberTextBox.ReadOnly = True
        Me.AssessorRegNumberTextBox.Size = New System.Drawing.Size(242, 20)
        Me.AssessorRegNumberTextBox.TabIndex = 23
        '
        'AssessorNameTextBox
        '
        Me.AssessorNameTextBox.BackColor = System.Drawing.Color.White
        Me.AssessorNameTextBox.Dock = System.Windows.Forms.DockStyle.Left
        Me.AssessorNameTextBox.Enabled = False
        Me.AssessorNameTextBox.Location = New System.Drawing.Point(142, 323)
        Me.AssessorNameTextBox.Name = "AssessorNameTextBox"
        Me.AssessorNameTextBox.ReadOnly = True
        Me.AssessorNameTextBox.Size = New System.Drawing.Size(242, 20)
        Me.AssessorNameTextBox.TabIndex = 22
        '
        'ValidUntilTextBox
        '
        Me.ValidUntilTextBox.BackColor = System.Drawing.Color.White
        Me.ValidUntilTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ValidUntilTextBox.Enabled = False
        Me.ValidUntilTextBox.Location = New System.Drawing.Point(142, 293)
        Me.ValidUntilTextBox.Name = "ValidUntilTextBox"
        Me.ValidUntilTextBox.ReadOnly = True
        Me.ValidUntilTextBox.Size = New System.Drawing.Size(242, 20)
        Me.ValidUntilTextBox.TabIndex = 21
        '
        'IssueDateTextBox
        '
        Me.IssueDateTextBox.BackColor = System.Drawing.Color.White
        Me.IssueDateTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IssueDateTextBox.Enabled = False
        Me.IssueDateTextBox.Location = New System.Drawing.Point(142, 263)
        Me.IssueDateTextBox.Name = "IssueDateTextBox"
        Me.IssueDateTextBox.ReadOnly = True
        Me.IssueDateTextBox.Size = New System.Drawing.Size(242, 20)
        Me.IssueDateTextBox.TabIndex = 20
        '
        'CertificateRegTextBox
        '
        Me.CertificateRegTextBox.BackColor = System.Drawing.Color.White
        Me.CertificateRegTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CertificateRegTextBox.Enabled = False
        Me.CertificateRegTextBox.Location = New System.Drawing.Point(142, 233)
        Me.CertificateRegTextBox.Name = "CertificateRegTextBox"
        Me.CertificateRegTextBox.ReadOnly = True
        Me.CertificateRegTextBox.Size = New System.Drawing.Size(242, 20)
        Me.CertificateRegTextBox.TabIndex = 19
        Me.CertificateRegTextBox.Text = "<none set>"
        '
        'CertificationTextBox
        '
        Me.CertificationTextBox.BackColor = System.Drawing.Color.White
        Me.CertificationTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CertificationTextBox.Enabled = False
        Me.CertificationTextBox.Location = New System.Drawing.Point(142, 203)
        Me.CertificationTextBox.Name = "CertificationTextBox"
        Me.CertificationTextBox.ReadOnly = True
        Me.CertificationTextBox.Size = New System.Drawing.Size(242, 20)
        Me.CertificationTextBox.TabIndex = 18
        '
        'ProjectComplexityTextBox
        '
        Me.ProjectComplexityTextBox.BackColor = System.Drawing.Color.White
        Me.ProjectComplexityTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProjectComplexityTextBox.Enabled = False
        Me.ProjectComplexityTextBox.Location = New System.Drawing.Point(142, 173)
        Me.ProjectComplexityTextBox.Name = "ProjectComplexityTextBox"
        Me.ProjectComplexityTextBox.ReadOnly = True
        Me.ProjectComplexityTextBox.Size = New System.Drawing.Size(242, 20)
        Me.ProjectComplexityTextBox.TabIndex = 17
        '
        'CityTextBox
        '
        Me.CityTextBox.BackColor = System.Drawing.Color.White
        Me.CityTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CityTextBox.Enabled = False
        Me.CityTextBox.Location = New System.Drawing.Point(142, 143)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.ReadOnly = True
        Me.CityTextBox.Size = New System.Drawing.Size(242, 20)
        Me.CityTextBox.TabIndex = 16
        '
        'MunicipalityTextBox
        '
        Me.MunicipalityTextBox.BackColor = System.Drawing.Color.White
        Me.MunicipalityTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MunicipalityTextBox.Enabled = False
        Me.MunicipalityTextBox.Location = New System.Drawing.Point(142, 113)
        Me.MunicipalityTextBox.Name = "MunicipalityTextBox"
        Me.MunicipalityTextBox.ReadOnly = True
        Me.MunicipalityTextBox.Size = New System.Drawing.Size(242, 20)
        Me.MunicipalityTextBox.TabIndex = 15
        '
        'POboxTextBox
        '
        Me.POboxTextBox.BackColor = System.Drawing.Color.White
        Me.POboxTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.POboxTextBox.Enabled = False
        Me.POboxTextBox.Location = New System.Drawing.Point(142, 83)
        Me.POboxTextBox.Name = "POboxTextBox"
        Me.POboxTextBox.ReadOnly = True
        Me.POboxTextBox.Size = New System.Drawing.Size(242, 20)
        Me.POboxTextBox.TabIndex = 14
        '
        'AddressTextBox
        '
        Me.AddressTextBox.BackColor = System.Drawing.Color.White
        Me.AddressTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AddressTextBox.Enabled = False
        Me.AddressTextBox.Location = New System.Drawing.Point(142, 33)
        Me.AddressTextBox.Multiline = True
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.ReadOnly = True
        Me.AddressTextBox.Size = New System.Drawing.Size(242, 44)
        Me.AddressTextBox.TabIndex = 13
        '
        'ProjectNameLabel
        '
        Me.ProjectNameLabel.AutoSize = True
        Me.ProjectNameLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProjectNameLabel.Location = New System.Drawing.Point(3, 0)
        Me.ProjectNameLabel.Name = "ProjectNameLabel"
        Me.ProjectNameLabel.Size = New System.Drawing.Size(133, 30)
        Me.ProjectNameLabel.TabIndex = 0
        Me.ProjectNameLabel.Text = "Project Name"
        Me.ProjectNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AddressLabel
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AddressLabel.Location = New System.Drawing.Point(3, 30)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(133, 50)
        Me.AddressLabel.TabIndex = 1
        Me.AddressLabel.Text = "Address"
        Me.AddressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'POBOXLabel
        '
        Me.POBOXLabel.AutoSize = True
        Me.POBOXLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.POBOXLabel.Location = New System.Drawing.Point(3, 80)
        Me.POBOXLabel.Name = "POBOXLabel"
        Me.POBOXLabel.Size = New System.Drawing.Size(133, 30)
        Me.POBOXLabel.TabIndex = 2
        Me.POBOXLabel.Text = "P.O box"
        Me.POBOXLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MunicipalityLabel
        '
        Me.MunicipalityLabel.AutoSize = True
        Me.MunicipalityLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MunicipalityLabel.Location = New System.Drawing.Point(3, 110)
        Me.MunicipalityLabel.Name = "MunicipalityLabel"
        Me.MunicipalityLabel.Size = New System.Drawing.Size(133, 30)
        Me.MunicipalityLabel.TabIndex = 3
        Me.MunicipalityLabel.Text = "Municipality"
        Me.MunicipalityLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CityLabel
        '
        Me.CityLabel.AutoSize = True
        Me.CityLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CityLabel.Location = New System.Drawing.Point(3, 140)
        Me.CityLabel.Name = "CityLabel"
        Me.CityLabel.Size = New System.Drawing.Size(133, 30)
        Me.CityLabel.TabIndex = 4
        Me.CityLabel.Text = "City"
        Me.CityLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProjectComplexityLabel
        '
        Me.ProjectComplexityLabel.AutoSize = True
        Me.ProjectComplexityLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProjectComplexityLabel.Location = New System.Drawing.Point(3, 170)
        Me.ProjectComplexityLabel.Name = "ProjectComplexityLabel"
        Me.ProjectComplexityLabel.Size = New System.Drawing.Size(133, 30)
        Me.ProjectComplexityLabel.TabIndex = 5
        Me.ProjectComplexityLabel.Text = "Project Complexity"
        Me.ProjectComplexityLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CertificationLabel
        '
        Me.CertificationLabel.AutoSize = True
        Me.CertificationLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CertificationLabel.Location = New System.Drawing.Point(3, 200)
        Me.CertificationLabel.Name = "CertificationLabel"
        Me.CertificationLabel.Size = New System.Drawing.Size(133, 30)
        Me.CertificationLabel.TabIndex = 6
        Me.CertificationLabel.Text = "Certification"
        Me.CertificationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CertificateRegNumberLabel
        '
        Me.CertificateRegNumberLabel.AutoSize = True
        Me.CertificateRegNumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CertificateRegNumberLabel.Location = New System.Drawing.Point(3, 230)
        Me.CertificateRegNumberLabel.Name = "CertificateRegNumberLabel"
        Me.CertificateRegNumberLabel.Size = New System.Drawing.Size(133, 30)
        Me.CertificateRegNumberLabel.TabIndex = 7
        Me.CertificateRegNumberLabel.Text = "Certificate Reg. Number"
        Me.CertificateRegNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IssueDateLabel
        '
        Me.IssueDateLabel.AutoSize = True
        Me.IssueDateLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IssueDateLabel.Location = New System.Drawing.Point(3, 260)
        Me.IssueDateLabel.Name = "IssueDateLabel"
        Me.IssueDateLabel.Size = New System.Drawing.Size(133, 30)
        Me.IssueDateLabel.TabIndex = 8
        Me.IssueDateLabel.Text = "Issue Date"
        Me.IssueDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValidUntilLabel
        '
        Me.ValidUntilLabel.AutoSize = True
        Me.ValidUntilLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ValidUntilLabel.Location = New System.Drawing.Point(3, 290)
        Me.ValidUntilLabel.Name = "ValidUntilLabel"
        Me.ValidUntilLabel.Size = New System.Drawing.Size(133, 30)
        Me.ValidUntilLabel.TabIndex = 9
        Me.ValidUntilLabel.Text = "Valid Until"
        Me.ValidUntilLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AssessorNameLabel
        '
        Me.AssessorNameLabel.AutoSize = True
        Me.AssessorNameLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AssessorNameLabel.Location = New System.Drawing.Point(3, 320)
        Me.AssessorNameLabel.Name = "AssessorNameLabel"
        Me.AssessorNameLabel.Size = New System.Drawing.Size(133, 30)
        Me.AssessorNameLabel.TabIndex = 10
        Me.AssessorNameLabel.Text = "Assessor Name"
        Me.AssessorNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AssessorRegNumberLabel
        '
        Me.AssessorRegNumberLabel.AutoSize = True
        Me.AssessorRegNumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AssessorRegNumberLabel.Location = New System.Drawing.Point(3, 350)
        Me.AssessorRegNumberLabel.Name = "AssessorRegNumberLabel"
        Me.AssessorRegNumberLabel.Size = New System.Drawing.Size(133, 30)
        Me.AssessorRegNumberLabel.TabIndex = 11
        Me.AssessorRegNumberLabel.Text = "Assessor Reg. Number"
        Me.AssessorRegNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProjectNameTextBox
        '
        Me.ProjectNameTextBox.BackColor = System.Drawing.Color.White
        Me.ProjectNameTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProjectNameTextBox.Enabled = False
        Me.ProjectNameTextBox.Location = New System.Drawing.Point(142, 3)
        Me.ProjectNameTextBox.Name = "ProjectNameTextBox"
        Me.ProjectNameTextBox.ReadOnly = True
        Me.ProjectNameTextBox.Size = New System.Drawing.Size(242, 20)
        Me.ProjectNameTextBox.TabIndex = 12
        '
        'GRButton
        '
        Me.GRButton.Location = New System.Drawing.Point(697, 0)
        Me.GRButton.Name = "GRButton"
        Me.GRButton.Size = New System.Drawing.Size(43, 28)
        Me.GRButton.TabIndex = 9
        Me.GRButton.Text = "ΕΛ"
        Me.GRButton.UseVisualStyleBackColor = True
        '
        'ENButton
        '
        Me.ENButton.Location = New System.Drawing.Point(651, 0)
        Me.ENButton.Name = "ENButton"
        Me.ENButton.Size = New System.Drawing.Size(43, 28)
        Me.ENButton.TabIndex = 10
        Me.ENButton.Text = "EN"
        Me.ENButton.UseVisualStyleBackColor = True
        '
        'EPC_Calculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(751, 490)
        Me.Controls.Add(Me.ENButton)
        Me.Controls.Add(Me.GRButton)
        Me.Controls.Add(Me.TabControlResult)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "EPC_Calculator"
        Me.Text = "EPC Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TabControlResult.ResumeLayout(False)
        Me.EPCresult.ResumeLayout(False)
        Me.DetailsTabPage.ResumeLayout(False)
        Me.DetailsTabPage.PerformLayout()
        Me.NotesGroupBox.ResumeLayout(False)
        Me.NotesGroupBox.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents SourcePathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FindButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AuxiliaryLabel As System.Windows.Forms.Label
    Friend WithEvents CoolingLabel As System.Windows.Forms.Label
    Friend WithEvents HeatingLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    Friend WithEvents ActualLabel As System.Windows.Forms.Label
    Friend WithEvents LightingLabel As System.Windows.Forms.Label
    Friend WithEvents HotWaterLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents ALightingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BAuxiliaryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AAuxiliaryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ACoolingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BHeatingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AHeatingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BCoolingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BLightingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AHotWaterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BHotWaterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents kgEpcLabelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents kWhEpcLabelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents kWhActualTextBox As System.Windows.Forms.TextBox
    Friend WithEvents kgRefTextBox As System.Windows.Forms.TextBox
    Friend WithEvents kWhRefTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EPCLabel As System.Windows.Forms.Label
    Friend WithEvents ActualRaitingLabel As System.Windows.Forms.Label
    Friend WithEvents RefLabel As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents kWh_m2_yrLabel As System.Windows.Forms.Label
    Friend WithEvents kgActualTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ATotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BTotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents NctOpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabControlResult As System.Windows.Forms.TabControl
    Friend WithEvents EPCresult As System.Windows.Forms.TabPage
    Friend WithEvents DetailsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents RESLabel As System.Windows.Forms.Label
    Friend WithEvents SESTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ProjectNameLabel As System.Windows.Forms.Label
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents POBOXLabel As System.Windows.Forms.Label
    Friend WithEvents MunicipalityLabel As System.Windows.Forms.Label
    Friend WithEvents CityLabel As System.Windows.Forms.Label
    Friend WithEvents ProjectComplexityLabel As System.Windows.Forms.Label
    Friend WithEvents CertificationLabel As System.Windows.Forms.Label
    Friend WithEvents CertificateRegNumberLabel As System.Windows.Forms.Label
    Friend WithEvents IssueDateLabel As System.Windows.Forms.Label
    Friend WithEvents ValidUntilLabel As System.Windows.Forms.Label
    Friend WithEvents ValidUntilTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IssueDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CertificateRegTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CertificationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProjectComplexityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MunicipalityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents POboxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProjectNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AssessorRegNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AssessorNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AssessorNameLabel As System.Windows.Forms.Label
    Friend WithEvents AssessorRegNumberLabel As System.Windows.Forms.Label
    Friend WithEvents ExportReportButton As System.Windows.Forms.Button
    Friend WithEvents NotesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlotTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BlockTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanLabel As System.Windows.Forms.Label
    Friend WithEvents PlotLabel As System.Windows.Forms.Label
    Friend WithEvents BlockLabel As System.Windows.Forms.Label
    Friend WithEvents GRButton As System.Windows.Forms.Button
    Friend WithEvents ENButton As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

End Class
