Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Me.Label75.Text = "Jobs/Job acre"
        '
        'chkIntegrateBelowMarketRateHousingCheck
        '
        Me.chkIntegrateBelowMarketRateHousingCheck.AutoSize = True
        Me.chkIntegrateBelowMarketRateHousingCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkIntegrateBelowMarketRateHousingCheck.Location = New System.Drawing.Point(20, 258)
        Me.chkIntegrateBelowMarketRateHousingCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIntegrateBelowMarketRateHousingCheck.Name = "chkIntegrateBelowMarketRateHousingCheck"
        Me.chkIntegrateBelowMarketRateHousingCheck.Size = New System.Drawing.Size(239, 17)
        Me.chkIntegrateBelowMarketRateHousingCheck.TabIndex = 110
        Me.chkIntegrateBelowMarketRateHousingCheck.Text = "Integrate Below Market Rate Housing"
        Me.chkIntegrateBelowMarketRateHousingCheck.UseVisualStyleBackColor = True
        '
        'txtIncreaseDensityJobPerAcre
        '
        Me.txtIncreaseDensityJobPerAcre.Location = New System.Drawing.Point(247, 51)
        Me.txtIncreaseDensityJobPerAcre.Margin = New System.Windows.Forms.Padding(4)
        Me.txtIncreaseDensityJobPerAcre.Name = "txtIncreaseDensityJobPerAcre"
        Me.txtIncreaseDensityJobPerAcre.Size = New System.Drawing.Size(96, 21)
        Me.txtIncreaseDensityJobPerAcre.TabIndex = 90
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label80.Location = New System.Drawing.Point(43, 231)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(200, 13)
        Me.Label80.TabIndex = 109
        Me.Label80.Text = "Distance to Transit Station (Miles)"
        '
        'chkIncreaseDiversityCheck
        '
        Me.chkIncreaseDiversityCheck.AutoSize = True
        Me.chkIncreaseDiversityCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkIncreaseDiversityCheck.Location = New System.Drawing.Point(20, 75)
        Me.chkIncreaseDiversityCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIncreaseDiversityCheck.Name = "chkIncreaseDiversityCheck"
        Me.chkIncreaseDiversityCheck.Size = New System.Drawing.Size(131, 17)
        Me.chkIncreaseDiversityCheck.TabIndex = 100
        Me.chkIncreaseDiversityCheck.Text = "Increase Diversity"
        Me.chkIncreaseDiversityCheck.UseVisualStyleBackColor = True
        '
        'txtIncreaseTransitAccessibilityDistance
        '
        Me.txtIncreaseTransitAccessibilityDistance.Location = New System.Drawing.Point(337, 228)
        Me.txtIncreaseTransitAccessibilityDistance.Margin = New System.Windows.Forms.Padding(4)
        Me.txtIncreaseTransitAccessibilityDistance.Name = "txtIncreaseTransitAccessibilityDistance"
        Me.txtIncreaseTransitAccessibilityDistance.Size = New System.Drawing.Size(96, 21)
        Me.txtIncreaseTransitAccessibilityDistance.TabIndex = 108
        '
        'chkImproveWalkabilityDesignCheck
        '
        Me.chkImproveWalkabilityDesignCheck.AutoSize = True
        Me.chkImproveWalkabilityDesignCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkImproveWalkabilityDesignCheck.Location = New System.Drawing.Point(20, 105)
        Me.chkImproveWalkabilityDesignCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkImproveWalkabilityDesignCheck.Name = "chkImproveWalkabilityDesignCheck"
        Me.chkImproveWalkabilityDesignCheck.Size = New System.Drawing.Size(184, 17)
        Me.chkImproveWalkabilityDesignCheck.TabIndex = 101
        Me.chkImproveWalkabilityDesignCheck.Text = "Improve Walkability Design"
        Me.chkImproveWalkabilityDesignCheck.UseVisualStyleBackColor = True
        '
        'chkIncreaseTransitAccessibilityCheck
        '
        Me.chkIncreaseTransitAccessibilityCheck.AutoSize = True
        Me.chkIncreaseTransitAccessibilityCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkIncreaseTransitAccessibilityCheck.Location = New System.Drawing.Point(20, 206)
        Me.chkIncreaseTransitAccessibilityCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIncreaseTransitAccessibilityCheck.Name = "chkIncreaseTransitAccessibilityCheck"
        Me.chkIncreaseTransitAccessibilityCheck.Size = New System.Drawing.Size(192, 17)
        Me.chkIncreaseTransitAccessibilityCheck.TabIndex = 107
        Me.chkIncreaseTransitAccessibilityCheck.Text = "Increase Transit Accessibility"
        Me.chkIncreaseTransitAccessibilityCheck.UseVisualStyleBackColor = True
        '
        'txtImproveWalkabilityDesignIntersections
        '
        Me.txtImproveWalkabilityDesignIntersections.Location = New System.Drawing.Point(337, 122)
        Me.txtImproveWalkabilityDesignIntersections.Margin = New System.Windows.Forms.Padding(4)
        Me.txtImproveWalkabilityDesignIntersections.Name = "txtImproveWalkabilityDesignIntersections"
        Me.txtImproveWalkabilityDesignIntersections.Size = New System.Drawing.Size(96, 21)
        Me.txtImproveWalkabilityDesignIntersections.TabIndex = 102
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label76.Location = New System.Drawing.Point(43, 128)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(159, 13)
        Me.Label76.TabIndex = 103
        Me.Label76.Text = "Intersections/Square Miles"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label77.Location = New System.Drawing.Point(42, 179)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(208, 13)
        Me.Label77.TabIndex = 106
        Me.Label77.Text = "Distance to Dwntwn/Job Ctr (Miles)"
        '
        'chkImproveDestinationAccessibilityCheck
        '
        Me.chkImproveDestinationAccessibilityCheck.AutoSize = True
        Me.chkImproveDestinationAccessibilityCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkImproveDestinationAccessibilityCheck.Location = New System.Drawing.Point(20, 155)
        Me.chkImproveDestinationAccessibilityCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkImproveDestinationAccessibilityCheck.Name = "chkImproveDestinationAccessibilityCheck"
        Me.chkImproveDestinationAccessibilityCheck.Size = New System.Drawing.Size(216, 17)
        Me.chkImproveDestinationAccessibilityCheck.TabIndex = 104
        Me.chkImproveDestinationAccessibilityCheck.Text = "Improve Destination Accessibility"
        Me.chkImproveDestinationAccessibilityCheck.UseVisualStyleBackColor = True
        '
        'txtImproveDestinationAccessibilityDistance
        '
        Me.txtImproveDestinationAccessibilityDistance.Location = New System.Drawing.Point(337, 173)
        Me.txtImproveDestinationAccessibilityDistance.Margin = New System.Windows.Forms.Padding(4)
        Me.txtImproveDestinationAccessibilityDistance.Name = "txtImproveDestinationAccessibilityDistance"
        Me.txtImproveDestinationAccessibilityDistance.Size = New System.Drawing.Size(96, 21)
        Me.txtImproveDestinationAccessibilityDistance.TabIndex = 105
        '
        'txtLevelImplementationAdjustment
        '
        Me.txtLevelImplementationAdjustment.Location = New System.Drawing.Point(1030, 436)
        Me.txtLevelImplementationAdjustment.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLevelImplementationAdjustment.Name = "txtLevelImplementationAdjustment"
        Me.txtLevelImplementationAdjustment.Size = New System.Drawing.Size(96, 21)
        Me.txtLevelImplementationAdjustment.TabIndex = 146
        Me.txtLevelImplementationAdjustment.Visible = False
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.Label151)
        Me.GroupBox49.Controls.Add(Me.Label150)
        Me.GroupBox49.Controls.Add(Me.Label149)
        Me.GroupBox49.Controls.Add(Me.txtUnbundleParkingCostCost)
        Me.GroupBox49.Controls.Add(Me.Label87)
        Me.GroupBox49.Controls.Add(Me.txtOnStreetMarketPricingPricePercentIncrease)
        Me.GroupBox49.Controls.Add(Me.chkOnStreetMarketPricingCheck)
        Me.GroupBox49.Controls.Add(Me.Label84)
        Me.GroupBox49.Controls.Add(Me.Label85)
        Me.GroupBox49.Controls.Add(Me.txtLimitParkingSupplySpacePercentReduction)
        Me.GroupBox49.Controls.Add(Me.chkUnbundleParkingCostCheck)
        Me.GroupBox49.Controls.Add(Me.chkLimitParkingSupplyCheck)
        Me.GroupBox49.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox49.Location = New System.Drawing.Point(652, 52)
        Me.GroupBox49.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox49.Size = New System.Drawing.Size(405, 209)
        Me.GroupBox49.TabIndex = 120
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Parking Policy/Pricing"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Red
        Me.Label151.Location = New System.Drawing.Point(260, 146)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(64, 17)
        Me.Label151.TabIndex = 245
        Me.Label151.Text = "[PDT-3]"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Red
        Me.Label150.Location = New System.Drawing.Point(260, 84)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(64, 17)
        Me.Label150.TabIndex = 244
        Me.Label150.Text = "[PDT-2]"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Red
        Me.Label149.Location = New System.Drawing.Point(260, 22)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(64, 17)
        Me.Label149.TabIndex = 243
        Me.Label149.Text = "[PDT-1]"
        '
        'txtUnbundleParkingCostCost
        '
        Me.txtUnbundleParkingCostCost.Location = New System.Drawing.Point(264, 107)
        Me.txtUnbundleParkingCostCost.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUnbundleParkingCostCost.Name = "txtUnbundleParkingCostCost"
        Me.txtUnbundleParkingCostCost.Size = New System.Drawing.Size(96, 21)
        Me.txtUnbundleParkingCostCost.TabIndex = 148
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label87.Location = New System.Drawing.Point(41, 172)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(119, 13)
        Me.Label87.TabIndex = 126
        Me.Label87.Text = "% Increase in Price"
        '
        'txtOnStreetMarketPricingPricePercentIncrease
        '
        Me.txtOnStreetMarketPricingPricePercentIncrease.Location = New System.Drawing.Point(264, 169)
        Me.txtOnStreetMarketPricingPricePercentIncrease.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOnStreetMarketPricingPricePercentIncrease.Name = "txtOnStreetMarketPricingPricePercentIncrease"
        Me.txtOnStreetMarketPricingPricePercentIncrease.Size = New System.Drawing.Size(96, 21)
        Me.txtOnStreetMarketPricingPricePercentIncrease.TabIndex = 124
        '
        'chkOnStreetMarketPricingCheck
        '
        Me.chkOnStreetMarketPricingCheck.AutoSize = True
        Me.chkOnStreetMarketPricingCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkOnStreetMarketPricingCheck.Location = New System.Drawing.Point(20, 148)
        Me.chkOnStreetMarketPricingCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkOnStreetMarketPricingCheck.Name = "chkOnStreetMarketPricingCheck"
        Me.chkOnStreetMarketPricingCheck.Size = New System.Drawing.Size(167, 17)
        Me.chkOnStreetMarketPricingCheck.TabIndex = 123
        Me.chkOnStreetMarketPricingCheck.Text = "On-Street Market Pricing"
        Me.chkOnStreetMarketPricingCheck.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label84.Location = New System.Drawing.Point(41, 111)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(149, 13)
        Me.Label84.TabIndex = 122
        Me.Label84.Text = "Monthly Parking Cost ($)"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label85.Location = New System.Drawing.Point(41, 49)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(138, 13)
        Me.Label85.TabIndex = 121
        Me.Label85.Text = "% Reduction in Spaces"
        '
        'txtLimitParkingSupplySpacePercentReduction
        '
        Me.txtLimitParkingSupplySpacePercentReduction.Location = New System.Drawing.Point(264, 46)
        Me.txtLimitParkingSupplySpacePercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLimitParkingSupplySpacePercentReduction.Name = "txtLimitParkingSupplySpacePercentReduction"
        Me.txtLimitParkingSupplySpacePercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtLimitParkingSupplySpacePercentReduction.TabIndex = 120
        '
        'chkUnbundleParkingCostCheck
        '
        Me.chkUnbundleParkingCostCheck.AutoSize = True
        Me.chkUnbundleParkingCostCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkUnbundleParkingCostCheck.Location = New System.Drawing.Point(20, 86)
        Me.chkUnbundleParkingCostCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUnbundleParkingCostCheck.Name = "chkUnbundleParkingCostCheck"
        Me.chkUnbundleParkingCostCheck.Size = New System.Drawing.Size(162, 17)
        Me.chkUnbundleParkingCostCheck.TabIndex = 119
        Me.chkUnbundleParkingCostCheck.Text = "Unbundle Parking Costs"
        Me.chkUnbundleParkingCostCheck.UseVisualStyleBackColor = True
        '
        'chkLimitParkingSupplyCheck
        '
        Me.chkLimitParkingSupplyCheck.AutoSize = True
        Me.chkLimitParkingSupplyCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkLimitParkingSupplyCheck.Location = New System.Drawing.Point(20, 25)
        Me.chkLimitParkingSupplyCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkLimitParkingSupplyCheck.Name = "chkLimitParkingSupplyCheck"
        Me.chkLimitParkingSupplyCheck.Size = New System.Drawing.Size(143, 17)
        Me.chkLimitParkingSupplyCheck.TabIndex = 71
        Me.chkLimitParkingSupplyCheck.Text = "Limit Parking Supply"
        Me.chkLimitParkingSupplyCheck.UseVisualStyleBackColor = True
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.Label148)
        Me.GroupBox48.Controls.Add(Me.Label147)
        Me.GroupBox48.Controls.Add(Me.Label146)
        Me.GroupBox48.Controls.Add(Me.txtImplementNEVNetworkNumber)
        Me.GroupBox48.Controls.Add(Me.txtDefaultPedestrianNetworkPercentReduction)
        Me.GroupBox48.Controls.Add(Me.txtDefaultProvideTrafficCalmingMeasuresPercentReduction)
        Me.GroupBox48.Controls.Add(Me.cbxProvideTrafficCalmingMeasuresPercentIntersection)
        Me.GroupBox48.Controls.Add(Me.cbxProvideTrafficCalmingMeasuresPercentStreet)
        Me.GroupBox48.Controls.Add(Me.cbxImprovePedestrianNetworkSelection)
        Me.GroupBox48.Controls.Add(Me.txtProvideTrafficCalmingMeasuresPercentReduction)
        Me.GroupBox48.Controls.Add(Me.chkImplementNEVNetworkCheck)
        Me.GroupBox48.Controls.Add(Me.Label83)
        Me.GroupBox48.Controls.Add(Me.txtPedestrianNetworkPercentReduction)
        Me.GroupBox48.Controls.Add(Me.Label82)
        Me.GroupBox48.Controls.Add(Me.chkProvideTrafficCalmingMeasuresCheck)
        Me.GroupBox48.Controls.Add(Me.chkImprovePedestrianNetworkCheck)
        Me.GroupBox48.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox48.Location = New System.Drawing.Point(27, 370)
        Me.GroupBox48.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox48.Size = New System.Drawing.Size(605, 186)
        Me.GroupBox48.TabIndex = 113
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Neighborhood Enhancements"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Red
        Me.Label148.Location = New System.Drawing.Point(284, 53)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(66, 17)
        Me.Label148.TabIndex = 242
        Me.Label148.Text = "[SDT-2]"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Red
        Me.Label147.Location = New System.Drawing.Point(220, 143)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(66, 17)
        Me.Label147.TabIndex = 241
        Me.Label147.Text = "[SDT-3]"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Red
        Me.Label146.Location = New System.Drawing.Point(243, 23)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(66, 17)
        Me.Label146.TabIndex = 240
        Me.Label146.Text = "[SDT-1]"
        '
        'txtImplementNEVNetworkNumber
        '
        Me.txtImplementNEVNetworkNumber.Location = New System.Drawing.Point(375, 155)
        Me.txtImplementNEVNetworkNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.txtImplementNEVNetworkNumber.Name = "txtImplementNEVNetworkNumber"
        Me.txtImplementNEVNetworkNumber.Size = New System.Drawing.Size(96, 21)
        Me.txtImplementNEVNetworkNumber.TabIndex = 146
        Me.txtImplementNEVNetworkNumber.Visible = False
        '
        'txtDefaultPedestrianNetworkPercentReduction
        '
        Me.txtDefaultPedestrianNetworkPercentReduction.Location = New System.Drawing.Point(471, 51)
        Me.txtDefaultPedestrianNetworkPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultPedestrianNetworkPercentReduction.Name = "txtDefaultPedestrianNetworkPercentReduction"
        Me.txtDefaultPedestrianNetworkPercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultPedestrianNetworkPercentReduction.TabIndex = 144
        Me.txtDefaultPedestrianNetworkPercentReduction.Visible = False
        '
        'txtDefaultProvideTrafficCalmingMeasuresPercentReduction
        '
        Me.txtDefaultProvideTrafficCalmingMeasuresPercentReduction.Location = New System.Drawing.Point(366, 148)
        Me.txtDefaultProvideTrafficCalmingMeasuresPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultProvideTrafficCalmingMeasuresPercentReduction.Name = "txtDefaultProvideTrafficCalmingMeasuresPercentReduction"
        Me.txtDefaultProvideTrafficCalmingMeasuresPercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultProvideTrafficCalmingMeasuresPercentReduction.TabIndex = 145
        Me.txtDefaultProvideTrafficCalmingMeasuresPercentReduction.Visible = False
        '
        'cbxProvideTrafficCalmingMeasuresPercentIntersection
        '
        Me.cbxProvideTrafficCalmingMeasuresPercentIntersection.FormattingEnabled = True
        Me.cbxProvideTrafficCalmingMeasuresPercentIntersection.Location = New System.Drawing.Point(320, 111)
        Me.cbxProvideTrafficCalmingMeasuresPercentIntersection.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxProvideTrafficCalmingMeasuresPercentIntersection.Name = "cbxProvideTrafficCalmingMeasuresPercentIntersection"
        Me.cbxProvideTrafficCalmingMeasuresPercentIntersection.Size = New System.Drawing.Size(96, 21)
        Me.cbxProvideTrafficCalmingMeasuresPercentIntersection.TabIndex = 141
        '
        'cbxProvideTrafficCalmingMeasuresPercentStreet
        '
        Me.cbxProvideTrafficCalmingMeasuresPercentStreet.FormattingEnabled = True
        Me.cbxProvideTrafficCalmingMeasuresPercentStreet.Location = New System.Drawing.Point(320, 82)
        Me.cbxProvideTrafficCalmingMeasuresPercentStreet.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxProvideTrafficCalmingMeasuresPercentStreet.Name = "cbxProvideTrafficCalmingMeasuresPercentStreet"
        Me.cbxProvideTrafficCalmingMeasuresPercentStreet.Size = New System.Drawing.Size(96, 21)
        Me.cbxProvideTrafficCalmingMeasuresPercentStreet.TabIndex = 140
        '
        'cbxImprovePedestrianNetworkSelection
        '
        Me.cbxImprovePedestrianNetworkSelection.FormattingEnabled = True
        Me.cbxImprovePedestrianNetworkSelection.Location = New System.Drawing.Point(326, 20)
        Me.cbxImprovePedestrianNetworkSelection.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxImprovePedestrianNetworkSelection.Name = "cbxImprovePedestrianNetworkSelection"
        Me.cbxImprovePedestrianNetworkSelection.Size = New System.Drawing.Size(263, 21)
        Me.cbxImprovePedestrianNetworkSelection.TabIndex = 138
        '
        'txtProvideTrafficCalmingMeasuresPercentReduction
        '
        Me.txtProvideTrafficCalmingMeasuresPercentReduction.Location = New System.Drawing.Point(358, 141)
        Me.txtProvideTrafficCalmingMeasuresPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtProvideTrafficCalmingMeasuresPercentReduction.Name = "txtProvideTrafficCalmingMeasuresPercentReduction"
        Me.txtProvideTrafficCalmingMeasuresPercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtProvideTrafficCalmingMeasuresPercentReduction.TabIndex = 123
        Me.txtProvideTrafficCalmingMeasuresPercentReduction.Visible = False
        '
        'chkImplementNEVNetworkCheck
        '
        Me.chkImplementNEVNetworkCheck.AutoSize = True
        Me.chkImplementNEVNetworkCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkImplementNEVNetworkCheck.Location = New System.Drawing.Point(20, 145)
        Me.chkImplementNEVNetworkCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkImplementNEVNetworkCheck.Name = "chkImplementNEVNetworkCheck"
        Me.chkImplementNEVNetworkCheck.Size = New System.Drawing.Size(166, 17)
        Me.chkImplementNEVNetworkCheck.TabIndex = 119
        Me.chkImplementNEVNetworkCheck.Text = "Implement NEV Network"
        Me.chkImplementNEVNetworkCheck.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label83.Location = New System.Drawing.Point(41, 114)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(206, 13)
        Me.Label83.TabIndex = 117
        Me.Label83.Text = "% Intersections with Improvement"
        '
        'txtPedestrianNetworkPercentReduction
        '
        Me.txtPedestrianNetworkPercentReduction.Location = New System.Drawing.Point(367, 51)
        Me.txtPedestrianNetworkPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPedestrianNetworkPercentReduction.Name = "txtPedestrianNetworkPercentReduction"
        Me.txtPedestrianNetworkPercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtPedestrianNetworkPercentReduction.TabIndex = 121
        Me.txtPedestrianNetworkPercentReduction.Visible = False
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label82.Location = New System.Drawing.Point(41, 86)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(173, 13)
        Me.Label82.TabIndex = 114
        Me.Label82.Text = "% Streets with Improvement"
        '
        'chkProvideTrafficCalmingMeasuresCheck
        '
        Me.chkProvideTrafficCalmingMeasuresCheck.AutoSize = True
        Me.chkProvideTrafficCalmingMeasuresCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkProvideTrafficCalmingMeasuresCheck.Location = New System.Drawing.Point(20, 55)
        Me.chkProvideTrafficCalmingMeasuresCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkProvideTrafficCalmingMeasuresCheck.Name = "chkProvideTrafficCalmingMeasuresCheck"
        Me.chkProvideTrafficCalmingMeasuresCheck.Size = New System.Drawing.Size(218, 17)
        Me.chkProvideTrafficCalmingMeasuresCheck.TabIndex = 115
        Me.chkProvideTrafficCalmingMeasuresCheck.Text = "Provide Traffic Calming Measures"
        Me.chkProvideTrafficCalmingMeasuresCheck.UseVisualStyleBackColor = True
        '
        'chkImprovePedestrianNetworkCheck
        '
        Me.chkImprovePedestrianNetworkCheck.AutoSize = True
        Me.chkImprovePedestrianNetworkCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkImprovePedestrianNetworkCheck.Location = New System.Drawing.Point(20, 25)
        Me.chkImprovePedestrianNetworkCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkImprovePedestrianNetworkCheck.Name = "chkImprovePedestrianNetworkCheck"
        Me.chkImprovePedestrianNetworkCheck.Size = New System.Drawing.Size(190, 17)
        Me.chkImprovePedestrianNetworkCheck.TabIndex = 71
        Me.chkImprovePedestrianNetworkCheck.Text = "Improve Pedestrian Network"
        Me.chkImprovePedestrianNetworkCheck.UseVisualStyleBackColor = True
        '
        'Button151
        '
        Me.Button151.BackColor = System.Drawing.Color.Orange
        Me.Button151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button151.Location = New System.Drawing.Point(1050, 530)
        Me.Button151.Margin = New System.Windows.Forms.Padding(4)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(133, 33)
        Me.Button151.TabIndex = 73
        Me.Button151.Text = "Next >>"
        Me.Button151.UseVisualStyleBackColor = False
        '
        'Button152
        '
        Me.Button152.BackColor = System.Drawing.Color.Orange
        Me.Button152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button152.Location = New System.Drawing.Point(900, 530)
        Me.Button152.Margin = New System.Windows.Forms.Padding(4)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(133, 33)
        Me.Button152.TabIndex = 72
        Me.Button152.Text = "<< Previous"
        Me.Button152.UseVisualStyleBackColor = False
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.txtLandUseMitigationRemarks)
        Me.GroupBox37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox37.Location = New System.Drawing.Point(10, 560)
        Me.GroupBox37.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox37.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox37.TabIndex = 58
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Remarks"
        '
        'txtLandUseMitigationRemarks
        '
        Me.txtLandUseMitigationRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtLandUseMitigationRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLandUseMitigationRemarks.Name = "txtLandUseMitigationRemarks"
        Me.txtLandUseMitigationRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtLandUseMitigationRemarks.TabIndex = 32
        Me.txtLandUseMitigationRemarks.Text = ""
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(27, 25)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(91, 13)
        Me.Label90.TabIndex = 132
        Me.Label90.Text = "Project Setting"
        '
        'SubModuleCommuteMitigation
        '
        Me.SubModuleCommuteMitigation.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleCommuteMitigation.Controls.Add(Me.Button89)
        Me.SubModuleCommuteMitigation.Controls.Add(Me.Label106)
        Me.SubModuleCommuteMitigation.Controls.Add(Me.Label134)
        Me.SubModuleCommuteMitigation.Controls.Add(Me.GroupBox70)
        Me.SubModuleCommuteMitigation.Controls.Add(Me.GroupBox53)
        Me.SubModuleCommuteMitigation.Controls.Add(Me.Button160)
        Me.SubModuleCommuteMitigation.Controls.Add(Me.Button163)
        Me.SubModuleCommuteMitigation.Controls.Add(Me.GroupBox38)
        Me.SubModuleCommuteMitigation.Location = New System.Drawing.Point(4, 22)
        Me.SubModuleCommuteMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleCommuteMitigation.Name = "SubModuleCommuteMitigation"
        Me.SubModuleCommuteMitigation.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleCommuteMitigation.Size = New System.Drawing.Size(1232, 774)
        Me.SubModuleCommuteMitigation.TabIndex = 4
        Me.SubModuleCommuteMitigation.Text = "Commute"
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button89.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button89.Location = New System.Drawing.Point(748, 530)
        Me.Button89.Margin = New System.Windows.Forms.Padding(4)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(125, 32)
        Me.Button89.TabIndex = 235
        Me.Button89.Text = "Import csv"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label106.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label106.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Firebrick
        Me.Label106.Location = New System.Drawing.Point(524, 457)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(450, 15)
        Me.Label106.TabIndex = 224
        Me.Label106.Text = """Remarks"" box should contain percent reduction justification."
        '
        'Label134
        '
        Me.Label134.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label134.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Firebrick
        Me.Label134.Location = New System.Drawing.Point(518, 441)
        Me.Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label134.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(450, 15)
        Me.Label134.TabIndex = 223
        Me.Label134.Text = "*The mitigation should be applicable to land use project evaluated."
        '
        'GroupBox70
        '
        Me.GroupBox70.Controls.Add(Me.Label159)
        Me.GroupBox70.Controls.Add(Me.chkImplementSchoolBusProgramCheck)
        Me.GroupBox70.Controls.Add(Me.Label117)
        Me.GroupBox70.Controls.Add(Me.txtImplementSchoolBusProgramPercentFamilyUsing)
        Me.GroupBox70.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox70.Location = New System.Drawing.Point(15, 420)
        Me.GroupBox70.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox70.Name = "GroupBox70"
        Me.GroupBox70.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox70.Size = New System.Drawing.Size(401, 110)
        Me.GroupBox70.TabIndex = 218
        Me.GroupBox70.TabStop = False
        Me.GroupBox70.Text = "School Trip"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.Red
        Me.Label159.Location = New System.Drawing.Point(307, 35)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(73, 17)
        Me.Label159.TabIndex = 252
        Me.Label159.Text = "[TRT-13]"
        '
        'chkImplementSchoolBusProgramCheck
        '
        Me.chkImplementSchoolBusProgramCheck.AutoSize = True
        Me.chkImplementSchoolBusProgramCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkImplementSchoolBusProgramCheck.Location = New System.Drawing.Point(27, 37)
        Me.chkImplementSchoolBusProgramCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkImplementSchoolBusProgramCheck.Name = "chkImplementSchoolBusProgramCheck"
        Me.chkImplementSchoolBusProgramCheck.Size = New System.Drawing.Size(208, 17)
        Me.chkImplementSchoolBusProgramCheck.TabIndex = 178
        Me.chkImplementSchoolBusProgramCheck.Text = "Implement School Bus Program"
        Me.chkImplementSchoolBusProgramCheck.UseVisualStyleBackColor = True
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label117.Location = New System.Drawing.Point(48, 71)
        Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(92, 13)
        Me.Label117.TabIndex = 180
        Me.Label117.Text = "% family using"
        '
        'txtImplementSchoolBusProgramPercentFamilyUsing
        '
        Me.txtImplementSchoolBusProgramPercentFamilyUsing.Location = New System.Drawing.Point(245, 68)
        Me.txtImplementSchoolBusProgramPercentFamilyUsing.Margin = New System.Windows.Forms.Padding(4)
        Me.txtImplementSchoolBusProgramPercentFamilyUsing.Name = "txtImplementSchoolBusProgramPercentFamilyUsing"
        Me.txtImplementSchoolBusProgramPercentFamilyUsing.Size = New System.Drawing.Size(96, 21)
        Me.txtImplementSchoolBusProgramPercentFamilyUsing.TabIndex = 179
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.Label163)
        Me.GroupBox53.Controls.Add(Me.Label162)
        Me.GroupBox53.Controls.Add(Me.Label161)
        Me.GroupBox53.Controls.Add(Me.Label160)
        Me.GroupBox53.Controls.Add(Me.Label158)
        Me.GroupBox53.Controls.Add(Me.Label157)
        Me.GroupBox53.Controls.Add(Me.Label156)
        Me.GroupBox53.Controls.Add(Me.Label155)
        Me.GroupBox53.Controls.Add(Me.Label55)
        Me.GroupBox53.Controls.Add(Me.chkImplementTripReductionProgramCheck)
        Me.GroupBox53.Controls.Add(Me.txtDefaultProvideRideSharingProgramPercentReduction)
        Me.GroupBox53.Controls.Add(Me.txtImplementTripReductionProgramPercentEmployee)
        Me.GroupBox53.Controls.Add(Me.txtDefaultEmployeeVanpoolPercentModeShare)
        Me.GroupBox53.Controls.Add(Me.txtDefaultCommuteProjectSetting)
        Me.GroupBox53.Controls.Add(Me.txtProvideRideSharingProgramPercentReduction)
        Me.GroupBox53.Controls.Add(Me.txtCommuteProjectSetting)
        Me.GroupBox53.Controls.Add(Me.txtDefaultEncourageTelecommutingPercentEmployee1_5daysPR)
        Me.GroupBox53.Controls.Add(Me.Label96)
        Me.GroupBox53.Controls.Add(Me.txtDefaultEncourageTelecommutingPercentEmployee4_40PR)
        Me.GroupBox53.Controls.Add(Me.Label116)
        Me.GroupBox53.Controls.Add(Me.Label95)
        Me.GroupBox53.Controls.Add(Me.txtProvideRideSharingProgramPercentEmployee)
        Me.GroupBox53.Controls.Add(Me.txtDefaultEncourageTelecommutingPercentEmployee9_80PR)
        Me.GroupBox53.Controls.Add(Me.chkProvideRideSharingProgramCheck)
        Me.GroupBox53.Controls.Add(Me.txtImplementTripReductionProgramPercentReduction)
        Me.GroupBox53.Controls.Add(Me.Label115)
        Me.GroupBox53.Controls.Add(Me.txtDefaultWorkplaceParkingChargePercentReduction)
        Me.GroupBox53.Controls.Add(Me.txtEmployeeVanpoolPercentEmployee)
        Me.GroupBox53.Controls.Add(Me.cbxImplementTripReductionProgramType)
        Me.GroupBox53.Controls.Add(Me.txtEmployeeVanpoolPercentModeShare)
        Me.GroupBox53.Controls.Add(Me.cbxEncourageTelecommutingPercentEmployee1_5days)
        Me.GroupBox53.Controls.Add(Me.txtDefaultImplementEmployeeParkingCashOutPercentReduction)
        Me.GroupBox53.Controls.Add(Me.chkEmployeeVanpoolCheck)
        Me.GroupBox53.Controls.Add(Me.cbxEncourageTelecommutingPercentEmployee4_40)
        Me.GroupBox53.Controls.Add(Me.Label113)
        Me.GroupBox53.Controls.Add(Me.txtDefaultImplementTripReductionProgramPercentReduction)
        Me.GroupBox53.Controls.Add(Me.txtMarketCommuteTripReductionOptionPercentEmployee)
        Me.GroupBox53.Controls.Add(Me.cbxEncourageTelecommutingPercentEmployee9_80)
        Me.GroupBox53.Controls.Add(Me.chkMarketCommuteTripReductionOptionCheck)
        Me.GroupBox53.Controls.Add(Me.txtDefaultTransitSubsidyDailySubsidyPercentReduction)
        Me.GroupBox53.Controls.Add(Me.chkTransitSubsidyCheck)
        Me.GroupBox53.Controls.Add(Me.txtTransitSubsidyPercentEmployee)
        Me.GroupBox53.Controls.Add(Me.txtEncourageTelecommutingPercentEmployee1_5daysPR)
        Me.GroupBox53.Controls.Add(Me.Label97)
        Me.GroupBox53.Controls.Add(Me.txtEncourageTelecommutingPercentEmployee4_40PR)
        Me.GroupBox53.Controls.Add(Me.Label98)
        Me.GroupBox53.Controls.Add(Me.txtEncourageTelecommutingPercentEmployee9_80PR)
        Me.GroupBox53.Controls.Add(Me.chkImplementEmployeeParkingCashOutCheck)
        Me.GroupBox53.Controls.Add(Me.txtImplementEmployeeParkingCashOutPercentEmployee)
        Me.GroupBox53.Controls.Add(Me.cbxWorkplaceParkingChargeCost)
        Me.GroupBox53.Controls.Add(Me.Label99)
        Me.GroupBox53.Controls.Add(Me.cbxTransitSubsidyDailySubsidyAmount)
        Me.GroupBox53.Controls.Add(Me.chkWorkplaceParkingChargeCheck)
        Me.GroupBox53.Controls.Add(Me.txtWorkplaceParkingChargePercentEmployee)
        Me.GroupBox53.Controls.Add(Me.Label100)
        Me.GroupBox53.Controls.Add(Me.Label101)
        Me.GroupBox53.Controls.Add(Me.txtTransitSubsidyDailySubsidyPercentReduction)
        Me.GroupBox53.Controls.Add(Me.txtImplementEmployeeParkingCashOutPercentReduction)
        Me.GroupBox53.Controls.Add(Me.txtWorkplaceParkingChargePercentReduction)
        Me.GroupBox53.Controls.Add(Me.chkEncourageTelecommutingCheck)
        Me.GroupBox53.Controls.Add(Me.Label110)
        Me.GroupBox53.Controls.Add(Me.Label111)
        Me.GroupBox53.Controls.Add(Me.Label112)
        Me.GroupBox53.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox53.Location = New System.Drawing.Point(15, 5)
        Me.GroupBox53.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox53.Size = New System.Drawing.Size(1170, 407)
        Me.GroupBox53.TabIndex = 217
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Commute Trip"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Red
        Me.Label163.Location = New System.Drawing.Point(814, 321)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(64, 17)
        Me.Label163.TabIndex = 256
        Me.Label163.Text = "[TRT-3]"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Red
        Me.Label162.Location = New System.Drawing.Point(814, 230)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(73, 17)
        Me.Label162.TabIndex = 255
        Me.Label162.Text = "[TRT-11]"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Red
        Me.Label161.Location = New System.Drawing.Point(814, 167)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(64, 17)
        Me.Label161.TabIndex = 254
        Me.Label161.Text = "[TRT-7]"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Red
        Me.Label160.Location = New System.Drawing.Point(955, 39)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(64, 17)
        Me.Label160.TabIndex = 253
        Me.Label160.Text = "[TRT-6]"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.Red
        Me.Label158.Location = New System.Drawing.Point(316, 297)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(73, 17)
        Me.Label158.TabIndex = 251
        Me.Label158.Text = "[TRT-14]"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.Red
        Me.Label157.Location = New System.Drawing.Point(358, 230)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(73, 17)
        Me.Label157.TabIndex = 250
        Me.Label157.Text = "[TRT-15]"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Red
        Me.Label156.Location = New System.Drawing.Point(316, 139)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(64, 17)
        Me.Label156.TabIndex = 249
        Me.Label156.Text = "[TRT-4]"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Red
        Me.Label155.Location = New System.Drawing.Point(316, 39)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(118, 17)
        Me.Label155.TabIndex = 248
        Me.Label155.Text = "[TRT-1, TRT-2]"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label55.Location = New System.Drawing.Point(527, 295)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(140, 13)
        Me.Label55.TabIndex = 217
        Me.Label55.Text = "% vanpool mode share"
        '
        'chkImplementTripReductionProgramCheck
        '
        Me.chkImplementTripReductionProgramCheck.AutoSize = True
        Me.chkImplementTripReductionProgramCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkImplementTripReductionProgramCheck.Location = New System.Drawing.Point(38, 39)
        Me.chkImplementTripReductionProgramCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkImplementTripReductionProgramCheck.Name = "chkImplementTripReductionProgramCheck"
        Me.chkImplementTripReductionProgramCheck.Size = New System.Drawing.Size(227, 17)
        Me.chkImplementTripReductionProgramCheck.TabIndex = 145
        Me.chkImplementTripReductionProgramCheck.Text = "Implement Trip Reduction Program"
        Me.chkImplementTripReductionProgramCheck.UseVisualStyleBackColor = True
        '
        'txtDefaultProvideRideSharingProgramPercentReduction
        '
        Me.txtDefaultProvideRideSharingProgramPercentReduction.Location = New System.Drawing.Point(883, 372)
        Me.txtDefaultProvideRideSharingProgramPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultProvideRideSharingProgramPercentReduction.Name = "txtDefaultProvideRideSharingProgramPercentReduction"
        Me.txtDefaultProvideRideSharingProgramPercentReduction.Size = New System.Drawing.Size(96, 21)
        Me.txtDefaultProvideRideSharingProgramPercentReduction.TabIndex = 216
    End Sub

End Class
