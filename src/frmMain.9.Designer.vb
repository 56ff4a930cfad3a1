Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim DataGridViewCellStyle713 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle714 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle715 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle716 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle717 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle718 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle719 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle720 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle721 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle722 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle723 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle724 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox83.Text = "Remarks"
        Me.txtStationaryBoilersEFRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtStationaryBoilersEFRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStationaryBoilersEFRemarks.Name = "txtStationaryBoilersEFRemarks"
        Me.txtStationaryBoilersEFRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtStationaryBoilersEFRemarks.TabIndex = 32
        Me.txtStationaryBoilersEFRemarks.Text = ""
        DataGridViewCellStyle713.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle713.ForeColor = System.Drawing.Color.Black
        Me.DataGridStationaryBoilersEF.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle713
        Me.DataGridStationaryBoilersEF.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle714.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle714.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle714.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle714.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle714.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridStationaryBoilersEF.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle714
        Me.DataGridStationaryBoilersEF.ColumnHeadersHeight = 120
        Me.DataGridStationaryBoilersEF.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridStationaryBoilersEF.Location = New System.Drawing.Point(16, 64)
        Me.DataGridStationaryBoilersEF.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridStationaryBoilersEF.Name = "DataGridStationaryBoilersEF"
        DataGridViewCellStyle715.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle715.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle715.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle715.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle715.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridStationaryBoilersEF.RowHeadersDefaultCellStyle = DataGridViewCellStyle715
        Me.DataGridStationaryBoilersEF.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridStationaryBoilersEF.RowTemplate.Height = 24
        Me.DataGridStationaryBoilersEF.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridStationaryBoilersEF.TabIndex = 75
        Me.ButtonStationaryBoilersEFUndo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonStationaryBoilersEFUndo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryBoilersEFUndo.Location = New System.Drawing.Point(1041, 14)
        Me.ButtonStationaryBoilersEFUndo.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryBoilersEFUndo.Name = "ButtonStationaryBoilersEFUndo"
        Me.ButtonStationaryBoilersEFUndo.Size = New System.Drawing.Size(125, 32)
        Me.ButtonStationaryBoilersEFUndo.TabIndex = 72
        Me.ButtonStationaryBoilersEFUndo.Text = "Undo"
        Me.ButtonStationaryBoilersEFUndo.UseVisualStyleBackColor = False
        Me.ButtonStationaryBoilersEFImport.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonStationaryBoilersEFImport.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryBoilersEFImport.Location = New System.Drawing.Point(721, 14)
        Me.ButtonStationaryBoilersEFImport.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryBoilersEFImport.Name = "ButtonStationaryBoilersEFImport"
        Me.ButtonStationaryBoilersEFImport.Size = New System.Drawing.Size(125, 32)
        Me.ButtonStationaryBoilersEFImport.TabIndex = 71
        Me.ButtonStationaryBoilersEFImport.Text = "Import csv"
        Me.ButtonStationaryBoilersEFImport.UseVisualStyleBackColor = False
        Me.ButtonStationaryBoilersEFDefault.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonStationaryBoilersEFDefault.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryBoilersEFDefault.Location = New System.Drawing.Point(881, 14)
        Me.ButtonStationaryBoilersEFDefault.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryBoilersEFDefault.Name = "ButtonStationaryBoilersEFDefault"
        Me.ButtonStationaryBoilersEFDefault.Size = New System.Drawing.Size(125, 32)
        Me.ButtonStationaryBoilersEFDefault.TabIndex = 70
        Me.ButtonStationaryBoilersEFDefault.Text = "Default"
        Me.ButtonStationaryBoilersEFDefault.UseVisualStyleBackColor = False
        Me.SubModuleStationaryUserDefined.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleStationaryUserDefined.Controls.Add(Me.ButtonStationaryUserDefinedPrevious)
        Me.SubModuleStationaryUserDefined.Controls.Add(Me.ButtonStationaryUserDefinedNext)
        Me.SubModuleStationaryUserDefined.Controls.Add(Me.GroupBox79)
        Me.SubModuleStationaryUserDefined.Controls.Add(Me.DataGridStationaryUserDefined)
        Me.SubModuleStationaryUserDefined.Controls.Add(Me.ButtonStationaryUserDefinedUndo)
        Me.SubModuleStationaryUserDefined.Controls.Add(Me.ButtonStationaryUserDefinedImport)
        Me.SubModuleStationaryUserDefined.Controls.Add(Me.ButtonStationaryUserDefinedDefault)
        Me.SubModuleStationaryUserDefined.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleStationaryUserDefined.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleStationaryUserDefined.Name = "SubModuleStationaryUserDefined"
        Me.SubModuleStationaryUserDefined.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleStationaryUserDefined.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleStationaryUserDefined.TabIndex = 2
        Me.SubModuleStationaryUserDefined.Text = "User Defined"
        Me.ButtonStationaryUserDefinedPrevious.BackColor = System.Drawing.Color.Orange
        Me.ButtonStationaryUserDefinedPrevious.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryUserDefinedPrevious.Location = New System.Drawing.Point(900, 536)
        Me.ButtonStationaryUserDefinedPrevious.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryUserDefinedPrevious.Name = "ButtonStationaryUserDefinedPrevious"
        Me.ButtonStationaryUserDefinedPrevious.Size = New System.Drawing.Size(133, 33)
        Me.ButtonStationaryUserDefinedPrevious.TabIndex = 73
        Me.ButtonStationaryUserDefinedPrevious.Text = "<< Previous"
        Me.ButtonStationaryUserDefinedPrevious.UseVisualStyleBackColor = False
        Me.ButtonStationaryUserDefinedNext.BackColor = System.Drawing.Color.Orange
        Me.ButtonStationaryUserDefinedNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryUserDefinedNext.Location = New System.Drawing.Point(1050, 536)
        Me.ButtonStationaryUserDefinedNext.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryUserDefinedNext.Name = "ButtonStationaryUserDefinedNext"
        Me.ButtonStationaryUserDefinedNext.Size = New System.Drawing.Size(133, 33)
        Me.ButtonStationaryUserDefinedNext.TabIndex = 74
        Me.ButtonStationaryUserDefinedNext.Text = "Next >>"
        Me.ButtonStationaryUserDefinedNext.UseVisualStyleBackColor = False
        Me.GroupBox79.Controls.Add(Me.txtStationaryUserDefinedRemarks)
        Me.GroupBox79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox79.Location = New System.Drawing.Point(15, 575)
        Me.GroupBox79.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox79.Name = "GroupBox79"
        Me.GroupBox79.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox79.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox79.TabIndex = 76
        Me.GroupBox79.TabStop = False
        Me.GroupBox79.Text = "Remarks"
        Me.txtStationaryUserDefinedRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtStationaryUserDefinedRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStationaryUserDefinedRemarks.Name = "txtStationaryUserDefinedRemarks"
        Me.txtStationaryUserDefinedRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtStationaryUserDefinedRemarks.TabIndex = 32
        Me.txtStationaryUserDefinedRemarks.Text = ""
        DataGridViewCellStyle716.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle716.ForeColor = System.Drawing.Color.Black
        Me.DataGridStationaryUserDefined.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle716
        Me.DataGridStationaryUserDefined.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle717.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle717.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle717.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle717.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle717.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridStationaryUserDefined.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle717
        Me.DataGridStationaryUserDefined.ColumnHeadersHeight = 120
        Me.DataGridStationaryUserDefined.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridStationaryUserDefined.Location = New System.Drawing.Point(15, 60)
        Me.DataGridStationaryUserDefined.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridStationaryUserDefined.Name = "DataGridStationaryUserDefined"
        DataGridViewCellStyle718.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle718.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle718.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle718.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle718.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridStationaryUserDefined.RowHeadersDefaultCellStyle = DataGridViewCellStyle718
        Me.DataGridStationaryUserDefined.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridStationaryUserDefined.RowTemplate.Height = 24
        Me.DataGridStationaryUserDefined.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridStationaryUserDefined.TabIndex = 75
        Me.ButtonStationaryUserDefinedUndo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonStationaryUserDefinedUndo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryUserDefinedUndo.Location = New System.Drawing.Point(1040, 10)
        Me.ButtonStationaryUserDefinedUndo.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryUserDefinedUndo.Name = "ButtonStationaryUserDefinedUndo"
        Me.ButtonStationaryUserDefinedUndo.Size = New System.Drawing.Size(125, 32)
        Me.ButtonStationaryUserDefinedUndo.TabIndex = 72
        Me.ButtonStationaryUserDefinedUndo.Text = "Undo"
        Me.ButtonStationaryUserDefinedUndo.UseVisualStyleBackColor = False
        Me.ButtonStationaryUserDefinedImport.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonStationaryUserDefinedImport.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryUserDefinedImport.Location = New System.Drawing.Point(720, 10)
        Me.ButtonStationaryUserDefinedImport.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryUserDefinedImport.Name = "ButtonStationaryUserDefinedImport"
        Me.ButtonStationaryUserDefinedImport.Size = New System.Drawing.Size(125, 32)
        Me.ButtonStationaryUserDefinedImport.TabIndex = 71
        Me.ButtonStationaryUserDefinedImport.Text = "Import csv"
        Me.ButtonStationaryUserDefinedImport.UseVisualStyleBackColor = False
        Me.ButtonStationaryUserDefinedDefault.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonStationaryUserDefinedDefault.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStationaryUserDefinedDefault.Location = New System.Drawing.Point(880, 10)
        Me.ButtonStationaryUserDefinedDefault.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonStationaryUserDefinedDefault.Name = "ButtonStationaryUserDefinedDefault"
        Me.ButtonStationaryUserDefinedDefault.Size = New System.Drawing.Size(125, 32)
        Me.ButtonStationaryUserDefinedDefault.TabIndex = 70
        Me.ButtonStationaryUserDefinedDefault.Text = "Default"
        Me.ButtonStationaryUserDefinedDefault.UseVisualStyleBackColor = False
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(19, 14)
        Me.Label181.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(295, 18)
        Me.Label181.TabIndex = 120
        Me.Label181.Text = "Operational - Stationary Sources"
        Me.ModuleVegetation.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleVegetation.Controls.Add(Me.TabVegetation)
        Me.ModuleVegetation.Controls.Add(Me.Label37)
        Me.ModuleVegetation.Controls.Add(Me.GroupBox30)
        Me.ModuleVegetation.Controls.Add(Me.Button145)
        Me.ModuleVegetation.Controls.Add(Me.Button146)
        Me.ModuleVegetation.Location = New System.Drawing.Point(4, 24)
        Me.ModuleVegetation.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleVegetation.Name = "ModuleVegetation"
        Me.ModuleVegetation.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleVegetation.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleVegetation.TabIndex = 10
        Me.ModuleVegetation.Text = "Vegetation"
        Me.TabVegetation.Controls.Add(Me.SubModuleLandUseChange)
        Me.TabVegetation.Controls.Add(Me.SubModuleSequestration)
        Me.TabVegetation.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabVegetation.Location = New System.Drawing.Point(15, 55)
        Me.TabVegetation.Margin = New System.Windows.Forms.Padding(4)
        Me.TabVegetation.Name = "TabVegetation"
        Me.TabVegetation.SelectedIndex = 0
        Me.TabVegetation.Size = New System.Drawing.Size(1210, 704)
        Me.TabVegetation.TabIndex = 102
        Me.SubModuleLandUseChange.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleLandUseChange.Controls.Add(Me.Button135)
        Me.SubModuleLandUseChange.Controls.Add(Me.Button136)
        Me.SubModuleLandUseChange.Controls.Add(Me.DataGridLandUseChange)
        Me.SubModuleLandUseChange.Controls.Add(Me.GroupBox28)
        Me.SubModuleLandUseChange.Controls.Add(Me.Button137)
        Me.SubModuleLandUseChange.Controls.Add(Me.Button138)
        Me.SubModuleLandUseChange.Controls.Add(Me.Button139)
        Me.SubModuleLandUseChange.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleLandUseChange.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleLandUseChange.Name = "SubModuleLandUseChange"
        Me.SubModuleLandUseChange.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleLandUseChange.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleLandUseChange.TabIndex = 0
        Me.SubModuleLandUseChange.Text = "Land Use Change"
        Me.Button135.BackColor = System.Drawing.Color.Orange
        Me.Button135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button135.Location = New System.Drawing.Point(1050, 560)
        Me.Button135.Margin = New System.Windows.Forms.Padding(4)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(133, 33)
        Me.Button135.TabIndex = 67
        Me.Button135.Text = "Next >>"
        Me.Button135.UseVisualStyleBackColor = False
        Me.Button136.BackColor = System.Drawing.Color.Orange
        Me.Button136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button136.Location = New System.Drawing.Point(900, 560)
        Me.Button136.Margin = New System.Windows.Forms.Padding(4)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(133, 33)
        Me.Button136.TabIndex = 66
        Me.Button136.Text = "<< Previous"
        Me.Button136.UseVisualStyleBackColor = False
        DataGridViewCellStyle719.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridLandUseChange.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle719
        Me.DataGridLandUseChange.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle720.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle720.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle720.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle720.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle720.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridLandUseChange.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle720
        Me.DataGridLandUseChange.ColumnHeadersHeight = 80
        Me.DataGridLandUseChange.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridLandUseChange.Location = New System.Drawing.Point(77, 76)
        Me.DataGridLandUseChange.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridLandUseChange.Name = "DataGridLandUseChange"
        DataGridViewCellStyle721.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle721.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle721.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle721.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle721.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridLandUseChange.RowHeadersDefaultCellStyle = DataGridViewCellStyle721
        Me.DataGridLandUseChange.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridLandUseChange.RowTemplate.Height = 24
        Me.DataGridLandUseChange.Size = New System.Drawing.Size(800, 460)
        Me.DataGridLandUseChange.TabIndex = 79
        Me.GroupBox28.Controls.Add(Me.txtLandUseChangeRemarks)
        Me.GroupBox28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox28.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox28.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox28.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox28.TabIndex = 69
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Remarks"
        Me.txtLandUseChangeRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtLandUseChangeRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLandUseChangeRemarks.Name = "txtLandUseChangeRemarks"
        Me.txtLandUseChangeRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtLandUseChangeRemarks.TabIndex = 32
        Me.txtLandUseChangeRemarks.Text = ""
        Me.Button137.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button137.Location = New System.Drawing.Point(740, 28)
        Me.Button137.Margin = New System.Windows.Forms.Padding(4)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(125, 32)
        Me.Button137.TabIndex = 42
        Me.Button137.Text = "Undo"
        Me.Button137.UseVisualStyleBackColor = False
        Me.Button138.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button138.Location = New System.Drawing.Point(405, 28)
        Me.Button138.Margin = New System.Windows.Forms.Padding(4)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(125, 32)
        Me.Button138.TabIndex = 39
        Me.Button138.Text = "Import csv"
        Me.Button138.UseVisualStyleBackColor = False
        Me.Button139.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button139.Location = New System.Drawing.Point(570, 28)
        Me.Button139.Margin = New System.Windows.Forms.Padding(4)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(125, 32)
        Me.Button139.TabIndex = 38
        Me.Button139.Text = "Default"
        Me.Button139.UseVisualStyleBackColor = False
        Me.SubModuleSequestration.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleSequestration.Controls.Add(Me.Button140)
        Me.SubModuleSequestration.Controls.Add(Me.Button141)
        Me.SubModuleSequestration.Controls.Add(Me.DataGridSequestration)
        Me.SubModuleSequestration.Controls.Add(Me.GroupBox29)
        Me.SubModuleSequestration.Controls.Add(Me.Button142)
        Me.SubModuleSequestration.Controls.Add(Me.Button143)
        Me.SubModuleSequestration.Controls.Add(Me.Button144)
        Me.SubModuleSequestration.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleSequestration.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleSequestration.Name = "SubModuleSequestration"
        Me.SubModuleSequestration.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleSequestration.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleSequestration.TabIndex = 3
        Me.SubModuleSequestration.Text = "Sequestration"
        Me.Button140.BackColor = System.Drawing.Color.Orange
        Me.Button140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button140.Location = New System.Drawing.Point(1050, 560)
        Me.Button140.Margin = New System.Windows.Forms.Padding(4)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(133, 33)
        Me.Button140.TabIndex = 84
        Me.Button140.Text = "Next >>"
        Me.Button140.UseVisualStyleBackColor = False
        Me.Button141.BackColor = System.Drawing.Color.Orange
        Me.Button141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button141.Location = New System.Drawing.Point(900, 560)
        Me.Button141.Margin = New System.Windows.Forms.Padding(4)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(133, 33)
        Me.Button141.TabIndex = 83
        Me.Button141.Text = "<< Previous"
        Me.Button141.UseVisualStyleBackColor = False
        DataGridViewCellStyle722.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridSequestration.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle722
        Me.DataGridSequestration.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle723.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle723.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle723.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle723.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle723.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridSequestration.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle723
        Me.DataGridSequestration.ColumnHeadersHeight = 80
        Me.DataGridSequestration.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridSequestration.Location = New System.Drawing.Point(77, 76)
        Me.DataGridSequestration.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridSequestration.Name = "DataGridSequestration"
        DataGridViewCellStyle724.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle724.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle724.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle724.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle724.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridSequestration.RowHeadersDefaultCellStyle = DataGridViewCellStyle724
        Me.DataGridSequestration.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridSequestration.RowTemplate.Height = 24
        Me.DataGridSequestration.Size = New System.Drawing.Size(800, 460)
        Me.DataGridSequestration.TabIndex = 86
        Me.GroupBox29.Controls.Add(Me.txtSequestrationRemarks)
        Me.GroupBox29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox29.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox29.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox29.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox29.TabIndex = 85
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Remarks"
        Me.txtSequestrationRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtSequestrationRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSequestrationRemarks.Name = "txtSequestrationRemarks"
        Me.txtSequestrationRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtSequestrationRemarks.TabIndex = 32
        Me.txtSequestrationRemarks.Text = ""
        Me.Button142.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button142.Location = New System.Drawing.Point(740, 28)
        Me.Button142.Margin = New System.Windows.Forms.Padding(4)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(125, 32)
        Me.Button142.TabIndex = 82
        Me.Button142.Text = "Undo"
        Me.Button142.UseVisualStyleBackColor = False
        Me.Button143.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button143.Location = New System.Drawing.Point(405, 28)
        Me.Button143.Margin = New System.Windows.Forms.Padding(4)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(125, 32)
        Me.Button143.TabIndex = 81
        Me.Button143.Text = "Import csv"
        Me.Button143.UseVisualStyleBackColor = False
        Me.Button144.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button144.Location = New System.Drawing.Point(570, 28)
        Me.Button144.Margin = New System.Windows.Forms.Padding(4)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(125, 32)
        Me.Button144.TabIndex = 80
        Me.Button144.Text = "Default"
        Me.Button144.UseVisualStyleBackColor = False
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(13, 12)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(104, 18)
        Me.Label37.TabIndex = 101
        Me.Label37.Text = "Vegetation"
        Me.GroupBox30.Controls.Add(Me.RichTextBox3)
        Me.GroupBox30.Location = New System.Drawing.Point(37, 773)
        Me.GroupBox30.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox30.Size = New System.Drawing.Size(1339, 98)
        Me.GroupBox30.TabIndex = 99
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Remarks"
        Me.RichTextBox3.Location = New System.Drawing.Point(8, 17)
        Me.RichTextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(1321, 74)
        Me.RichTextBox3.TabIndex = 32
        Me.RichTextBox3.Text = ""
        Me.Button145.Location = New System.Drawing.Point(1247, 720)
        Me.Button145.Margin = New System.Windows.Forms.Padding(4)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(88, 28)
        Me.Button145.TabIndex = 98
        Me.Button145.Text = "Next >>"
        Me.Button145.UseVisualStyleBackColor = True
        Me.Button146.Location = New System.Drawing.Point(1133, 720)
        Me.Button146.Margin = New System.Windows.Forms.Padding(4)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(88, 28)
        Me.Button146.TabIndex = 97
        Me.Button146.Text = "< Previous"
        Me.Button146.UseVisualStyleBackColor = True
        Me.ModuleMitigation.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleMitigation.Controls.Add(Me.Label123)
        Me.ModuleMitigation.Controls.Add(Me.TabMitigation)
        Me.ModuleMitigation.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModuleMitigation.Location = New System.Drawing.Point(4, 24)
        Me.ModuleMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleMitigation.Name = "ModuleMitigation"
        Me.ModuleMitigation.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleMitigation.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleMitigation.TabIndex = 11
        Me.ModuleMitigation.Text = "Mitigation"
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(13, 12)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(93, 18)
        Me.Label123.TabIndex = 69
        Me.Label123.Text = "Mitigation"
        Me.TabMitigation.Controls.Add(Me.SubModuleConstEquipMitigation)
        Me.TabMitigation.Controls.Add(Me.SubModuleTraffic)
        Me.TabMitigation.Controls.Add(Me.SubModuleAreaMitigation)
        Me.TabMitigation.Controls.Add(Me.SubModuleEnergyMitigation)
        Me.TabMitigation.Controls.Add(Me.SubModuleWaterMitigation)
        Me.TabMitigation.Controls.Add(Me.SubModuleWasteMitigation)
        Me.TabMitigation.Location = New System.Drawing.Point(15, 55)
        Me.TabMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.TabMitigation.Name = "TabMitigation"
        Me.TabMitigation.SelectedIndex = 0
        Me.TabMitigation.Size = New System.Drawing.Size(1210, 704)
        Me.TabMitigation.TabIndex = 2
        Me.SubModuleConstEquipMitigation.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleConstEquipMitigation.Controls.Add(Me.Label131)
        Me.SubModuleConstEquipMitigation.Controls.Add(Me.Label104)
        Me.SubModuleConstEquipMitigation.Controls.Add(Me.Button148)
        Me.SubModuleConstEquipMitigation.Controls.Add(Me.Button147)
        Me.SubModuleConstEquipMitigation.Controls.Add(Me.GroupBox31)
        Me.SubModuleConstEquipMitigation.Controls.Add(Me.GroupBox63)
        Me.SubModuleConstEquipMitigation.Controls.Add(Me.GroupBox62)
        Me.SubModuleConstEquipMitigation.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleConstEquipMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleConstEquipMitigation.Name = "SubModuleConstEquipMitigation"
        Me.SubModuleConstEquipMitigation.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleConstEquipMitigation.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleConstEquipMitigation.TabIndex = 0
        Me.SubModuleConstEquipMitigation.Text = "Construction"
        Me.Label131.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label131.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label131.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Firebrick
        Me.Label131.Location = New System.Drawing.Point(121, 579)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(450, 15)
        Me.Label131.TabIndex = 96
        Me.Label131.Text = """Remarks"" box should contain percent reduction justification."
        Me.Label104.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label104.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Firebrick
        Me.Label104.Location = New System.Drawing.Point(115, 563)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(450, 15)
        Me.Label104.TabIndex = 70
        Me.Label104.Text = "*The mitigation should be applicable to land use project evaluated."
        Me.Button148.BackColor = System.Drawing.Color.Orange
        Me.Button148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button148.Location = New System.Drawing.Point(1050, 560)
        Me.Button148.Margin = New System.Windows.Forms.Padding(4)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(133, 33)
        Me.Button148.TabIndex = 67
        Me.Button148.Text = "Next >>"
        Me.Button148.UseVisualStyleBackColor = False
        Me.Button147.BackColor = System.Drawing.Color.Orange
        Me.Button147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button147.Location = New System.Drawing.Point(900, 560)
        Me.Button147.Margin = New System.Windows.Forms.Padding(4)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(133, 33)
        Me.Button147.TabIndex = 66
        Me.Button147.Text = "<< Previous"
        Me.Button147.UseVisualStyleBackColor = False
        Me.GroupBox31.Controls.Add(Me.txtConstEquipMitigationRemarks)
        Me.GroupBox31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox31.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox31.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox31.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox31.TabIndex = 95
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Remarks"
        Me.txtConstEquipMitigationRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtConstEquipMitigationRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtConstEquipMitigationRemarks.Name = "txtConstEquipMitigationRemarks"
        Me.txtConstEquipMitigationRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtConstEquipMitigationRemarks.TabIndex = 32
        Me.txtConstEquipMitigationRemarks.Text = ""
        Me.GroupBox63.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.GroupBox63.Controls.Add(Me.UnpavedRoadMitigationWarning)
        Me.GroupBox63.Controls.Add(Me.GroupBox68)
        Me.GroupBox63.Controls.Add(Me.GroupBox66)
        Me.GroupBox63.Controls.Add(Me.GroupBox67)
        Me.GroupBox63.Controls.Add(Me.GroupBox65)
        Me.GroupBox63.Controls.Add(Me.GroupBox64)
        Me.GroupBox63.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox63.Location = New System.Drawing.Point(15, 290)
        Me.GroupBox63.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox63.Size = New System.Drawing.Size(1180, 260)
        Me.GroupBox63.TabIndex = 94
        Me.GroupBox63.TabStop = False
        Me.GroupBox63.Text = "Fugitive Dust"
        Me.UnpavedRoadMitigationWarning.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.UnpavedRoadMitigationWarning.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnpavedRoadMitigationWarning.ForeColor = System.Drawing.Color.Firebrick
        Me.UnpavedRoadMitigationWarning.Location = New System.Drawing.Point(808, 128)
        Me.UnpavedRoadMitigationWarning.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.UnpavedRoadMitigationWarning.MaximumSize = New System.Drawing.Size(520, 35)
        Me.UnpavedRoadMitigationWarning.Name = "UnpavedRoadMitigationWarning"
        Me.UnpavedRoadMitigationWarning.Size = New System.Drawing.Size(349, 35)
        Me.UnpavedRoadMitigationWarning.TabIndex = 104
        Me.UnpavedRoadMitigationWarning.Text = "*Warning: mitigation vehicle speed (mph) is not less the minimum of all mean vehi" & _
    "cle speeds specified for all construction phases with unpaved roads. "
        Me.UnpavedRoadMitigationWarning.Visible = False
        Me.GroupBox68.Controls.Add(Me.Label180)
        Me.GroupBox68.Controls.Add(Me.txtDefaultCleanPavedRoadPercentReduction)
        Me.GroupBox68.Controls.Add(Me.txtCleanPavedRoadPercentReduction)
        Me.GroupBox68.Controls.Add(Me.Label38)
        Me.GroupBox68.Controls.Add(Me.chkCleanPavedRoadCheck)
        Me.GroupBox68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox68.Location = New System.Drawing.Point(799, 158)
        Me.GroupBox68.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox68.Size = New System.Drawing.Size(358, 97)
        Me.GroupBox68.TabIndex = 103
        Me.GroupBox68.TabStop = False
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(38, 25)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(112, 13)
        Me.Label180.TabIndex = 92
        Me.Label180.Text = "Clean Paved Road"
        Me.txtDefaultCleanPavedRoadPercentReduction.Location = New System.Drawing.Point(249, 59)
        Me.txtDefaultCleanPavedRoadPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultCleanPavedRoadPercentReduction.Name = "txtDefaultCleanPavedRoadPercentReduction"
        Me.txtDefaultCleanPavedRoadPercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultCleanPavedRoadPercentReduction.TabIndex = 91
        Me.txtDefaultCleanPavedRoadPercentReduction.Visible = False
        Me.txtCleanPavedRoadPercentReduction.Location = New System.Drawing.Point(226, 56)
        Me.txtCleanPavedRoadPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCleanPavedRoadPercentReduction.Name = "txtCleanPavedRoadPercentReduction"
        Me.txtCleanPavedRoadPercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtCleanPavedRoadPercentReduction.TabIndex = 72
        Me.txtCleanPavedRoadPercentReduction.Text = "0"
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(35, 59)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(99, 13)
        Me.Label38.TabIndex = 71
        Me.Label38.Text = "% PM Reduction"
        Me.chkCleanPavedRoadCheck.AutoSize = True
        Me.chkCleanPavedRoadCheck.Checked = True
        Me.chkCleanPavedRoadCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCleanPavedRoadCheck.Location = New System.Drawing.Point(13, 25)
        Me.chkCleanPavedRoadCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkCleanPavedRoadCheck.Name = "chkCleanPavedRoadCheck"
        Me.chkCleanPavedRoadCheck.Size = New System.Drawing.Size(131, 17)
        Me.chkCleanPavedRoadCheck.TabIndex = 90
        Me.chkCleanPavedRoadCheck.Text = "Clean Paved Road"
        Me.chkCleanPavedRoadCheck.UseVisualStyleBackColor = True
        Me.chkCleanPavedRoadCheck.Visible = False
        Me.GroupBox66.Controls.Add(Me.txtDefaultWaterExposedAreaPM25PercentReduction)
        Me.GroupBox66.Controls.Add(Me.txtDefaultWaterExposedAreaPM10PercentReduction)
        Me.GroupBox66.Controls.Add(Me.cbxWaterExposedAreaFrequency)
        Me.GroupBox66.Controls.Add(Me.chkWaterExposedAreaCheck)
        Me.GroupBox66.Controls.Add(Me.Label51)
        Me.GroupBox66.Controls.Add(Me.txtWaterExposedAreaPM25PercentReduction)
        Me.GroupBox66.Controls.Add(Me.Label50)
        Me.GroupBox66.Controls.Add(Me.txtWaterExposedAreaPM10PercentReduction)
        Me.GroupBox66.Controls.Add(Me.Label52)
        Me.GroupBox66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox66.Location = New System.Drawing.Point(404, 13)
        Me.GroupBox66.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox66.Size = New System.Drawing.Size(377, 161)
        Me.GroupBox66.TabIndex = 102
        Me.GroupBox66.TabStop = False
        Me.txtDefaultWaterExposedAreaPM25PercentReduction.Location = New System.Drawing.Point(259, 129)
        Me.txtDefaultWaterExposedAreaPM25PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultWaterExposedAreaPM25PercentReduction.Name = "txtDefaultWaterExposedAreaPM25PercentReduction"
        Me.txtDefaultWaterExposedAreaPM25PercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultWaterExposedAreaPM25PercentReduction.TabIndex = 104
        Me.txtDefaultWaterExposedAreaPM25PercentReduction.Visible = False
        Me.txtDefaultWaterExposedAreaPM10PercentReduction.Location = New System.Drawing.Point(259, 93)
        Me.txtDefaultWaterExposedAreaPM10PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultWaterExposedAreaPM10PercentReduction.Name = "txtDefaultWaterExposedAreaPM10PercentReduction"
        Me.txtDefaultWaterExposedAreaPM10PercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultWaterExposedAreaPM10PercentReduction.TabIndex = 103
        Me.txtDefaultWaterExposedAreaPM10PercentReduction.Visible = False
        Me.cbxWaterExposedAreaFrequency.FormattingEnabled = True
        Me.cbxWaterExposedAreaFrequency.Location = New System.Drawing.Point(211, 55)
        Me.cbxWaterExposedAreaFrequency.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxWaterExposedAreaFrequency.Name = "cbxWaterExposedAreaFrequency"
        Me.cbxWaterExposedAreaFrequency.Size = New System.Drawing.Size(96, 21)
        Me.cbxWaterExposedAreaFrequency.TabIndex = 101
        Me.chkWaterExposedAreaCheck.AutoSize = True
        Me.chkWaterExposedAreaCheck.Location = New System.Drawing.Point(13, 25)
        Me.chkWaterExposedAreaCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkWaterExposedAreaCheck.Name = "chkWaterExposedAreaCheck"
    End Sub

End Class
