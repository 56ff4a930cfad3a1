Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim gridConstEquipMitigationCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim gridConstEquipMitigationCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim gridConstEquipMitigationCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim gridConstEquipMitigationCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.chkWaterExposedAreaCheck.Size = New System.Drawing.Size(143, 17)
        Me.chkWaterExposedAreaCheck.TabIndex = 80
        Me.chkWaterExposedAreaCheck.Text = "Water Exposed Area"
        Me.chkWaterExposedAreaCheck.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(35, 91)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(123, 13)
        Me.Label51.TabIndex = 81
        Me.Label51.Text = "PM10 (% Reduction)"
        '
        'txtWaterExposedAreaPM25PercentReduction
        '
        Me.txtWaterExposedAreaPM25PercentReduction.Location = New System.Drawing.Point(211, 120)
        Me.txtWaterExposedAreaPM25PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWaterExposedAreaPM25PercentReduction.Name = "txtWaterExposedAreaPM25PercentReduction"
        Me.txtWaterExposedAreaPM25PercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtWaterExposedAreaPM25PercentReduction.TabIndex = 100
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(35, 123)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(127, 13)
        Me.Label50.TabIndex = 84
        Me.Label50.Text = "PM2.5 (% Reduction)"
        '
        'txtWaterExposedAreaPM10PercentReduction
        '
        Me.txtWaterExposedAreaPM10PercentReduction.Location = New System.Drawing.Point(211, 88)
        Me.txtWaterExposedAreaPM10PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWaterExposedAreaPM10PercentReduction.Name = "txtWaterExposedAreaPM10PercentReduction"
        Me.txtWaterExposedAreaPM10PercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtWaterExposedAreaPM10PercentReduction.TabIndex = 99
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(35, 59)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(124, 13)
        Me.Label52.TabIndex = 85
        Me.Label52.Text = "Frequency (per day)"
        '
        'GroupBox67
        '
        Me.GroupBox67.Controls.Add(Me.Label10)
        Me.GroupBox67.Controls.Add(Me.chkWaterUnpavedRoadMoistureContentCheck)
        Me.GroupBox67.Controls.Add(Me.chkWaterUnpavedRoadVehicleSpeedCheck)
        Me.GroupBox67.Controls.Add(Me.txtWaterUnpavedRoadVehicleSpeed)
        Me.GroupBox67.Controls.Add(Me.txtWaterUnpavedRoadMoistureContent)
        Me.GroupBox67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox67.Location = New System.Drawing.Point(799, 13)
        Me.GroupBox67.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox67.Size = New System.Drawing.Size(358, 113)
        Me.GroupBox67.TabIndex = 102
        Me.GroupBox67.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 25)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(148, 13)
        Me.Label10.TabIndex = 105
        Me.Label10.Text = "Unpaved Road Mitigation"
        '
        'chkWaterUnpavedRoadMoistureContentCheck
        '
        Me.chkWaterUnpavedRoadMoistureContentCheck.AutoSize = True
        Me.chkWaterUnpavedRoadMoistureContentCheck.Location = New System.Drawing.Point(41, 50)
        Me.chkWaterUnpavedRoadMoistureContentCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkWaterUnpavedRoadMoistureContentCheck.Name = "chkWaterUnpavedRoadMoistureContentCheck"
        Me.chkWaterUnpavedRoadMoistureContentCheck.Size = New System.Drawing.Size(149, 17)
        Me.chkWaterUnpavedRoadMoistureContentCheck.TabIndex = 93
        Me.chkWaterUnpavedRoadMoistureContentCheck.Text = "Moisture Content (%)"
        Me.chkWaterUnpavedRoadMoistureContentCheck.UseVisualStyleBackColor = True
        '
        'chkWaterUnpavedRoadVehicleSpeedCheck
        '
        Me.chkWaterUnpavedRoadVehicleSpeedCheck.AutoSize = True
        Me.chkWaterUnpavedRoadVehicleSpeedCheck.Location = New System.Drawing.Point(41, 83)
        Me.chkWaterUnpavedRoadVehicleSpeedCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkWaterUnpavedRoadVehicleSpeedCheck.Name = "chkWaterUnpavedRoadVehicleSpeedCheck"
        Me.chkWaterUnpavedRoadVehicleSpeedCheck.Size = New System.Drawing.Size(146, 17)
        Me.chkWaterUnpavedRoadVehicleSpeedCheck.TabIndex = 92
        Me.chkWaterUnpavedRoadVehicleSpeedCheck.Text = "Vehicle Speed (mph)"
        Me.chkWaterUnpavedRoadVehicleSpeedCheck.UseVisualStyleBackColor = True
        '
        'txtWaterUnpavedRoadVehicleSpeed
        '
        Me.txtWaterUnpavedRoadVehicleSpeed.Location = New System.Drawing.Point(226, 79)
        Me.txtWaterUnpavedRoadVehicleSpeed.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWaterUnpavedRoadVehicleSpeed.Name = "txtWaterUnpavedRoadVehicleSpeed"
        Me.txtWaterUnpavedRoadVehicleSpeed.Size = New System.Drawing.Size(96, 21)
        Me.txtWaterUnpavedRoadVehicleSpeed.TabIndex = 91
        '
        'txtWaterUnpavedRoadMoistureContent
        '
        Me.txtWaterUnpavedRoadMoistureContent.Location = New System.Drawing.Point(226, 46)
        Me.txtWaterUnpavedRoadMoistureContent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWaterUnpavedRoadMoistureContent.Name = "txtWaterUnpavedRoadMoistureContent"
        Me.txtWaterUnpavedRoadMoistureContent.Size = New System.Drawing.Size(96, 21)
        Me.txtWaterUnpavedRoadMoistureContent.TabIndex = 72
        '
        'GroupBox65
        '
        Me.GroupBox65.Controls.Add(Me.Label48)
        Me.GroupBox65.Controls.Add(Me.txtReplaceGroundCoverPM10PercentReduction)
        Me.GroupBox65.Controls.Add(Me.Label49)
        Me.GroupBox65.Controls.Add(Me.txtReplaceGroundCoverPM25PercentReduction)
        Me.GroupBox65.Controls.Add(Me.chkReplaceGroundCoverCheck)
        Me.GroupBox65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox65.Location = New System.Drawing.Point(27, 130)
        Me.GroupBox65.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox65.Name = "GroupBox65"
        Me.GroupBox65.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox65.Size = New System.Drawing.Size(367, 120)
        Me.GroupBox65.TabIndex = 102
        Me.GroupBox65.TabStop = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(35, 91)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(127, 13)
        Me.Label48.TabIndex = 74
        Me.Label48.Text = "PM2.5 (% Reduction)"
        '
        'txtReplaceGroundCoverPM10PercentReduction
        '
        Me.txtReplaceGroundCoverPM10PercentReduction.Location = New System.Drawing.Point(215, 55)
        Me.txtReplaceGroundCoverPM10PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtReplaceGroundCoverPM10PercentReduction.Name = "txtReplaceGroundCoverPM10PercentReduction"
        Me.txtReplaceGroundCoverPM10PercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtReplaceGroundCoverPM10PercentReduction.TabIndex = 72
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(35, 59)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(123, 13)
        Me.Label49.TabIndex = 71
        Me.Label49.Text = "PM10 (% Reduction)"
        '
        'txtReplaceGroundCoverPM25PercentReduction
        '
        Me.txtReplaceGroundCoverPM25PercentReduction.Location = New System.Drawing.Point(215, 87)
        Me.txtReplaceGroundCoverPM25PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtReplaceGroundCoverPM25PercentReduction.Name = "txtReplaceGroundCoverPM25PercentReduction"
        Me.txtReplaceGroundCoverPM25PercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtReplaceGroundCoverPM25PercentReduction.TabIndex = 93
        '
        'chkReplaceGroundCoverCheck
        '
        Me.chkReplaceGroundCoverCheck.AutoSize = True
        Me.chkReplaceGroundCoverCheck.Location = New System.Drawing.Point(13, 25)
        Me.chkReplaceGroundCoverCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkReplaceGroundCoverCheck.Name = "chkReplaceGroundCoverCheck"
        Me.chkReplaceGroundCoverCheck.Size = New System.Drawing.Size(261, 17)
        Me.chkReplaceGroundCoverCheck.TabIndex = 75
        Me.chkReplaceGroundCoverCheck.Text = "Replace Ground Cover of Area Disturbed"
        Me.chkReplaceGroundCoverCheck.UseVisualStyleBackColor = True
        '
        'GroupBox64
        '
        Me.GroupBox64.Controls.Add(Me.chkSoilStabilizerCheck)
        Me.GroupBox64.Controls.Add(Me.Label47)
        Me.GroupBox64.Controls.Add(Me.txtSoilStabilizerPM10PercentReduction)
        Me.GroupBox64.Controls.Add(Me.Label40)
        Me.GroupBox64.Controls.Add(Me.txtSoilStabilizerPM25PercentReduction)
        Me.GroupBox64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox64.Location = New System.Drawing.Point(27, 13)
        Me.GroupBox64.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox64.Name = "GroupBox64"
        Me.GroupBox64.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox64.Size = New System.Drawing.Size(367, 110)
        Me.GroupBox64.TabIndex = 101
        Me.GroupBox64.TabStop = False
        '
        'chkSoilStabilizerCheck
        '
        Me.chkSoilStabilizerCheck.AutoSize = True
        Me.chkSoilStabilizerCheck.Location = New System.Drawing.Point(13, 20)
        Me.chkSoilStabilizerCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSoilStabilizerCheck.Name = "chkSoilStabilizerCheck"
        Me.chkSoilStabilizerCheck.Size = New System.Drawing.Size(217, 17)
        Me.chkSoilStabilizerCheck.TabIndex = 70
        Me.chkSoilStabilizerCheck.Text = "Soil Stabilizer for Unpaved Roads"
        Me.chkSoilStabilizerCheck.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(35, 80)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(127, 13)
        Me.Label47.TabIndex = 74
        Me.Label47.Text = "PM2.5 (% Reduction)"
        '
        'txtSoilStabilizerPM10PercentReduction
        '
        Me.txtSoilStabilizerPM10PercentReduction.Location = New System.Drawing.Point(215, 50)
        Me.txtSoilStabilizerPM10PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSoilStabilizerPM10PercentReduction.Name = "txtSoilStabilizerPM10PercentReduction"
        Me.txtSoilStabilizerPM10PercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtSoilStabilizerPM10PercentReduction.TabIndex = 72
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(35, 55)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(123, 13)
        Me.Label40.TabIndex = 71
        Me.Label40.Text = "PM10 (% Reduction)"
        '
        'txtSoilStabilizerPM25PercentReduction
        '
        Me.txtSoilStabilizerPM25PercentReduction.Location = New System.Drawing.Point(215, 80)
        Me.txtSoilStabilizerPM25PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSoilStabilizerPM25PercentReduction.Name = "txtSoilStabilizerPM25PercentReduction"
        Me.txtSoilStabilizerPM25PercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtSoilStabilizerPM25PercentReduction.TabIndex = 93
        '
        'GroupBox62
        '
        Me.GroupBox62.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.GroupBox62.Controls.Add(Me.Label139)
        Me.GroupBox62.Controls.Add(Me.Button82)
        Me.GroupBox62.Controls.Add(Me.DataGridConstEquipMitigation)
        Me.GroupBox62.Controls.Add(Me.Button149)
        Me.GroupBox62.Controls.Add(Me.Button150)
        Me.GroupBox62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox62.Location = New System.Drawing.Point(15, 10)
        Me.GroupBox62.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox62.Size = New System.Drawing.Size(1180, 270)
        Me.GroupBox62.TabIndex = 93
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "Off-Road Equipment"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Red
        Me.Label139.Location = New System.Drawing.Point(27, 30)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(46, 17)
        Me.Label139.TabIndex = 235
        Me.Label139.Text = "[C-1]"
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.Location = New System.Drawing.Point(737, 13)
        Me.Button82.Margin = New System.Windows.Forms.Padding(4)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(125, 32)
        Me.Button82.TabIndex = 234
        Me.Button82.Text = "Import csv"
        Me.Button82.UseVisualStyleBackColor = False
        '
        'DataGridConstEquipMitigation
        '
        gridConstEquipMitigationCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridConstEquipMitigation.AlternatingRowsDefaultCellStyle = gridConstEquipMitigationCellStyle1
        Me.DataGridConstEquipMitigation.BackgroundColor = System.Drawing.Color.Beige
        gridConstEquipMitigationCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        gridConstEquipMitigationCellStyle2.BackColor = System.Drawing.Color.OliveDrab
        gridConstEquipMitigationCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        gridConstEquipMitigationCellStyle2.ForeColor = System.Drawing.Color.White
        gridConstEquipMitigationCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridConstEquipMitigation.ColumnHeadersDefaultCellStyle = gridConstEquipMitigationCellStyle2
        Me.DataGridConstEquipMitigation.ColumnHeadersHeight = 45
        Me.DataGridConstEquipMitigation.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        gridConstEquipMitigationCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        gridConstEquipMitigationCellStyle3.BackColor = System.Drawing.SystemColors.Window
        gridConstEquipMitigationCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        gridConstEquipMitigationCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        gridConstEquipMitigationCellStyle3.SelectionBackColor = System.Drawing.Color.White
        gridConstEquipMitigationCellStyle3.SelectionForeColor = System.Drawing.SystemColors.ControlText
        gridConstEquipMitigationCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridConstEquipMitigation.DefaultCellStyle = gridConstEquipMitigationCellStyle3
        Me.DataGridConstEquipMitigation.Location = New System.Drawing.Point(25, 50)
        Me.DataGridConstEquipMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridConstEquipMitigation.Name = "DataGridConstEquipMitigation"
        gridConstEquipMitigationCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        gridConstEquipMitigationCellStyle4.BackColor = System.Drawing.Color.OliveDrab
        gridConstEquipMitigationCellStyle4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        gridConstEquipMitigationCellStyle4.ForeColor = System.Drawing.Color.White
        gridConstEquipMitigationCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridConstEquipMitigation.RowHeadersDefaultCellStyle = gridConstEquipMitigationCellStyle4
        Me.DataGridConstEquipMitigation.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridConstEquipMitigation.RowTemplate.Height = 24
        Me.DataGridConstEquipMitigation.Size = New System.Drawing.Size(1140, 210)
        Me.DataGridConstEquipMitigation.TabIndex = 3
        '
        'Button149
        '
        Me.Button149.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button149.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button149.Location = New System.Drawing.Point(1019, 13)
        Me.Button149.Margin = New System.Windows.Forms.Padding(4)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(125, 32)
        Me.Button149.TabIndex = 95
        Me.Button149.Text = "Undo"
        Me.Button149.UseVisualStyleBackColor = False
        '
        'Button150
        '
        Me.Button150.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button150.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button150.Location = New System.Drawing.Point(870, 13)
        Me.Button150.Margin = New System.Windows.Forms.Padding(4)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(125, 32)
        Me.Button150.TabIndex = 38
        Me.Button150.Text = "Default"
        Me.Button150.UseVisualStyleBackColor = False
        '
        'SubModuleTraffic
        '
        Me.SubModuleTraffic.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleTraffic.Controls.Add(Me.TabTraffic)
        Me.SubModuleTraffic.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleTraffic.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleTraffic.Name = "SubModuleTraffic"
        Me.SubModuleTraffic.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleTraffic.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleTraffic.TabIndex = 1
        Me.SubModuleTraffic.Text = "Traffic"
        '
        'TabTraffic
        '
        Me.TabTraffic.Controls.Add(Me.SubModuleLandUseMitigation)
        Me.TabTraffic.Controls.Add(Me.SubModuleCommuteMitigation)
        Me.TabTraffic.Location = New System.Drawing.Point(0, 4)
        Me.TabTraffic.Margin = New System.Windows.Forms.Padding(4)
        Me.TabTraffic.Name = "TabTraffic"
        Me.TabTraffic.SelectedIndex = 0
        Me.TabTraffic.Size = New System.Drawing.Size(1240, 800)
        Me.TabTraffic.TabIndex = 70
        '
        'SubModuleLandUseMitigation
        '
        Me.SubModuleLandUseMitigation.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleLandUseMitigation.Controls.Add(Me.Button88)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.Label132)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.Label133)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.txtDefaultElasticityRespectToIncreasedTrasitFreq)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.txtDefaultLevelImplementationAdjustment)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.txtDefaultMode)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.GroupBox51)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.txtElasticityRespectToIncreasedTrasitFreq)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.txtMode)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.cbxProjectSetting)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.GroupBox50)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.txtLevelImplementationAdjustment)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.GroupBox49)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.GroupBox48)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.Button151)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.Button152)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.GroupBox37)
        Me.SubModuleLandUseMitigation.Controls.Add(Me.Label90)
        Me.SubModuleLandUseMitigation.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleLandUseMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleLandUseMitigation.Name = "SubModuleLandUseMitigation"
        Me.SubModuleLandUseMitigation.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleLandUseMitigation.Size = New System.Drawing.Size(1232, 774)
        Me.SubModuleLandUseMitigation.TabIndex = 3
        Me.SubModuleLandUseMitigation.Text = "Land Use & Site Enhancement"
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button88.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button88.Location = New System.Drawing.Point(999, 9)
        Me.Button88.Margin = New System.Windows.Forms.Padding(4)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(125, 32)
        Me.Button88.TabIndex = 235
        Me.Button88.Text = "Import csv"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label132.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label132.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Firebrick
        Me.Label132.Location = New System.Drawing.Point(613, 20)
        Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label132.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(450, 15)
        Me.Label132.TabIndex = 222
        Me.Label132.Text = """Remarks"" box should contain percent reduction justification."
        '
        'Label133
        '
        Me.Label133.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label133.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Firebrick
        Me.Label133.Location = New System.Drawing.Point(607, 4)
        Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label133.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(450, 15)
        Me.Label133.TabIndex = 221
        Me.Label133.Text = "*The mitigation should be applicable to land use project evaluated."
        '
        'txtDefaultElasticityRespectToIncreasedTrasitFreq
        '
        Me.txtDefaultElasticityRespectToIncreasedTrasitFreq.Location = New System.Drawing.Point(1053, 489)
        Me.txtDefaultElasticityRespectToIncreasedTrasitFreq.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultElasticityRespectToIncreasedTrasitFreq.Name = "txtDefaultElasticityRespectToIncreasedTrasitFreq"
        Me.txtDefaultElasticityRespectToIncreasedTrasitFreq.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultElasticityRespectToIncreasedTrasitFreq.TabIndex = 149
        Me.txtDefaultElasticityRespectToIncreasedTrasitFreq.Visible = False
        '
        'txtDefaultLevelImplementationAdjustment
        '
        Me.txtDefaultLevelImplementationAdjustment.Location = New System.Drawing.Point(1053, 444)
        Me.txtDefaultLevelImplementationAdjustment.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultLevelImplementationAdjustment.Name = "txtDefaultLevelImplementationAdjustment"
        Me.txtDefaultLevelImplementationAdjustment.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultLevelImplementationAdjustment.TabIndex = 149
        Me.txtDefaultLevelImplementationAdjustment.Visible = False
        '
        'txtDefaultMode
        '
        Me.txtDefaultMode.Location = New System.Drawing.Point(440, 15)
        Me.txtDefaultMode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultMode.Name = "txtDefaultMode"
        Me.txtDefaultMode.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultMode.TabIndex = 138
        Me.txtDefaultMode.Visible = False
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.Label154)
        Me.GroupBox51.Controls.Add(Me.Label153)
        Me.GroupBox51.Controls.Add(Me.Label152)
        Me.GroupBox51.Controls.Add(Me.txtDefaultElasticityRespectToServiceCoverage)
        Me.GroupBox51.Controls.Add(Me.cbxIncreaseTransitFrequencyImplementationLevel)
        Me.GroupBox51.Controls.Add(Me.txtElasticityRespectToServiceCoverage)
        Me.GroupBox51.Controls.Add(Me.Label92)
        Me.GroupBox51.Controls.Add(Me.txtIncreaseTransitFrequencyHeadwaysPercentReduction)
        Me.GroupBox51.Controls.Add(Me.Label93)
        Me.GroupBox51.Controls.Add(Me.chkIncreaseTransitFrequencyCheck)
        Me.GroupBox51.Controls.Add(Me.Label89)
        Me.GroupBox51.Controls.Add(Me.txtExpandTransitNetworkTransitCoveragePercentIncrease)
        Me.GroupBox51.Controls.Add(Me.chkExpandTransitNetworkCheck)
        Me.GroupBox51.Controls.Add(Me.Label88)
        Me.GroupBox51.Controls.Add(Me.txtProvideBRTSystemPercentBRT)
        Me.GroupBox51.Controls.Add(Me.chkProvideBRTSystemCheck)
        Me.GroupBox51.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox51.Location = New System.Drawing.Point(652, 272)
        Me.GroupBox51.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox51.Size = New System.Drawing.Size(405, 240)
        Me.GroupBox51.TabIndex = 120
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "Transit Improvement"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.Red
        Me.Label154.Location = New System.Drawing.Point(260, 146)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(64, 17)
        Me.Label154.TabIndex = 248
        Me.Label154.Text = "[TST-4]"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Red
        Me.Label153.Location = New System.Drawing.Point(260, 83)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(64, 17)
        Me.Label153.TabIndex = 247
        Me.Label153.Text = "[TST-3]"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Red
        Me.Label152.Location = New System.Drawing.Point(260, 23)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(64, 17)
        Me.Label152.TabIndex = 246
        Me.Label152.Text = "[TST-1]"
        '
        'txtDefaultElasticityRespectToServiceCoverage
        '
        Me.txtDefaultElasticityRespectToServiceCoverage.Location = New System.Drawing.Point(264, 140)
        Me.txtDefaultElasticityRespectToServiceCoverage.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultElasticityRespectToServiceCoverage.Name = "txtDefaultElasticityRespectToServiceCoverage"
        Me.txtDefaultElasticityRespectToServiceCoverage.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultElasticityRespectToServiceCoverage.TabIndex = 149
        Me.txtDefaultElasticityRespectToServiceCoverage.Visible = False
        '
        'cbxIncreaseTransitFrequencyImplementationLevel
        '
        Me.cbxIncreaseTransitFrequencyImplementationLevel.FormattingEnabled = True
        Me.cbxIncreaseTransitFrequencyImplementationLevel.Location = New System.Drawing.Point(264, 169)
        Me.cbxIncreaseTransitFrequencyImplementationLevel.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxIncreaseTransitFrequencyImplementationLevel.Name = "cbxIncreaseTransitFrequencyImplementationLevel"
        Me.cbxIncreaseTransitFrequencyImplementationLevel.Size = New System.Drawing.Size(96, 21)
        Me.cbxIncreaseTransitFrequencyImplementationLevel.TabIndex = 145
        '
        'txtElasticityRespectToServiceCoverage
        '
        Me.txtElasticityRespectToServiceCoverage.Location = New System.Drawing.Point(268, 134)
        Me.txtElasticityRespectToServiceCoverage.Margin = New System.Windows.Forms.Padding(4)
        Me.txtElasticityRespectToServiceCoverage.Name = "txtElasticityRespectToServiceCoverage"
        Me.txtElasticityRespectToServiceCoverage.Size = New System.Drawing.Size(96, 21)
        Me.txtElasticityRespectToServiceCoverage.TabIndex = 143
        Me.txtElasticityRespectToServiceCoverage.Visible = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label92.Location = New System.Drawing.Point(41, 201)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(155, 13)
        Me.Label92.TabIndex = 141
        Me.Label92.Text = "% Reduction in Headways"
        '
        'txtIncreaseTransitFrequencyHeadwaysPercentReduction
        '
        Me.txtIncreaseTransitFrequencyHeadwaysPercentReduction.Location = New System.Drawing.Point(264, 197)
        Me.txtIncreaseTransitFrequencyHeadwaysPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtIncreaseTransitFrequencyHeadwaysPercentReduction.Name = "txtIncreaseTransitFrequencyHeadwaysPercentReduction"
        Me.txtIncreaseTransitFrequencyHeadwaysPercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtIncreaseTransitFrequencyHeadwaysPercentReduction.TabIndex = 140
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label93.Location = New System.Drawing.Point(41, 172)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(146, 13)
        Me.Label93.TabIndex = 139
        Me.Label93.Text = "Level of Implementation"
        '
        'chkIncreaseTransitFrequencyCheck
        '
        Me.chkIncreaseTransitFrequencyCheck.AutoSize = True
        Me.chkIncreaseTransitFrequencyCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkIncreaseTransitFrequencyCheck.Location = New System.Drawing.Point(20, 148)
        Me.chkIncreaseTransitFrequencyCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIncreaseTransitFrequencyCheck.Name = "chkIncreaseTransitFrequencyCheck"
        Me.chkIncreaseTransitFrequencyCheck.Size = New System.Drawing.Size(182, 17)
        Me.chkIncreaseTransitFrequencyCheck.TabIndex = 137
        Me.chkIncreaseTransitFrequencyCheck.Text = "Increase Transit Frequency"
        Me.chkIncreaseTransitFrequencyCheck.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label89.Location = New System.Drawing.Point(41, 111)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(176, 13)
        Me.Label89.TabIndex = 136
        Me.Label89.Text = "% Increase Transit Coverage"
        '
        'txtExpandTransitNetworkTransitCoveragePercentIncrease
        '
        Me.txtExpandTransitNetworkTransitCoveragePercentIncrease.Location = New System.Drawing.Point(264, 107)
        Me.txtExpandTransitNetworkTransitCoveragePercentIncrease.Margin = New System.Windows.Forms.Padding(4)
        Me.txtExpandTransitNetworkTransitCoveragePercentIncrease.Name = "txtExpandTransitNetworkTransitCoveragePercentIncrease"
        Me.txtExpandTransitNetworkTransitCoveragePercentIncrease.Size = New System.Drawing.Size(96, 21)
        Me.txtExpandTransitNetworkTransitCoveragePercentIncrease.TabIndex = 135
        '
        'chkExpandTransitNetworkCheck
        '
        Me.chkExpandTransitNetworkCheck.AutoSize = True
        Me.chkExpandTransitNetworkCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkExpandTransitNetworkCheck.Location = New System.Drawing.Point(20, 86)
        Me.chkExpandTransitNetworkCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkExpandTransitNetworkCheck.Name = "chkExpandTransitNetworkCheck"
        Me.chkExpandTransitNetworkCheck.Size = New System.Drawing.Size(162, 17)
        Me.chkExpandTransitNetworkCheck.TabIndex = 131
        Me.chkExpandTransitNetworkCheck.Text = "Expand Transit Network"
        Me.chkExpandTransitNetworkCheck.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label88.Location = New System.Drawing.Point(41, 49)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(79, 13)
        Me.Label88.TabIndex = 130
        Me.Label88.Text = "% Lines BRT"
        '
        'txtProvideBRTSystemPercentBRT
        '
        Me.txtProvideBRTSystemPercentBRT.Location = New System.Drawing.Point(264, 46)
        Me.txtProvideBRTSystemPercentBRT.Margin = New System.Windows.Forms.Padding(4)
        Me.txtProvideBRTSystemPercentBRT.Name = "txtProvideBRTSystemPercentBRT"
        Me.txtProvideBRTSystemPercentBRT.Size = New System.Drawing.Size(96, 21)
        Me.txtProvideBRTSystemPercentBRT.TabIndex = 128
        '
        'chkProvideBRTSystemCheck
        '
        Me.chkProvideBRTSystemCheck.AutoSize = True
        Me.chkProvideBRTSystemCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkProvideBRTSystemCheck.Location = New System.Drawing.Point(20, 25)
        Me.chkProvideBRTSystemCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkProvideBRTSystemCheck.Name = "chkProvideBRTSystemCheck"
        Me.chkProvideBRTSystemCheck.Size = New System.Drawing.Size(143, 17)
        Me.chkProvideBRTSystemCheck.TabIndex = 71
        Me.chkProvideBRTSystemCheck.Text = "Provide BRT System"
        Me.chkProvideBRTSystemCheck.UseVisualStyleBackColor = True
        '
        'txtElasticityRespectToIncreasedTrasitFreq
        '
        Me.txtElasticityRespectToIncreasedTrasitFreq.Location = New System.Drawing.Point(1028, 482)
        Me.txtElasticityRespectToIncreasedTrasitFreq.Margin = New System.Windows.Forms.Padding(4)
        Me.txtElasticityRespectToIncreasedTrasitFreq.Name = "txtElasticityRespectToIncreasedTrasitFreq"
        Me.txtElasticityRespectToIncreasedTrasitFreq.Size = New System.Drawing.Size(96, 21)
        Me.txtElasticityRespectToIncreasedTrasitFreq.TabIndex = 147
        Me.txtElasticityRespectToIncreasedTrasitFreq.Visible = False
        '
        'txtMode
        '
        Me.txtMode.Location = New System.Drawing.Point(417, 7)
        Me.txtMode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMode.Name = "txtMode"
        Me.txtMode.Size = New System.Drawing.Size(96, 21)
        Me.txtMode.TabIndex = 134
        Me.txtMode.Visible = False
        '
        'cbxProjectSetting
        '
        Me.cbxProjectSetting.FormattingEnabled = True
        Me.cbxProjectSetting.Location = New System.Drawing.Point(165, 21)
        Me.cbxProjectSetting.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxProjectSetting.Name = "cbxProjectSetting"
        Me.cbxProjectSetting.Size = New System.Drawing.Size(228, 21)
        Me.cbxProjectSetting.TabIndex = 137
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.Label145)
        Me.GroupBox50.Controls.Add(Me.Label144)
        Me.GroupBox50.Controls.Add(Me.Label143)
        Me.GroupBox50.Controls.Add(Me.Label142)
        Me.GroupBox50.Controls.Add(Me.Label141)
        Me.GroupBox50.Controls.Add(Me.Label140)
        Me.GroupBox50.Controls.Add(Me.txtIncreaseDiversityNumber)
        Me.GroupBox50.Controls.Add(Me.chkIncreaseDensityCheck)
        Me.GroupBox50.Controls.Add(Me.txtIncreaseDensityDUPerAcre)
        Me.GroupBox50.Controls.Add(Me.Label81)
        Me.GroupBox50.Controls.Add(Me.Label74)
        Me.GroupBox50.Controls.Add(Me.txtIntegrateBelowMarketRateHousingDU)
        Me.GroupBox50.Controls.Add(Me.Label75)
        Me.GroupBox50.Controls.Add(Me.chkIntegrateBelowMarketRateHousingCheck)
        Me.GroupBox50.Controls.Add(Me.txtIncreaseDensityJobPerAcre)
        Me.GroupBox50.Controls.Add(Me.Label80)
        Me.GroupBox50.Controls.Add(Me.chkIncreaseDiversityCheck)
        Me.GroupBox50.Controls.Add(Me.txtIncreaseTransitAccessibilityDistance)
        Me.GroupBox50.Controls.Add(Me.chkImproveWalkabilityDesignCheck)
        Me.GroupBox50.Controls.Add(Me.chkIncreaseTransitAccessibilityCheck)
        Me.GroupBox50.Controls.Add(Me.txtImproveWalkabilityDesignIntersections)
        Me.GroupBox50.Controls.Add(Me.Label76)
        Me.GroupBox50.Controls.Add(Me.Label77)
        Me.GroupBox50.Controls.Add(Me.chkImproveDestinationAccessibilityCheck)
        Me.GroupBox50.Controls.Add(Me.txtImproveDestinationAccessibilityDistance)
        Me.GroupBox50.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox50.Location = New System.Drawing.Point(27, 52)
        Me.GroupBox50.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox50.Size = New System.Drawing.Size(605, 310)
        Me.GroupBox50.TabIndex = 120
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "Land Use"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Red
        Me.Label145.Location = New System.Drawing.Point(316, 256)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(63, 17)
        Me.Label145.TabIndex = 239
        Me.Label145.Text = "[LUT-6]"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Red
        Me.Label144.Location = New System.Drawing.Point(247, 204)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(63, 17)
        Me.Label144.TabIndex = 238
        Me.Label144.Text = "[LUT-5]"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.Red
        Me.Label143.Location = New System.Drawing.Point(284, 153)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(63, 17)
        Me.Label143.TabIndex = 237
        Me.Label143.Text = "[LUT-4]"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.Red
        Me.Label142.Location = New System.Drawing.Point(247, 106)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(63, 17)
        Me.Label142.TabIndex = 236
        Me.Label142.Text = "[LUT-9]"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Red
        Me.Label141.Location = New System.Drawing.Point(174, 73)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(63, 17)
        Me.Label141.TabIndex = 131
        Me.Label141.Text = "[LUT-3]"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Red
        Me.Label140.Location = New System.Drawing.Point(162, 26)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(63, 17)
        Me.Label140.TabIndex = 130
        Me.Label140.Text = "[LUT-1]"
        '
        'txtIncreaseDiversityNumber
        '
        Me.txtIncreaseDiversityNumber.Location = New System.Drawing.Point(337, 76)
        Me.txtIncreaseDiversityNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.txtIncreaseDiversityNumber.Name = "txtIncreaseDiversityNumber"
        Me.txtIncreaseDiversityNumber.Size = New System.Drawing.Size(96, 21)
        Me.txtIncreaseDiversityNumber.TabIndex = 129
        Me.txtIncreaseDiversityNumber.Visible = False
        '
        'chkIncreaseDensityCheck
        '
        Me.chkIncreaseDensityCheck.AutoSize = True
        Me.chkIncreaseDensityCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkIncreaseDensityCheck.Location = New System.Drawing.Point(20, 25)
        Me.chkIncreaseDensityCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIncreaseDensityCheck.Name = "chkIncreaseDensityCheck"
        Me.chkIncreaseDensityCheck.Size = New System.Drawing.Size(123, 17)
        Me.chkIncreaseDensityCheck.TabIndex = 76
        Me.chkIncreaseDensityCheck.Text = "Increase Density"
        Me.chkIncreaseDensityCheck.UseVisualStyleBackColor = True
        '
        'txtIncreaseDensityDUPerAcre
        '
        Me.txtIncreaseDensityDUPerAcre.Location = New System.Drawing.Point(247, 20)
        Me.txtIncreaseDensityDUPerAcre.Margin = New System.Windows.Forms.Padding(4)
        Me.txtIncreaseDensityDUPerAcre.Name = "txtIncreaseDensityDUPerAcre"
        Me.txtIncreaseDensityDUPerAcre.Size = New System.Drawing.Size(96, 21)
        Me.txtIncreaseDensityDUPerAcre.TabIndex = 77
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label81.Location = New System.Drawing.Point(43, 282)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(214, 13)
        Me.Label81.TabIndex = 112
        Me.Label81.Text = "% Dwelling Units Below Market Rate"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label74.Location = New System.Drawing.Point(364, 20)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(117, 13)
        Me.Label74.TabIndex = 88
        Me.Label74.Text = "Dwelling Units/acre"
        '
        'txtIntegrateBelowMarketRateHousingDU
        '
        Me.txtIntegrateBelowMarketRateHousingDU.Location = New System.Drawing.Point(337, 280)
        Me.txtIntegrateBelowMarketRateHousingDU.Margin = New System.Windows.Forms.Padding(4)
        Me.txtIntegrateBelowMarketRateHousingDU.Name = "txtIntegrateBelowMarketRateHousingDU"
        Me.txtIntegrateBelowMarketRateHousingDU.Size = New System.Drawing.Size(96, 21)
        Me.txtIntegrateBelowMarketRateHousingDU.TabIndex = 111
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label75.Location = New System.Drawing.Point(364, 51)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(85, 13)
        Me.Label75.TabIndex = 89
    End Sub
End Class
