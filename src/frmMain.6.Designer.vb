Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.chkDefaultCARB_PM_VMT.Size = New System.Drawing.Size(397, 17)
        Me.chkDefaultCARB_PM_VMT.TabIndex = 265
        Me.chkDefaultCARB_PM_VMT.Text = "Use CARB's 2.0 (lbs PM10/VMT) and 0.2 (lbs PM2.5/VMT) Default"
        Me.chkDefaultCARB_PM_VMT.UseVisualStyleBackColor = True
        Me.chkDefaultCARB_PM_VMT.Visible = False
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Firebrick
        Me.Label107.Location = New System.Drawing.Point(18, 25)
        Me.Label107.MaximumSize = New System.Drawing.Size(415, 100)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(415, 18)
        Me.Label107.TabIndex = 263
        Me.Label107.Text = "CARB Unmitigated Unpaved Road Statewide Emission Inventory Method"
        Me.Label107.UseCompatibleTextRendering = True
        '
        'chkCARB_PM_VMT
        '
        Me.chkCARB_PM_VMT.AutoSize = True
        Me.chkCARB_PM_VMT.Location = New System.Drawing.Point(45, 51)
        Me.chkCARB_PM_VMT.Name = "chkCARB_PM_VMT"
        Me.chkCARB_PM_VMT.Size = New System.Drawing.Size(352, 17)
        Me.chkCARB_PM_VMT.TabIndex = 126
        Me.chkCARB_PM_VMT.Text = "Use CARB's 2.0 (lbs PM10/VMT) and 0.2 (lbs PM2.5/VMT)"
        Me.chkCARB_PM_VMT.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Orange
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(1050, 560)
        Me.Button33.Margin = New System.Windows.Forms.Padding(4)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(133, 33)
        Me.Button33.TabIndex = 113
        Me.Button33.Text = "Next >>"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Orange
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(900, 560)
        Me.Button40.Margin = New System.Windows.Forms.Padding(4)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(133, 33)
        Me.Button40.TabIndex = 112
        Me.Button40.Text = "<< Previous"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'GroupBoxUnpavedRoadDust
        '
        Me.GroupBoxUnpavedRoadDust.Controls.Add(Me.Label182)
        Me.GroupBoxUnpavedRoadDust.Controls.Add(Me.Label33)
        Me.GroupBoxUnpavedRoadDust.Controls.Add(Me.txtMaterialMoistureContent)
        Me.GroupBoxUnpavedRoadDust.Controls.Add(Me.Label65)
        Me.GroupBoxUnpavedRoadDust.Controls.Add(Me.Label67)
        Me.GroupBoxUnpavedRoadDust.Controls.Add(Me.txtMeanVehicleSpeed)
        Me.GroupBoxUnpavedRoadDust.Controls.Add(Me.txtMaterialSiltContent)
        Me.GroupBoxUnpavedRoadDust.Location = New System.Drawing.Point(636, 128)
        Me.GroupBoxUnpavedRoadDust.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxUnpavedRoadDust.Name = "GroupBoxUnpavedRoadDust"
        Me.GroupBoxUnpavedRoadDust.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxUnpavedRoadDust.Size = New System.Drawing.Size(452, 200)
        Me.GroupBoxUnpavedRoadDust.TabIndex = 126
        Me.GroupBoxUnpavedRoadDust.TabStop = False
        Me.GroupBoxUnpavedRoadDust.Text = "Unpaved Road Dust"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.Firebrick
        Me.Label182.Location = New System.Drawing.Point(18, 32)
        Me.Label182.MaximumSize = New System.Drawing.Size(415, 100)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(165, 18)
        Me.Label182.TabIndex = 264
        Me.Label182.Text = "AP-42's Equation 1b Method"
        Me.Label182.UseCompatibleTextRendering = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(27, 112)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(179, 13)
        Me.Label33.TabIndex = 125
        Me.Label33.Text = "Material Moisture Content (%)"
        '
        'txtMaterialMoistureContent
        '
        Me.txtMaterialMoistureContent.Location = New System.Drawing.Point(289, 108)
        Me.txtMaterialMoistureContent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMaterialMoistureContent.Name = "txtMaterialMoistureContent"
        Me.txtMaterialMoistureContent.Size = New System.Drawing.Size(119, 21)
        Me.txtMaterialMoistureContent.TabIndex = 124
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(27, 158)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(161, 13)
        Me.Label65.TabIndex = 123
        Me.Label65.Text = "Mean Vehicle Speed (mph)"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(27, 65)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(149, 13)
        Me.Label67.TabIndex = 122
        Me.Label67.Text = "Material Silt Content (%)"
        '
        'txtMeanVehicleSpeed
        '
        Me.txtMeanVehicleSpeed.Location = New System.Drawing.Point(289, 155)
        Me.txtMeanVehicleSpeed.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMeanVehicleSpeed.Name = "txtMeanVehicleSpeed"
        Me.txtMeanVehicleSpeed.Size = New System.Drawing.Size(119, 21)
        Me.txtMeanVehicleSpeed.TabIndex = 116
        '
        'txtMaterialSiltContent
        '
        Me.txtMaterialSiltContent.Location = New System.Drawing.Point(289, 61)
        Me.txtMaterialSiltContent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMaterialSiltContent.Name = "txtMaterialSiltContent"
        Me.txtMaterialSiltContent.Size = New System.Drawing.Size(119, 21)
        Me.txtMaterialSiltContent.TabIndex = 118
        '
        'txtDefaultRoadPercentPave
        '
        Me.txtDefaultRoadPercentPave.Location = New System.Drawing.Point(619, 138)
        Me.txtDefaultRoadPercentPave.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultRoadPercentPave.Name = "txtDefaultRoadPercentPave"
        Me.txtDefaultRoadPercentPave.Size = New System.Drawing.Size(119, 21)
        Me.txtDefaultRoadPercentPave.TabIndex = 128
        Me.txtDefaultRoadPercentPave.Visible = False
        '
        'txtDefaultMaterialMoistureContent
        '
        Me.txtDefaultMaterialMoistureContent.Location = New System.Drawing.Point(1136, 192)
        Me.txtDefaultMaterialMoistureContent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultMaterialMoistureContent.Name = "txtDefaultMaterialMoistureContent"
        Me.txtDefaultMaterialMoistureContent.Size = New System.Drawing.Size(119, 21)
        Me.txtDefaultMaterialMoistureContent.TabIndex = 126
        '
        'txtDefaultMeanVehicleSpeed
        '
        Me.txtDefaultMeanVehicleSpeed.Location = New System.Drawing.Point(1151, 242)
        Me.txtDefaultMeanVehicleSpeed.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultMeanVehicleSpeed.Name = "txtDefaultMeanVehicleSpeed"
        Me.txtDefaultMeanVehicleSpeed.Size = New System.Drawing.Size(119, 21)
        Me.txtDefaultMeanVehicleSpeed.TabIndex = 124
        Me.txtDefaultMeanVehicleSpeed.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtRoadDustRemarks)
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox6.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox6.TabIndex = 125
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Remarks"
        '
        'txtRoadDustRemarks
        '
        Me.txtRoadDustRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtRoadDustRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRoadDustRemarks.Name = "txtRoadDustRemarks"
        Me.txtRoadDustRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtRoadDustRemarks.TabIndex = 32
        Me.txtRoadDustRemarks.Text = ""
        '
        'txtDefaultMobileAverageVehicleWeight
        '
        Me.txtDefaultMobileAverageVehicleWeight.Location = New System.Drawing.Point(617, 236)
        Me.txtDefaultMobileAverageVehicleWeight.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultMobileAverageVehicleWeight.Name = "txtDefaultMobileAverageVehicleWeight"
        Me.txtDefaultMobileAverageVehicleWeight.Size = New System.Drawing.Size(119, 21)
        Me.txtDefaultMobileAverageVehicleWeight.TabIndex = 125
        Me.txtDefaultMobileAverageVehicleWeight.Visible = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.txtDefaultRoadSiltLoading)
        Me.GroupBox14.Controls.Add(Me.Label7)
        Me.GroupBox14.Controls.Add(Me.txtRoadPercentPave)
        Me.GroupBox14.Controls.Add(Me.Label11)
        Me.GroupBox14.Controls.Add(Me.txtMobileAverageVehicleWeight)
        Me.GroupBox14.Controls.Add(Me.Label12)
        Me.GroupBox14.Controls.Add(Me.txtRoadSiltLoading)
        Me.GroupBox14.Location = New System.Drawing.Point(118, 128)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox14.Size = New System.Drawing.Size(452, 201)
        Me.GroupBox14.TabIndex = 124
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Paved Road Dust"
        '
        'txtDefaultRoadSiltLoading
        '
        Me.txtDefaultRoadSiltLoading.Location = New System.Drawing.Point(417, 80)
        Me.txtDefaultRoadSiltLoading.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultRoadSiltLoading.Name = "txtDefaultRoadSiltLoading"
        Me.txtDefaultRoadSiltLoading.Size = New System.Drawing.Size(119, 21)
        Me.txtDefaultRoadSiltLoading.TabIndex = 127
        Me.txtDefaultRoadSiltLoading.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(27, 37)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 114
        Me.Label7.Text = "% Pave"
        '
        'txtRoadPercentPave
        '
        Me.txtRoadPercentPave.Location = New System.Drawing.Point(289, 33)
        Me.txtRoadPercentPave.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRoadPercentPave.Name = "txtRoadPercentPave"
        Me.txtRoadPercentPave.Size = New System.Drawing.Size(119, 21)
        Me.txtRoadPercentPave.TabIndex = 115
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(27, 138)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(181, 13)
        Me.Label11.TabIndex = 121
        Me.Label11.Text = "Average Vehicle Weight (tons)"
        '
        'txtMobileAverageVehicleWeight
        '
        Me.txtMobileAverageVehicleWeight.Location = New System.Drawing.Point(289, 133)
        Me.txtMobileAverageVehicleWeight.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMobileAverageVehicleWeight.Name = "txtMobileAverageVehicleWeight"
        Me.txtMobileAverageVehicleWeight.Size = New System.Drawing.Size(119, 21)
        Me.txtMobileAverageVehicleWeight.TabIndex = 117
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(27, 87)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(150, 13)
        Me.Label12.TabIndex = 120
        Me.Label12.Text = "Road Silt Loading (g/m2)"
        '
        'txtRoadSiltLoading
        '
        Me.txtRoadSiltLoading.Location = New System.Drawing.Point(289, 84)
        Me.txtRoadSiltLoading.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRoadSiltLoading.Name = "txtRoadSiltLoading"
        Me.txtRoadSiltLoading.Size = New System.Drawing.Size(119, 21)
        Me.txtRoadSiltLoading.TabIndex = 119
        '
        'txtDefaultMaterialSiltContent
        '
        Me.txtDefaultMaterialSiltContent.Location = New System.Drawing.Point(1136, 144)
        Me.txtDefaultMaterialSiltContent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultMaterialSiltContent.Name = "txtDefaultMaterialSiltContent"
        Me.txtDefaultMaterialSiltContent.Size = New System.Drawing.Size(119, 21)
        Me.txtDefaultMaterialSiltContent.TabIndex = 126
        Me.txtDefaultMaterialSiltContent.Visible = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button42.Location = New System.Drawing.Point(685, 59)
        Me.Button42.Margin = New System.Windows.Forms.Padding(4)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(125, 32)
        Me.Button42.TabIndex = 110
        Me.Button42.Text = "Undo"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.Location = New System.Drawing.Point(372, 59)
        Me.Button43.Margin = New System.Windows.Forms.Padding(4)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(125, 32)
        Me.Button43.TabIndex = 107
        Me.Button43.Text = "Import csv"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button47.Location = New System.Drawing.Point(529, 59)
        Me.Button47.Margin = New System.Windows.Forms.Padding(4)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(125, 32)
        Me.Button47.TabIndex = 106
        Me.Button47.Text = "Default"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'ModuleArea
        '
        Me.ModuleArea.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleArea.Controls.Add(Me.Label13)
        Me.ModuleArea.Controls.Add(Me.TabArea)
        Me.ModuleArea.Location = New System.Drawing.Point(4, 24)
        Me.ModuleArea.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleArea.Name = "ModuleArea"
        Me.ModuleArea.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleArea.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleArea.TabIndex = 18
        Me.ModuleArea.Text = "Area"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(13, 12)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(171, 18)
        Me.Label13.TabIndex = 69
        Me.Label13.Text = "Operational - Area"
        '
        'TabArea
        '
        Me.TabArea.Controls.Add(Me.SubModuleWoodstoves)
        Me.TabArea.Controls.Add(Me.SubModuleConsumerProducts)
        Me.TabArea.Controls.Add(Me.SubModuleAreaCoating)
        Me.TabArea.Controls.Add(Me.SubModuleLandscapeEquipment)
        Me.TabArea.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabArea.Location = New System.Drawing.Point(15, 55)
        Me.TabArea.Margin = New System.Windows.Forms.Padding(4)
        Me.TabArea.Name = "TabArea"
        Me.TabArea.SelectedIndex = 0
        Me.TabArea.Size = New System.Drawing.Size(1210, 704)
        Me.TabArea.TabIndex = 68
        '
        'SubModuleWoodstoves
        '
        Me.SubModuleWoodstoves.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleWoodstoves.Controls.Add(Me.Label91)
        Me.SubModuleWoodstoves.Controls.Add(Me.Label69)
        Me.SubModuleWoodstoves.Controls.Add(Me.Button72)
        Me.SubModuleWoodstoves.Controls.Add(Me.Button71)
        Me.SubModuleWoodstoves.Controls.Add(Me.Label39)
        Me.SubModuleWoodstoves.Controls.Add(Me.Label26)
        Me.SubModuleWoodstoves.Controls.Add(Me.Label25)
        Me.SubModuleWoodstoves.Controls.Add(Me.Label21)
        Me.SubModuleWoodstoves.Controls.Add(Me.DataGridFireplaces)
        Me.SubModuleWoodstoves.Controls.Add(Me.GroupBox16)
        Me.SubModuleWoodstoves.Controls.Add(Me.DataGridWoodstoves)
        Me.SubModuleWoodstoves.Controls.Add(Me.Button73)
        Me.SubModuleWoodstoves.Controls.Add(Me.Button76)
        Me.SubModuleWoodstoves.Controls.Add(Me.Button77)
        Me.SubModuleWoodstoves.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubModuleWoodstoves.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleWoodstoves.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleWoodstoves.Name = "SubModuleWoodstoves"
        Me.SubModuleWoodstoves.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleWoodstoves.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleWoodstoves.TabIndex = 0
        Me.SubModuleWoodstoves.Text = "Hearths"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ForeColor = System.Drawing.Color.Firebrick
        Me.Label91.Location = New System.Drawing.Point(131, 312)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(313, 13)
        Me.Label91.TabIndex = 80
        Me.Label91.Text = "Changing days/year will not update woodmass/year. "
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.ForeColor = System.Drawing.Color.Firebrick
        Me.Label69.Location = New System.Drawing.Point(145, 34)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(308, 13)
        Me.Label69.TabIndex = 79
        Me.Label69.Text = "*Note that days/year and woodmass are not linked. "
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.Orange
        Me.Button72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.Location = New System.Drawing.Point(900, 560)
        Me.Button72.Margin = New System.Windows.Forms.Padding(4)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(133, 33)
        Me.Button72.TabIndex = 66
        Me.Button72.Text = "<< Previous"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.Orange
        Me.Button71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.Location = New System.Drawing.Point(1050, 560)
        Me.Button71.Margin = New System.Windows.Forms.Padding(4)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(133, 33)
        Me.Button71.TabIndex = 67
        Me.Button71.Text = "Next >>"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Firebrick
        Me.Label39.Location = New System.Drawing.Point(125, 297)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(304, 13)
        Me.Label39.TabIndex = 78
        Me.Label39.Text = "*Note that days/year and woodmass are not linked."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Firebrick
        Me.Label26.Location = New System.Drawing.Point(151, 48)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(313, 13)
        Me.Label26.TabIndex = 77
        Me.Label26.Text = "Changing days/year will not update woodmass/year. "
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(13, 301)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(83, 20)
        Me.Label25.TabIndex = 76
        Me.Label25.Text = "Fireplaces"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(13, 38)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 20)
        Me.Label21.TabIndex = 75
        Me.Label21.Text = "Woodstoves"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridFireplaces
        '
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        Me.DataGridFireplaces.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridFireplaces.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridFireplaces.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridFireplaces.ColumnHeadersHeight = 40
        Me.DataGridFireplaces.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridFireplaces.Location = New System.Drawing.Point(15, 330)
        Me.DataGridFireplaces.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridFireplaces.Name = "DataGridFireplaces"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridFireplaces.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridFireplaces.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        Me.DataGridFireplaces.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridFireplaces.RowTemplate.Height = 24
        Me.DataGridFireplaces.Size = New System.Drawing.Size(1170, 220)
        Me.DataGridFireplaces.TabIndex = 73
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.txtWoodStovesRemarks)
        Me.GroupBox16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox16.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox16.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox16.TabIndex = 69
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Remarks"
        '
        'txtWoodStovesRemarks
        '
        Me.txtWoodStovesRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtWoodStovesRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWoodStovesRemarks.Name = "txtWoodStovesRemarks"
        Me.txtWoodStovesRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtWoodStovesRemarks.TabIndex = 32
        Me.txtWoodStovesRemarks.Text = ""
        '
        'DataGridWoodstoves
        '
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        Me.DataGridWoodstoves.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridWoodstoves.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridWoodstoves.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridWoodstoves.ColumnHeadersHeight = 40
        Me.DataGridWoodstoves.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridWoodstoves.Location = New System.Drawing.Point(13, 65)
        Me.DataGridWoodstoves.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridWoodstoves.Name = "DataGridWoodstoves"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridWoodstoves.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridWoodstoves.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridWoodstoves.RowTemplate.Height = 24
        Me.DataGridWoodstoves.Size = New System.Drawing.Size(1170, 220)
        Me.DataGridWoodstoves.TabIndex = 68
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button73.Location = New System.Drawing.Point(1054, 25)
        Me.Button73.Margin = New System.Windows.Forms.Padding(4)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(125, 32)
        Me.Button73.TabIndex = 42
        Me.Button73.Text = "Undo"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button76.Location = New System.Drawing.Point(751, 26)
        Me.Button76.Margin = New System.Windows.Forms.Padding(4)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(125, 32)
        Me.Button76.TabIndex = 39
        Me.Button76.Text = "Import csv"
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button77.Location = New System.Drawing.Point(904, 25)
        Me.Button77.Margin = New System.Windows.Forms.Padding(4)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(125, 32)
        Me.Button77.TabIndex = 38
        Me.Button77.Text = "Default"
        Me.Button77.UseVisualStyleBackColor = False
        '
        'SubModuleConsumerProducts
        '
        Me.SubModuleConsumerProducts.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleConsumerProducts.Controls.Add(Me.GroupBox81)
        Me.SubModuleConsumerProducts.Controls.Add(Me.GroupBox80)
        Me.SubModuleConsumerProducts.Controls.Add(Me.Button79)
        Me.SubModuleConsumerProducts.Controls.Add(Me.Button78)
        Me.SubModuleConsumerProducts.Controls.Add(Me.Button67)
        Me.SubModuleConsumerProducts.Controls.Add(Me.GroupBox18)
        Me.SubModuleConsumerProducts.Controls.Add(Me.GroupBox19)
        Me.SubModuleConsumerProducts.Controls.Add(Me.Button87)
        Me.SubModuleConsumerProducts.Controls.Add(Me.Button91)
        Me.SubModuleConsumerProducts.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleConsumerProducts.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleConsumerProducts.Name = "SubModuleConsumerProducts"
        Me.SubModuleConsumerProducts.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleConsumerProducts.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleConsumerProducts.TabIndex = 2
        Me.SubModuleConsumerProducts.Text = "Consumer Products"
        '
        'GroupBox81
        '
        Me.GroupBox81.Controls.Add(Me.txtDefaultROG_EF_PesticidesFertilizers)
        Me.GroupBox81.Controls.Add(Me.txtROG_EF_PesticidesFertilizers)
        Me.GroupBox81.Controls.Add(Me.Label184)
        Me.GroupBox81.Location = New System.Drawing.Point(588, 105)
        Me.GroupBox81.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox81.Name = "GroupBox81"
        Me.GroupBox81.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox81.Size = New System.Drawing.Size(574, 84)
        Me.GroupBox81.TabIndex = 88
        Me.GroupBox81.TabStop = False
        Me.GroupBox81.Text = "City Park/Golf Course"
        '
        'txtDefaultROG_EF_PesticidesFertilizers
        '
        Me.txtDefaultROG_EF_PesticidesFertilizers.Location = New System.Drawing.Point(460, 37)
        Me.txtDefaultROG_EF_PesticidesFertilizers.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultROG_EF_PesticidesFertilizers.Name = "txtDefaultROG_EF_PesticidesFertilizers"
        Me.txtDefaultROG_EF_PesticidesFertilizers.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultROG_EF_PesticidesFertilizers.TabIndex = 86
        Me.txtDefaultROG_EF_PesticidesFertilizers.Visible = False
        '
        'txtROG_EF_PesticidesFertilizers
        '
        Me.txtROG_EF_PesticidesFertilizers.Location = New System.Drawing.Point(370, 33)
        Me.txtROG_EF_PesticidesFertilizers.Margin = New System.Windows.Forms.Padding(4)
        Me.txtROG_EF_PesticidesFertilizers.Name = "txtROG_EF_PesticidesFertilizers"
        Me.txtROG_EF_PesticidesFertilizers.Size = New System.Drawing.Size(160, 21)
        Me.txtROG_EF_PesticidesFertilizers.TabIndex = 79
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(24, 37)
        Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(326, 13)
        Me.Label184.TabIndex = 78
        Me.Label184.Text = "Pesticides/Fertilizers Emission Factor (lb ROG/sq ft/day)"
        '
        'GroupBox80
        '
        Me.GroupBox80.Controls.Add(Me.txtDefaultROG_EF_Degreaser)
        Me.GroupBox80.Controls.Add(Me.txtROG_EF_Degreaser)
        Me.GroupBox80.Controls.Add(Me.Label183)
        Me.GroupBox80.Location = New System.Drawing.Point(29, 218)
        Me.GroupBox80.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox80.Name = "GroupBox80"
        Me.GroupBox80.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox80.Size = New System.Drawing.Size(527, 84)
        Me.GroupBox80.TabIndex = 87
        Me.GroupBox80.TabStop = False
        Me.GroupBox80.Text = "Parking"
        '
        'txtDefaultROG_EF_Degreaser
        '
        Me.txtDefaultROG_EF_Degreaser.Location = New System.Drawing.Point(421, 37)
        Me.txtDefaultROG_EF_Degreaser.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultROG_EF_Degreaser.Name = "txtDefaultROG_EF_Degreaser"
        Me.txtDefaultROG_EF_Degreaser.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultROG_EF_Degreaser.TabIndex = 86
        Me.txtDefaultROG_EF_Degreaser.Visible = False
        '
        'txtROG_EF_Degreaser
        '
        Me.txtROG_EF_Degreaser.Location = New System.Drawing.Point(331, 33)
        Me.txtROG_EF_Degreaser.Margin = New System.Windows.Forms.Padding(4)
        Me.txtROG_EF_Degreaser.Name = "txtROG_EF_Degreaser"
        Me.txtROG_EF_Degreaser.Size = New System.Drawing.Size(160, 21)
        Me.txtROG_EF_Degreaser.TabIndex = 79
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(27, 37)
        Me.Label183.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(270, 13)
        Me.Label183.TabIndex = 78
        Me.Label183.Text = "Degreaser Emission Factor (lb ROG/sq ft/day)"
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.Orange
        Me.Button79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.Location = New System.Drawing.Point(900, 560)
        Me.Button79.Margin = New System.Windows.Forms.Padding(4)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(133, 33)
        Me.Button79.TabIndex = 70
        Me.Button79.Text = "<< Previous"
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.Orange
        Me.Button78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.Location = New System.Drawing.Point(1050, 560)
        Me.Button78.Margin = New System.Windows.Forms.Padding(4)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(133, 33)
        Me.Button78.TabIndex = 71
        Me.Button78.Text = "Next >>"
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button67.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.Location = New System.Drawing.Point(90, 53)
        Me.Button67.Margin = New System.Windows.Forms.Padding(4)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(125, 32)
        Me.Button67.TabIndex = 87
        Me.Button67.Text = "Import csv"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.txtDefaultROG_EF)
        Me.GroupBox18.Controls.Add(Me.txtROG_EF)
        Me.GroupBox18.Controls.Add(Me.Label34)
        Me.GroupBox18.Location = New System.Drawing.Point(29, 105)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox18.Size = New System.Drawing.Size(527, 84)
        Me.GroupBox18.TabIndex = 86
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "General Category"
        '
        'txtDefaultROG_EF
        '
        Me.txtDefaultROG_EF.Location = New System.Drawing.Point(421, 37)
        Me.txtDefaultROG_EF.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultROG_EF.Name = "txtDefaultROG_EF"
        Me.txtDefaultROG_EF.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultROG_EF.TabIndex = 86
        Me.txtDefaultROG_EF.Visible = False
        '
        'txtROG_EF
        '
        Me.txtROG_EF.Location = New System.Drawing.Point(331, 33)
        Me.txtROG_EF.Margin = New System.Windows.Forms.Padding(4)
        Me.txtROG_EF.Name = "txtROG_EF"
        Me.txtROG_EF.Size = New System.Drawing.Size(160, 21)
        Me.txtROG_EF.TabIndex = 79
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(27, 37)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(206, 13)
        Me.Label34.TabIndex = 78
        Me.Label34.Text = "Emission Factor (lb ROG/sq ft/day)"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.txtConsumerProductsRemarks)
        Me.GroupBox19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox19.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox19.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox19.TabIndex = 85
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Remarks"
        '
        'txtConsumerProductsRemarks
        '
        Me.txtConsumerProductsRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtConsumerProductsRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtConsumerProductsRemarks.Name = "txtConsumerProductsRemarks"
        Me.txtConsumerProductsRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtConsumerProductsRemarks.TabIndex = 32
        Me.txtConsumerProductsRemarks.Text = ""
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button87.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button87.Location = New System.Drawing.Point(417, 53)
        Me.Button87.Margin = New System.Windows.Forms.Padding(4)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(125, 32)
        Me.Button87.TabIndex = 50
        Me.Button87.Text = "Undo"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button91.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button91.Location = New System.Drawing.Point(253, 53)
        Me.Button91.Margin = New System.Windows.Forms.Padding(4)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(125, 32)
        Me.Button91.TabIndex = 46
        Me.Button91.Text = "Default"
        Me.Button91.UseVisualStyleBackColor = False
        '
        'SubModuleAreaCoating
        '
        Me.SubModuleAreaCoating.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleAreaCoating.Controls.Add(Me.Button92)
        Me.SubModuleAreaCoating.Controls.Add(Me.Button93)
        Me.SubModuleAreaCoating.Controls.Add(Me.GroupBox20)
        Me.SubModuleAreaCoating.Controls.Add(Me.GroupBox72)
        Me.SubModuleAreaCoating.Controls.Add(Me.Button94)
        Me.SubModuleAreaCoating.Controls.Add(Me.Button95)
        Me.SubModuleAreaCoating.Controls.Add(Me.Button96)
        Me.SubModuleAreaCoating.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubModuleAreaCoating.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleAreaCoating.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleAreaCoating.Name = "SubModuleAreaCoating"
        Me.SubModuleAreaCoating.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleAreaCoating.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleAreaCoating.TabIndex = 3
        Me.SubModuleAreaCoating.Text = "Area Architectural Coatings"
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.Orange
        Me.Button92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button92.Location = New System.Drawing.Point(1050, 560)
        Me.Button92.Margin = New System.Windows.Forms.Padding(4)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(133, 33)
        Me.Button92.TabIndex = 74
        Me.Button92.Text = "Next >>"
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.Orange
        Me.Button93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button93.Location = New System.Drawing.Point(900, 560)
        Me.Button93.Margin = New System.Windows.Forms.Padding(4)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(133, 33)
        Me.Button93.TabIndex = 73
        Me.Button93.Text = "<< Previous"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.GroupBox82)
        Me.GroupBox20.Controls.Add(Me.txtDefaultAreaCoatingYear)
        Me.GroupBox20.Controls.Add(Me.Label94)
        Me.GroupBox20.Controls.Add(Me.txtAreaCoatingYear)
        Me.GroupBox20.Controls.Add(Me.GroupBox61)
        Me.GroupBox20.Controls.Add(Me.txtDefaultReapplicationRatePercent)
        Me.GroupBox20.Controls.Add(Me.GroupBox58)
        Me.GroupBox20.Controls.Add(Me.GroupBox60)
        Me.GroupBox20.Controls.Add(Me.txtReapplicationRatePercent)
        Me.GroupBox20.Controls.Add(Me.GroupBox59)
        Me.GroupBox20.Controls.Add(Me.Label18)
        Me.GroupBox20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.Location = New System.Drawing.Point(60, 105)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox20.Size = New System.Drawing.Size(943, 447)
        Me.GroupBox20.TabIndex = 96
        Me.GroupBox20.TabStop = False
        '
        'GroupBox82
        '
        Me.GroupBox82.Controls.Add(Me.txtDefaultArea_Parking)
        Me.GroupBox82.Controls.Add(Me.txtDefaultArea_EF_Parking)
        Me.GroupBox82.Controls.Add(Me.txtArea_Parking)
        Me.GroupBox82.Controls.Add(Me.Label185)
        Me.GroupBox82.Controls.Add(Me.txtArea_EF_Parking)
        Me.GroupBox82.Controls.Add(Me.Label186)
        Me.GroupBox82.Location = New System.Drawing.Point(30, 316)
        Me.GroupBox82.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox82.Name = "GroupBox82"
        Me.GroupBox82.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox82.Size = New System.Drawing.Size(431, 111)
    End Sub

End Class
