Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button110.Location = New System.Drawing.Point(750, 60)
        Me.Button110.Margin = New System.Windows.Forms.Padding(4)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(125, 32)
        Me.Button110.TabIndex = 77
        Me.Button110.Text = "Import csv"
        Me.Button110.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button111.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button111.Location = New System.Drawing.Point(910, 60)
        Me.Button111.Margin = New System.Windows.Forms.Padding(4)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(125, 32)
        Me.Button111.TabIndex = 76
        Me.Button111.Text = "Default"
        Me.Button111.UseVisualStyleBackColor = False
        '
        'ModuleSolidWaste
        '
        Me.ModuleSolidWaste.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleSolidWaste.Controls.Add(Me.Button112)
        Me.ModuleSolidWaste.Controls.Add(Me.Button113)
        Me.ModuleSolidWaste.Controls.Add(Me.DataGridSolidWaste)
        Me.ModuleSolidWaste.Controls.Add(Me.GroupBox23)
        Me.ModuleSolidWaste.Controls.Add(Me.Label121)
        Me.ModuleSolidWaste.Controls.Add(Me.Button114)
        Me.ModuleSolidWaste.Controls.Add(Me.Button115)
        Me.ModuleSolidWaste.Controls.Add(Me.Button116)
        Me.ModuleSolidWaste.Location = New System.Drawing.Point(4, 24)
        Me.ModuleSolidWaste.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleSolidWaste.Name = "ModuleSolidWaste"
        Me.ModuleSolidWaste.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleSolidWaste.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleSolidWaste.TabIndex = 21
        Me.ModuleSolidWaste.Text = "Waste"
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.Orange
        Me.Button112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button112.Location = New System.Drawing.Point(1080, 640)
        Me.Button112.Margin = New System.Windows.Forms.Padding(4)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(133, 33)
        Me.Button112.TabIndex = 81
        Me.Button112.Text = "Next >>"
        Me.Button112.UseVisualStyleBackColor = False
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.Orange
        Me.Button113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button113.Location = New System.Drawing.Point(930, 640)
        Me.Button113.Margin = New System.Windows.Forms.Padding(4)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(133, 33)
        Me.Button113.TabIndex = 80
        Me.Button113.Text = "<< Previous"
        Me.Button113.UseVisualStyleBackColor = False
        '
        'DataGridSolidWaste
        '
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridSolidWaste.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridSolidWaste.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridSolidWaste.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridSolidWaste.ColumnHeadersHeight = 60
        Me.DataGridSolidWaste.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridSolidWaste.Location = New System.Drawing.Point(45, 105)
        Me.DataGridSolidWaste.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridSolidWaste.Name = "DataGridSolidWaste"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridSolidWaste.RowHeadersDefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridSolidWaste.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridSolidWaste.RowTemplate.Height = 24
        Me.DataGridSolidWaste.Size = New System.Drawing.Size(1170, 490)
        Me.DataGridSolidWaste.TabIndex = 106
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.txtSolidWasteRemarks)
        Me.GroupBox23.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox23.Location = New System.Drawing.Point(45, 670)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox23.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox23.TabIndex = 105
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Remarks"
        '
        'txtSolidWasteRemarks
        '
        Me.txtSolidWasteRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtSolidWasteRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSolidWasteRemarks.Name = "txtSolidWasteRemarks"
        Me.txtSolidWasteRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtSolidWasteRemarks.TabIndex = 32
        Me.txtSolidWasteRemarks.Text = ""
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(13, 12)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(231, 18)
        Me.Label121.TabIndex = 83
        Me.Label121.Text = "Operational - Solid Waste"
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button114.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button114.Location = New System.Drawing.Point(1070, 60)
        Me.Button114.Margin = New System.Windows.Forms.Padding(4)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(125, 32)
        Me.Button114.TabIndex = 78
        Me.Button114.Text = "Undo"
        Me.Button114.UseVisualStyleBackColor = False
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button115.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button115.Location = New System.Drawing.Point(750, 60)
        Me.Button115.Margin = New System.Windows.Forms.Padding(4)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(125, 32)
        Me.Button115.TabIndex = 77
        Me.Button115.Text = "Import csv"
        Me.Button115.UseVisualStyleBackColor = False
        '
        'Button116
        '
        Me.Button116.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button116.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button116.Location = New System.Drawing.Point(910, 60)
        Me.Button116.Margin = New System.Windows.Forms.Padding(4)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(125, 32)
        Me.Button116.TabIndex = 76
        Me.Button116.Text = "Default"
        Me.Button116.UseVisualStyleBackColor = False
        '
        'ModuleOperationalOffRoadEquipment
        '
        Me.ModuleOperationalOffRoadEquipment.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.GroupBox75)
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.Button153)
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.Button154)
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.DataGridOperationalOffRoadEquipment)
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.Label138)
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.Button157)
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.Button162)
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.Button173)
        Me.ModuleOperationalOffRoadEquipment.Location = New System.Drawing.Point(4, 24)
        Me.ModuleOperationalOffRoadEquipment.Name = "ModuleOperationalOffRoadEquipment"
        Me.ModuleOperationalOffRoadEquipment.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleOperationalOffRoadEquipment.TabIndex = 22
        Me.ModuleOperationalOffRoadEquipment.Text = "Operational Off-Road Equipment"
        '
        'GroupBox75
        '
        Me.GroupBox75.Controls.Add(Me.txtOperationalOffRoadEquipmentRemarks)
        Me.GroupBox75.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox75.Location = New System.Drawing.Point(33, 663)
        Me.GroupBox75.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox75.Name = "GroupBox75"
        Me.GroupBox75.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox75.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox75.TabIndex = 114
        Me.GroupBox75.TabStop = False
        Me.GroupBox75.Text = "Remarks"
        '
        'txtOperationalOffRoadEquipmentRemarks
        '
        Me.txtOperationalOffRoadEquipmentRemarks.Location = New System.Drawing.Point(8, 20)
        Me.txtOperationalOffRoadEquipmentRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOperationalOffRoadEquipmentRemarks.Name = "txtOperationalOffRoadEquipmentRemarks"
        Me.txtOperationalOffRoadEquipmentRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtOperationalOffRoadEquipmentRemarks.TabIndex = 32
        Me.txtOperationalOffRoadEquipmentRemarks.Text = ""
        '
        'Button153
        '
        Me.Button153.BackColor = System.Drawing.Color.Orange
        Me.Button153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button153.Location = New System.Drawing.Point(1062, 625)
        Me.Button153.Margin = New System.Windows.Forms.Padding(4)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(133, 33)
        Me.Button153.TabIndex = 111
        Me.Button153.Text = "Next >>"
        Me.Button153.UseVisualStyleBackColor = False
        '
        'Button154
        '
        Me.Button154.BackColor = System.Drawing.Color.Orange
        Me.Button154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button154.Location = New System.Drawing.Point(910, 625)
        Me.Button154.Margin = New System.Windows.Forms.Padding(4)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(133, 33)
        Me.Button154.TabIndex = 110
        Me.Button154.Text = "<< Previous"
        Me.Button154.UseVisualStyleBackColor = False
        '
        'DataGridOperationalOffRoadEquipment
        '
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridOperationalOffRoadEquipment.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridOperationalOffRoadEquipment.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridOperationalOffRoadEquipment.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridOperationalOffRoadEquipment.ColumnHeadersHeight = 60
        Me.DataGridOperationalOffRoadEquipment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridOperationalOffRoadEquipment.Location = New System.Drawing.Point(33, 116)
        Me.DataGridOperationalOffRoadEquipment.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridOperationalOffRoadEquipment.Name = "DataGridOperationalOffRoadEquipment"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridOperationalOffRoadEquipment.RowHeadersDefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridOperationalOffRoadEquipment.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridOperationalOffRoadEquipment.RowTemplate.Height = 24
        Me.DataGridOperationalOffRoadEquipment.Size = New System.Drawing.Size(1170, 490)
        Me.DataGridOperationalOffRoadEquipment.TabIndex = 113
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(13, 51)
        Me.Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(309, 18)
        Me.Label138.TabIndex = 112
        Me.Label138.Text = "Operational - Off-Road Equipment"
        '
        'Button157
        '
        Me.Button157.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button157.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button157.Location = New System.Drawing.Point(1070, 74)
        Me.Button157.Margin = New System.Windows.Forms.Padding(4)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(125, 32)
        Me.Button157.TabIndex = 109
        Me.Button157.Text = "Undo"
        Me.Button157.UseVisualStyleBackColor = False
        '
        'Button162
        '
        Me.Button162.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button162.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button162.Location = New System.Drawing.Point(752, 74)
        Me.Button162.Margin = New System.Windows.Forms.Padding(4)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(125, 32)
        Me.Button162.TabIndex = 108
        Me.Button162.Text = "Import csv"
        Me.Button162.UseVisualStyleBackColor = False
        '
        'Button173
        '
        Me.Button173.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button173.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button173.Location = New System.Drawing.Point(910, 74)
        Me.Button173.Margin = New System.Windows.Forms.Padding(4)
        Me.Button173.Name = "Button173"
        Me.Button173.Size = New System.Drawing.Size(125, 32)
        Me.Button173.TabIndex = 107
        Me.Button173.Text = "Default"
        Me.Button173.UseVisualStyleBackColor = False
        '
        'ModuleOperationalStationarySources
        '
        Me.ModuleOperationalStationarySources.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleOperationalStationarySources.Controls.Add(Me.TabOperationalStationarySources)
        Me.ModuleOperationalStationarySources.Controls.Add(Me.Label181)
        Me.ModuleOperationalStationarySources.Location = New System.Drawing.Point(4, 24)
        Me.ModuleOperationalStationarySources.Name = "ModuleOperationalStationarySources"
        Me.ModuleOperationalStationarySources.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleOperationalStationarySources.TabIndex = 23
        Me.ModuleOperationalStationarySources.Text = "Operational Stationary Sources"
        '
        'TabOperationalStationarySources
        '
        Me.TabOperationalStationarySources.Controls.Add(Me.SubModuleStationaryGeneratorsPumpsUse)
        Me.TabOperationalStationarySources.Controls.Add(Me.SubModuleStationaryGeneratorsPumpsEF)
        Me.TabOperationalStationarySources.Controls.Add(Me.SubModuleStationaryBoilersUse)
        Me.TabOperationalStationarySources.Controls.Add(Me.SubModuleStationaryBoilersEF)
        Me.TabOperationalStationarySources.Controls.Add(Me.SubModuleStationaryUserDefined)
        Me.TabOperationalStationarySources.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabOperationalStationarySources.Location = New System.Drawing.Point(9, 53)
        Me.TabOperationalStationarySources.Margin = New System.Windows.Forms.Padding(4)
        Me.TabOperationalStationarySources.Name = "TabOperationalStationarySources"
        Me.TabOperationalStationarySources.SelectedIndex = 0
        Me.TabOperationalStationarySources.Size = New System.Drawing.Size(1210, 704)
        Me.TabOperationalStationarySources.TabIndex = 121
        '
        'SubModuleStationaryGeneratorsPumpsUse
        '
        Me.SubModuleStationaryGeneratorsPumpsUse.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleStationaryGeneratorsPumpsUse.Controls.Add(Me.ButtonStationaryGeneratorsPumpsUsePrevious)
        Me.SubModuleStationaryGeneratorsPumpsUse.Controls.Add(Me.ButtonStationaryGeneratorsPumpsUseNext)
        Me.SubModuleStationaryGeneratorsPumpsUse.Controls.Add(Me.GroupBox77)
        Me.SubModuleStationaryGeneratorsPumpsUse.Controls.Add(Me.DataGridStationaryGeneratorsPumpsUse)
        Me.SubModuleStationaryGeneratorsPumpsUse.Controls.Add(Me.ButtonStationaryGeneratorsPumpsUseUndo)
        Me.SubModuleStationaryGeneratorsPumpsUse.Controls.Add(Me.ButtonStationaryGeneratorsPumpsUseImport)
        Me.SubModuleStationaryGeneratorsPumpsUse.Controls.Add(Me.ButtonStationaryGeneratorsPumpsUseDefault)
        Me.SubModuleStationaryGeneratorsPumpsUse.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleStationaryGeneratorsPumpsUse.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleStationaryGeneratorsPumpsUse.Name = "SubModuleStationaryGeneratorsPumpsUse"
        Me.SubModuleStationaryGeneratorsPumpsUse.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleStationaryGeneratorsPumpsUse.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleStationaryGeneratorsPumpsUse.TabIndex = 0
        Me.SubModuleStationaryGeneratorsPumpsUse.Text = "Emergency Generators and Fire Pumps "
        '
        'ButtonStationaryGeneratorsPumpsUsePrevious
        '
        Me.ButtonStationaryGeneratorsPumpsUsePrevious.BackColor = System.Drawing.Color.Orange
        Me.ButtonStationaryGeneratorsPumpsUsePrevious.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryGeneratorsPumpsUsePrevious.Location = New System.Drawing.Point(900, 536)
        Me.ButtonStationaryGeneratorsPumpsUsePrevious.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryGeneratorsPumpsUsePrevious.Name = "ButtonStationaryGeneratorsPumpsUsePrevious"
        Me.ButtonStationaryGeneratorsPumpsUsePrevious.Size = New System.Drawing.Size(133, 33)
        Me.ButtonStationaryGeneratorsPumpsUsePrevious.TabIndex = 66
        Me.ButtonStationaryGeneratorsPumpsUsePrevious.Text = "<< Previous"
        Me.ButtonStationaryGeneratorsPumpsUsePrevious.UseVisualStyleBackColor = False
        '
        'ButtonStationaryGeneratorsPumpsUseNext
        '
        Me.ButtonStationaryGeneratorsPumpsUseNext.BackColor = System.Drawing.Color.Orange
        Me.ButtonStationaryGeneratorsPumpsUseNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryGeneratorsPumpsUseNext.Location = New System.Drawing.Point(1050, 536)
        Me.ButtonStationaryGeneratorsPumpsUseNext.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryGeneratorsPumpsUseNext.Name = "ButtonStationaryGeneratorsPumpsUseNext"
        Me.ButtonStationaryGeneratorsPumpsUseNext.Size = New System.Drawing.Size(133, 33)
        Me.ButtonStationaryGeneratorsPumpsUseNext.TabIndex = 67
        Me.ButtonStationaryGeneratorsPumpsUseNext.Text = "Next >>"
        Me.ButtonStationaryGeneratorsPumpsUseNext.UseVisualStyleBackColor = False
        '
        'GroupBox77
        '
        Me.GroupBox77.Controls.Add(Me.txtStationaryGeneratorsPumpsUseRemarks)
        Me.GroupBox77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox77.Location = New System.Drawing.Point(15, 575)
        Me.GroupBox77.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox77.Name = "GroupBox77"
        Me.GroupBox77.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox77.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox77.TabIndex = 69
        Me.GroupBox77.TabStop = False
        Me.GroupBox77.Text = "Remarks"
        '
        'txtStationaryGeneratorsPumpsUseRemarks
        '
        Me.txtStationaryGeneratorsPumpsUseRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtStationaryGeneratorsPumpsUseRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStationaryGeneratorsPumpsUseRemarks.Name = "txtStationaryGeneratorsPumpsUseRemarks"
        Me.txtStationaryGeneratorsPumpsUseRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtStationaryGeneratorsPumpsUseRemarks.TabIndex = 32
        Me.txtStationaryGeneratorsPumpsUseRemarks.Text = ""
        '
        'DataGridStationaryGeneratorsPumpsUse
        '
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle52.ForeColor = System.Drawing.Color.Black
        Me.DataGridStationaryGeneratorsPumpsUse.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridStationaryGeneratorsPumpsUse.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle53.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle53.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridStationaryGeneratorsPumpsUse.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle53
        Me.DataGridStationaryGeneratorsPumpsUse.ColumnHeadersHeight = 120
        Me.DataGridStationaryGeneratorsPumpsUse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridStationaryGeneratorsPumpsUse.Location = New System.Drawing.Point(15, 60)
        Me.DataGridStationaryGeneratorsPumpsUse.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridStationaryGeneratorsPumpsUse.Name = "DataGridStationaryGeneratorsPumpsUse"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle54.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridStationaryGeneratorsPumpsUse.RowHeadersDefaultCellStyle = DataGridViewCellStyle54
        Me.DataGridStationaryGeneratorsPumpsUse.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridStationaryGeneratorsPumpsUse.RowTemplate.Height = 24
        Me.DataGridStationaryGeneratorsPumpsUse.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridStationaryGeneratorsPumpsUse.TabIndex = 68
        '
        'ButtonStationaryGeneratorsPumpsUseUndo
        '
        Me.ButtonStationaryGeneratorsPumpsUseUndo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonStationaryGeneratorsPumpsUseUndo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryGeneratorsPumpsUseUndo.Location = New System.Drawing.Point(1040, 10)
        Me.ButtonStationaryGeneratorsPumpsUseUndo.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryGeneratorsPumpsUseUndo.Name = "ButtonStationaryGeneratorsPumpsUseUndo"
        Me.ButtonStationaryGeneratorsPumpsUseUndo.Size = New System.Drawing.Size(125, 32)
        Me.ButtonStationaryGeneratorsPumpsUseUndo.TabIndex = 42
        Me.ButtonStationaryGeneratorsPumpsUseUndo.Text = "Undo"
        Me.ButtonStationaryGeneratorsPumpsUseUndo.UseVisualStyleBackColor = False
        '
        'ButtonStationaryGeneratorsPumpsUseImport
        '
        Me.ButtonStationaryGeneratorsPumpsUseImport.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonStationaryGeneratorsPumpsUseImport.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryGeneratorsPumpsUseImport.Location = New System.Drawing.Point(720, 10)
        Me.ButtonStationaryGeneratorsPumpsUseImport.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryGeneratorsPumpsUseImport.Name = "ButtonStationaryGeneratorsPumpsUseImport"
        Me.ButtonStationaryGeneratorsPumpsUseImport.Size = New System.Drawing.Size(125, 32)
        Me.ButtonStationaryGeneratorsPumpsUseImport.TabIndex = 39
        Me.ButtonStationaryGeneratorsPumpsUseImport.Text = "Import csv"
        Me.ButtonStationaryGeneratorsPumpsUseImport.UseVisualStyleBackColor = False
        '
        'ButtonStationaryGeneratorsPumpsUseDefault
        '
        Me.ButtonStationaryGeneratorsPumpsUseDefault.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonStationaryGeneratorsPumpsUseDefault.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryGeneratorsPumpsUseDefault.Location = New System.Drawing.Point(880, 10)
        Me.ButtonStationaryGeneratorsPumpsUseDefault.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryGeneratorsPumpsUseDefault.Name = "ButtonStationaryGeneratorsPumpsUseDefault"
        Me.ButtonStationaryGeneratorsPumpsUseDefault.Size = New System.Drawing.Size(125, 32)
        Me.ButtonStationaryGeneratorsPumpsUseDefault.TabIndex = 38
        Me.ButtonStationaryGeneratorsPumpsUseDefault.Text = "Default"
        Me.ButtonStationaryGeneratorsPumpsUseDefault.UseVisualStyleBackColor = False
        '
        'SubModuleStationaryGeneratorsPumpsEF
        '
        Me.SubModuleStationaryGeneratorsPumpsEF.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleStationaryGeneratorsPumpsEF.Controls.Add(Me.ButtonStationaryGeneratorsPumpsEFPrevious)
        Me.SubModuleStationaryGeneratorsPumpsEF.Controls.Add(Me.ButtonStationaryGeneratorsPumpsEFNext)
        Me.SubModuleStationaryGeneratorsPumpsEF.Controls.Add(Me.GroupBox74)
        Me.SubModuleStationaryGeneratorsPumpsEF.Controls.Add(Me.DataGridStationaryGeneratorsPumpsEF)
        Me.SubModuleStationaryGeneratorsPumpsEF.Controls.Add(Me.ButtonStationaryGeneratorsPumpsEFUndo)
        Me.SubModuleStationaryGeneratorsPumpsEF.Controls.Add(Me.ButtonStationaryGeneratorsPumpsEFImport)
        Me.SubModuleStationaryGeneratorsPumpsEF.Controls.Add(Me.ButtonStationaryGeneratorsPumpsEFDefault)
        Me.SubModuleStationaryGeneratorsPumpsEF.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleStationaryGeneratorsPumpsEF.Name = "SubModuleStationaryGeneratorsPumpsEF"
        Me.SubModuleStationaryGeneratorsPumpsEF.Padding = New System.Windows.Forms.Padding(3)
        Me.SubModuleStationaryGeneratorsPumpsEF.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleStationaryGeneratorsPumpsEF.TabIndex = 3
        Me.SubModuleStationaryGeneratorsPumpsEF.Text = "Generators / Fire Pumps EF"
        '
        'ButtonStationaryGeneratorsPumpsEFPrevious
        '
        Me.ButtonStationaryGeneratorsPumpsEFPrevious.BackColor = System.Drawing.Color.Orange
        Me.ButtonStationaryGeneratorsPumpsEFPrevious.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryGeneratorsPumpsEFPrevious.Location = New System.Drawing.Point(901, 540)
        Me.ButtonStationaryGeneratorsPumpsEFPrevious.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryGeneratorsPumpsEFPrevious.Name = "ButtonStationaryGeneratorsPumpsEFPrevious"
        Me.ButtonStationaryGeneratorsPumpsEFPrevious.Size = New System.Drawing.Size(133, 33)
        Me.ButtonStationaryGeneratorsPumpsEFPrevious.TabIndex = 73
        Me.ButtonStationaryGeneratorsPumpsEFPrevious.Text = "<< Previous"
        Me.ButtonStationaryGeneratorsPumpsEFPrevious.UseVisualStyleBackColor = False
        '
        'ButtonStationaryGeneratorsPumpsEFNext
        '
        Me.ButtonStationaryGeneratorsPumpsEFNext.BackColor = System.Drawing.Color.Orange
        Me.ButtonStationaryGeneratorsPumpsEFNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryGeneratorsPumpsEFNext.Location = New System.Drawing.Point(1051, 540)
        Me.ButtonStationaryGeneratorsPumpsEFNext.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryGeneratorsPumpsEFNext.Name = "ButtonStationaryGeneratorsPumpsEFNext"
        Me.ButtonStationaryGeneratorsPumpsEFNext.Size = New System.Drawing.Size(133, 33)
        Me.ButtonStationaryGeneratorsPumpsEFNext.TabIndex = 74
        Me.ButtonStationaryGeneratorsPumpsEFNext.Text = "Next >>"
        Me.ButtonStationaryGeneratorsPumpsEFNext.UseVisualStyleBackColor = False
        '
        'GroupBox74
        '
        Me.GroupBox74.Controls.Add(Me.txtStationaryGeneratorsPumpsEFRemarks)
        Me.GroupBox74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox74.Location = New System.Drawing.Point(16, 579)
        Me.GroupBox74.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox74.Name = "GroupBox74"
        Me.GroupBox74.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox74.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox74.TabIndex = 76
        Me.GroupBox74.TabStop = False
        Me.GroupBox74.Text = "Remarks"
        '
        'txtStationaryGeneratorsPumpsEFRemarks
        '
        Me.txtStationaryGeneratorsPumpsEFRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtStationaryGeneratorsPumpsEFRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStationaryGeneratorsPumpsEFRemarks.Name = "txtStationaryGeneratorsPumpsEFRemarks"
        Me.txtStationaryGeneratorsPumpsEFRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtStationaryGeneratorsPumpsEFRemarks.TabIndex = 32
        Me.txtStationaryGeneratorsPumpsEFRemarks.Text = ""
        '
        'DataGridStationaryGeneratorsPumpsEF
        '
        DataGridViewCellStyle55.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle55.ForeColor = System.Drawing.Color.Black
        Me.DataGridStationaryGeneratorsPumpsEF.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle55
        Me.DataGridStationaryGeneratorsPumpsEF.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridStationaryGeneratorsPumpsEF.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle56
        Me.DataGridStationaryGeneratorsPumpsEF.ColumnHeadersHeight = 120
        Me.DataGridStationaryGeneratorsPumpsEF.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridStationaryGeneratorsPumpsEF.Location = New System.Drawing.Point(16, 64)
        Me.DataGridStationaryGeneratorsPumpsEF.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridStationaryGeneratorsPumpsEF.Name = "DataGridStationaryGeneratorsPumpsEF"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridStationaryGeneratorsPumpsEF.RowHeadersDefaultCellStyle = DataGridViewCellStyle57
        Me.DataGridStationaryGeneratorsPumpsEF.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridStationaryGeneratorsPumpsEF.RowTemplate.Height = 24
        Me.DataGridStationaryGeneratorsPumpsEF.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridStationaryGeneratorsPumpsEF.TabIndex = 75
        '
        'ButtonStationaryGeneratorsPumpsEFUndo
        '
        Me.ButtonStationaryGeneratorsPumpsEFUndo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonStationaryGeneratorsPumpsEFUndo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryGeneratorsPumpsEFUndo.Location = New System.Drawing.Point(1041, 14)
        Me.ButtonStationaryGeneratorsPumpsEFUndo.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryGeneratorsPumpsEFUndo.Name = "ButtonStationaryGeneratorsPumpsEFUndo"
        Me.ButtonStationaryGeneratorsPumpsEFUndo.Size = New System.Drawing.Size(125, 32)
        Me.ButtonStationaryGeneratorsPumpsEFUndo.TabIndex = 72
        Me.ButtonStationaryGeneratorsPumpsEFUndo.Text = "Undo"
        Me.ButtonStationaryGeneratorsPumpsEFUndo.UseVisualStyleBackColor = False
        '
        'ButtonStationaryGeneratorsPumpsEFImport
        '
        Me.ButtonStationaryGeneratorsPumpsEFImport.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonStationaryGeneratorsPumpsEFImport.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryGeneratorsPumpsEFImport.Location = New System.Drawing.Point(721, 14)
        Me.ButtonStationaryGeneratorsPumpsEFImport.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryGeneratorsPumpsEFImport.Name = "ButtonStationaryGeneratorsPumpsEFImport"
        Me.ButtonStationaryGeneratorsPumpsEFImport.Size = New System.Drawing.Size(125, 32)
        Me.ButtonStationaryGeneratorsPumpsEFImport.TabIndex = 71
        Me.ButtonStationaryGeneratorsPumpsEFImport.Text = "Import csv"
        Me.ButtonStationaryGeneratorsPumpsEFImport.UseVisualStyleBackColor = False
        '
        'ButtonStationaryGeneratorsPumpsEFDefault
        '
        Me.ButtonStationaryGeneratorsPumpsEFDefault.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonStationaryGeneratorsPumpsEFDefault.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryGeneratorsPumpsEFDefault.Location = New System.Drawing.Point(881, 14)
        Me.ButtonStationaryGeneratorsPumpsEFDefault.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryGeneratorsPumpsEFDefault.Name = "ButtonStationaryGeneratorsPumpsEFDefault"
        Me.ButtonStationaryGeneratorsPumpsEFDefault.Size = New System.Drawing.Size(125, 32)
        Me.ButtonStationaryGeneratorsPumpsEFDefault.TabIndex = 70
        Me.ButtonStationaryGeneratorsPumpsEFDefault.Text = "Default"
        Me.ButtonStationaryGeneratorsPumpsEFDefault.UseVisualStyleBackColor = False
        '
        'SubModuleStationaryBoilersUse
        '
        Me.SubModuleStationaryBoilersUse.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleStationaryBoilersUse.Controls.Add(Me.ButtonStationaryBoilersUsePrevious)
        Me.SubModuleStationaryBoilersUse.Controls.Add(Me.ButtonStationaryBoilersUseNext)
        Me.SubModuleStationaryBoilersUse.Controls.Add(Me.GroupBox78)
        Me.SubModuleStationaryBoilersUse.Controls.Add(Me.DataGridStationaryBoilersUse)
        Me.SubModuleStationaryBoilersUse.Controls.Add(Me.ButtonStationaryBoilersUseUndo)
        Me.SubModuleStationaryBoilersUse.Controls.Add(Me.ButtonStationaryBoilersUseImport)
        Me.SubModuleStationaryBoilersUse.Controls.Add(Me.ButtonStationaryBoilersUseDefault)
        Me.SubModuleStationaryBoilersUse.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleStationaryBoilersUse.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleStationaryBoilersUse.Name = "SubModuleStationaryBoilersUse"
        Me.SubModuleStationaryBoilersUse.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleStationaryBoilersUse.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleStationaryBoilersUse.TabIndex = 1
        Me.SubModuleStationaryBoilersUse.Text = "Process Boilers"
        '
        'ButtonStationaryBoilersUsePrevious
        '
        Me.ButtonStationaryBoilersUsePrevious.BackColor = System.Drawing.Color.Orange
        Me.ButtonStationaryBoilersUsePrevious.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryBoilersUsePrevious.Location = New System.Drawing.Point(900, 536)
        Me.ButtonStationaryBoilersUsePrevious.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryBoilersUsePrevious.Name = "ButtonStationaryBoilersUsePrevious"
        Me.ButtonStationaryBoilersUsePrevious.Size = New System.Drawing.Size(133, 33)
        Me.ButtonStationaryBoilersUsePrevious.TabIndex = 73
        Me.ButtonStationaryBoilersUsePrevious.Text = "<< Previous"
        Me.ButtonStationaryBoilersUsePrevious.UseVisualStyleBackColor = False
        '
        'ButtonStationaryBoilersUseNext
        '
        Me.ButtonStationaryBoilersUseNext.BackColor = System.Drawing.Color.Orange
        Me.ButtonStationaryBoilersUseNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryBoilersUseNext.Location = New System.Drawing.Point(1050, 536)
        Me.ButtonStationaryBoilersUseNext.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryBoilersUseNext.Name = "ButtonStationaryBoilersUseNext"
        Me.ButtonStationaryBoilersUseNext.Size = New System.Drawing.Size(133, 33)
        Me.ButtonStationaryBoilersUseNext.TabIndex = 74
        Me.ButtonStationaryBoilersUseNext.Text = "Next >>"
        Me.ButtonStationaryBoilersUseNext.UseVisualStyleBackColor = False
        '
        'GroupBox78
        '
        Me.GroupBox78.Controls.Add(Me.txtStationaryBoilersUseRemarks)
        Me.GroupBox78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox78.Location = New System.Drawing.Point(15, 575)
        Me.GroupBox78.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox78.Name = "GroupBox78"
        Me.GroupBox78.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox78.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox78.TabIndex = 76
        Me.GroupBox78.TabStop = False
        Me.GroupBox78.Text = "Remarks"
        '
        'txtStationaryBoilersUseRemarks
        '
        Me.txtStationaryBoilersUseRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtStationaryBoilersUseRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStationaryBoilersUseRemarks.Name = "txtStationaryBoilersUseRemarks"
        Me.txtStationaryBoilersUseRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtStationaryBoilersUseRemarks.TabIndex = 32
        Me.txtStationaryBoilersUseRemarks.Text = ""
        '
        'DataGridStationaryBoilersUse
        '
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle58.ForeColor = System.Drawing.Color.Black
        Me.DataGridStationaryBoilersUse.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle58
        Me.DataGridStationaryBoilersUse.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle59.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridStationaryBoilersUse.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle59
        Me.DataGridStationaryBoilersUse.ColumnHeadersHeight = 120
        Me.DataGridStationaryBoilersUse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridStationaryBoilersUse.Location = New System.Drawing.Point(15, 60)
        Me.DataGridStationaryBoilersUse.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridStationaryBoilersUse.Name = "DataGridStationaryBoilersUse"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridStationaryBoilersUse.RowHeadersDefaultCellStyle = DataGridViewCellStyle60
        Me.DataGridStationaryBoilersUse.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridStationaryBoilersUse.RowTemplate.Height = 24
        Me.DataGridStationaryBoilersUse.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridStationaryBoilersUse.TabIndex = 75
        '
        'ButtonStationaryBoilersUseUndo
        '
        Me.ButtonStationaryBoilersUseUndo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonStationaryBoilersUseUndo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryBoilersUseUndo.Location = New System.Drawing.Point(1040, 10)
        Me.ButtonStationaryBoilersUseUndo.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryBoilersUseUndo.Name = "ButtonStationaryBoilersUseUndo"
        Me.ButtonStationaryBoilersUseUndo.Size = New System.Drawing.Size(125, 32)
        Me.ButtonStationaryBoilersUseUndo.TabIndex = 72
        Me.ButtonStationaryBoilersUseUndo.Text = "Undo"
        Me.ButtonStationaryBoilersUseUndo.UseVisualStyleBackColor = False
        '
        'ButtonStationaryBoilersUseImport
        '
        Me.ButtonStationaryBoilersUseImport.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonStationaryBoilersUseImport.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryBoilersUseImport.Location = New System.Drawing.Point(720, 10)
        Me.ButtonStationaryBoilersUseImport.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryBoilersUseImport.Name = "ButtonStationaryBoilersUseImport"
        Me.ButtonStationaryBoilersUseImport.Size = New System.Drawing.Size(125, 32)
        Me.ButtonStationaryBoilersUseImport.TabIndex = 71
        Me.ButtonStationaryBoilersUseImport.Text = "Import csv"
        Me.ButtonStationaryBoilersUseImport.UseVisualStyleBackColor = False
        '
        'ButtonStationaryBoilersUseDefault
        '
        Me.ButtonStationaryBoilersUseDefault.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonStationaryBoilersUseDefault.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryBoilersUseDefault.Location = New System.Drawing.Point(880, 10)
        Me.ButtonStationaryBoilersUseDefault.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryBoilersUseDefault.Name = "ButtonStationaryBoilersUseDefault"
        Me.ButtonStationaryBoilersUseDefault.Size = New System.Drawing.Size(125, 32)
        Me.ButtonStationaryBoilersUseDefault.TabIndex = 70
        Me.ButtonStationaryBoilersUseDefault.Text = "Default"
        Me.ButtonStationaryBoilersUseDefault.UseVisualStyleBackColor = False
        '
        'SubModuleStationaryBoilersEF
        '
        Me.SubModuleStationaryBoilersEF.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleStationaryBoilersEF.Controls.Add(Me.ButtonStationaryBoilersEFPrevious)
        Me.SubModuleStationaryBoilersEF.Controls.Add(Me.ButtonStationaryBoilersEFNext)
        Me.SubModuleStationaryBoilersEF.Controls.Add(Me.GroupBox83)
        Me.SubModuleStationaryBoilersEF.Controls.Add(Me.DataGridStationaryBoilersEF)
        Me.SubModuleStationaryBoilersEF.Controls.Add(Me.ButtonStationaryBoilersEFUndo)
        Me.SubModuleStationaryBoilersEF.Controls.Add(Me.ButtonStationaryBoilersEFImport)
        Me.SubModuleStationaryBoilersEF.Controls.Add(Me.ButtonStationaryBoilersEFDefault)
        Me.SubModuleStationaryBoilersEF.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleStationaryBoilersEF.Name = "SubModuleStationaryBoilersEF"
        Me.SubModuleStationaryBoilersEF.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleStationaryBoilersEF.TabIndex = 4
        Me.SubModuleStationaryBoilersEF.Text = "Boilers EF"
        '
        'ButtonStationaryBoilersEFPrevious
        '
        Me.ButtonStationaryBoilersEFPrevious.BackColor = System.Drawing.Color.Orange
        Me.ButtonStationaryBoilersEFPrevious.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryBoilersEFPrevious.Location = New System.Drawing.Point(901, 540)
        Me.ButtonStationaryBoilersEFPrevious.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryBoilersEFPrevious.Name = "ButtonStationaryBoilersEFPrevious"
        Me.ButtonStationaryBoilersEFPrevious.Size = New System.Drawing.Size(133, 33)
        Me.ButtonStationaryBoilersEFPrevious.TabIndex = 73
        Me.ButtonStationaryBoilersEFPrevious.Text = "<< Previous"
        Me.ButtonStationaryBoilersEFPrevious.UseVisualStyleBackColor = False
        '
        'ButtonStationaryBoilersEFNext
        '
        Me.ButtonStationaryBoilersEFNext.BackColor = System.Drawing.Color.Orange
        Me.ButtonStationaryBoilersEFNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryBoilersEFNext.Location = New System.Drawing.Point(1051, 540)
        Me.ButtonStationaryBoilersEFNext.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryBoilersEFNext.Name = "ButtonStationaryBoilersEFNext"
        Me.ButtonStationaryBoilersEFNext.Size = New System.Drawing.Size(133, 33)
        Me.ButtonStationaryBoilersEFNext.TabIndex = 74
        Me.ButtonStationaryBoilersEFNext.Text = "Next >>"
        Me.ButtonStationaryBoilersEFNext.UseVisualStyleBackColor = False
        '
        'GroupBox83
        '
        Me.GroupBox83.Controls.Add(Me.txtStationaryBoilersEFRemarks)
        Me.GroupBox83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox83.Location = New System.Drawing.Point(16, 579)
        Me.GroupBox83.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox83.Name = "GroupBox83"
        Me.GroupBox83.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox83.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox83.TabIndex = 76
        Me.GroupBox83.TabStop = False
    End Sub

End Class
