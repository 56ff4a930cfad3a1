Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        GroupBox82.TabIndex = 108
        GroupBox82.TabStop = False
        GroupBox82.Text = "Parking"
        txtDefaultArea_Parking.Location = New System.Drawing.Point(292, 76)
        txtDefaultArea_Parking.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultArea_Parking.Name = "txtDefaultArea_Parking"
        txtDefaultArea_Parking.Size = New System.Drawing.Size(119, 21)
        txtDefaultArea_Parking.TabIndex = 83
        txtDefaultArea_Parking.Visible = False
        txtDefaultArea_EF_Parking.Location = New System.Drawing.Point(292, 39)
        txtDefaultArea_EF_Parking.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultArea_EF_Parking.Name = "txtDefaultArea_EF_Parking"
        txtDefaultArea_EF_Parking.Size = New System.Drawing.Size(119, 21)
        txtDefaultArea_EF_Parking.TabIndex = 82
        txtDefaultArea_EF_Parking.Visible = False
        txtArea_Parking.Location = New System.Drawing.Point(240, 70)
        txtArea_Parking.Margin = New System.Windows.Forms.Padding(4)
        txtArea_Parking.Name = "txtArea_Parking"
        txtArea_Parking.Size = New System.Drawing.Size(160, 21)
        txtArea_Parking.TabIndex = 81
        Label185.AutoSize = True
        Label185.Location = New System.Drawing.Point(27, 74)
        Label185.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label185.Name = "Label185"
        Label185.Size = New System.Drawing.Size(97, 13)
        Label185.TabIndex = 80
        Label185.Text = "Square Footage"
        txtArea_EF_Parking.Location = New System.Drawing.Point(240, 33)
        txtArea_EF_Parking.Margin = New System.Windows.Forms.Padding(4)
        txtArea_EF_Parking.Name = "txtArea_EF_Parking"
        txtArea_EF_Parking.Size = New System.Drawing.Size(160, 21)
        txtArea_EF_Parking.TabIndex = 79
        Label186.AutoSize = True
        Label186.Location = New System.Drawing.Point(27, 37)
        Label186.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label186.Name = "Label186"
        Label186.Size = New System.Drawing.Size(128, 13)
        Label186.TabIndex = 78
        Label186.Text = "Emission Factor (g/L)"
        txtDefaultAreaCoatingYear.Location = New System.Drawing.Point(743, 37)
        txtDefaultAreaCoatingYear.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultAreaCoatingYear.Name = "txtDefaultAreaCoatingYear"
        txtDefaultAreaCoatingYear.Size = New System.Drawing.Size(160, 21)
        txtDefaultAreaCoatingYear.TabIndex = 107
        txtDefaultAreaCoatingYear.Visible = False
        Label94.AutoSize = True
        Label94.Location = New System.Drawing.Point(537, 33)
        Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(99, 13)
        Label94.TabIndex = 102
        Label94.Text = "Application Year"
        Label94.Visible = False
        txtAreaCoatingYear.Location = New System.Drawing.Point(680, 30)
        txtAreaCoatingYear.Margin = New System.Windows.Forms.Padding(4)
        txtAreaCoatingYear.Name = "txtAreaCoatingYear"
        txtAreaCoatingYear.Size = New System.Drawing.Size(160, 21)
        txtAreaCoatingYear.TabIndex = 101
        txtAreaCoatingYear.Visible = False
        GroupBox61.Controls.Add(Me.txtDefaultArea_Nonresidential_Exterior)
        GroupBox61.Controls.Add(Me.txtDefaultArea_EF_Nonresidential_Exterior)
        GroupBox61.Controls.Add(Me.Label86)
        GroupBox61.Controls.Add(Me.txtArea_Nonresidential_Exterior)
        GroupBox61.Controls.Add(Me.txtArea_EF_Nonresidential_Exterior)
        GroupBox61.Controls.Add(Me.Label127)
        GroupBox61.Location = New System.Drawing.Point(484, 197)
        GroupBox61.Margin = New System.Windows.Forms.Padding(4)
        GroupBox61.Name = "GroupBox61"
        GroupBox61.Padding = New System.Windows.Forms.Padding(4)
        GroupBox61.Size = New System.Drawing.Size(431, 111)
        GroupBox61.TabIndex = 100
        GroupBox61.TabStop = False
        GroupBox61.Text = "Non-residential Exterior"
        txtDefaultArea_Nonresidential_Exterior.Location = New System.Drawing.Point(291, 76)
        txtDefaultArea_Nonresidential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultArea_Nonresidential_Exterior.Name = "txtDefaultArea_Nonresidential_Exterior"
        txtDefaultArea_Nonresidential_Exterior.Size = New System.Drawing.Size(119, 21)
        txtDefaultArea_Nonresidential_Exterior.TabIndex = 83
        txtDefaultArea_Nonresidential_Exterior.Visible = False
        txtDefaultArea_EF_Nonresidential_Exterior.Location = New System.Drawing.Point(291, 39)
        txtDefaultArea_EF_Nonresidential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultArea_EF_Nonresidential_Exterior.Name = "txtDefaultArea_EF_Nonresidential_Exterior"
        txtDefaultArea_EF_Nonresidential_Exterior.Size = New System.Drawing.Size(119, 21)
        txtDefaultArea_EF_Nonresidential_Exterior.TabIndex = 82
        txtDefaultArea_EF_Nonresidential_Exterior.Visible = False
        Label86.AutoSize = True
        Label86.Location = New System.Drawing.Point(27, 74)
        Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(97, 13)
        Label86.TabIndex = 81
        Label86.Text = "Square Footage"
        txtArea_Nonresidential_Exterior.Location = New System.Drawing.Point(240, 70)
        txtArea_Nonresidential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        txtArea_Nonresidential_Exterior.Name = "txtArea_Nonresidential_Exterior"
        txtArea_Nonresidential_Exterior.Size = New System.Drawing.Size(160, 21)
        txtArea_Nonresidential_Exterior.TabIndex = 80
        txtArea_EF_Nonresidential_Exterior.Location = New System.Drawing.Point(240, 33)
        txtArea_EF_Nonresidential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        txtArea_EF_Nonresidential_Exterior.Name = "txtArea_EF_Nonresidential_Exterior"
        txtArea_EF_Nonresidential_Exterior.Size = New System.Drawing.Size(160, 21)
        txtArea_EF_Nonresidential_Exterior.TabIndex = 79
        Label127.AutoSize = True
        Label127.Location = New System.Drawing.Point(27, 37)
        Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(128, 13)
        Label127.TabIndex = 78
        Label127.Text = "Emission Factor (g/L)"
        txtDefaultReapplicationRatePercent.Location = New System.Drawing.Point(296, 44)
        txtDefaultReapplicationRatePercent.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultReapplicationRatePercent.Name = "txtDefaultReapplicationRatePercent"
        txtDefaultReapplicationRatePercent.Size = New System.Drawing.Size(160, 21)
        txtDefaultReapplicationRatePercent.TabIndex = 105
        txtDefaultReapplicationRatePercent.Visible = False
        GroupBox58.Controls.Add(Me.txtDefaultArea_Nonresidential_Interior)
        GroupBox58.Controls.Add(Me.Label29)
        GroupBox58.Controls.Add(Me.txtArea_Nonresidential_Interior)
        GroupBox58.Controls.Add(Me.txtDefaultArea_EF_Nonresidential_Interior)
        GroupBox58.Controls.Add(Me.txtArea_EF_Nonresidential_Interior)
        GroupBox58.Controls.Add(Me.Label14)
        GroupBox58.Location = New System.Drawing.Point(484, 78)
        GroupBox58.Margin = New System.Windows.Forms.Padding(4)
        GroupBox58.Name = "GroupBox58"
        GroupBox58.Padding = New System.Windows.Forms.Padding(4)
        GroupBox58.Size = New System.Drawing.Size(431, 111)
        GroupBox58.TabIndex = 99
        GroupBox58.TabStop = False
        GroupBox58.Text = "Non-residential Interior"
        txtDefaultArea_Nonresidential_Interior.Location = New System.Drawing.Point(292, 76)
        txtDefaultArea_Nonresidential_Interior.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultArea_Nonresidential_Interior.Name = "txtDefaultArea_Nonresidential_Interior"
        txtDefaultArea_Nonresidential_Interior.Size = New System.Drawing.Size(119, 21)
        txtDefaultArea_Nonresidential_Interior.TabIndex = 83
        txtDefaultArea_Nonresidential_Interior.Visible = False
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(27, 74)
        Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(97, 13)
        Label29.TabIndex = 81
        Label29.Text = "Square Footage"
        txtArea_Nonresidential_Interior.Location = New System.Drawing.Point(240, 70)
        txtArea_Nonresidential_Interior.Margin = New System.Windows.Forms.Padding(4)
        txtArea_Nonresidential_Interior.Name = "txtArea_Nonresidential_Interior"
        txtArea_Nonresidential_Interior.Size = New System.Drawing.Size(160, 21)
        txtArea_Nonresidential_Interior.TabIndex = 80
        txtDefaultArea_EF_Nonresidential_Interior.Location = New System.Drawing.Point(292, 39)
        txtDefaultArea_EF_Nonresidential_Interior.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultArea_EF_Nonresidential_Interior.Name = "txtDefaultArea_EF_Nonresidential_Interior"
        txtDefaultArea_EF_Nonresidential_Interior.Size = New System.Drawing.Size(119, 21)
        txtDefaultArea_EF_Nonresidential_Interior.TabIndex = 82
        txtDefaultArea_EF_Nonresidential_Interior.Visible = False
        txtArea_EF_Nonresidential_Interior.Location = New System.Drawing.Point(240, 33)
        txtArea_EF_Nonresidential_Interior.Margin = New System.Windows.Forms.Padding(4)
        txtArea_EF_Nonresidential_Interior.Name = "txtArea_EF_Nonresidential_Interior"
        txtArea_EF_Nonresidential_Interior.Size = New System.Drawing.Size(160, 21)
        txtArea_EF_Nonresidential_Interior.TabIndex = 79
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(27, 37)
        Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(128, 13)
        Label14.TabIndex = 78
        Label14.Text = "Emission Factor (g/L)"
        GroupBox60.Controls.Add(Me.txtDefaultArea_Residential_Exterior)
        GroupBox60.Controls.Add(Me.txtDefaultArea_EF_Residential_Exterior)
        GroupBox60.Controls.Add(Me.txtArea_Residential_Exterior)
        GroupBox60.Controls.Add(Me.Label27)
        GroupBox60.Controls.Add(Me.txtArea_EF_Residential_Exterior)
        GroupBox60.Controls.Add(Me.Label16)
        GroupBox60.Location = New System.Drawing.Point(30, 197)
        GroupBox60.Margin = New System.Windows.Forms.Padding(4)
        GroupBox60.Name = "GroupBox60"
        GroupBox60.Padding = New System.Windows.Forms.Padding(4)
        GroupBox60.Size = New System.Drawing.Size(431, 111)
        GroupBox60.TabIndex = 99
        GroupBox60.TabStop = False
        GroupBox60.Text = "Residential Exterior"
        txtDefaultArea_Residential_Exterior.Location = New System.Drawing.Point(292, 76)
        txtDefaultArea_Residential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultArea_Residential_Exterior.Name = "txtDefaultArea_Residential_Exterior"
        txtDefaultArea_Residential_Exterior.Size = New System.Drawing.Size(119, 21)
        txtDefaultArea_Residential_Exterior.TabIndex = 83
        txtDefaultArea_Residential_Exterior.Visible = False
        txtDefaultArea_EF_Residential_Exterior.Location = New System.Drawing.Point(292, 39)
        txtDefaultArea_EF_Residential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultArea_EF_Residential_Exterior.Name = "txtDefaultArea_EF_Residential_Exterior"
        txtDefaultArea_EF_Residential_Exterior.Size = New System.Drawing.Size(119, 21)
        txtDefaultArea_EF_Residential_Exterior.TabIndex = 82
        txtDefaultArea_EF_Residential_Exterior.Visible = False
        txtArea_Residential_Exterior.Location = New System.Drawing.Point(240, 70)
        txtArea_Residential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        txtArea_Residential_Exterior.Name = "txtArea_Residential_Exterior"
        txtArea_Residential_Exterior.Size = New System.Drawing.Size(160, 21)
        txtArea_Residential_Exterior.TabIndex = 81
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(27, 74)
        Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(97, 13)
        Label27.TabIndex = 80
        Label27.Text = "Square Footage"
        txtArea_EF_Residential_Exterior.Location = New System.Drawing.Point(240, 33)
        txtArea_EF_Residential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        txtArea_EF_Residential_Exterior.Name = "txtArea_EF_Residential_Exterior"
        txtArea_EF_Residential_Exterior.Size = New System.Drawing.Size(160, 21)
        txtArea_EF_Residential_Exterior.TabIndex = 79
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(27, 37)
        Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(128, 13)
        Label16.TabIndex = 78
        Label16.Text = "Emission Factor (g/L)"
        txtReapplicationRatePercent.Location = New System.Drawing.Point(243, 33)
        txtReapplicationRatePercent.Margin = New System.Windows.Forms.Padding(4)
        txtReapplicationRatePercent.Name = "txtReapplicationRatePercent"
        txtReapplicationRatePercent.Size = New System.Drawing.Size(160, 21)
        txtReapplicationRatePercent.TabIndex = 92
        GroupBox59.Controls.Add(Me.txtDefaultArea_Residential_Interior)
        GroupBox59.Controls.Add(Me.txtDefaultArea_EF_Residential_Interior)
        GroupBox59.Controls.Add(Me.Label28)
        GroupBox59.Controls.Add(Me.txtArea_Residential_Interior)
        GroupBox59.Controls.Add(Me.txtArea_EF_Residential_Interior)
        GroupBox59.Controls.Add(Me.Label125)
        GroupBox59.Location = New System.Drawing.Point(27, 78)
        GroupBox59.Margin = New System.Windows.Forms.Padding(4)
        GroupBox59.Name = "GroupBox59"
        GroupBox59.Padding = New System.Windows.Forms.Padding(4)
        GroupBox59.Size = New System.Drawing.Size(431, 111)
        GroupBox59.TabIndex = 98
        GroupBox59.TabStop = False
        GroupBox59.Text = "Residential Interior"
        txtDefaultArea_Residential_Interior.Location = New System.Drawing.Point(292, 76)
        txtDefaultArea_Residential_Interior.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultArea_Residential_Interior.Name = "txtDefaultArea_Residential_Interior"
        txtDefaultArea_Residential_Interior.Size = New System.Drawing.Size(119, 21)
        txtDefaultArea_Residential_Interior.TabIndex = 83
        txtDefaultArea_Residential_Interior.Visible = False
        txtDefaultArea_EF_Residential_Interior.Location = New System.Drawing.Point(292, 39)
        txtDefaultArea_EF_Residential_Interior.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultArea_EF_Residential_Interior.Name = "txtDefaultArea_EF_Residential_Interior"
        txtDefaultArea_EF_Residential_Interior.Size = New System.Drawing.Size(119, 21)
        txtDefaultArea_EF_Residential_Interior.TabIndex = 82
        txtDefaultArea_EF_Residential_Interior.Visible = False
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(27, 74)
        Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(97, 13)
        Label28.TabIndex = 81
        Label28.Text = "Square Footage"
        txtArea_Residential_Interior.Location = New System.Drawing.Point(240, 70)
        txtArea_Residential_Interior.Margin = New System.Windows.Forms.Padding(4)
        txtArea_Residential_Interior.Name = "txtArea_Residential_Interior"
        txtArea_Residential_Interior.Size = New System.Drawing.Size(160, 21)
        txtArea_Residential_Interior.TabIndex = 80
        txtArea_EF_Residential_Interior.Location = New System.Drawing.Point(240, 33)
        txtArea_EF_Residential_Interior.Margin = New System.Windows.Forms.Padding(4)
        txtArea_EF_Residential_Interior.Name = "txtArea_EF_Residential_Interior"
        txtArea_EF_Residential_Interior.Size = New System.Drawing.Size(160, 21)
        txtArea_EF_Residential_Interior.TabIndex = 79
        Label125.AutoSize = True
        Label125.Location = New System.Drawing.Point(27, 37)
        Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(128, 13)
        Label125.TabIndex = 78
        Label125.Text = "Emission Factor (g/L)"
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(27, 37)
        Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(139, 13)
        Label18.TabIndex = 99
        Label18.Text = "Reapplication Rate (%)"
        GroupBox72.Controls.Add(Me.txtAreaCoatingRemarks)
        GroupBox72.ForeColor = System.Drawing.SystemColors.WindowText
        GroupBox72.Location = New System.Drawing.Point(15, 590)
        GroupBox72.Margin = New System.Windows.Forms.Padding(4)
        GroupBox72.Name = "GroupBox72"
        GroupBox72.Padding = New System.Windows.Forms.Padding(4)
        GroupBox72.Size = New System.Drawing.Size(1170, 85)
        GroupBox72.TabIndex = 95
        GroupBox72.TabStop = False
        GroupBox72.Text = "Remarks"
        txtAreaCoatingRemarks.Location = New System.Drawing.Point(15, 15)
        txtAreaCoatingRemarks.Margin = New System.Windows.Forms.Padding(4)
        txtAreaCoatingRemarks.Name = "txtAreaCoatingRemarks"
        txtAreaCoatingRemarks.Size = New System.Drawing.Size(1135, 60)
        txtAreaCoatingRemarks.TabIndex = 32
        txtAreaCoatingRemarks.Text = ""
        Button94.BackColor = System.Drawing.Color.LightSteelBlue
        Button94.Location = New System.Drawing.Point(646, 62)
        Button94.Margin = New System.Windows.Forms.Padding(4)
        Button94.Name = "Button94"
        Button94.Size = New System.Drawing.Size(125, 32)
        Button94.TabIndex = 71
        Button94.Text = "Undo"
        Button94.UseVisualStyleBackColor = False
        Button95.BackColor = System.Drawing.Color.LightSteelBlue
        Button95.Location = New System.Drawing.Point(313, 62)
        Button95.Margin = New System.Windows.Forms.Padding(4)
        Button95.Name = "Button95"
        Button95.Size = New System.Drawing.Size(125, 32)
        Button95.TabIndex = 70
        Button95.Text = "Import csv"
        Button95.UseVisualStyleBackColor = False
        Button96.BackColor = System.Drawing.Color.LightSteelBlue
        Button96.Location = New System.Drawing.Point(479, 62)
        Button96.Margin = New System.Windows.Forms.Padding(4)
        Button96.Name = "Button96"
        Button96.Size = New System.Drawing.Size(125, 32)
        Button96.TabIndex = 69
        Button96.Text = "Default"
        Button96.UseVisualStyleBackColor = False
        SubModuleLandscapeEquipment.BackColor = System.Drawing.Color.PaleGoldenrod
        SubModuleLandscapeEquipment.Controls.Add(Me.Button97)
        SubModuleLandscapeEquipment.Controls.Add(Me.Button98)
        SubModuleLandscapeEquipment.Controls.Add(Me.GroupBox54)
        SubModuleLandscapeEquipment.Controls.Add(Me.GroupBox73)
        SubModuleLandscapeEquipment.Controls.Add(Me.Button99)
        SubModuleLandscapeEquipment.Controls.Add(Me.Button100)
        SubModuleLandscapeEquipment.Controls.Add(Me.Button101)
        SubModuleLandscapeEquipment.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SubModuleLandscapeEquipment.Location = New System.Drawing.Point(4, 22)
        SubModuleLandscapeEquipment.Margin = New System.Windows.Forms.Padding(4)
        SubModuleLandscapeEquipment.Name = "SubModuleLandscapeEquipment"
        SubModuleLandscapeEquipment.Padding = New System.Windows.Forms.Padding(4)
        SubModuleLandscapeEquipment.Size = New System.Drawing.Size(1202, 678)
        SubModuleLandscapeEquipment.TabIndex = 4
        SubModuleLandscapeEquipment.Text = "Landscape Equipment"
        Button97.BackColor = System.Drawing.Color.Orange
        Button97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button97.Location = New System.Drawing.Point(1050, 560)
        Button97.Margin = New System.Windows.Forms.Padding(4)
        Button97.Name = "Button97"
        Button97.Size = New System.Drawing.Size(133, 33)
        Button97.TabIndex = 74
        Button97.Text = "Next >>"
        Button97.UseVisualStyleBackColor = False
        Button98.BackColor = System.Drawing.Color.Orange
        Button98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button98.Location = New System.Drawing.Point(900, 560)
        Button98.Margin = New System.Windows.Forms.Padding(4)
        Button98.Name = "Button98"
        Button98.Size = New System.Drawing.Size(133, 33)
        Button98.TabIndex = 73
        Button98.Text = "<< Previous"
        Button98.UseVisualStyleBackColor = False
        GroupBox54.Controls.Add(Me.txtDefaultNumberSummerDays)
        GroupBox54.Controls.Add(Me.txtDefaultNumberSnowDays)
        GroupBox54.Controls.Add(Me.Label19)
        GroupBox54.Controls.Add(Me.Label17)
        GroupBox54.Controls.Add(Me.txtNumberSnowDays)
        GroupBox54.Controls.Add(Me.txtNumberSummerDays)
        GroupBox54.Location = New System.Drawing.Point(60, 105)
        GroupBox54.Margin = New System.Windows.Forms.Padding(4)
        GroupBox54.Name = "GroupBox54"
        GroupBox54.Padding = New System.Windows.Forms.Padding(4)
        GroupBox54.Size = New System.Drawing.Size(660, 80)
        GroupBox54.TabIndex = 100
        GroupBox54.TabStop = False
        GroupBox54.Text = "Number of Days"
        txtDefaultNumberSummerDays.Location = New System.Drawing.Point(491, 47)
        txtDefaultNumberSummerDays.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultNumberSummerDays.Name = "txtDefaultNumberSummerDays"
        txtDefaultNumberSummerDays.Size = New System.Drawing.Size(160, 21)
        txtDefaultNumberSummerDays.TabIndex = 84
        txtDefaultNumberSnowDays.Location = New System.Drawing.Point(148, 47)
        txtDefaultNumberSnowDays.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultNumberSnowDays.Name = "txtDefaultNumberSnowDays"
        txtDefaultNumberSnowDays.Size = New System.Drawing.Size(160, 21)
        txtDefaultNumberSnowDays.TabIndex = 83
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(344, 37)
        Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(89, 13)
        Label19.TabIndex = 82
        Label19.Text = "Summer Days"
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(27, 37)
        Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(71, 13)
        Label17.TabIndex = 81
        Label17.Text = "Snow Days"
        txtNumberSnowDays.Location = New System.Drawing.Point(129, 33)
        txtNumberSnowDays.Margin = New System.Windows.Forms.Padding(4)
        txtNumberSnowDays.Name = "txtNumberSnowDays"
        txtNumberSnowDays.Size = New System.Drawing.Size(160, 21)
        txtNumberSnowDays.TabIndex = 80
        txtNumberSummerDays.Location = New System.Drawing.Point(471, 33)
        txtNumberSummerDays.Margin = New System.Windows.Forms.Padding(4)
        txtNumberSummerDays.Name = "txtNumberSummerDays"
        txtNumberSummerDays.Size = New System.Drawing.Size(160, 21)
        txtNumberSummerDays.TabIndex = 79
        GroupBox73.Controls.Add(Me.txtLandscapeEquipmentRemarks)
        GroupBox73.ForeColor = System.Drawing.SystemColors.WindowText
        GroupBox73.Location = New System.Drawing.Point(15, 590)
        GroupBox73.Margin = New System.Windows.Forms.Padding(4)
        GroupBox73.Name = "GroupBox73"
        GroupBox73.Padding = New System.Windows.Forms.Padding(4)
        GroupBox73.Size = New System.Drawing.Size(1170, 85)
        GroupBox73.TabIndex = 76
        GroupBox73.TabStop = False
        GroupBox73.Text = "Remarks"
        txtLandscapeEquipmentRemarks.Location = New System.Drawing.Point(15, 15)
        txtLandscapeEquipmentRemarks.Margin = New System.Windows.Forms.Padding(4)
        txtLandscapeEquipmentRemarks.Name = "txtLandscapeEquipmentRemarks"
        txtLandscapeEquipmentRemarks.Size = New System.Drawing.Size(1135, 60)
        txtLandscapeEquipmentRemarks.TabIndex = 32
        txtLandscapeEquipmentRemarks.Text = ""
        Button99.BackColor = System.Drawing.Color.LightSteelBlue
        Button99.Location = New System.Drawing.Point(493, 54)
        Button99.Margin = New System.Windows.Forms.Padding(4)
        Button99.Name = "Button99"
        Button99.Size = New System.Drawing.Size(125, 32)
        Button99.TabIndex = 71
        Button99.Text = "Undo"
        Button99.UseVisualStyleBackColor = False
        Button100.BackColor = System.Drawing.Color.LightSteelBlue
        Button100.Location = New System.Drawing.Point(160, 54)
        Button100.Margin = New System.Windows.Forms.Padding(4)
        Button100.Name = "Button100"
        Button100.Size = New System.Drawing.Size(125, 32)
        Button100.TabIndex = 70
        Button100.Text = "Import csv"
        Button100.UseVisualStyleBackColor = False
        Button101.BackColor = System.Drawing.Color.LightSteelBlue
        Button101.Location = New System.Drawing.Point(327, 54)
        Button101.Margin = New System.Windows.Forms.Padding(4)
        Button101.Name = "Button101"
        Button101.Size = New System.Drawing.Size(125, 32)
        Button101.TabIndex = 69
        Button101.Text = "Default"
        Button101.UseVisualStyleBackColor = False
        ModuleEnergyUse.BackColor = System.Drawing.Color.PaleGoldenrod
        ModuleEnergyUse.Controls.Add(Me.Button102)
        ModuleEnergyUse.Controls.Add(Me.Button103)
        ModuleEnergyUse.Controls.Add(Me.GroupBox21)
        ModuleEnergyUse.Controls.Add(Me.Label20)
        ModuleEnergyUse.Controls.Add(Me.chkUsingHistoricalEnergyUseData)
        ModuleEnergyUse.Controls.Add(Me.DataGridEnergyUse)
        ModuleEnergyUse.Controls.Add(Me.Button104)
        ModuleEnergyUse.Controls.Add(Me.Button105)
        ModuleEnergyUse.Controls.Add(Me.Button106)
        ModuleEnergyUse.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ModuleEnergyUse.Location = New System.Drawing.Point(4, 24)
        ModuleEnergyUse.Margin = New System.Windows.Forms.Padding(4)
        ModuleEnergyUse.Name = "ModuleEnergyUse"
        ModuleEnergyUse.Padding = New System.Windows.Forms.Padding(4)
        ModuleEnergyUse.Size = New System.Drawing.Size(1228, 762)
        ModuleEnergyUse.TabIndex = 19
        ModuleEnergyUse.Text = "Energy"
        Button102.BackColor = System.Drawing.Color.Orange
        Button102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button102.Location = New System.Drawing.Point(1080, 640)
        Button102.Margin = New System.Windows.Forms.Padding(4)
        Button102.Name = "Button102"
        Button102.Size = New System.Drawing.Size(133, 33)
        Button102.TabIndex = 81
        Button102.Text = "Next >>"
        Button102.UseVisualStyleBackColor = False
        Button103.BackColor = System.Drawing.Color.Orange
        Button103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button103.Location = New System.Drawing.Point(920, 640)
        Button103.Margin = New System.Windows.Forms.Padding(4)
        Button103.Name = "Button103"
        Button103.Size = New System.Drawing.Size(133, 33)
        Button103.TabIndex = 80
        Button103.Text = "<< Previous"
        Button103.UseVisualStyleBackColor = False
        GroupBox21.Controls.Add(Me.txtEnergyUseRemarks)
        GroupBox21.ForeColor = System.Drawing.SystemColors.WindowText
        GroupBox21.Location = New System.Drawing.Point(45, 670)
        GroupBox21.Margin = New System.Windows.Forms.Padding(4)
        GroupBox21.Name = "GroupBox21"
        GroupBox21.Padding = New System.Windows.Forms.Padding(4)
        GroupBox21.Size = New System.Drawing.Size(1170, 85)
        GroupBox21.TabIndex = 103
        GroupBox21.TabStop = False
        GroupBox21.Text = "Remarks"
        txtEnergyUseRemarks.Location = New System.Drawing.Point(15, 15)
        txtEnergyUseRemarks.Margin = New System.Windows.Forms.Padding(4)
        txtEnergyUseRemarks.Name = "txtEnergyUseRemarks"
        txtEnergyUseRemarks.Size = New System.Drawing.Size(1135, 60)
        txtEnergyUseRemarks.TabIndex = 32
        txtEnergyUseRemarks.Text = ""
        Label20.AutoSize = True
        Label20.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.Location = New System.Drawing.Point(13, 12)
        Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(229, 18)
        Label20.TabIndex = 102
        Label20.Text = "Operational - Energy Use"
        chkUsingHistoricalEnergyUseData.AutoSize = True
        chkUsingHistoricalEnergyUseData.Location = New System.Drawing.Point(150, 70)
        chkUsingHistoricalEnergyUseData.Margin = New System.Windows.Forms.Padding(4)
        chkUsingHistoricalEnergyUseData.Name = "chkUsingHistoricalEnergyUseData"
        chkUsingHistoricalEnergyUseData.Size = New System.Drawing.Size(144, 17)
        chkUsingHistoricalEnergyUseData.TabIndex = 101
        chkUsingHistoricalEnergyUseData.Text = "Using Historical Data"
        chkUsingHistoricalEnergyUseData.UseVisualStyleBackColor = True
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.Gainsboro
        DataGridEnergyUse.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        DataGridEnergyUse.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridEnergyUse.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        DataGridEnergyUse.ColumnHeadersHeight = 60
        DataGridEnergyUse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridEnergyUse.Location = New System.Drawing.Point(45, 105)
        DataGridEnergyUse.Margin = New System.Windows.Forms.Padding(4)
        DataGridEnergyUse.Name = "DataGridEnergyUse"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridEnergyUse.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        DataGridEnergyUse.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridEnergyUse.RowTemplate.Height = 24
        DataGridEnergyUse.Size = New System.Drawing.Size(1170, 490)
        DataGridEnergyUse.TabIndex = 82
        Button104.BackColor = System.Drawing.Color.LightSteelBlue
        Button104.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button104.Location = New System.Drawing.Point(1070, 60)
        Button104.Margin = New System.Windows.Forms.Padding(4)
        Button104.Name = "Button104"
        Button104.Size = New System.Drawing.Size(125, 32)
        Button104.TabIndex = 78
        Button104.Text = "Undo"
        Button104.UseVisualStyleBackColor = False
        Button105.BackColor = System.Drawing.Color.LightSteelBlue
        Button105.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button105.Location = New System.Drawing.Point(750, 60)
        Button105.Margin = New System.Windows.Forms.Padding(4)
        Button105.Name = "Button105"
        Button105.Size = New System.Drawing.Size(125, 32)
        Button105.TabIndex = 77
        Button105.Text = "Import csv"
        Button105.UseVisualStyleBackColor = False
        Button106.BackColor = System.Drawing.Color.LightSteelBlue
        Button106.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button106.Location = New System.Drawing.Point(910, 60)
        Button106.Margin = New System.Windows.Forms.Padding(4)
        Button106.Name = "Button106"
        Button106.Size = New System.Drawing.Size(125, 32)
        Button106.TabIndex = 76
        Button106.Text = "Default"
        Button106.UseVisualStyleBackColor = False
        ModuleWater.BackColor = System.Drawing.Color.PaleGoldenrod
        ModuleWater.Controls.Add(Me.Button107)
        ModuleWater.Controls.Add(Me.Button108)
        ModuleWater.Controls.Add(Me.GroupBox22)
        ModuleWater.Controls.Add(Me.Label120)
        ModuleWater.Controls.Add(Me.DataGridWater)
        ModuleWater.Controls.Add(Me.Button109)
        ModuleWater.Controls.Add(Me.Button110)
        ModuleWater.Controls.Add(Me.Button111)
        ModuleWater.Location = New System.Drawing.Point(4, 24)
        ModuleWater.Margin = New System.Windows.Forms.Padding(4)
        ModuleWater.Name = "ModuleWater"
        ModuleWater.Padding = New System.Windows.Forms.Padding(4)
        ModuleWater.Size = New System.Drawing.Size(1228, 762)
        ModuleWater.TabIndex = 20
        ModuleWater.Text = "Water"
        Button107.BackColor = System.Drawing.Color.Orange
        Button107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button107.Location = New System.Drawing.Point(1080, 640)
        Button107.Margin = New System.Windows.Forms.Padding(4)
        Button107.Name = "Button107"
        Button107.Size = New System.Drawing.Size(133, 33)
        Button107.TabIndex = 81
        Button107.Text = "Next >>"
        Button107.UseVisualStyleBackColor = False
        Button108.BackColor = System.Drawing.Color.Orange
        Button108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button108.Location = New System.Drawing.Point(930, 640)
        Button108.Margin = New System.Windows.Forms.Padding(4)
        Button108.Name = "Button108"
        Button108.Size = New System.Drawing.Size(133, 33)
        Button108.TabIndex = 80
        Button108.Text = "<< Previous"
        Button108.UseVisualStyleBackColor = False
        GroupBox22.Controls.Add(Me.txtWaterRemarks)
        GroupBox22.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox22.ForeColor = System.Drawing.SystemColors.WindowText
        GroupBox22.Location = New System.Drawing.Point(45, 670)
        GroupBox22.Margin = New System.Windows.Forms.Padding(4)
        GroupBox22.Name = "GroupBox22"
        GroupBox22.Padding = New System.Windows.Forms.Padding(4)
        GroupBox22.Size = New System.Drawing.Size(1170, 85)
        GroupBox22.TabIndex = 104
        GroupBox22.TabStop = False
        GroupBox22.Text = "Remarks"
        txtWaterRemarks.Location = New System.Drawing.Point(15, 15)
        txtWaterRemarks.Margin = New System.Windows.Forms.Padding(4)
        txtWaterRemarks.Name = "txtWaterRemarks"
        txtWaterRemarks.Size = New System.Drawing.Size(1135, 60)
        txtWaterRemarks.TabIndex = 32
        txtWaterRemarks.Text = ""
        Label120.AutoSize = True
        Label120.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label120.Location = New System.Drawing.Point(13, 12)
        Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(336, 18)
        Label120.TabIndex = 83
        Label120.Text = "Operational - Water and Wastewater"
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.Gainsboro
        DataGridWater.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle24
        DataGridWater.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridWater.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        DataGridWater.ColumnHeadersHeight = 150
        DataGridWater.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridWater.DefaultCellStyle = DataGridViewCellStyle26
        DataGridWater.Location = New System.Drawing.Point(45, 105)
        DataGridWater.Margin = New System.Windows.Forms.Padding(4)
        DataGridWater.Name = "DataGridWater"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridWater.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        DataGridWater.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridWater.RowTemplate.Height = 24
        DataGridWater.Size = New System.Drawing.Size(1170, 490)
        DataGridWater.TabIndex = 82
        Button109.BackColor = System.Drawing.Color.LightSteelBlue
        Button109.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button109.Location = New System.Drawing.Point(1070, 60)
        Button109.Margin = New System.Windows.Forms.Padding(4)
        Button109.Name = "Button109"
        Button109.Size = New System.Drawing.Size(125, 32)
        Button109.TabIndex = 78
        Button109.Text = "Undo"
        Button109.UseVisualStyleBackColor = False
        Button110.BackColor = System.Drawing.Color.LightSteelBlue
        Button110.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
