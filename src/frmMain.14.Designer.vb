Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'Label177
        '
        Me.Label177.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Red
        Me.Label177.Location = New System.Drawing.Point(325, 35)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(76, 17)
        Me.Label177.TabIndex = 264
        Me.Label177.Text = "[WUW-5]"
        '
        'txtDefaultUseWaterEfficientIrrigationSystemPercentReduction
        '
        Me.txtDefaultUseWaterEfficientIrrigationSystemPercentReduction.Location = New System.Drawing.Point(309, 185)
        Me.txtDefaultUseWaterEfficientIrrigationSystemPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultUseWaterEfficientIrrigationSystemPercentReduction.Name = "txtDefaultUseWaterEfficientIrrigationSystemPercentReduction"
        Me.txtDefaultUseWaterEfficientIrrigationSystemPercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultUseWaterEfficientIrrigationSystemPercentReduction.TabIndex = 124
        Me.txtDefaultUseWaterEfficientIrrigationSystemPercentReduction.Visible = False
        '
        'txtTurfReductionPercentReduction
        '
        Me.txtTurfReductionPercentReduction.Location = New System.Drawing.Point(292, 100)
        Me.txtTurfReductionPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTurfReductionPercentReduction.Name = "txtTurfReductionPercentReduction"
        Me.txtTurfReductionPercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtTurfReductionPercentReduction.TabIndex = 123
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label126.Location = New System.Drawing.Point(48, 103)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(103, 13)
        Me.Label126.TabIndex = 122
        Me.Label126.Text = "% Reduction turf"
        '
        'txtETWU
        '
        Me.txtETWU.Location = New System.Drawing.Point(292, 284)
        Me.txtETWU.Margin = New System.Windows.Forms.Padding(4)
        Me.txtETWU.Name = "txtETWU"
        Me.txtETWU.Size = New System.Drawing.Size(96, 21)
        Me.txtETWU.TabIndex = 117
        '
        'txtMAWA
        '
        Me.txtMAWA.Location = New System.Drawing.Point(292, 252)
        Me.txtMAWA.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMAWA.Name = "txtMAWA"
        Me.txtMAWA.Size = New System.Drawing.Size(96, 21)
        Me.txtMAWA.TabIndex = 116
        '
        'txtUseWaterEfficientIrrigationSystemPercentReduction
        '
        Me.txtUseWaterEfficientIrrigationSystemPercentReduction.Location = New System.Drawing.Point(292, 178)
        Me.txtUseWaterEfficientIrrigationSystemPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUseWaterEfficientIrrigationSystemPercentReduction.Name = "txtUseWaterEfficientIrrigationSystemPercentReduction"
        Me.txtUseWaterEfficientIrrigationSystemPercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtUseWaterEfficientIrrigationSystemPercentReduction.TabIndex = 115
        '
        'txtTurfReductionTurfArea
        '
        Me.txtTurfReductionTurfArea.Location = New System.Drawing.Point(292, 68)
        Me.txtTurfReductionTurfArea.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTurfReductionTurfArea.Name = "txtTurfReductionTurfArea"
        Me.txtTurfReductionTurfArea.Size = New System.Drawing.Size(96, 21)
        Me.txtTurfReductionTurfArea.TabIndex = 114
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label70.Location = New System.Drawing.Point(48, 182)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(79, 13)
        Me.Label70.TabIndex = 102
        Me.Label70.Text = "% Reduction"
        '
        'chkUseWaterEfficientIrrigationSystemCheck
        '
        Me.chkUseWaterEfficientIrrigationSystemCheck.AutoSize = True
        Me.chkUseWaterEfficientIrrigationSystemCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkUseWaterEfficientIrrigationSystemCheck.Location = New System.Drawing.Point(27, 148)
        Me.chkUseWaterEfficientIrrigationSystemCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUseWaterEfficientIrrigationSystemCheck.Name = "chkUseWaterEfficientIrrigationSystemCheck"
        Me.chkUseWaterEfficientIrrigationSystemCheck.Size = New System.Drawing.Size(245, 17)
        Me.chkUseWaterEfficientIrrigationSystemCheck.TabIndex = 100
        Me.chkUseWaterEfficientIrrigationSystemCheck.Text = "Use Water-Efficient Irrigation Systems"
        Me.chkUseWaterEfficientIrrigationSystemCheck.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label64.Location = New System.Drawing.Point(48, 288)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(88, 13)
        Me.Label64.TabIndex = 91
        Me.Label64.Text = "ETWU (gal/yr)"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label60.Location = New System.Drawing.Point(48, 256)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(91, 13)
        Me.Label60.TabIndex = 89
        Me.Label60.Text = "MAWA (gal/yr)"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label66.Location = New System.Drawing.Point(48, 71)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(166, 13)
        Me.Label66.TabIndex = 87
        Me.Label66.Text = "Turf Reduction Area (acres)"
        '
        'chkWaterEfficientLandscapeCheck
        '
        Me.chkWaterEfficientLandscapeCheck.AutoSize = True
        Me.chkWaterEfficientLandscapeCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkWaterEfficientLandscapeCheck.Location = New System.Drawing.Point(28, 222)
        Me.chkWaterEfficientLandscapeCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkWaterEfficientLandscapeCheck.Name = "chkWaterEfficientLandscapeCheck"
        Me.chkWaterEfficientLandscapeCheck.Size = New System.Drawing.Size(173, 17)
        Me.chkWaterEfficientLandscapeCheck.TabIndex = 74
        Me.chkWaterEfficientLandscapeCheck.Text = "Water Efficient Landscape"
        Me.chkWaterEfficientLandscapeCheck.UseVisualStyleBackColor = True
        '
        'chkTurfReductionCheck
        '
        Me.chkTurfReductionCheck.AutoSize = True
        Me.chkTurfReductionCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkTurfReductionCheck.Location = New System.Drawing.Point(27, 37)
        Me.chkTurfReductionCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkTurfReductionCheck.Name = "chkTurfReductionCheck"
        Me.chkTurfReductionCheck.Size = New System.Drawing.Size(109, 17)
        Me.chkTurfReductionCheck.TabIndex = 71
        Me.chkTurfReductionCheck.Text = "Turf Reduction"
        Me.chkTurfReductionCheck.UseVisualStyleBackColor = True
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.Label176)
        Me.GroupBox46.Controls.Add(Me.Label175)
        Me.GroupBox46.Controls.Add(Me.Label174)
        Me.GroupBox46.Controls.Add(Me.Label173)
        Me.GroupBox46.Controls.Add(Me.txtDefaultPercentReductionInFlowKitchenFaucet)
        Me.GroupBox46.Controls.Add(Me.txtDefaultPercentReductionInFlowShower)
        Me.GroupBox46.Controls.Add(Me.txtPercentReductionInFlowKitchenFaucet)
        Me.GroupBox46.Controls.Add(Me.txtDefaultPercentReductionInFlowToilet)
        Me.GroupBox46.Controls.Add(Me.Label128)
        Me.GroupBox46.Controls.Add(Me.chkInstallLowFlowKitchenFaucetCheck)
        Me.GroupBox46.Controls.Add(Me.txtDefaultPercentReductionInFlowBathroomFaucet)
        Me.GroupBox46.Controls.Add(Me.txtPercentReductionInFlowShower)
        Me.GroupBox46.Controls.Add(Me.txtPercentReductionInFlowToilet)
        Me.GroupBox46.Controls.Add(Me.txtPercentReductionInFlowBathroomFaucet)
        Me.GroupBox46.Controls.Add(Me.Label63)
        Me.GroupBox46.Controls.Add(Me.Label62)
        Me.GroupBox46.Controls.Add(Me.chkInstallLowFlowShowerCheck)
        Me.GroupBox46.Controls.Add(Me.Label61)
        Me.GroupBox46.Controls.Add(Me.chkInstallLowFlowToiletCheck)
        Me.GroupBox46.Controls.Add(Me.chkInstallLowFlowBathroomFaucetCheck)
        Me.GroupBox46.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox46.Location = New System.Drawing.Point(354, 215)
        Me.GroupBox46.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox46.Size = New System.Drawing.Size(387, 334)
        Me.GroupBox46.TabIndex = 86
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "Indoor Water Use"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Red
        Me.Label176.Location = New System.Drawing.Point(290, 256)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(76, 17)
        Me.Label176.TabIndex = 263
        Me.Label176.Text = "[WUW-1]"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Red
        Me.Label175.Location = New System.Drawing.Point(290, 183)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(76, 17)
        Me.Label175.TabIndex = 262
        Me.Label175.Text = "[WUW-1]"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Red
        Me.Label174.Location = New System.Drawing.Point(290, 109)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(76, 17)
        Me.Label174.TabIndex = 261
        Me.Label174.Text = "[WUW-1]"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Red
        Me.Label173.Location = New System.Drawing.Point(290, 35)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(76, 17)
        Me.Label173.TabIndex = 260
        Me.Label173.Text = "[WUW-1]"
        '
        'txtDefaultPercentReductionInFlowKitchenFaucet
        '
        Me.txtDefaultPercentReductionInFlowKitchenFaucet.Location = New System.Drawing.Point(233, 148)
        Me.txtDefaultPercentReductionInFlowKitchenFaucet.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultPercentReductionInFlowKitchenFaucet.Name = "txtDefaultPercentReductionInFlowKitchenFaucet"
        Me.txtDefaultPercentReductionInFlowKitchenFaucet.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultPercentReductionInFlowKitchenFaucet.TabIndex = 120
        Me.txtDefaultPercentReductionInFlowKitchenFaucet.Visible = False
        '
        'txtDefaultPercentReductionInFlowShower
        '
        Me.txtDefaultPercentReductionInFlowShower.Location = New System.Drawing.Point(233, 300)
        Me.txtDefaultPercentReductionInFlowShower.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultPercentReductionInFlowShower.Name = "txtDefaultPercentReductionInFlowShower"
        Me.txtDefaultPercentReductionInFlowShower.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultPercentReductionInFlowShower.TabIndex = 120
        Me.txtDefaultPercentReductionInFlowShower.Visible = False
        '
        'txtPercentReductionInFlowKitchenFaucet
        '
        Me.txtPercentReductionInFlowKitchenFaucet.Location = New System.Drawing.Point(217, 142)
        Me.txtPercentReductionInFlowKitchenFaucet.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentReductionInFlowKitchenFaucet.Name = "txtPercentReductionInFlowKitchenFaucet"
        Me.txtPercentReductionInFlowKitchenFaucet.Size = New System.Drawing.Size(96, 21)
        Me.txtPercentReductionInFlowKitchenFaucet.TabIndex = 119
        '
        'txtDefaultPercentReductionInFlowToilet
        '
        Me.txtDefaultPercentReductionInFlowToilet.Location = New System.Drawing.Point(233, 226)
        Me.txtDefaultPercentReductionInFlowToilet.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultPercentReductionInFlowToilet.Name = "txtDefaultPercentReductionInFlowToilet"
        Me.txtDefaultPercentReductionInFlowToilet.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultPercentReductionInFlowToilet.TabIndex = 120
        Me.txtDefaultPercentReductionInFlowToilet.Visible = False
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label128.Location = New System.Drawing.Point(48, 145)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(120, 13)
        Me.Label128.TabIndex = 118
        Me.Label128.Text = "% Reduction in flow"
        '
        'chkInstallLowFlowKitchenFaucetCheck
        '
        Me.chkInstallLowFlowKitchenFaucetCheck.AutoSize = True
        Me.chkInstallLowFlowKitchenFaucetCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkInstallLowFlowKitchenFaucetCheck.Location = New System.Drawing.Point(27, 111)
        Me.chkInstallLowFlowKitchenFaucetCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkInstallLowFlowKitchenFaucetCheck.Name = "chkInstallLowFlowKitchenFaucetCheck"
        Me.chkInstallLowFlowKitchenFaucetCheck.Size = New System.Drawing.Size(202, 17)
        Me.chkInstallLowFlowKitchenFaucetCheck.TabIndex = 117
        Me.chkInstallLowFlowKitchenFaucetCheck.Text = "Install Low-flow Kitchen Faucet"
        Me.chkInstallLowFlowKitchenFaucetCheck.UseVisualStyleBackColor = True
        '
        'txtDefaultPercentReductionInFlowBathroomFaucet
        '
        Me.txtDefaultPercentReductionInFlowBathroomFaucet.Location = New System.Drawing.Point(233, 78)
        Me.txtDefaultPercentReductionInFlowBathroomFaucet.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultPercentReductionInFlowBathroomFaucet.Name = "txtDefaultPercentReductionInFlowBathroomFaucet"
        Me.txtDefaultPercentReductionInFlowBathroomFaucet.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultPercentReductionInFlowBathroomFaucet.TabIndex = 120
        Me.txtDefaultPercentReductionInFlowBathroomFaucet.Visible = False
        '
        'txtPercentReductionInFlowShower
        '
        Me.txtPercentReductionInFlowShower.Location = New System.Drawing.Point(217, 289)
        Me.txtPercentReductionInFlowShower.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentReductionInFlowShower.Name = "txtPercentReductionInFlowShower"
        Me.txtPercentReductionInFlowShower.Size = New System.Drawing.Size(96, 21)
        Me.txtPercentReductionInFlowShower.TabIndex = 116
        '
        'txtPercentReductionInFlowToilet
        '
        Me.txtPercentReductionInFlowToilet.Location = New System.Drawing.Point(217, 215)
        Me.txtPercentReductionInFlowToilet.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentReductionInFlowToilet.Name = "txtPercentReductionInFlowToilet"
        Me.txtPercentReductionInFlowToilet.Size = New System.Drawing.Size(96, 21)
        Me.txtPercentReductionInFlowToilet.TabIndex = 115
        '
        'txtPercentReductionInFlowBathroomFaucet
        '
        Me.txtPercentReductionInFlowBathroomFaucet.Location = New System.Drawing.Point(217, 68)
        Me.txtPercentReductionInFlowBathroomFaucet.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentReductionInFlowBathroomFaucet.Name = "txtPercentReductionInFlowBathroomFaucet"
        Me.txtPercentReductionInFlowBathroomFaucet.Size = New System.Drawing.Size(96, 21)
        Me.txtPercentReductionInFlowBathroomFaucet.TabIndex = 114
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label63.Location = New System.Drawing.Point(48, 293)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(120, 13)
        Me.Label63.TabIndex = 92
        Me.Label63.Text = "% Reduction in flow"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label62.Location = New System.Drawing.Point(48, 219)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(120, 13)
        Me.Label62.TabIndex = 90
        Me.Label62.Text = "% Reduction in flow"
        '
        'chkInstallLowFlowShowerCheck
        '
        Me.chkInstallLowFlowShowerCheck.AutoSize = True
        Me.chkInstallLowFlowShowerCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkInstallLowFlowShowerCheck.Location = New System.Drawing.Point(27, 258)
        Me.chkInstallLowFlowShowerCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkInstallLowFlowShowerCheck.Name = "chkInstallLowFlowShowerCheck"
        Me.chkInstallLowFlowShowerCheck.Size = New System.Drawing.Size(162, 17)
        Me.chkInstallLowFlowShowerCheck.TabIndex = 88
        Me.chkInstallLowFlowShowerCheck.Text = "Install Low-flow Shower"
        Me.chkInstallLowFlowShowerCheck.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label61.Location = New System.Drawing.Point(48, 71)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(120, 13)
        Me.Label61.TabIndex = 87
        Me.Label61.Text = "% Reduction in flow"
        '
        'chkInstallLowFlowToiletCheck
        '
        Me.chkInstallLowFlowToiletCheck.AutoSize = True
        Me.chkInstallLowFlowToiletCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkInstallLowFlowToiletCheck.Location = New System.Drawing.Point(27, 185)
        Me.chkInstallLowFlowToiletCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkInstallLowFlowToiletCheck.Name = "chkInstallLowFlowToiletCheck"
        Me.chkInstallLowFlowToiletCheck.Size = New System.Drawing.Size(150, 17)
        Me.chkInstallLowFlowToiletCheck.TabIndex = 74
        Me.chkInstallLowFlowToiletCheck.Text = "Install Low-flow Toilet"
        Me.chkInstallLowFlowToiletCheck.UseVisualStyleBackColor = True
        '
        'chkInstallLowFlowBathroomFaucetCheck
        '
        Me.chkInstallLowFlowBathroomFaucetCheck.AutoSize = True
        Me.chkInstallLowFlowBathroomFaucetCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkInstallLowFlowBathroomFaucetCheck.Location = New System.Drawing.Point(27, 37)
        Me.chkInstallLowFlowBathroomFaucetCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkInstallLowFlowBathroomFaucetCheck.Name = "chkInstallLowFlowBathroomFaucetCheck"
        Me.chkInstallLowFlowBathroomFaucetCheck.Size = New System.Drawing.Size(216, 17)
        Me.chkInstallLowFlowBathroomFaucetCheck.TabIndex = 71
        Me.chkInstallLowFlowBathroomFaucetCheck.Text = "Install Low-flow Bathroom Faucet"
        Me.chkInstallLowFlowBathroomFaucetCheck.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.Label172)
        Me.GroupBox45.Controls.Add(Me.Label171)
        Me.GroupBox45.Controls.Add(Me.txtPercentIndoorGreyWaterUse)
        Me.GroupBox45.Controls.Add(Me.txtPercentOutdoorGreyWaterUse)
        Me.GroupBox45.Controls.Add(Me.txtPercentIndoorReclaimedWaterUse)
        Me.GroupBox45.Controls.Add(Me.Label56)
        Me.GroupBox45.Controls.Add(Me.txtPercentOutdoorReclaimedWaterUse)
        Me.GroupBox45.Controls.Add(Me.Label59)
        Me.GroupBox45.Controls.Add(Me.Label58)
        Me.GroupBox45.Controls.Add(Me.Label57)
        Me.GroupBox45.Controls.Add(Me.chkUseGreyWaterCheck)
        Me.GroupBox45.Controls.Add(Me.chkUseReclaimedWaterCheck)
        Me.GroupBox45.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox45.Location = New System.Drawing.Point(15, 215)
        Me.GroupBox45.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox45.Size = New System.Drawing.Size(331, 270)
        Me.GroupBox45.TabIndex = 75
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Water Supply"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Red
        Me.Label172.Location = New System.Drawing.Point(234, 162)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(76, 17)
        Me.Label172.TabIndex = 261
        Me.Label172.Text = "[WSW-2]"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Red
        Me.Label171.Location = New System.Drawing.Point(234, 35)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(76, 17)
        Me.Label171.TabIndex = 260
        Me.Label171.Text = "[WSW-1]"
        '
        'txtPercentIndoorGreyWaterUse
        '
        Me.txtPercentIndoorGreyWaterUse.Location = New System.Drawing.Point(227, 195)
        Me.txtPercentIndoorGreyWaterUse.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentIndoorGreyWaterUse.Name = "txtPercentIndoorGreyWaterUse"
        Me.txtPercentIndoorGreyWaterUse.Size = New System.Drawing.Size(96, 21)
        Me.txtPercentIndoorGreyWaterUse.TabIndex = 113
        '
        'txtPercentOutdoorGreyWaterUse
        '
        Me.txtPercentOutdoorGreyWaterUse.Location = New System.Drawing.Point(227, 227)
        Me.txtPercentOutdoorGreyWaterUse.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentOutdoorGreyWaterUse.Name = "txtPercentOutdoorGreyWaterUse"
        Me.txtPercentOutdoorGreyWaterUse.Size = New System.Drawing.Size(96, 21)
        Me.txtPercentOutdoorGreyWaterUse.TabIndex = 112
        '
        'txtPercentIndoorReclaimedWaterUse
        '
        Me.txtPercentIndoorReclaimedWaterUse.Location = New System.Drawing.Point(227, 69)
        Me.txtPercentIndoorReclaimedWaterUse.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentIndoorReclaimedWaterUse.Name = "txtPercentIndoorReclaimedWaterUse"
        Me.txtPercentIndoorReclaimedWaterUse.Size = New System.Drawing.Size(96, 21)
        Me.txtPercentIndoorReclaimedWaterUse.TabIndex = 111
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label56.Location = New System.Drawing.Point(48, 198)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(124, 13)
        Me.Label56.TabIndex = 85
        Me.Label56.Text = "% Indoor Water Use"
        '
        'txtPercentOutdoorReclaimedWaterUse
        '
        Me.txtPercentOutdoorReclaimedWaterUse.Location = New System.Drawing.Point(227, 101)
        Me.txtPercentOutdoorReclaimedWaterUse.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentOutdoorReclaimedWaterUse.Name = "txtPercentOutdoorReclaimedWaterUse"
        Me.txtPercentOutdoorReclaimedWaterUse.Size = New System.Drawing.Size(96, 21)
        Me.txtPercentOutdoorReclaimedWaterUse.TabIndex = 110
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label59.Location = New System.Drawing.Point(48, 230)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(132, 13)
        Me.Label59.TabIndex = 83
        Me.Label59.Text = "% Outdoor Water Use"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label58.Location = New System.Drawing.Point(48, 71)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(124, 13)
        Me.Label58.TabIndex = 81
        Me.Label58.Text = "% Indoor Water Use"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label57.Location = New System.Drawing.Point(48, 103)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(132, 13)
        Me.Label57.TabIndex = 78
        Me.Label57.Text = "% Outdoor Water Use"
        '
        'chkUseGreyWaterCheck
        '
        Me.chkUseGreyWaterCheck.AutoSize = True
        Me.chkUseGreyWaterCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkUseGreyWaterCheck.Location = New System.Drawing.Point(27, 164)
        Me.chkUseGreyWaterCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUseGreyWaterCheck.Name = "chkUseGreyWaterCheck"
        Me.chkUseGreyWaterCheck.Size = New System.Drawing.Size(117, 17)
        Me.chkUseGreyWaterCheck.TabIndex = 74
        Me.chkUseGreyWaterCheck.Text = "Use Grey Water"
        Me.chkUseGreyWaterCheck.UseVisualStyleBackColor = True
        '
        'chkUseReclaimedWaterCheck
        '
        Me.chkUseReclaimedWaterCheck.AutoSize = True
        Me.chkUseReclaimedWaterCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkUseReclaimedWaterCheck.Location = New System.Drawing.Point(27, 37)
        Me.chkUseReclaimedWaterCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUseReclaimedWaterCheck.Name = "chkUseReclaimedWaterCheck"
        Me.chkUseReclaimedWaterCheck.Size = New System.Drawing.Size(148, 17)
        Me.chkUseReclaimedWaterCheck.TabIndex = 71
        Me.chkUseReclaimedWaterCheck.Text = "Use Reclaimed Water"
        Me.chkUseReclaimedWaterCheck.UseVisualStyleBackColor = True
        '
        'SubModuleWasteMitigation
        '
        Me.SubModuleWasteMitigation.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleWasteMitigation.Controls.Add(Me.Button81)
        Me.SubModuleWasteMitigation.Controls.Add(Me.Label130)
        Me.SubModuleWasteMitigation.Controls.Add(Me.Label137)
        Me.SubModuleWasteMitigation.Controls.Add(Me.Button183)
        Me.SubModuleWasteMitigation.Controls.Add(Me.Button184)
        Me.SubModuleWasteMitigation.Controls.Add(Me.GroupBox71)
        Me.SubModuleWasteMitigation.Controls.Add(Me.GroupBox69)
        Me.SubModuleWasteMitigation.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleWasteMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleWasteMitigation.Name = "SubModuleWasteMitigation"
        Me.SubModuleWasteMitigation.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleWasteMitigation.Size = New System.Drawing.Size(1202, 678)
        Me.SubModuleWasteMitigation.TabIndex = 5
        Me.SubModuleWasteMitigation.Text = "Solid Waste"
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button81.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.Location = New System.Drawing.Point(677, 54)
        Me.Button81.Margin = New System.Windows.Forms.Padding(4)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(125, 32)
        Me.Button81.TabIndex = 233
        Me.Button81.Text = "Import csv"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label130.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label130.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Firebrick
        Me.Label130.Location = New System.Drawing.Point(681, 26)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(450, 15)
        Me.Label130.TabIndex = 232
        Me.Label130.Text = """Remarks"" box should contain percent reduction justification."
        '
        'Label137
        '
        Me.Label137.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label137.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Firebrick
        Me.Label137.Location = New System.Drawing.Point(675, 10)
        Me.Label137.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label137.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(450, 15)
        Me.Label137.TabIndex = 231
        Me.Label137.Text = "*The mitigation should be applicable to land use project evaluated."
        '
        'Button183
        '
        Me.Button183.BackColor = System.Drawing.Color.Orange
        Me.Button183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button183.Location = New System.Drawing.Point(1050, 560)
        Me.Button183.Margin = New System.Windows.Forms.Padding(4)
        Me.Button183.Name = "Button183"
        Me.Button183.Size = New System.Drawing.Size(133, 33)
        Me.Button183.TabIndex = 67
        Me.Button183.Text = "Next >>"
        Me.Button183.UseVisualStyleBackColor = False
        '
        'Button184
        '
        Me.Button184.BackColor = System.Drawing.Color.Orange
        Me.Button184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button184.Location = New System.Drawing.Point(900, 560)
        Me.Button184.Margin = New System.Windows.Forms.Padding(4)
        Me.Button184.Name = "Button184"
        Me.Button184.Size = New System.Drawing.Size(133, 33)
        Me.Button184.TabIndex = 66
        Me.Button184.Text = "<< Previous"
        Me.Button184.UseVisualStyleBackColor = False
        '
        'GroupBox71
        '
        Me.GroupBox71.Controls.Add(Me.txtWasteMitigationRemarks)
        Me.GroupBox71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox71.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox71.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox71.Name = "GroupBox71"
        Me.GroupBox71.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox71.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox71.TabIndex = 96
        Me.GroupBox71.TabStop = False
        Me.GroupBox71.Text = "Remarks"
        '
        'txtWasteMitigationRemarks
        '
        Me.txtWasteMitigationRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtWasteMitigationRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWasteMitigationRemarks.Name = "txtWasteMitigationRemarks"
        Me.txtWasteMitigationRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtWasteMitigationRemarks.TabIndex = 32
        Me.txtWasteMitigationRemarks.Text = ""
        '
        'GroupBox69
        '
        Me.GroupBox69.Controls.Add(Me.Label169)
        Me.GroupBox69.Controls.Add(Me.txtInstituteRecyclingAndCompostingServicesWastePercentReduction)
        Me.GroupBox69.Controls.Add(Me.chkInstituteRecyclingAndCompostingServicesCheck)
        Me.GroupBox69.Controls.Add(Me.Label78)
        Me.GroupBox69.Location = New System.Drawing.Point(60, 74)
        Me.GroupBox69.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox69.Name = "GroupBox69"
        Me.GroupBox69.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox69.Size = New System.Drawing.Size(464, 112)
        Me.GroupBox69.TabIndex = 91
        Me.GroupBox69.TabStop = False
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Red
        Me.Label169.Location = New System.Drawing.Point(377, 35)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(61, 17)
        Me.Label169.TabIndex = 258
        Me.Label169.Text = "[SW-1]"
        '
        'txtInstituteRecyclingAndCompostingServicesWastePercentReduction
        '
        Me.txtInstituteRecyclingAndCompostingServicesWastePercentReduction.Location = New System.Drawing.Point(304, 68)
        Me.txtInstituteRecyclingAndCompostingServicesWastePercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtInstituteRecyclingAndCompostingServicesWastePercentReduction.Name = "txtInstituteRecyclingAndCompostingServicesWastePercentReduction"
        Me.txtInstituteRecyclingAndCompostingServicesWastePercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtInstituteRecyclingAndCompostingServicesWastePercentReduction.TabIndex = 87
        '
        'chkInstituteRecyclingAndCompostingServicesCheck
        '
        Me.chkInstituteRecyclingAndCompostingServicesCheck.AutoSize = True
        Me.chkInstituteRecyclingAndCompostingServicesCheck.Location = New System.Drawing.Point(27, 37)
        Me.chkInstituteRecyclingAndCompostingServicesCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkInstituteRecyclingAndCompostingServicesCheck.Name = "chkInstituteRecyclingAndCompostingServicesCheck"
        Me.chkInstituteRecyclingAndCompostingServicesCheck.Size = New System.Drawing.Size(281, 17)
        Me.chkInstituteRecyclingAndCompostingServicesCheck.TabIndex = 86
        Me.chkInstituteRecyclingAndCompostingServicesCheck.Text = "Institute Recycling and Composting Services"
        Me.chkInstituteRecyclingAndCompostingServicesCheck.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(48, 71)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(184, 13)
        Me.Label78.TabIndex = 86
        Me.Label78.Text = "% Reduction in waste disposed"
        '
        'ModuleReporting
        '
        Me.ModuleReporting.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleReporting.Controls.Add(Me.PictureBox1)
        Me.ModuleReporting.Controls.Add(Me.Button74)
        Me.ModuleReporting.Controls.Add(Me.cbxSeason)
        Me.ModuleReporting.Controls.Add(Me.btnRunReport)
        Me.ModuleReporting.Controls.Add(Me.Label124)
        Me.ModuleReporting.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModuleReporting.Location = New System.Drawing.Point(4, 24)
        Me.ModuleReporting.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleReporting.Name = "ModuleReporting"
        Me.ModuleReporting.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleReporting.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleReporting.TabIndex = 12
        Me.ModuleReporting.Text = "Reporting"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.CalEEMod.My.Resources.Resources.CalEEModLogoBIG_transparent_resized
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(16, 131)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(728, 543)
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.Orange
        Me.Button74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.Location = New System.Drawing.Point(913, 641)
        Me.Button74.Margin = New System.Windows.Forms.Padding(4)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(133, 33)
        Me.Button74.TabIndex = 73
        Me.Button74.Text = "<< Previous"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'cbxSeason
        '
        Me.cbxSeason.FormattingEnabled = True
        Me.cbxSeason.Location = New System.Drawing.Point(913, 272)
        Me.cbxSeason.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cbxSeason.Name = "cbxSeason"
        Me.cbxSeason.Size = New System.Drawing.Size(135, 21)
        Me.cbxSeason.TabIndex = 72
        '
        'btnRunReport
        '
        Me.btnRunReport.BackColor = System.Drawing.Color.OliveDrab
        Me.btnRunReport.ForeColor = System.Drawing.Color.White
        Me.btnRunReport.Location = New System.Drawing.Point(913, 313)
        Me.btnRunReport.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnRunReport.Name = "btnRunReport"
        Me.btnRunReport.Size = New System.Drawing.Size(137, 78)
        Me.btnRunReport.TabIndex = 70
        Me.btnRunReport.Text = "Recalculate All Emissions and Run Report"
        Me.btnRunReport.UseVisualStyleBackColor = False
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(13, 12)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(95, 18)
        Me.Label124.TabIndex = 69
        Me.Label124.Text = "Reporting"
        '
        'ModuleHelp
        '
        Me.ModuleHelp.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleHelp.Location = New System.Drawing.Point(4, 24)
        Me.ModuleHelp.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleHelp.Name = "ModuleHelp"
        Me.ModuleHelp.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleHelp.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleHelp.TabIndex = 13
        Me.ModuleHelp.Text = "Help"
        '
        'DataGridViewComboBoxColumn1
        '
        Me.DataGridViewComboBoxColumn1.HeaderText = "Land Use Type"
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        Me.DataGridViewComboBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn1.Width = 180
        '
        'DataGridViewComboBoxColumn2
        '
        Me.DataGridViewComboBoxColumn2.HeaderText = "Land Use Subtype"
        Me.DataGridViewComboBoxColumn2.Name = "DataGridViewComboBoxColumn2"
        Me.DataGridViewComboBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn2.Width = 280
        '
        'DataGridViewComboBoxColumn3
        '
        Me.DataGridViewComboBoxColumn3.HeaderText = "Size Metric"
        Me.DataGridViewComboBoxColumn3.Name = "DataGridViewComboBoxColumn3"
        Me.DataGridViewComboBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn3.Width = 190
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(87, 232)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(118, 13)
        Me.Label30.TabIndex = 86
        Me.Label30.Text = "Material Silt Content (%)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(87, 193)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(151, 13)
        Me.Label31.TabIndex = 85
        Me.Label31.Text = "Average Vehicle Weight (tons)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(87, 160)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(127, 13)
        Me.Label32.TabIndex = 84
        Me.Label32.Text = "Road Silt Roading (g/m2)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(87, 266)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(135, 13)
        Me.Label35.TabIndex = 87
        Me.Label35.Text = "Mean Vehicle Speed (mph)"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(265, 157)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(121, 20)
        Me.TextBox13.TabIndex = 83
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(265, 190)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(121, 20)
        Me.TextBox14.TabIndex = 82
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(265, 229)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(121, 20)
        Me.TextBox15.TabIndex = 81
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(265, 263)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(121, 20)
        Me.TextBox17.TabIndex = 80
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(265, 128)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(121, 20)
        Me.TextBox18.TabIndex = 79
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(87, 131)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(43, 13)
        Me.Label36.TabIndex = 78
        Me.Label36.Text = "% Pave"
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(929, 512)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(66, 23)
        Me.Button117.TabIndex = 71
        Me.Button117.Text = "Next >>"
        Me.Button117.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.RichTextBox20)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 541)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(1004, 72)
        Me.GroupBox24.TabIndex = 51
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Remarks"
        '
        'RichTextBox20
        '
        Me.RichTextBox20.Location = New System.Drawing.Point(5, 17)
        Me.RichTextBox20.Name = "RichTextBox20"
        Me.RichTextBox20.Size = New System.Drawing.Size(992, 46)
        Me.RichTextBox20.TabIndex = 32
        Me.RichTextBox20.Text = ""
        '
        'Button118
        '
        Me.Button118.Location = New System.Drawing.Point(844, 512)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(66, 23)
        Me.Button118.TabIndex = 70
        Me.Button118.Text = "< Previous"
    End Sub

End Class
