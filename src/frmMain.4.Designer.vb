Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        Me.TabConstruction.Controls.Add(Me.SubModuleOnRoadDust)
        Me.TabConstruction.Controls.Add(Me.SubModuleArchitecturalCoating)
        Me.TabConstruction.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabConstruction.Location = New System.Drawing.Point(15, 55)
        Me.TabConstruction.Margin = New System.Windows.Forms.Padding(4)
        Me.TabConstruction.Name = "TabConstruction"
        Me.TabConstruction.SelectedIndex = 0
        Me.TabConstruction.Size = New System.Drawing.Size(1210, 704)
        Me.TabConstruction.TabIndex = 1
        '
        'SubModuleConstructionPhase
        '
        Me.SubModuleConstructionPhase.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleConstructionPhase.Controls.Add(Me.ButtonRecalculatePhase)
        Me.SubModuleConstructionPhase.Controls.Add(Me.Label68)
        Me.SubModuleConstructionPhase.Controls.Add(Me.Button60)
        Me.SubModuleConstructionPhase.Controls.Add(Me.Button61)
        Me.SubModuleConstructionPhase.Controls.Add(Me.GroupBox5)
        Me.SubModuleConstructionPhase.Controls.Add(Me.Button1)
        Me.SubModuleConstructionPhase.Controls.Add(Me.Button9)
        Me.SubModuleConstructionPhase.Controls.Add(Me.btnConstructionPhaseDefault)
        Me.SubModuleConstructionPhase.Controls.Add(Me.DataGridConstructionPhase)
        Me.SubModuleConstructionPhase.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleConstructionPhase.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleConstructionPhase.Name = "SubModuleConstructionPhase"
        Me.SubModuleConstructionPhase.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleConstructionPhase.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleConstructionPhase.TabIndex = 0
        Me.SubModuleConstructionPhase.Text = "Construction Phase"
        '
        'ButtonRecalculatePhase
        '
        Me.ButtonRecalculatePhase.BackColor = System.Drawing.Color.Orange
        Me.ButtonRecalculatePhase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRecalculatePhase.Location = New System.Drawing.Point(633, 559)
        Me.ButtonRecalculatePhase.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonRecalculatePhase.Name = "ButtonRecalculatePhase"
        Me.ButtonRecalculatePhase.Size = New System.Drawing.Size(218, 33)
        Me.ButtonRecalculatePhase.TabIndex = 69
        Me.ButtonRecalculatePhase.Text = "Re-Calculate Construction Phases"
        Me.ButtonRecalculatePhase.UseVisualStyleBackColor = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ForeColor = System.Drawing.Color.Firebrick
        Me.Label68.Location = New System.Drawing.Point(12, 35)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(444, 13)
        Me.Label68.TabIndex = 68
        Me.Label68.Text = "*Make sure that the operational year is later than the final construction year"
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.Orange
        Me.Button60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.Location = New System.Drawing.Point(1050, 560)
        Me.Button60.Margin = New System.Windows.Forms.Padding(4)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(133, 33)
        Me.Button60.TabIndex = 67
        Me.Button60.Text = "Next >>"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.Orange
        Me.Button61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.Location = New System.Drawing.Point(900, 560)
        Me.Button61.Margin = New System.Windows.Forms.Padding(4)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(133, 33)
        Me.Button61.TabIndex = 66
        Me.Button61.Text = "<< Previous"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtConstructionPhaseRemarks)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox5.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox5.TabIndex = 44
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Remarks"
        '
        'txtConstructionPhaseRemarks
        '
        Me.txtConstructionPhaseRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtConstructionPhaseRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtConstructionPhaseRemarks.Name = "txtConstructionPhaseRemarks"
        Me.txtConstructionPhaseRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtConstructionPhaseRemarks.TabIndex = 32
        Me.txtConstructionPhaseRemarks.Text = ""
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button1.Location = New System.Drawing.Point(1033, 25)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 32)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "Undo"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button9.Location = New System.Drawing.Point(726, 25)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(125, 32)
        Me.Button9.TabIndex = 39
        Me.Button9.Text = "Import csv"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'btnConstructionPhaseDefault
        '
        Me.btnConstructionPhaseDefault.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnConstructionPhaseDefault.Location = New System.Drawing.Point(880, 25)
        Me.btnConstructionPhaseDefault.Margin = New System.Windows.Forms.Padding(4)
        Me.btnConstructionPhaseDefault.Name = "btnConstructionPhaseDefault"
        Me.btnConstructionPhaseDefault.Size = New System.Drawing.Size(125, 32)
        Me.btnConstructionPhaseDefault.TabIndex = 38
        Me.btnConstructionPhaseDefault.Text = "Default"
        Me.btnConstructionPhaseDefault.UseVisualStyleBackColor = False
        '
        'DataGridConstructionPhase
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DataGridConstructionPhase.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridConstructionPhase.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridConstructionPhase.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridConstructionPhase.ColumnHeadersHeight = 30
        Me.DataGridConstructionPhase.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridConstructionPhase.Location = New System.Drawing.Point(15, 75)
        Me.DataGridConstructionPhase.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridConstructionPhase.Name = "DataGridConstructionPhase"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridConstructionPhase.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridConstructionPhase.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridConstructionPhase.RowTemplate.Height = 24
        Me.DataGridConstructionPhase.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridConstructionPhase.TabIndex = 3
        '
        'SubModuleOffRoadEquipment
        '
        Me.SubModuleOffRoadEquipment.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Button37)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Button38)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.GroupBox7)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Button62)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Button63)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.cbxPhaseNameOffRoadEquipment)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Label8)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Label24)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Button16)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Button19)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Button20)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.DataGridOffRoadEquipment)
        Me.SubModuleOffRoadEquipment.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleOffRoadEquipment.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleOffRoadEquipment.Name = "SubModuleOffRoadEquipment"
        Me.SubModuleOffRoadEquipment.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleOffRoadEquipment.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleOffRoadEquipment.TabIndex = 1
        Me.SubModuleOffRoadEquipment.Text = "Off-Road Equipment"
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Orange
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.Location = New System.Drawing.Point(1050, 560)
        Me.Button37.Margin = New System.Windows.Forms.Padding(4)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(133, 33)
        Me.Button37.TabIndex = 69
        Me.Button37.Text = "Next >>"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Orange
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.Location = New System.Drawing.Point(900, 560)
        Me.Button38.Margin = New System.Windows.Forms.Padding(4)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(133, 33)
        Me.Button38.TabIndex = 68
        Me.Button38.Text = "<< Previous"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtOffRoadEquipmentRemarks)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox7.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox7.TabIndex = 74
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Remarks"
        '
        'txtOffRoadEquipmentRemarks
        '
        Me.txtOffRoadEquipmentRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtOffRoadEquipmentRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOffRoadEquipmentRemarks.Name = "txtOffRoadEquipmentRemarks"
        Me.txtOffRoadEquipmentRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtOffRoadEquipmentRemarks.TabIndex = 32
        Me.txtOffRoadEquipmentRemarks.Text = ""
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.Orange
        Me.Button62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.Location = New System.Drawing.Point(601, 45)
        Me.Button62.Margin = New System.Windows.Forms.Padding(4)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(125, 32)
        Me.Button62.TabIndex = 73
        Me.Button62.Text = "Next Phase >>"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.Orange
        Me.Button63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.Location = New System.Drawing.Point(455, 45)
        Me.Button63.Margin = New System.Windows.Forms.Padding(4)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(125, 32)
        Me.Button63.TabIndex = 72
        Me.Button63.Text = "<< Previous Phase"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'cbxPhaseNameOffRoadEquipment
        '
        Me.cbxPhaseNameOffRoadEquipment.FormattingEnabled = True
        Me.cbxPhaseNameOffRoadEquipment.Location = New System.Drawing.Point(125, 50)
        Me.cbxPhaseNameOffRoadEquipment.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxPhaseNameOffRoadEquipment.Name = "cbxPhaseNameOffRoadEquipment"
        Me.cbxPhaseNameOffRoadEquipment.Size = New System.Drawing.Size(307, 21)
        Me.cbxPhaseNameOffRoadEquipment.TabIndex = 71
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label8.Location = New System.Drawing.Point(13, 55)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 13)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "Phase Name"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Firebrick
        Me.Label24.Location = New System.Drawing.Point(13, 18)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(156, 13)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "Select Construction Phase"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button16.Location = New System.Drawing.Point(1050, 68)
        Me.Button16.Margin = New System.Windows.Forms.Padding(4)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(125, 32)
        Me.Button16.TabIndex = 51
        Me.Button16.Text = "Undo"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button19.Location = New System.Drawing.Point(769, 68)
        Me.Button19.Margin = New System.Windows.Forms.Padding(4)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(125, 32)
        Me.Button19.TabIndex = 48
        Me.Button19.Text = "Import csv"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button20.Location = New System.Drawing.Point(909, 68)
        Me.Button20.Margin = New System.Windows.Forms.Padding(4)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(125, 32)
        Me.Button20.TabIndex = 47
        Me.Button20.Text = "Default"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'DataGridOffRoadEquipment
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridOffRoadEquipment.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridOffRoadEquipment.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridOffRoadEquipment.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridOffRoadEquipment.ColumnHeadersHeight = 30
        Me.DataGridOffRoadEquipment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridOffRoadEquipment.Location = New System.Drawing.Point(15, 110)
        Me.DataGridOffRoadEquipment.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridOffRoadEquipment.Name = "DataGridOffRoadEquipment"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridOffRoadEquipment.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridOffRoadEquipment.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridOffRoadEquipment.RowTemplate.Height = 24
        Me.DataGridOffRoadEquipment.Size = New System.Drawing.Size(1170, 420)
        Me.DataGridOffRoadEquipment.TabIndex = 46
        '
        'SubModuleGrading
        '
        Me.SubModuleGrading.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleGrading.Controls.Add(Me.Button56)
        Me.SubModuleGrading.Controls.Add(Me.Button57)
        Me.SubModuleGrading.Controls.Add(Me.GroupBox11)
        Me.SubModuleGrading.Controls.Add(Me.Button41)
        Me.SubModuleGrading.Controls.Add(Me.Button44)
        Me.SubModuleGrading.Controls.Add(Me.Button45)
        Me.SubModuleGrading.Controls.Add(Me.DataGridGrading)
        Me.SubModuleGrading.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleGrading.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleGrading.Name = "SubModuleGrading"
        Me.SubModuleGrading.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleGrading.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleGrading.TabIndex = 5
        Me.SubModuleGrading.Text = "Dust from Material Movement"
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.Orange
        Me.Button56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.Location = New System.Drawing.Point(1050, 560)
        Me.Button56.Margin = New System.Windows.Forms.Padding(4)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(133, 33)
        Me.Button56.TabIndex = 67
        Me.Button56.Text = "Next >>"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.Orange
        Me.Button57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.Location = New System.Drawing.Point(900, 560)
        Me.Button57.Margin = New System.Windows.Forms.Padding(4)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(133, 33)
        Me.Button57.TabIndex = 66
        Me.Button57.Text = "<< Previous"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.txtGradingRemarks)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox11.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox11.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox11.TabIndex = 68
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Remarks"
        '
        'txtGradingRemarks
        '
        Me.txtGradingRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtGradingRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtGradingRemarks.Name = "txtGradingRemarks"
        Me.txtGradingRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtGradingRemarks.TabIndex = 32
        Me.txtGradingRemarks.Text = ""
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button41.Location = New System.Drawing.Point(1031, 25)
        Me.Button41.Margin = New System.Windows.Forms.Padding(4)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(125, 32)
        Me.Button41.TabIndex = 57
        Me.Button41.Text = "Undo"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button44.Location = New System.Drawing.Point(729, 25)
        Me.Button44.Margin = New System.Windows.Forms.Padding(4)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(125, 32)
        Me.Button44.TabIndex = 54
        Me.Button44.Text = "Import csv"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button45.Location = New System.Drawing.Point(880, 25)
        Me.Button45.Margin = New System.Windows.Forms.Padding(4)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(125, 32)
        Me.Button45.TabIndex = 53
        Me.Button45.Text = "Default"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'DataGridGrading
        '
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridGrading.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridGrading.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridGrading.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridGrading.ColumnHeadersHeight = 60
        Me.DataGridGrading.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridGrading.Location = New System.Drawing.Point(15, 75)
        Me.DataGridGrading.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridGrading.Name = "DataGridGrading"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridGrading.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridGrading.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridGrading.RowTemplate.Height = 24
        Me.DataGridGrading.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridGrading.TabIndex = 52
        '
        'SubModuleDemolition
        '
        Me.SubModuleDemolition.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleDemolition.Controls.Add(Me.Button13)
        Me.SubModuleDemolition.Controls.Add(Me.Button12)
        Me.SubModuleDemolition.Controls.Add(Me.Button48)
        Me.SubModuleDemolition.Controls.Add(Me.GroupBox10)
        Me.SubModuleDemolition.Controls.Add(Me.Button36)
        Me.SubModuleDemolition.Controls.Add(Me.Button39)
        Me.SubModuleDemolition.Controls.Add(Me.DataGridDemolition)
        Me.SubModuleDemolition.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleDemolition.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleDemolition.Name = "SubModuleDemolition"
        Me.SubModuleDemolition.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleDemolition.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleDemolition.TabIndex = 4
        Me.SubModuleDemolition.Text = "Demolition"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Orange
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(900, 560)
        Me.Button13.Margin = New System.Windows.Forms.Padding(4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(133, 33)
        Me.Button13.TabIndex = 64
        Me.Button13.Text = "<< Previous"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Orange
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(1050, 560)
        Me.Button12.Margin = New System.Windows.Forms.Padding(4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(133, 33)
        Me.Button12.TabIndex = 65
        Me.Button12.Text = "Next >>"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button48.Location = New System.Drawing.Point(500, 25)
        Me.Button48.Margin = New System.Windows.Forms.Padding(4)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(125, 32)
        Me.Button48.TabIndex = 86
        Me.Button48.Text = "Default"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.txtDemolitionRemarks)
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox10.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox10.TabIndex = 66
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Remarks"
        '
        'txtDemolitionRemarks
        '
        Me.txtDemolitionRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtDemolitionRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDemolitionRemarks.Name = "txtDemolitionRemarks"
        Me.txtDemolitionRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtDemolitionRemarks.TabIndex = 32
        Me.txtDemolitionRemarks.Text = ""
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button36.Location = New System.Drawing.Point(654, 25)
        Me.Button36.Margin = New System.Windows.Forms.Padding(4)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(125, 32)
        Me.Button36.TabIndex = 57
        Me.Button36.Text = "Undo"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button39.Location = New System.Drawing.Point(346, 25)
        Me.Button39.Margin = New System.Windows.Forms.Padding(4)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(125, 32)
        Me.Button39.TabIndex = 54
        Me.Button39.Text = "Import csv"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'DataGridDemolition
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridDemolition.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridDemolition.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridDemolition.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridDemolition.ColumnHeadersHeight = 30
        Me.DataGridDemolition.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridDemolition.Location = New System.Drawing.Point(75, 75)
        Me.DataGridDemolition.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridDemolition.Name = "DataGridDemolition"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridDemolition.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridDemolition.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridDemolition.RowTemplate.Height = 24
        Me.DataGridDemolition.Size = New System.Drawing.Size(730, 460)
        Me.DataGridDemolition.TabIndex = 52
        '
        'SubModuleTripsAndVMT
        '
        Me.SubModuleTripsAndVMT.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleTripsAndVMT.Controls.Add(Me.Button52)
        Me.SubModuleTripsAndVMT.Controls.Add(Me.Button53)
        Me.SubModuleTripsAndVMT.Controls.Add(Me.GroupBox3)
        Me.SubModuleTripsAndVMT.Controls.Add(Me.Button26)
        Me.SubModuleTripsAndVMT.Controls.Add(Me.Button29)
        Me.SubModuleTripsAndVMT.Controls.Add(Me.Button30)
        Me.SubModuleTripsAndVMT.Controls.Add(Me.DataGridTripsAndVMT)
        Me.SubModuleTripsAndVMT.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleTripsAndVMT.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleTripsAndVMT.Name = "SubModuleTripsAndVMT"
        Me.SubModuleTripsAndVMT.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleTripsAndVMT.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleTripsAndVMT.TabIndex = 2
        Me.SubModuleTripsAndVMT.Text = "Trips And VMT"
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.Orange
        Me.Button52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.Location = New System.Drawing.Point(1050, 560)
        Me.Button52.Margin = New System.Windows.Forms.Padding(4)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(133, 33)
        Me.Button52.TabIndex = 71
        Me.Button52.Text = "Next >>"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.Orange
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.Location = New System.Drawing.Point(900, 560)
        Me.Button53.Margin = New System.Windows.Forms.Padding(4)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(133, 33)
        Me.Button53.TabIndex = 70
        Me.Button53.Text = "<< Previous"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtTripsAndVMTRemarks)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox3.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox3.TabIndex = 75
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Remarks"
        '
        'txtTripsAndVMTRemarks
        '
        Me.txtTripsAndVMTRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtTripsAndVMTRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTripsAndVMTRemarks.Name = "txtTripsAndVMTRemarks"
        Me.txtTripsAndVMTRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtTripsAndVMTRemarks.TabIndex = 32
        Me.txtTripsAndVMTRemarks.Text = ""
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button26.Location = New System.Drawing.Point(1035, 25)
        Me.Button26.Margin = New System.Windows.Forms.Padding(4)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(125, 32)
        Me.Button26.TabIndex = 50
        Me.Button26.Text = "Undo"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button29.Location = New System.Drawing.Point(725, 25)
        Me.Button29.Margin = New System.Windows.Forms.Padding(4)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(125, 32)
        Me.Button29.TabIndex = 47
        Me.Button29.Text = "Import csv"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button30.Location = New System.Drawing.Point(880, 25)
        Me.Button30.Margin = New System.Windows.Forms.Padding(4)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(125, 32)
        Me.Button30.TabIndex = 46
        Me.Button30.Text = "Default"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'DataGridTripsAndVMT
        '
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridTripsAndVMT.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridTripsAndVMT.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridTripsAndVMT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridTripsAndVMT.ColumnHeadersHeight = 60
        Me.DataGridTripsAndVMT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridTripsAndVMT.Location = New System.Drawing.Point(15, 75)
        Me.DataGridTripsAndVMT.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridTripsAndVMT.Name = "DataGridTripsAndVMT"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridTripsAndVMT.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridTripsAndVMT.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridTripsAndVMT.RowTemplate.Height = 24
        Me.DataGridTripsAndVMT.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridTripsAndVMT.TabIndex = 45
        '
        'SubModuleOnRoadDust
        '
        Me.SubModuleOnRoadDust.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleOnRoadDust.Controls.Add(Me.Button55)
        Me.SubModuleOnRoadDust.Controls.Add(Me.Button54)
        Me.SubModuleOnRoadDust.Controls.Add(Me.GroupBox9)
        Me.SubModuleOnRoadDust.Controls.Add(Me.Button31)
        Me.SubModuleOnRoadDust.Controls.Add(Me.Button34)
        Me.SubModuleOnRoadDust.Controls.Add(Me.Button35)
        Me.SubModuleOnRoadDust.Controls.Add(Me.DataGridOnRoadDust)
        Me.SubModuleOnRoadDust.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleOnRoadDust.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleOnRoadDust.Name = "SubModuleOnRoadDust"
        Me.SubModuleOnRoadDust.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleOnRoadDust.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleOnRoadDust.TabIndex = 3
        Me.SubModuleOnRoadDust.Text = "On-Road Fugitive Dust"
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.Orange
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.Location = New System.Drawing.Point(900, 560)
        Me.Button55.Margin = New System.Windows.Forms.Padding(4)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(133, 33)
        Me.Button55.TabIndex = 72
        Me.Button55.Text = "<< Previous"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.Orange
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.Location = New System.Drawing.Point(1050, 560)
        Me.Button54.Margin = New System.Windows.Forms.Padding(4)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(133, 33)
        Me.Button54.TabIndex = 73
        Me.Button54.Text = "Next >>"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtOnRoadDustRemarks)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox9.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox9.TabIndex = 74
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Remarks"
        '
        'txtOnRoadDustRemarks
        '
        Me.txtOnRoadDustRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtOnRoadDustRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOnRoadDustRemarks.Name = "txtOnRoadDustRemarks"
        Me.txtOnRoadDustRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtOnRoadDustRemarks.TabIndex = 32
        Me.txtOnRoadDustRemarks.Text = ""
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button31.Location = New System.Drawing.Point(1036, 25)
        Me.Button31.Margin = New System.Windows.Forms.Padding(4)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(125, 32)
        Me.Button31.TabIndex = 57
        Me.Button31.Text = "Undo"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button34.Location = New System.Drawing.Point(724, 25)
        Me.Button34.Margin = New System.Windows.Forms.Padding(4)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(125, 32)
        Me.Button34.TabIndex = 54
        Me.Button34.Text = "Import csv"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button35.Location = New System.Drawing.Point(880, 25)
        Me.Button35.Margin = New System.Windows.Forms.Padding(4)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(125, 32)
        Me.Button35.TabIndex = 53
        Me.Button35.Text = "Default"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'DataGridOnRoadDust
        '
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridOnRoadDust.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridOnRoadDust.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridOnRoadDust.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridOnRoadDust.ColumnHeadersHeight = 60
        Me.DataGridOnRoadDust.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridOnRoadDust.Location = New System.Drawing.Point(15, 75)
        Me.DataGridOnRoadDust.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridOnRoadDust.Name = "DataGridOnRoadDust"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridOnRoadDust.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridOnRoadDust.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridOnRoadDust.RowTemplate.Height = 24
        Me.DataGridOnRoadDust.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridOnRoadDust.TabIndex = 52
        '
        'SubModuleArchitecturalCoating
        '
        Me.SubModuleArchitecturalCoating.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleArchitecturalCoating.Controls.Add(Me.Button58)
        Me.SubModuleArchitecturalCoating.Controls.Add(Me.Button59)
        Me.SubModuleArchitecturalCoating.Controls.Add(Me.GroupBox12)
        Me.SubModuleArchitecturalCoating.Controls.Add(Me.Button46)
        Me.SubModuleArchitecturalCoating.Controls.Add(Me.Button49)
        Me.SubModuleArchitecturalCoating.Controls.Add(Me.Button50)
        Me.SubModuleArchitecturalCoating.Controls.Add(Me.DataGridArchitecturalCoating)
        Me.SubModuleArchitecturalCoating.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleArchitecturalCoating.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleArchitecturalCoating.Name = "SubModuleArchitecturalCoating"
        Me.SubModuleArchitecturalCoating.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleArchitecturalCoating.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleArchitecturalCoating.TabIndex = 6
        Me.SubModuleArchitecturalCoating.Text = "Architectural Coatings"
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.Orange
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.Location = New System.Drawing.Point(1050, 560)
        Me.Button58.Margin = New System.Windows.Forms.Padding(4)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(133, 33)
        Me.Button58.TabIndex = 69
        Me.Button58.Text = "Next >>"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.Orange
        Me.Button59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
