Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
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
        Me.Button59.Location = New System.Drawing.Point(900, 560)
        Me.Button59.Margin = New System.Windows.Forms.Padding(4)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(133, 33)
        Me.Button59.TabIndex = 68
        Me.Button59.Text = "<< Previous"
        Me.Button59.UseVisualStyleBackColor = False
        Me.GroupBox12.Controls.Add(Me.txtArchitecturalCoatingRemarks)
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox12.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox12.TabIndex = 70
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Remarks"
        Me.txtArchitecturalCoatingRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtArchitecturalCoatingRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtArchitecturalCoatingRemarks.Name = "txtArchitecturalCoatingRemarks"
        Me.txtArchitecturalCoatingRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtArchitecturalCoatingRemarks.TabIndex = 32
        Me.txtArchitecturalCoatingRemarks.Text = ""
        Me.Button46.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button46.Location = New System.Drawing.Point(1036, 25)
        Me.Button46.Margin = New System.Windows.Forms.Padding(4)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(125, 32)
        Me.Button46.TabIndex = 64
        Me.Button46.Text = "Undo"
        Me.Button46.UseVisualStyleBackColor = False
        Me.Button49.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button49.Location = New System.Drawing.Point(724, 25)
        Me.Button49.Margin = New System.Windows.Forms.Padding(4)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(125, 32)
        Me.Button49.TabIndex = 61
        Me.Button49.Text = "Import csv"
        Me.Button49.UseVisualStyleBackColor = False
        Me.Button50.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button50.Location = New System.Drawing.Point(880, 25)
        Me.Button50.Margin = New System.Windows.Forms.Padding(4)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(125, 32)
        Me.Button50.TabIndex = 60
        Me.Button50.Text = "Default"
        Me.Button50.UseVisualStyleBackColor = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridArchitecturalCoating.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridArchitecturalCoating.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridArchitecturalCoating.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridArchitecturalCoating.ColumnHeadersHeight = 70
        Me.DataGridArchitecturalCoating.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridArchitecturalCoating.Location = New System.Drawing.Point(15, 75)
        Me.DataGridArchitecturalCoating.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridArchitecturalCoating.Name = "DataGridArchitecturalCoating"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridArchitecturalCoating.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridArchitecturalCoating.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridArchitecturalCoating.RowTemplate.Height = 24
        Me.DataGridArchitecturalCoating.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridArchitecturalCoating.TabIndex = 59
        Me.ModuleMobile.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleMobile.Controls.Add(Me.Label23)
        Me.ModuleMobile.Controls.Add(Me.TabMobile)
        Me.ModuleMobile.Location = New System.Drawing.Point(4, 24)
        Me.ModuleMobile.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleMobile.Name = "ModuleMobile"
        Me.ModuleMobile.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleMobile.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleMobile.TabIndex = 17
        Me.ModuleMobile.Text = "Mobile"
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(13, 12)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(185, 18)
        Me.Label23.TabIndex = 68
        Me.Label23.Text = "Operational - Mobile"
        Me.TabMobile.Controls.Add(Me.SubModuleVehicleTrips)
        Me.TabMobile.Controls.Add(Me.SubModuleVehicleEF)
        Me.TabMobile.Controls.Add(Me.SubModuleFleetMix)
        Me.TabMobile.Controls.Add(Me.SubModuleRoadDust)
        Me.TabMobile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabMobile.Location = New System.Drawing.Point(15, 55)
        Me.TabMobile.Margin = New System.Windows.Forms.Padding(4)
        Me.TabMobile.Name = "TabMobile"
        Me.TabMobile.SelectedIndex = 0
        Me.TabMobile.Size = New System.Drawing.Size(1210, 704)
        Me.TabMobile.TabIndex = 67
        Me.SubModuleVehicleTrips.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleVehicleTrips.Controls.Add(Me.Button65)
        Me.SubModuleVehicleTrips.Controls.Add(Me.Button64)
        Me.SubModuleVehicleTrips.Controls.Add(Me.GroupBox13)
        Me.SubModuleVehicleTrips.Controls.Add(Me.DataGridVehicleTrips)
        Me.SubModuleVehicleTrips.Controls.Add(Me.Button66)
        Me.SubModuleVehicleTrips.Controls.Add(Me.Button69)
        Me.SubModuleVehicleTrips.Controls.Add(Me.Button70)
        Me.SubModuleVehicleTrips.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleVehicleTrips.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleTrips.Name = "SubModuleVehicleTrips"
        Me.SubModuleVehicleTrips.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleTrips.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleVehicleTrips.TabIndex = 0
        Me.SubModuleVehicleTrips.Text = "Vehicle Trips"
        Me.Button65.BackColor = System.Drawing.Color.Orange
        Me.Button65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.Location = New System.Drawing.Point(900, 560)
        Me.Button65.Margin = New System.Windows.Forms.Padding(4)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(133, 33)
        Me.Button65.TabIndex = 66
        Me.Button65.Text = "<< Previous"
        Me.Button65.UseVisualStyleBackColor = False
        Me.Button64.BackColor = System.Drawing.Color.Orange
        Me.Button64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.Location = New System.Drawing.Point(1050, 560)
        Me.Button64.Margin = New System.Windows.Forms.Padding(4)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(133, 33)
        Me.Button64.TabIndex = 67
        Me.Button64.Text = "Next >>"
        Me.Button64.UseVisualStyleBackColor = False
        Me.GroupBox13.Controls.Add(Me.txtVehicleTripsRemarks)
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox13.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox13.TabIndex = 69
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Remarks"
        Me.txtVehicleTripsRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtVehicleTripsRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtVehicleTripsRemarks.Name = "txtVehicleTripsRemarks"
        Me.txtVehicleTripsRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtVehicleTripsRemarks.TabIndex = 32
        Me.txtVehicleTripsRemarks.Text = ""
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.DataGridVehicleTrips.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridVehicleTrips.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleTrips.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridVehicleTrips.ColumnHeadersHeight = 120
        Me.DataGridVehicleTrips.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridVehicleTrips.Location = New System.Drawing.Point(15, 75)
        Me.DataGridVehicleTrips.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridVehicleTrips.Name = "DataGridVehicleTrips"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleTrips.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridVehicleTrips.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridVehicleTrips.RowTemplate.Height = 24
        Me.DataGridVehicleTrips.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridVehicleTrips.TabIndex = 68
        Me.Button66.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.Location = New System.Drawing.Point(1040, 25)
        Me.Button66.Margin = New System.Windows.Forms.Padding(4)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(125, 32)
        Me.Button66.TabIndex = 42
        Me.Button66.Text = "Undo"
        Me.Button66.UseVisualStyleBackColor = False
        Me.Button69.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.Location = New System.Drawing.Point(720, 25)
        Me.Button69.Margin = New System.Windows.Forms.Padding(4)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(125, 32)
        Me.Button69.TabIndex = 39
        Me.Button69.Text = "Import csv"
        Me.Button69.UseVisualStyleBackColor = False
        Me.Button70.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.Location = New System.Drawing.Point(880, 25)
        Me.Button70.Margin = New System.Windows.Forms.Padding(4)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(125, 32)
        Me.Button70.TabIndex = 38
        Me.Button70.Text = "Default"
        Me.Button70.UseVisualStyleBackColor = False
        Me.SubModuleVehicleEF.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleVehicleEF.Controls.Add(Me.TabVehicleEF)
        Me.SubModuleVehicleEF.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleVehicleEF.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEF.Name = "SubModuleVehicleEF"
        Me.SubModuleVehicleEF.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEF.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleVehicleEF.TabIndex = 3
        Me.SubModuleVehicleEF.Text = "Vehicle Emissions"
        Me.TabVehicleEF.Controls.Add(Me.SubModuleVehicleEFAnnual)
        Me.TabVehicleEF.Controls.Add(Me.SubModuleVehicleEFSummer)
        Me.TabVehicleEF.Controls.Add(Me.SubModuleVehicleEFWinter)
        Me.TabVehicleEF.Location = New System.Drawing.Point(0, 4)
        Me.TabVehicleEF.Margin = New System.Windows.Forms.Padding(4)
        Me.TabVehicleEF.Name = "TabVehicleEF"
        Me.TabVehicleEF.SelectedIndex = 0
        Me.TabVehicleEF.Size = New System.Drawing.Size(1200, 673)
        Me.TabVehicleEF.TabIndex = 2
        Me.SubModuleVehicleEFAnnual.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleVehicleEFAnnual.Controls.Add(Me.Button2)
        Me.SubModuleVehicleEFAnnual.Controls.Add(Me.Button3)
        Me.SubModuleVehicleEFAnnual.Controls.Add(Me.GroupBox15)
        Me.SubModuleVehicleEFAnnual.Controls.Add(Me.Button4)
        Me.SubModuleVehicleEFAnnual.Controls.Add(Me.Button5)
        Me.SubModuleVehicleEFAnnual.Controls.Add(Me.Button6)
        Me.SubModuleVehicleEFAnnual.Controls.Add(Me.DataGridVehicleEFAnnual)
        Me.SubModuleVehicleEFAnnual.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleVehicleEFAnnual.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEFAnnual.Name = "SubModuleVehicleEFAnnual"
        Me.SubModuleVehicleEFAnnual.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEFAnnual.Size = New System.Drawing.Size(1192, 647)
        Me.SubModuleVehicleEFAnnual.TabIndex = 3
        Me.SubModuleVehicleEFAnnual.Text = "Annual"
        Me.Button2.BackColor = System.Drawing.Color.Orange
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(1050, 530)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(133, 33)
        Me.Button2.TabIndex = 73
        Me.Button2.Text = "Next >>"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button3.BackColor = System.Drawing.Color.Orange
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(900, 530)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(133, 33)
        Me.Button3.TabIndex = 72
        Me.Button3.Text = "<< Previous"
        Me.Button3.UseVisualStyleBackColor = False
        Me.GroupBox15.Controls.Add(Me.txtVehicleEFAnnualRemarks)
        Me.GroupBox15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox15.Location = New System.Drawing.Point(15, 560)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox15.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox15.TabIndex = 74
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Remarks"
        Me.txtVehicleEFAnnualRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtVehicleEFAnnualRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtVehicleEFAnnualRemarks.Name = "txtVehicleEFAnnualRemarks"
        Me.txtVehicleEFAnnualRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtVehicleEFAnnualRemarks.TabIndex = 32
        Me.txtVehicleEFAnnualRemarks.Text = ""
        Me.Button4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(1040, 25)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(125, 32)
        Me.Button4.TabIndex = 57
        Me.Button4.Text = "Undo"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(720, 25)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(125, 32)
        Me.Button5.TabIndex = 54
        Me.Button5.Text = "Import csv"
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(880, 25)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(125, 32)
        Me.Button6.TabIndex = 53
        Me.Button6.Text = "Default"
        Me.Button6.UseVisualStyleBackColor = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridVehicleEFAnnual.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridVehicleEFAnnual.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleEFAnnual.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridVehicleEFAnnual.ColumnHeadersHeight = 30
        Me.DataGridVehicleEFAnnual.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridVehicleEFAnnual.Location = New System.Drawing.Point(15, 75)
        Me.DataGridVehicleEFAnnual.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridVehicleEFAnnual.Name = "DataGridVehicleEFAnnual"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleEFAnnual.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridVehicleEFAnnual.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridVehicleEFAnnual.RowTemplate.Height = 24
        Me.DataGridVehicleEFAnnual.Size = New System.Drawing.Size(1170, 430)
        Me.DataGridVehicleEFAnnual.TabIndex = 52
        Me.SubModuleVehicleEFSummer.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleVehicleEFSummer.Controls.Add(Me.Button83)
        Me.SubModuleVehicleEFSummer.Controls.Add(Me.Button84)
        Me.SubModuleVehicleEFSummer.Controls.Add(Me.GroupBox4)
        Me.SubModuleVehicleEFSummer.Controls.Add(Me.Button85)
        Me.SubModuleVehicleEFSummer.Controls.Add(Me.Button86)
        Me.SubModuleVehicleEFSummer.Controls.Add(Me.Button7)
        Me.SubModuleVehicleEFSummer.Controls.Add(Me.DataGridVehicleEFSummer)
        Me.SubModuleVehicleEFSummer.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleVehicleEFSummer.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEFSummer.Name = "SubModuleVehicleEFSummer"
        Me.SubModuleVehicleEFSummer.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEFSummer.Size = New System.Drawing.Size(1192, 647)
        Me.SubModuleVehicleEFSummer.TabIndex = 4
        Me.SubModuleVehicleEFSummer.Text = "Summer"
        Me.Button83.BackColor = System.Drawing.Color.Orange
        Me.Button83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button83.Location = New System.Drawing.Point(1050, 530)
        Me.Button83.Margin = New System.Windows.Forms.Padding(4)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(133, 33)
        Me.Button83.TabIndex = 80
        Me.Button83.Text = "Next >>"
        Me.Button83.UseVisualStyleBackColor = False
        Me.Button84.BackColor = System.Drawing.Color.Orange
        Me.Button84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button84.Location = New System.Drawing.Point(900, 530)
        Me.Button84.Margin = New System.Windows.Forms.Padding(4)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(133, 33)
        Me.Button84.TabIndex = 79
        Me.Button84.Text = "<< Previous"
        Me.Button84.UseVisualStyleBackColor = False
        Me.GroupBox4.Controls.Add(Me.txtVehicleEFSummerRemarks)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox4.Location = New System.Drawing.Point(15, 560)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox4.TabIndex = 81
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Remarks"
        Me.txtVehicleEFSummerRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtVehicleEFSummerRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtVehicleEFSummerRemarks.Name = "txtVehicleEFSummerRemarks"
        Me.txtVehicleEFSummerRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtVehicleEFSummerRemarks.TabIndex = 32
        Me.txtVehicleEFSummerRemarks.Text = ""
        Me.Button85.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button85.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button85.Location = New System.Drawing.Point(1040, 25)
        Me.Button85.Margin = New System.Windows.Forms.Padding(4)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(125, 32)
        Me.Button85.TabIndex = 77
        Me.Button85.Text = "Undo"
        Me.Button85.UseVisualStyleBackColor = False
        Me.Button86.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button86.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button86.Location = New System.Drawing.Point(720, 25)
        Me.Button86.Margin = New System.Windows.Forms.Padding(4)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(125, 32)
        Me.Button86.TabIndex = 76
        Me.Button86.Text = "Import csv"
        Me.Button86.UseVisualStyleBackColor = False
        Me.Button7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(880, 25)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(125, 32)
        Me.Button7.TabIndex = 75
        Me.Button7.Text = "Default"
        Me.Button7.UseVisualStyleBackColor = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridVehicleEFSummer.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridVehicleEFSummer.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleEFSummer.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridVehicleEFSummer.ColumnHeadersHeight = 30
        Me.DataGridVehicleEFSummer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridVehicleEFSummer.Location = New System.Drawing.Point(15, 75)
        Me.DataGridVehicleEFSummer.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridVehicleEFSummer.Name = "DataGridVehicleEFSummer"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleEFSummer.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridVehicleEFSummer.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridVehicleEFSummer.RowTemplate.Height = 24
        Me.DataGridVehicleEFSummer.Size = New System.Drawing.Size(1170, 430)
        Me.DataGridVehicleEFSummer.TabIndex = 74
        Me.SubModuleVehicleEFWinter.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleVehicleEFWinter.Controls.Add(Me.Button17)
        Me.SubModuleVehicleEFWinter.Controls.Add(Me.Button18)
        Me.SubModuleVehicleEFWinter.Controls.Add(Me.GroupBox17)
        Me.SubModuleVehicleEFWinter.Controls.Add(Me.Button27)
        Me.SubModuleVehicleEFWinter.Controls.Add(Me.Button28)
        Me.SubModuleVehicleEFWinter.Controls.Add(Me.Button32)
        Me.SubModuleVehicleEFWinter.Controls.Add(Me.DataGridVehicleEFWinter)
        Me.SubModuleVehicleEFWinter.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleVehicleEFWinter.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEFWinter.Name = "SubModuleVehicleEFWinter"
        Me.SubModuleVehicleEFWinter.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEFWinter.Size = New System.Drawing.Size(1192, 647)
        Me.SubModuleVehicleEFWinter.TabIndex = 5
        Me.SubModuleVehicleEFWinter.Text = "Winter"
        Me.Button17.BackColor = System.Drawing.Color.Orange
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(1050, 530)
        Me.Button17.Margin = New System.Windows.Forms.Padding(4)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(133, 33)
        Me.Button17.TabIndex = 80
        Me.Button17.Text = "Next >>"
        Me.Button17.UseVisualStyleBackColor = False
        Me.Button18.BackColor = System.Drawing.Color.Orange
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(900, 530)
        Me.Button18.Margin = New System.Windows.Forms.Padding(4)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(133, 33)
        Me.Button18.TabIndex = 79
        Me.Button18.Text = "<< Previous"
        Me.Button18.UseVisualStyleBackColor = False
        Me.GroupBox17.Controls.Add(Me.txtVehicleEFWinterRemarks)
        Me.GroupBox17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox17.Location = New System.Drawing.Point(15, 560)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox17.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox17.TabIndex = 81
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Remarks"
        Me.txtVehicleEFWinterRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtVehicleEFWinterRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtVehicleEFWinterRemarks.Name = "txtVehicleEFWinterRemarks"
        Me.txtVehicleEFWinterRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtVehicleEFWinterRemarks.TabIndex = 32
        Me.txtVehicleEFWinterRemarks.Text = ""
        Me.Button27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(1040, 25)
        Me.Button27.Margin = New System.Windows.Forms.Padding(4)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(125, 32)
        Me.Button27.TabIndex = 77
        Me.Button27.Text = "Undo"
        Me.Button27.UseVisualStyleBackColor = False
        Me.Button28.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(720, 25)
        Me.Button28.Margin = New System.Windows.Forms.Padding(4)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(125, 32)
        Me.Button28.TabIndex = 76
        Me.Button28.Text = "Import csv"
        Me.Button28.UseVisualStyleBackColor = False
        Me.Button32.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(880, 25)
        Me.Button32.Margin = New System.Windows.Forms.Padding(4)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(125, 32)
        Me.Button32.TabIndex = 75
        Me.Button32.Text = "Default"
        Me.Button32.UseVisualStyleBackColor = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridVehicleEFWinter.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridVehicleEFWinter.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleEFWinter.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridVehicleEFWinter.ColumnHeadersHeight = 30
        Me.DataGridVehicleEFWinter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridVehicleEFWinter.Location = New System.Drawing.Point(15, 75)
        Me.DataGridVehicleEFWinter.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridVehicleEFWinter.Name = "DataGridVehicleEFWinter"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleEFWinter.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridVehicleEFWinter.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridVehicleEFWinter.RowTemplate.Height = 24
        Me.DataGridVehicleEFWinter.Size = New System.Drawing.Size(1170, 430)
        Me.DataGridVehicleEFWinter.TabIndex = 74
        Me.SubModuleFleetMix.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleFleetMix.Controls.Add(Me.ButtonFleetMixPrevious)
        Me.SubModuleFleetMix.Controls.Add(Me.ButtonFleetMixNext)
        Me.SubModuleFleetMix.Controls.Add(Me.GroupBox76)
        Me.SubModuleFleetMix.Controls.Add(Me.DataGridFleetMix)
        Me.SubModuleFleetMix.Controls.Add(Me.ButtonFleetMixUndo)
        Me.SubModuleFleetMix.Controls.Add(Me.ButtonFleetMixImport)
        Me.SubModuleFleetMix.Controls.Add(Me.ButtonFleetMixDefault)
        Me.SubModuleFleetMix.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleFleetMix.Name = "SubModuleFleetMix"
        Me.SubModuleFleetMix.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleFleetMix.TabIndex = 5
        Me.SubModuleFleetMix.Text = "Fleet Mix"
        Me.ButtonFleetMixPrevious.BackColor = System.Drawing.Color.Orange
        Me.ButtonFleetMixPrevious.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFleetMixPrevious.Location = New System.Drawing.Point(901, 549)
        Me.ButtonFleetMixPrevious.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonFleetMixPrevious.Name = "ButtonFleetMixPrevious"
        Me.ButtonFleetMixPrevious.Size = New System.Drawing.Size(133, 33)
        Me.ButtonFleetMixPrevious.TabIndex = 73
        Me.ButtonFleetMixPrevious.Text = "<< Previous"
        Me.ButtonFleetMixPrevious.UseVisualStyleBackColor = False
        Me.ButtonFleetMixNext.BackColor = System.Drawing.Color.Orange
        Me.ButtonFleetMixNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFleetMixNext.Location = New System.Drawing.Point(1051, 549)
        Me.ButtonFleetMixNext.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonFleetMixNext.Name = "ButtonFleetMixNext"
        Me.ButtonFleetMixNext.Size = New System.Drawing.Size(133, 33)
        Me.ButtonFleetMixNext.TabIndex = 74
        Me.ButtonFleetMixNext.Text = "Next >>"
        Me.ButtonFleetMixNext.UseVisualStyleBackColor = False
        Me.GroupBox76.Controls.Add(Me.txtFleetMixRemarks)
        Me.GroupBox76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox76.Location = New System.Drawing.Point(16, 579)
        Me.GroupBox76.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox76.Name = "GroupBox76"
        Me.GroupBox76.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox76.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox76.TabIndex = 76
        Me.GroupBox76.TabStop = False
        Me.GroupBox76.Text = "Remarks"
        Me.txtFleetMixRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtFleetMixRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFleetMixRemarks.Name = "txtFleetMixRemarks"
        Me.txtFleetMixRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtFleetMixRemarks.TabIndex = 32
        Me.txtFleetMixRemarks.Text = ""
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        Me.DataGridFleetMix.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridFleetMix.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridFleetMix.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridFleetMix.ColumnHeadersHeight = 120
        Me.DataGridFleetMix.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridFleetMix.Location = New System.Drawing.Point(16, 64)
        Me.DataGridFleetMix.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridFleetMix.Name = "DataGridFleetMix"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridFleetMix.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridFleetMix.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridFleetMix.RowTemplate.Height = 24
        Me.DataGridFleetMix.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridFleetMix.TabIndex = 75
        Me.ButtonFleetMixUndo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonFleetMixUndo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFleetMixUndo.Location = New System.Drawing.Point(1041, 14)
        Me.ButtonFleetMixUndo.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonFleetMixUndo.Name = "ButtonFleetMixUndo"
        Me.ButtonFleetMixUndo.Size = New System.Drawing.Size(125, 32)
        Me.ButtonFleetMixUndo.TabIndex = 72
        Me.ButtonFleetMixUndo.Text = "Undo"
        Me.ButtonFleetMixUndo.UseVisualStyleBackColor = False
        Me.ButtonFleetMixImport.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonFleetMixImport.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFleetMixImport.Location = New System.Drawing.Point(721, 14)
        Me.ButtonFleetMixImport.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonFleetMixImport.Name = "ButtonFleetMixImport"
        Me.ButtonFleetMixImport.Size = New System.Drawing.Size(125, 32)
        Me.ButtonFleetMixImport.TabIndex = 71
        Me.ButtonFleetMixImport.Text = "Import csv"
        Me.ButtonFleetMixImport.UseVisualStyleBackColor = False
        Me.ButtonFleetMixDefault.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonFleetMixDefault.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFleetMixDefault.Location = New System.Drawing.Point(881, 14)
        Me.ButtonFleetMixDefault.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonFleetMixDefault.Name = "ButtonFleetMixDefault"
        Me.ButtonFleetMixDefault.Size = New System.Drawing.Size(125, 32)
        Me.ButtonFleetMixDefault.TabIndex = 70
        Me.ButtonFleetMixDefault.Text = "Default"
        Me.ButtonFleetMixDefault.UseVisualStyleBackColor = False
        Me.SubModuleRoadDust.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleRoadDust.Controls.Add(Me.CARB_PM_VMT_Note)
        Me.SubModuleRoadDust.Controls.Add(Me.GroupBoxCARBUnpavedRoadDust)
        Me.SubModuleRoadDust.Controls.Add(Me.Button33)
        Me.SubModuleRoadDust.Controls.Add(Me.Button40)
        Me.SubModuleRoadDust.Controls.Add(Me.GroupBoxUnpavedRoadDust)
        Me.SubModuleRoadDust.Controls.Add(Me.txtDefaultRoadPercentPave)
        Me.SubModuleRoadDust.Controls.Add(Me.txtDefaultMaterialMoistureContent)
        Me.SubModuleRoadDust.Controls.Add(Me.txtDefaultMeanVehicleSpeed)
        Me.SubModuleRoadDust.Controls.Add(Me.GroupBox6)
        Me.SubModuleRoadDust.Controls.Add(Me.txtDefaultMobileAverageVehicleWeight)
        Me.SubModuleRoadDust.Controls.Add(Me.GroupBox14)
        Me.SubModuleRoadDust.Controls.Add(Me.txtDefaultMaterialSiltContent)
        Me.SubModuleRoadDust.Controls.Add(Me.Button42)
        Me.SubModuleRoadDust.Controls.Add(Me.Button43)
        Me.SubModuleRoadDust.Controls.Add(Me.Button47)
        Me.SubModuleRoadDust.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubModuleRoadDust.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleRoadDust.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleRoadDust.Name = "SubModuleRoadDust"
        Me.SubModuleRoadDust.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleRoadDust.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleRoadDust.TabIndex = 4
        Me.SubModuleRoadDust.Text = "Road Dust"
        Me.CARB_PM_VMT_Note.AutoSize = True
        Me.CARB_PM_VMT_Note.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CARB_PM_VMT_Note.ForeColor = System.Drawing.Color.Firebrick
        Me.CARB_PM_VMT_Note.Location = New System.Drawing.Point(661, 433)
        Me.CARB_PM_VMT_Note.MaximumSize = New System.Drawing.Size(415, 100)
        Me.CARB_PM_VMT_Note.Name = "CARB_PM_VMT_Note"
        Me.CARB_PM_VMT_Note.Size = New System.Drawing.Size(407, 98)
        Me.CARB_PM_VMT_Note.TabIndex = 264
        Me.CARB_PM_VMT_Note.Text = resources.GetString("CARB_PM_VMT_Note.Text")
        Me.CARB_PM_VMT_Note.UseCompatibleTextRendering = True
        Me.CARB_PM_VMT_Note.Visible = False
        Me.GroupBoxCARBUnpavedRoadDust.Controls.Add(Me.chkDefaultCARB_PM_VMT)
        Me.GroupBoxCARBUnpavedRoadDust.Controls.Add(Me.Label107)
        Me.GroupBoxCARBUnpavedRoadDust.Controls.Add(Me.chkCARB_PM_VMT)
        Me.GroupBoxCARBUnpavedRoadDust.Location = New System.Drawing.Point(636, 331)
        Me.GroupBoxCARBUnpavedRoadDust.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxCARBUnpavedRoadDust.Name = "GroupBoxCARBUnpavedRoadDust"
        Me.GroupBoxCARBUnpavedRoadDust.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxCARBUnpavedRoadDust.Size = New System.Drawing.Size(452, 91)
        Me.GroupBoxCARBUnpavedRoadDust.TabIndex = 263
        Me.GroupBoxCARBUnpavedRoadDust.TabStop = False
        Me.chkDefaultCARB_PM_VMT.AutoSize = True
        Me.chkDefaultCARB_PM_VMT.Location = New System.Drawing.Point(25, 67)
        Me.chkDefaultCARB_PM_VMT.Name = "chkDefaultCARB_PM_VMT"
    End Sub

End Class
