Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        btnClearAllPollutants.Size = New System.Drawing.Size(115, 32)
        btnClearAllPollutants.TabIndex = 54
        btnClearAllPollutants.Text = "Clear All"
        btnClearAllPollutants.UseVisualStyleBackColor = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridPollutants.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        DataGridPollutants.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridPollutants.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        DataGridPollutants.ColumnHeadersHeight = 40
        DataGridPollutants.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridPollutants.DefaultCellStyle = DataGridViewCellStyle11
        DataGridPollutants.Location = New System.Drawing.Point(15, 69)
        DataGridPollutants.Margin = New System.Windows.Forms.Padding(4)
        DataGridPollutants.Name = "DataGridPollutants"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridPollutants.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        DataGridPollutants.RowHeadersWidth = 40
        DataGridPollutants.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridPollutants.RowTemplate.Height = 24
        DataGridPollutants.Size = New System.Drawing.Size(451, 440)
        DataGridPollutants.TabIndex = 53
        btnSelectAllPollutants.BackColor = System.Drawing.Color.LightSteelBlue
        btnSelectAllPollutants.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnSelectAllPollutants.ForeColor = System.Drawing.SystemColors.ControlText
        btnSelectAllPollutants.Location = New System.Drawing.Point(116, 23)
        btnSelectAllPollutants.Margin = New System.Windows.Forms.Padding(4)
        btnSelectAllPollutants.Name = "btnSelectAllPollutants"
        btnSelectAllPollutants.Size = New System.Drawing.Size(115, 32)
        btnSelectAllPollutants.TabIndex = 47
        btnSelectAllPollutants.Text = "Select All"
        btnSelectAllPollutants.UseVisualStyleBackColor = False
        GroupBox55.Controls.Add(Label187)
        GroupBox55.Controls.Add(ButtonClimateZoneLookup)
        GroupBox55.Controls.Add(LabelConstructionDateCheck)
        GroupBox55.Controls.Add(dtpConstructionPhaseStartDate)
        GroupBox55.Controls.Add(LabelStartofConstruction)
        GroupBox55.Controls.Add(txtDefaultUrbanizationLevel)
        GroupBox55.Controls.Add(txtDefaultPrecipitationFrequency)
        GroupBox55.Controls.Add(txtDefaultWindSpeed)
        GroupBox55.Controls.Add(txtLocation)
        GroupBox55.Controls.Add(txtDefaultLocation)
        GroupBox55.Controls.Add(txtPrecipitationFrequency)
        GroupBox55.Controls.Add(txtWindSpeed)
        GroupBox55.Controls.Add(txtProjectName)
        GroupBox55.Controls.Add(txtDefaultOperationalYear)
        GroupBox55.Controls.Add(Label43)
        GroupBox55.Controls.Add(cbxClimateZone)
        GroupBox55.Controls.Add(Label44)
        GroupBox55.Controls.Add(Label45)
        GroupBox55.Controls.Add(Label46)
        GroupBox55.Controls.Add(Label54)
        GroupBox55.Controls.Add(Label79)
        GroupBox55.Controls.Add(Label102)
        GroupBox55.Controls.Add(cbxUrbanizationLevel)
        GroupBox55.Controls.Add(cbxEMFAC_ID)
        GroupBox55.Controls.Add(cbxOperationalYear)
        GroupBox55.Controls.Add(cbxLocationScope)
        GroupBox55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GroupBox55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox55.ForeColor = System.Drawing.SystemColors.ActiveCaption
        GroupBox55.Location = New System.Drawing.Point(45, 95)
        GroupBox55.Margin = New System.Windows.Forms.Padding(4)
        GroupBox55.Name = "GroupBox55"
        GroupBox55.Padding = New System.Windows.Forms.Padding(4)
        GroupBox55.Size = New System.Drawing.Size(660, 303)
        GroupBox55.TabIndex = 35
        GroupBox55.TabStop = False
        GroupBox55.Text = "Project Detail"
        ' 
        ' Label187
        ' 
        Label187.AutoSize = True
        Label187.ForeColor = System.Drawing.SystemColors.ControlText
        Label187.Location = New System.Drawing.Point(447, 106)
        Label187.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label187.MaximumSize = New System.Drawing.Size(200, 0)
        Label187.Name = "Label187"
        Label187.Size = New System.Drawing.Size(191, 39)
        Label187.TabIndex = 60
        Label187.Text = "To look up the CEC Forecasting Climate Zone for this project, click the orange but" &
    "ton."
        ' 
        ' ButtonClimateZoneLookup
        ' 
        ButtonClimateZoneLookup.BackColor = System.Drawing.Color.Orange
        ButtonClimateZoneLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonClimateZoneLookup.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        ButtonClimateZoneLookup.Location = New System.Drawing.Point(463, 149)
        ButtonClimateZoneLookup.Margin = New System.Windows.Forms.Padding(4)
        ButtonClimateZoneLookup.Name = "ButtonClimateZoneLookup"
        ButtonClimateZoneLookup.Size = New System.Drawing.Size(150, 41)
        ButtonClimateZoneLookup.TabIndex = 59
        ButtonClimateZoneLookup.Text = "CEC Forecasting Climate Zone Look-up"
        ButtonClimateZoneLookup.UseVisualStyleBackColor = False
        ' 
        ' LabelConstructionDateCheck
        ' 
        LabelConstructionDateCheck.AutoSize = True
        LabelConstructionDateCheck.ForeColor = System.Drawing.Color.Firebrick
        LabelConstructionDateCheck.Location = New System.Drawing.Point(29, 283)
        LabelConstructionDateCheck.Name = "LabelConstructionDateCheck"
        LabelConstructionDateCheck.Size = New System.Drawing.Size(432, 13)
        LabelConstructionDateCheck.TabIndex = 58
        LabelConstructionDateCheck.Text = "*Ensure that the operation year follows the calculated construction period."
        ' 
        ' dtpConstructionPhaseStartDate
        ' 
        dtpConstructionPhaseStartDate.Location = New System.Drawing.Point(260, 221)
        dtpConstructionPhaseStartDate.MaxDate = New System.DateTime(2100, 12, 31, 0, 0, 0, 0)
        dtpConstructionPhaseStartDate.Name = "dtpConstructionPhaseStartDate"
        dtpConstructionPhaseStartDate.Size = New System.Drawing.Size(223, 21)
        dtpConstructionPhaseStartDate.TabIndex = 57
        ' 
        ' LabelStartofConstruction
        ' 
        LabelStartofConstruction.AutoSize = True
        LabelStartofConstruction.ForeColor = System.Drawing.SystemColors.ControlText
        LabelStartofConstruction.Location = New System.Drawing.Point(26, 226)
        LabelStartofConstruction.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LabelStartofConstruction.Name = "LabelStartofConstruction"
        LabelStartofConstruction.Size = New System.Drawing.Size(126, 13)
        LabelStartofConstruction.TabIndex = 56
        LabelStartofConstruction.Text = "Start of Construction"
        ' 
        ' txtDefaultUrbanizationLevel
        ' 
        txtDefaultUrbanizationLevel.Location = New System.Drawing.Point(422, 160)
        txtDefaultUrbanizationLevel.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultUrbanizationLevel.Name = "txtDefaultUrbanizationLevel"
        txtDefaultUrbanizationLevel.Size = New System.Drawing.Size(199, 21)
        txtDefaultUrbanizationLevel.TabIndex = 55
        txtDefaultUrbanizationLevel.Visible = False
        ' 
        ' txtDefaultPrecipitationFrequency
        ' 
        txtDefaultPrecipitationFrequency.Location = New System.Drawing.Point(422, 129)
        txtDefaultPrecipitationFrequency.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultPrecipitationFrequency.Name = "txtDefaultPrecipitationFrequency"
        txtDefaultPrecipitationFrequency.Size = New System.Drawing.Size(199, 21)
        txtDefaultPrecipitationFrequency.TabIndex = 54
        txtDefaultPrecipitationFrequency.Visible = False
        ' 
        ' txtDefaultWindSpeed
        ' 
        txtDefaultWindSpeed.Location = New System.Drawing.Point(422, 98)
        txtDefaultWindSpeed.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultWindSpeed.Name = "txtDefaultWindSpeed"
        txtDefaultWindSpeed.Size = New System.Drawing.Size(199, 21)
        txtDefaultWindSpeed.TabIndex = 53
        txtDefaultWindSpeed.Visible = False
        ' 
        ' txtLocation
        ' 
        txtLocation.Location = New System.Drawing.Point(472, 70)
        txtLocation.Margin = New System.Windows.Forms.Padding(4)
        txtLocation.Name = "txtLocation"
        txtLocation.Size = New System.Drawing.Size(141, 21)
        txtLocation.TabIndex = 52
        txtLocation.Visible = False
        ' 
        ' txtDefaultLocation
        ' 
        txtDefaultLocation.Location = New System.Drawing.Point(293, 70)
        txtDefaultLocation.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultLocation.Name = "txtDefaultLocation"
        txtDefaultLocation.Size = New System.Drawing.Size(128, 21)
        txtDefaultLocation.TabIndex = 51
        txtDefaultLocation.Visible = False
        ' 
        ' txtPrecipitationFrequency
        ' 
        txtPrecipitationFrequency.Location = New System.Drawing.Point(260, 129)
        txtPrecipitationFrequency.Margin = New System.Windows.Forms.Padding(4)
        txtPrecipitationFrequency.Name = "txtPrecipitationFrequency"
        txtPrecipitationFrequency.Size = New System.Drawing.Size(161, 21)
        txtPrecipitationFrequency.TabIndex = 40
        ' 
        ' txtWindSpeed
        ' 
        txtWindSpeed.Location = New System.Drawing.Point(260, 98)
        txtWindSpeed.Margin = New System.Windows.Forms.Padding(4)
        txtWindSpeed.Name = "txtWindSpeed"
        txtWindSpeed.Size = New System.Drawing.Size(161, 21)
        txtWindSpeed.TabIndex = 39
        ' 
        ' txtProjectName
        ' 
        txtProjectName.Location = New System.Drawing.Point(260, 36)
        txtProjectName.Margin = New System.Windows.Forms.Padding(4)
        txtProjectName.Name = "txtProjectName"
        txtProjectName.Size = New System.Drawing.Size(361, 21)
        txtProjectName.TabIndex = 6
        ' 
        ' txtDefaultOperationalYear
        ' 
        txtDefaultOperationalYear.Location = New System.Drawing.Point(422, 251)
        txtDefaultOperationalYear.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultOperationalYear.Name = "txtDefaultOperationalYear"
        txtDefaultOperationalYear.Size = New System.Drawing.Size(199, 21)
        txtDefaultOperationalYear.TabIndex = 47
        txtDefaultOperationalYear.Visible = False
        ' 
        ' Label43
        ' 
        Label43.AutoSize = True
        Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Label43.Location = New System.Drawing.Point(26, 70)
        Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(98, 13)
        Label43.TabIndex = 4
        Label43.Text = "Project Location"
        ' 
        ' cbxClimateZone
        ' 
        cbxClimateZone.FormattingEnabled = True
        cbxClimateZone.Items.AddRange(New Object() {"item1", "itme12"})
        cbxClimateZone.Location = New System.Drawing.Point(260, 160)
        cbxClimateZone.Margin = New System.Windows.Forms.Padding(4)
        cbxClimateZone.Name = "cbxClimateZone"
        cbxClimateZone.Size = New System.Drawing.Size(161, 21)
        cbxClimateZone.TabIndex = 10
        ' 
        ' Label44
        ' 
        Label44.AutoSize = True
        Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Label44.Location = New System.Drawing.Point(26, 132)
        Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(181, 13)
        Label44.TabIndex = 27
        Label44.Text = "Precipitation Frequency (days)"
        ' 
        ' Label45
        ' 
        Label45.AutoSize = True
        Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Label45.Location = New System.Drawing.Point(26, 163)
        Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(182, 13)
        Label45.TabIndex = 7
        Label45.Text = "CEC Forecasting Climate Zone"
        ' 
        ' Label46
        ' 
        Label46.AutoSize = True
        Label46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Label46.Location = New System.Drawing.Point(26, 40)
        Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(84, 13)
        Label46.TabIndex = 5
        Label46.Text = "Project Name"
        ' 
        ' Label54
        ' 
        Label54.AutoSize = True
        Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Label54.Location = New System.Drawing.Point(26, 101)
        Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(105, 13)
        Label54.TabIndex = 26
        Label54.Text = "Windspeed (m/s)"
        ' 
        ' Label79
        ' 
        Label79.AutoSize = True
        Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Label79.Location = New System.Drawing.Point(26, 194)
        Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(103, 13)
        Label79.TabIndex = 8
        Label79.Text = "Land Use Setting"
        ' 
        ' Label102
        ' 
        Label102.AutoSize = True
        Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Label102.Location = New System.Drawing.Point(26, 255)
        Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(103, 13)
        Label102.TabIndex = 9
        Label102.Text = "Operational Year"
        ' 
        ' cbxUrbanizationLevel
        ' 
        cbxUrbanizationLevel.FormattingEnabled = True
        cbxUrbanizationLevel.Location = New System.Drawing.Point(260, 191)
        cbxUrbanizationLevel.Margin = New System.Windows.Forms.Padding(4)
        cbxUrbanizationLevel.Name = "cbxUrbanizationLevel"
        cbxUrbanizationLevel.Size = New System.Drawing.Size(161, 21)
        cbxUrbanizationLevel.TabIndex = 11
        ' 
        ' cbxEMFAC_ID
        ' 
        cbxEMFAC_ID.FormattingEnabled = True
        cbxEMFAC_ID.Location = New System.Drawing.Point(422, 67)
        cbxEMFAC_ID.Margin = New System.Windows.Forms.Padding(4)
        cbxEMFAC_ID.Name = "cbxEMFAC_ID"
        cbxEMFAC_ID.Size = New System.Drawing.Size(169, 21)
        cbxEMFAC_ID.TabIndex = 38
        ' 
        ' cbxOperationalYear
        ' 
        cbxOperationalYear.FormattingEnabled = True
        cbxOperationalYear.Location = New System.Drawing.Point(260, 251)
        cbxOperationalYear.Margin = New System.Windows.Forms.Padding(4)
        cbxOperationalYear.Name = "cbxOperationalYear"
        cbxOperationalYear.Size = New System.Drawing.Size(161, 21)
        cbxOperationalYear.TabIndex = 13
        ' 
        ' cbxLocationScope
        ' 
        cbxLocationScope.FormattingEnabled = True
        cbxLocationScope.Location = New System.Drawing.Point(260, 67)
        cbxLocationScope.Margin = New System.Windows.Forms.Padding(4)
        cbxLocationScope.Name = "cbxLocationScope"
        cbxLocationScope.Size = New System.Drawing.Size(161, 21)
        cbxLocationScope.TabIndex = 37
        ' 
        ' ButtonProjectCharacteristicsNext
        ' 
        ButtonProjectCharacteristicsNext.BackColor = System.Drawing.Color.Orange
        ButtonProjectCharacteristicsNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonProjectCharacteristicsNext.Location = New System.Drawing.Point(1063, 640)
        ButtonProjectCharacteristicsNext.Margin = New System.Windows.Forms.Padding(4)
        ButtonProjectCharacteristicsNext.Name = "ButtonProjectCharacteristicsNext"
        ButtonProjectCharacteristicsNext.Size = New System.Drawing.Size(133, 33)
        ButtonProjectCharacteristicsNext.TabIndex = 36
        ButtonProjectCharacteristicsNext.Text = "Next >>"
        ButtonProjectCharacteristicsNext.UseVisualStyleBackColor = False
        ' 
        ' Label103
        ' 
        Label103.AutoSize = True
        Label103.Font = New System.Drawing.Font("Verdana", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label103.ForeColor = System.Drawing.SystemColors.ControlText
        Label103.Location = New System.Drawing.Point(72, 16)
        Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(207, 18)
        Label103.TabIndex = 32
        Label103.Text = "Project Characteristics"
        ' 
        ' GroupBox56
        ' 
        GroupBox56.Controls.Add(txtProjectCharacteristicsRemarks)
        GroupBox56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox56.ForeColor = System.Drawing.SystemColors.WindowText
        GroupBox56.Location = New System.Drawing.Point(45, 670)
        GroupBox56.Margin = New System.Windows.Forms.Padding(4)
        GroupBox56.Name = "GroupBox56"
        GroupBox56.Padding = New System.Windows.Forms.Padding(4)
        GroupBox56.Size = New System.Drawing.Size(1170, 85)
        GroupBox56.TabIndex = 31
        GroupBox56.TabStop = False
        GroupBox56.Text = "Remarks"
        ' 
        ' txtProjectCharacteristicsRemarks
        ' 
        txtProjectCharacteristicsRemarks.Location = New System.Drawing.Point(15, 15)
        txtProjectCharacteristicsRemarks.Margin = New System.Windows.Forms.Padding(4)
        txtProjectCharacteristicsRemarks.Name = "txtProjectCharacteristicsRemarks"
        txtProjectCharacteristicsRemarks.Size = New System.Drawing.Size(1135, 60)
        txtProjectCharacteristicsRemarks.TabIndex = 32
        txtProjectCharacteristicsRemarks.Text = ""
        ' 
        ' GroupBox57
        ' 
        GroupBox57.Controls.Add(Label105)
        GroupBox57.Controls.Add(Label108)
        GroupBox57.Controls.Add(txtDefaultN2OIntensityFactor)
        GroupBox57.Controls.Add(txtN2OIntensityFactor)
        GroupBox57.Controls.Add(txtCH4IntensityFactor)
        GroupBox57.Controls.Add(txtDefaultCH4IntensityFactor)
        GroupBox57.Controls.Add(txtCO2IntensityFactor)
        GroupBox57.Controls.Add(txtDefaultCO2IntensityFactor)
        GroupBox57.Controls.Add(cbxUtilityCompany)
        GroupBox57.Controls.Add(Label109)
        GroupBox57.Controls.Add(Label118)
        GroupBox57.Controls.Add(Label119)
        GroupBox57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox57.ForeColor = System.Drawing.SystemColors.ActiveCaption
        GroupBox57.Location = New System.Drawing.Point(45, 407)
        GroupBox57.Margin = New System.Windows.Forms.Padding(4)
        GroupBox57.Name = "GroupBox57"
        GroupBox57.Padding = New System.Windows.Forms.Padding(4)
        GroupBox57.Size = New System.Drawing.Size(660, 224)
        GroupBox57.TabIndex = 30
        GroupBox57.TabStop = False
        GroupBox57.Text = "Utility Information"
        ' 
        ' Label105
        ' 
        Label105.AutoSize = True
        Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Label105.Location = New System.Drawing.Point(29, 185)
        Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(180, 13)
        Label105.TabIndex = 32
        Label105.Text = "N2O Intensity Factor (lb/MWh)"
        ' 
        ' Label108
        ' 
        Label108.AutoSize = True
        Label108.ForeColor = System.Drawing.Color.Firebrick
        Label108.Location = New System.Drawing.Point(27, 37)
        Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(424, 13)
        Label108.TabIndex = 35
        Label108.Text = "*If ""User Defined"" is selected, user must specify data source in Remarks"
        ' 
        ' txtDefaultN2OIntensityFactor
        ' 
        txtDefaultN2OIntensityFactor.Location = New System.Drawing.Point(450, 181)
        txtDefaultN2OIntensityFactor.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultN2OIntensityFactor.Name = "txtDefaultN2OIntensityFactor"
        txtDefaultN2OIntensityFactor.Size = New System.Drawing.Size(184, 21)
        txtDefaultN2OIntensityFactor.TabIndex = 50
        txtDefaultN2OIntensityFactor.Visible = False
        ' 
        ' txtN2OIntensityFactor
        ' 
        txtN2OIntensityFactor.Location = New System.Drawing.Point(260, 181)
        txtN2OIntensityFactor.Margin = New System.Windows.Forms.Padding(4)
        txtN2OIntensityFactor.Name = "txtN2OIntensityFactor"
        txtN2OIntensityFactor.Size = New System.Drawing.Size(161, 21)
        txtN2OIntensityFactor.TabIndex = 34
        ' 
        ' txtCH4IntensityFactor
        ' 
        txtCH4IntensityFactor.Location = New System.Drawing.Point(260, 144)
        txtCH4IntensityFactor.Margin = New System.Windows.Forms.Padding(4)
        txtCH4IntensityFactor.Name = "txtCH4IntensityFactor"
        txtCH4IntensityFactor.Size = New System.Drawing.Size(161, 21)
        txtCH4IntensityFactor.TabIndex = 33
        ' 
        ' txtDefaultCH4IntensityFactor
        ' 
        txtDefaultCH4IntensityFactor.Location = New System.Drawing.Point(450, 144)
        txtDefaultCH4IntensityFactor.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultCH4IntensityFactor.Name = "txtDefaultCH4IntensityFactor"
        txtDefaultCH4IntensityFactor.Size = New System.Drawing.Size(184, 21)
        txtDefaultCH4IntensityFactor.TabIndex = 49
        txtDefaultCH4IntensityFactor.Visible = False
        ' 
        ' txtCO2IntensityFactor
        ' 
        txtCO2IntensityFactor.Location = New System.Drawing.Point(260, 107)
        txtCO2IntensityFactor.Margin = New System.Windows.Forms.Padding(4)
        txtCO2IntensityFactor.Name = "txtCO2IntensityFactor"
        txtCO2IntensityFactor.Size = New System.Drawing.Size(161, 21)
        txtCO2IntensityFactor.TabIndex = 31
        ' 
        ' txtDefaultCO2IntensityFactor
        ' 
        txtDefaultCO2IntensityFactor.Location = New System.Drawing.Point(450, 107)
        txtDefaultCO2IntensityFactor.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultCO2IntensityFactor.Name = "txtDefaultCO2IntensityFactor"
        txtDefaultCO2IntensityFactor.Size = New System.Drawing.Size(184, 21)
        txtDefaultCO2IntensityFactor.TabIndex = 46
        txtDefaultCO2IntensityFactor.Visible = False
        ' 
        ' cbxUtilityCompany
        ' 
        cbxUtilityCompany.FormattingEnabled = True
        cbxUtilityCompany.Location = New System.Drawing.Point(260, 70)
        cbxUtilityCompany.Margin = New System.Windows.Forms.Padding(4)
        cbxUtilityCompany.Name = "cbxUtilityCompany"
        cbxUtilityCompany.Size = New System.Drawing.Size(353, 21)
        cbxUtilityCompany.TabIndex = 31
        ' 
        ' Label109
        ' 
        Label109.AutoSize = True
        Label109.ForeColor = System.Drawing.SystemColors.ControlText
        Label109.Location = New System.Drawing.Point(27, 148)
        Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(180, 13)
        Label109.TabIndex = 31
        Label109.Text = "CH4 Intensity Factor (lb/MWh)"
        ' 
        ' Label118
        ' 
        Label118.AutoSize = True
        Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Label118.Location = New System.Drawing.Point(27, 74)
        Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(137, 13)
        Label118.TabIndex = 31
        Label118.Text = "Select Utility Company"
        ' 
        ' Label119
        ' 
        Label119.AutoSize = True
        Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Label119.Location = New System.Drawing.Point(27, 111)
        Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(181, 13)
        Label119.TabIndex = 28
        Label119.Text = "CO2 Intensity Factor (lb/MWh)"
        ' 
        ' PictureBox2
        ' 
        PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        PictureBox2.Location = New System.Drawing.Point(3, 0)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New System.Drawing.Size(95, 107)
        PictureBox2.TabIndex = 56
        PictureBox2.TabStop = False
        ' 
        ' ModuleLandUse
        ' 
        ModuleLandUse.BackColor = System.Drawing.Color.PaleGoldenrod
        ModuleLandUse.Controls.Add(ButtonCheckLandUseTable)
        ModuleLandUse.Controls.Add(TextBoxSwimmingPoolBuilding)
        ModuleLandUse.Controls.Add(TextBoxGeenSpaceBuilding)
        ModuleLandUse.Controls.Add(LabelRecSwimmingBuilding)
        ModuleLandUse.Controls.Add(LabelCityParkGolfCourseBuilding)
        ModuleLandUse.Controls.Add(Button168)
        ModuleLandUse.Controls.Add(ButtonLandUseNext)
        ModuleLandUse.Controls.Add(txtDefaultWorkerTripFactor)
        ModuleLandUse.Controls.Add(txtWorkerTripFactor)
        ModuleLandUse.Controls.Add(Label4)
        ModuleLandUse.Controls.Add(Label15)
        ModuleLandUse.Controls.Add(txtDefaultTotalPopulation)
        ModuleLandUse.Controls.Add(txtDefaultTotalLotAcreage)
        ModuleLandUse.Controls.Add(txtDefaultTotalEmployment)
        ModuleLandUse.Controls.Add(txtTotalLotAcreage)
        ModuleLandUse.Controls.Add(txtTotalEmployment)
        ModuleLandUse.Controls.Add(txtTotalPopulation)
        ModuleLandUse.Controls.Add(Label5)
        ModuleLandUse.Controls.Add(Label6)
        ModuleLandUse.Controls.Add(GroupBox2)
        ModuleLandUse.Controls.Add(Button166)
        ModuleLandUse.Controls.Add(Button169)
        ModuleLandUse.Controls.Add(DataGridLandUse)
        ModuleLandUse.Controls.Add(Button170)
        ModuleLandUse.Controls.Add(PictureBox3)
        ModuleLandUse.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ModuleLandUse.Location = New System.Drawing.Point(4, 24)
        ModuleLandUse.Margin = New System.Windows.Forms.Padding(4)
        ModuleLandUse.Name = "ModuleLandUse"
        ModuleLandUse.Padding = New System.Windows.Forms.Padding(4)
        ModuleLandUse.Size = New System.Drawing.Size(1228, 762)
        ModuleLandUse.TabIndex = 15
        ModuleLandUse.Text = "LandUse"
        ' 
        ' ButtonCheckLandUseTable
        ' 
        ButtonCheckLandUseTable.BackColor = System.Drawing.Color.Orange
        ButtonCheckLandUseTable.Enabled = False
        ButtonCheckLandUseTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonCheckLandUseTable.Location = New System.Drawing.Point(671, 640)
        ButtonCheckLandUseTable.Margin = New System.Windows.Forms.Padding(4)
        ButtonCheckLandUseTable.Name = "ButtonCheckLandUseTable"
        ButtonCheckLandUseTable.Size = New System.Drawing.Size(225, 33)
        ButtonCheckLandUseTable.TabIndex = 64
        ButtonCheckLandUseTable.Text = "Check Land Use Records"
        ButtonCheckLandUseTable.UseVisualStyleBackColor = False
        ButtonCheckLandUseTable.Visible = False
        ' 
        ' TextBoxSwimmingPoolBuilding
        ' 
        TextBoxSwimmingPoolBuilding.Location = New System.Drawing.Point(750, 599)
        TextBoxSwimmingPoolBuilding.Margin = New System.Windows.Forms.Padding(4)
        TextBoxSwimmingPoolBuilding.Name = "TextBoxSwimmingPoolBuilding"
        TextBoxSwimmingPoolBuilding.Size = New System.Drawing.Size(124, 21)
        TextBoxSwimmingPoolBuilding.TabIndex = 63
        TextBoxSwimmingPoolBuilding.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBoxSwimmingPoolBuilding.Visible = False
        ' 
        ' TextBoxGeenSpaceBuilding
        ' 
        TextBoxGeenSpaceBuilding.Location = New System.Drawing.Point(750, 567)
        TextBoxGeenSpaceBuilding.Margin = New System.Windows.Forms.Padding(4)
        TextBoxGeenSpaceBuilding.Name = "TextBoxGeenSpaceBuilding"
        TextBoxGeenSpaceBuilding.Size = New System.Drawing.Size(124, 21)
        TextBoxGeenSpaceBuilding.TabIndex = 62
        TextBoxGeenSpaceBuilding.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBoxGeenSpaceBuilding.Visible = False
        ' 
        ' LabelRecSwimmingBuilding
        ' 
        LabelRecSwimmingBuilding.AutoSize = True
        LabelRecSwimmingBuilding.Location = New System.Drawing.Point(420, 604)
        LabelRecSwimmingBuilding.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LabelRecSwimmingBuilding.Name = "LabelRecSwimmingBuilding"
        LabelRecSwimmingBuilding.Size = New System.Drawing.Size(326, 13)
        LabelRecSwimmingBuilding.TabIndex = 61
        LabelRecSwimmingBuilding.Text = "Recreational Swimming Pool Building Area Square Feet "
        LabelRecSwimmingBuilding.Visible = False
        ' 
        ' LabelCityParkGolfCourseBuilding
        ' 
        LabelCityParkGolfCourseBuilding.AutoSize = True
        LabelCityParkGolfCourseBuilding.Location = New System.Drawing.Point(420, 572)
        LabelCityParkGolfCourseBuilding.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LabelCityParkGolfCourseBuilding.Name = "LabelCityParkGolfCourseBuilding"
        LabelCityParkGolfCourseBuilding.Size = New System.Drawing.Size(290, 13)
        LabelCityParkGolfCourseBuilding.TabIndex = 58
        LabelCityParkGolfCourseBuilding.Text = "City Park/Golf Course Building Area Square Feet "
        LabelCityParkGolfCourseBuilding.Visible = False
        ' 
        ' Button168
        ' 
        Button168.BackColor = System.Drawing.Color.Orange
        Button168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button168.Location = New System.Drawing.Point(920, 640)
        Button168.Margin = New System.Windows.Forms.Padding(4)
        Button168.Name = "Button168"
        Button168.Size = New System.Drawing.Size(133, 33)
        Button168.TabIndex = 33
        Button168.Text = "<< Previous"
        Button168.UseVisualStyleBackColor = False
        ' 
        ' ButtonLandUseNext
        ' 
        ButtonLandUseNext.BackColor = System.Drawing.Color.Orange
        ButtonLandUseNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonLandUseNext.Location = New System.Drawing.Point(1070, 640)
        ButtonLandUseNext.Margin = New System.Windows.Forms.Padding(4)
        ButtonLandUseNext.Name = "ButtonLandUseNext"
        ButtonLandUseNext.Size = New System.Drawing.Size(133, 33)
        ButtonLandUseNext.TabIndex = 34
        ButtonLandUseNext.Text = "Next >>"
        ButtonLandUseNext.UseVisualStyleBackColor = False
        ' 
        ' txtDefaultWorkerTripFactor
        ' 
        txtDefaultWorkerTripFactor.Location = New System.Drawing.Point(1081, 600)
        txtDefaultWorkerTripFactor.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultWorkerTripFactor.Name = "txtDefaultWorkerTripFactor"
        txtDefaultWorkerTripFactor.Size = New System.Drawing.Size(124, 21)
        txtDefaultWorkerTripFactor.TabIndex = 50
        txtDefaultWorkerTripFactor.Visible = False
        ' 
        ' txtWorkerTripFactor
        ' 
        txtWorkerTripFactor.Location = New System.Drawing.Point(948, 600)
        txtWorkerTripFactor.Margin = New System.Windows.Forms.Padding(4)
        txtWorkerTripFactor.Name = "txtWorkerTripFactor"
        txtWorkerTripFactor.Size = New System.Drawing.Size(124, 21)
        txtWorkerTripFactor.TabIndex = 49
        txtWorkerTripFactor.Visible = False
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(956, 571)
        Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(78, 13)
        Label4.TabIndex = 48
        Label4.Text = "Employment"
        Label4.Visible = False
        ' 
        ' Label15
        ' 
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(46, 603)
        Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(75, 13)
        Label15.TabIndex = 47
        Label15.Text = "Lot Acreage"
        ' 
        ' txtDefaultTotalPopulation
        ' 
        txtDefaultTotalPopulation.Location = New System.Drawing.Point(281, 567)
        txtDefaultTotalPopulation.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultTotalPopulation.Name = "txtDefaultTotalPopulation"
        txtDefaultTotalPopulation.Size = New System.Drawing.Size(124, 21)
        txtDefaultTotalPopulation.TabIndex = 46
        ' 
        ' txtDefaultTotalLotAcreage
        ' 
        txtDefaultTotalLotAcreage.Location = New System.Drawing.Point(281, 599)
        txtDefaultTotalLotAcreage.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultTotalLotAcreage.Name = "txtDefaultTotalLotAcreage"
        txtDefaultTotalLotAcreage.Size = New System.Drawing.Size(124, 21)
        txtDefaultTotalLotAcreage.TabIndex = 45
        ' 
        ' txtDefaultTotalEmployment
        ' 
        txtDefaultTotalEmployment.Location = New System.Drawing.Point(1081, 567)
        txtDefaultTotalEmployment.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultTotalEmployment.Name = "txtDefaultTotalEmployment"
        txtDefaultTotalEmployment.Size = New System.Drawing.Size(124, 21)
        txtDefaultTotalEmployment.TabIndex = 44
        txtDefaultTotalEmployment.Visible = False
        ' 
        ' txtTotalLotAcreage
        ' 
        txtTotalLotAcreage.Location = New System.Drawing.Point(147, 599)
        txtTotalLotAcreage.Margin = New System.Windows.Forms.Padding(4)
        txtTotalLotAcreage.Name = "txtTotalLotAcreage"
        txtTotalLotAcreage.Size = New System.Drawing.Size(124, 21)
        txtTotalLotAcreage.TabIndex = 43
        ' 
        ' txtTotalEmployment
        ' 
        txtTotalEmployment.Location = New System.Drawing.Point(948, 567)
        txtTotalEmployment.Margin = New System.Windows.Forms.Padding(4)
        txtTotalEmployment.Name = "txtTotalEmployment"
        txtTotalEmployment.Size = New System.Drawing.Size(124, 21)
        txtTotalEmployment.TabIndex = 41
        ' 
        ' txtTotalPopulation
        ' 
        txtTotalPopulation.Location = New System.Drawing.Point(147, 567)
        txtTotalPopulation.Margin = New System.Windows.Forms.Padding(4)
        txtTotalPopulation.Name = "txtTotalPopulation"
        txtTotalPopulation.Size = New System.Drawing.Size(124, 21)
        txtTotalPopulation.TabIndex = 40
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(46, 571)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(66, 13)
        Label5.TabIndex = 38
        Label5.Text = "Population"
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Verdana", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(72, 16)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(89, 18)
        Label6.TabIndex = 37
        Label6.Text = "Land Use"
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(txtLandUseRemarks)
        GroupBox2.ForeColor = System.Drawing.SystemColors.WindowText
        GroupBox2.Location = New System.Drawing.Point(45, 670)
        GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        GroupBox2.Size = New System.Drawing.Size(1170, 85)
        GroupBox2.TabIndex = 36
        GroupBox2.TabStop = False
        GroupBox2.Text = "Remarks"
        ' 
        ' txtLandUseRemarks
        ' 
        txtLandUseRemarks.Location = New System.Drawing.Point(15, 15)
        txtLandUseRemarks.Margin = New System.Windows.Forms.Padding(4)
        txtLandUseRemarks.Name = "txtLandUseRemarks"
        txtLandUseRemarks.Size = New System.Drawing.Size(1135, 60)
        txtLandUseRemarks.TabIndex = 32
        txtLandUseRemarks.Text = ""
        ' 
        ' Button166
        ' 
        Button166.BackColor = System.Drawing.Color.LightSteelBlue
        Button166.Location = New System.Drawing.Point(1070, 60)
        Button166.Margin = New System.Windows.Forms.Padding(4)
        Button166.Name = "Button166"
        Button166.Size = New System.Drawing.Size(125, 32)
        Button166.TabIndex = 35
        Button166.Text = "Undo"
        Button166.UseVisualStyleBackColor = False
        ' 
        ' Button169
        ' 
        Button169.BackColor = System.Drawing.Color.LightSteelBlue
        Button169.Location = New System.Drawing.Point(750, 60)
        Button169.Margin = New System.Windows.Forms.Padding(4)
        Button169.Name = "Button169"
        Button169.Size = New System.Drawing.Size(125, 32)
        Button169.TabIndex = 5
        Button169.Text = "Import csv"
        Button169.UseVisualStyleBackColor = False
        ' 
        ' DataGridLandUse
        ' 
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridLandUse.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        DataGridLandUse.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridLandUse.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        DataGridLandUse.ColumnHeadersHeight = 30
        DataGridLandUse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridLandUse.Location = New System.Drawing.Point(45, 105)
        DataGridLandUse.Margin = New System.Windows.Forms.Padding(4)
        DataGridLandUse.Name = "DataGridLandUse"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridLandUse.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        DataGridLandUse.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridLandUse.RowTemplate.Height = 24
        DataGridLandUse.ScrollBars = System.Windows.Forms.ScrollBars.None
        DataGridLandUse.Size = New System.Drawing.Size(1170, 450)
        DataGridLandUse.TabIndex = 2
        ' 
        ' Button170
        ' 
        Button170.BackColor = System.Drawing.Color.LightSteelBlue
        Button170.Location = New System.Drawing.Point(910, 60)
        Button170.Margin = New System.Windows.Forms.Padding(4)
        Button170.Name = "Button170"
        Button170.Size = New System.Drawing.Size(125, 32)
        Button170.TabIndex = 3
        Button170.Text = "Default"
        Button170.UseVisualStyleBackColor = False
        ' 
        ' PictureBox3
        ' 
        PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        PictureBox3.Location = New System.Drawing.Point(3, 0)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New System.Drawing.Size(95, 107)
        PictureBox3.TabIndex = 57
        PictureBox3.TabStop = False
        ' 
        ' ModuleConstruction
        ' 
        ModuleConstruction.BackColor = System.Drawing.Color.PaleGoldenrod
        ModuleConstruction.Controls.Add(Label22)
        ModuleConstruction.Controls.Add(TabConstruction)
        ModuleConstruction.Font = New System.Drawing.Font("Verdana", 7F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ModuleConstruction.Location = New System.Drawing.Point(4, 24)
        ModuleConstruction.Margin = New System.Windows.Forms.Padding(4)
        ModuleConstruction.Name = "ModuleConstruction"
        ModuleConstruction.Padding = New System.Windows.Forms.Padding(4)
        ModuleConstruction.Size = New System.Drawing.Size(1228, 762)
        ModuleConstruction.TabIndex = 16
        ModuleConstruction.Text = "Construction"
        ' 
        ' Label22
        ' 
        Label22.AutoSize = True
        Label22.Font = New System.Drawing.Font("Verdana", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.Location = New System.Drawing.Point(13, 12)
        Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(119, 18)
        Label22.TabIndex = 66
        Label22.Text = "Construction"
        ' 
        ' TabConstruction
        ' 
        TabConstruction.Controls.Add(SubModuleConstructionPhase)
        TabConstruction.Controls.Add(SubModuleOffRoadEquipment)
        TabConstruction.Controls.Add(SubModuleGrading)
        TabConstruction.Controls.Add(SubModuleDemolition)
        TabConstruction.Controls.Add(SubModuleTripsAndVMT)
    End Sub

End Class
