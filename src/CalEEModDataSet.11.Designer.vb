Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class tblLandUseMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblLandUseMitigationRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvideBRTSystemPercentBRTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvideBRTSystemPercentBRT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpandTransitNetworkCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpandTransitNetworkCheck
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpandTransitNetworkTransitCoveragePercentIncreaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpandTransitNetworkTransitCoveragePercentIncrease
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ElasticityRespectToServiceCoverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElasticityRespectToServiceCoverage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncreaseTransitFrequencyCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncreaseTransitFrequencyCheck
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncreaseTransitFrequencyImplementationLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncreaseTransitFrequencyImplementationLevel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LevelImplementationAdjustmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLevelImplementationAdjustment
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncreaseTransitFrequencyHeadwaysPercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncreaseTransitFrequencyHeadwaysPercentReduction
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ElasticityRespectToIncreasedTrasitFreqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElasticityRespectToIncreasedTrasitFreq
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As tblLandUseMitigationRow
            Get
                Return CType(Me.Rows(index),tblLandUseMitigationRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblLandUseMitigationRow(ByVal row As tblLandUseMitigationRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblLandUseMitigationRow( _
                    ByVal ProjectSetting As String,  _
                    ByVal Mode As Double,  _
                    ByVal IncreaseDensityCheck As Boolean,  _
                    ByVal IncreaseDensityDUPerAcre As Double,  _
                    ByVal IncreaseDensityJobPerAcre As Double,  _
                    ByVal IncreaseDiversityCheck As Boolean,  _
                    ByVal IncreaseDiversityNumber As Double,  _
                    ByVal ImproveWalkabilityDesignCheck As Boolean,  _
                    ByVal ImproveWalkabilityDesignIntersections As Double,  _
                    ByVal ImproveDestinationAccessibilityCheck As Boolean,  _
                    ByVal ImproveDestinationAccessibilityDistance As Double,  _
                    ByVal IncreaseTransitAccessibilityCheck As Boolean,  _
                    ByVal IncreaseTransitAccessibilityDistance As Double,  _
                    ByVal IntegrateBelowMarketRateHousingCheck As Boolean,  _
                    ByVal IntegrateBelowMarketRateHousingDU As Double,  _
                    ByVal ImprovePedestrianNetworkCheck As Boolean,  _
                    ByVal ImprovePedestrianNetworkSelection As String,  _
                    ByVal PedestrianNetworkPercentReduction As Double,  _
                    ByVal ProvideTrafficCalmingMeasuresCheck As Boolean,  _
                    ByVal ProvideTrafficCalmingMeasuresPercentStreet As Double,  _
                    ByVal ProvideTrafficCalmingMeasuresPercentIntersection As Double,  _
                    ByVal ProvideTrafficCalmingMeasuresPercentReduction As Double,  _
                    ByVal ImplementNEVNetworkCheck As Boolean,  _
                    ByVal ImplementNEVNetworkNumber As Double,  _
                    ByVal LimitParkingSupplyCheck As Boolean,  _
                    ByVal LimitParkingSupplySpacePercentReduction As Double,  _
                    ByVal UnbundleParkingCostCheck As Boolean,  _
                    ByVal UnbundleParkingCostCost As Double,  _
                    ByVal OnStreetMarketPricingCheck As Boolean,  _
                    ByVal OnStreetMarketPricingPricePercentIncrease As Double,  _
                    ByVal ProvideBRTSystemCheck As Boolean,  _
                    ByVal ProvideBRTSystemPercentBRT As Double,  _
                    ByVal ExpandTransitNetworkCheck As Boolean,  _
                    ByVal ExpandTransitNetworkTransitCoveragePercentIncrease As Double,  _
                    ByVal ElasticityRespectToServiceCoverage As Double,  _
                    ByVal IncreaseTransitFrequencyCheck As Boolean,  _
                    ByVal IncreaseTransitFrequencyImplementationLevel As String,  _
                    ByVal LevelImplementationAdjustment As Double,  _
                    ByVal IncreaseTransitFrequencyHeadwaysPercentReduction As Double,  _
                    ByVal ElasticityRespectToIncreasedTrasitFreq As Double) As tblLandUseMitigationRow
            Dim rowtblLandUseMitigationRow As tblLandUseMitigationRow = CType(Me.NewRow,tblLandUseMitigationRow)
            Dim columnValuesArray() As Object = New Object() {ProjectSetting, Mode, IncreaseDensityCheck, IncreaseDensityDUPerAcre, IncreaseDensityJobPerAcre, IncreaseDiversityCheck, IncreaseDiversityNumber, ImproveWalkabilityDesignCheck, ImproveWalkabilityDesignIntersections, ImproveDestinationAccessibilityCheck, ImproveDestinationAccessibilityDistance, IncreaseTransitAccessibilityCheck, IncreaseTransitAccessibilityDistance, IntegrateBelowMarketRateHousingCheck, IntegrateBelowMarketRateHousingDU, ImprovePedestrianNetworkCheck, ImprovePedestrianNetworkSelection, PedestrianNetworkPercentReduction, ProvideTrafficCalmingMeasuresCheck, ProvideTrafficCalmingMeasuresPercentStreet, ProvideTrafficCalmingMeasuresPercentIntersection, ProvideTrafficCalmingMeasuresPercentReduction, ImplementNEVNetworkCheck, ImplementNEVNetworkNumber, LimitParkingSupplyCheck, LimitParkingSupplySpacePercentReduction, UnbundleParkingCostCheck, UnbundleParkingCostCost, OnStreetMarketPricingCheck, OnStreetMarketPricingPricePercentIncrease, ProvideBRTSystemCheck, ProvideBRTSystemPercentBRT, ExpandTransitNetworkCheck, ExpandTransitNetworkTransitCoveragePercentIncrease, ElasticityRespectToServiceCoverage, IncreaseTransitFrequencyCheck, IncreaseTransitFrequencyImplementationLevel, LevelImplementationAdjustment, IncreaseTransitFrequencyHeadwaysPercentReduction, ElasticityRespectToIncreasedTrasitFreq}
            rowtblLandUseMitigationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblLandUseMitigationRow)
            Return rowtblLandUseMitigationRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblLandUseMitigationDataTable = CType(MyBase.Clone,tblLandUseMitigationDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblLandUseMitigationDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnProjectSetting = MyBase.Columns("ProjectSetting")
            Me.columnMode = MyBase.Columns("Mode")
            Me.columnIncreaseDensityCheck = MyBase.Columns("IncreaseDensityCheck")
            Me.columnIncreaseDensityDUPerAcre = MyBase.Columns("IncreaseDensityDUPerAcre")
            Me.columnIncreaseDensityJobPerAcre = MyBase.Columns("IncreaseDensityJobPerAcre")
            Me.columnIncreaseDiversityCheck = MyBase.Columns("IncreaseDiversityCheck")
            Me.columnIncreaseDiversityNumber = MyBase.Columns("IncreaseDiversityNumber")
            Me.columnImproveWalkabilityDesignCheck = MyBase.Columns("ImproveWalkabilityDesignCheck")
            Me.columnImproveWalkabilityDesignIntersections = MyBase.Columns("ImproveWalkabilityDesignIntersections")
            Me.columnImproveDestinationAccessibilityCheck = MyBase.Columns("ImproveDestinationAccessibilityCheck")
            Me.columnImproveDestinationAccessibilityDistance = MyBase.Columns("ImproveDestinationAccessibilityDistance")
            Me.columnIncreaseTransitAccessibilityCheck = MyBase.Columns("IncreaseTransitAccessibilityCheck")
            Me.columnIncreaseTransitAccessibilityDistance = MyBase.Columns("IncreaseTransitAccessibilityDistance")
            Me.columnIntegrateBelowMarketRateHousingCheck = MyBase.Columns("IntegrateBelowMarketRateHousingCheck")
            Me.columnIntegrateBelowMarketRateHousingDU = MyBase.Columns("IntegrateBelowMarketRateHousingDU")
            Me.columnImprovePedestrianNetworkCheck = MyBase.Columns("ImprovePedestrianNetworkCheck")
            Me.columnImprovePedestrianNetworkSelection = MyBase.Columns("ImprovePedestrianNetworkSelection")
            Me.columnPedestrianNetworkPercentReduction = MyBase.Columns("PedestrianNetworkPercentReduction")
            Me.columnProvideTrafficCalmingMeasuresCheck = MyBase.Columns("ProvideTrafficCalmingMeasuresCheck")
            Me.columnProvideTrafficCalmingMeasuresPercentStreet = MyBase.Columns("ProvideTrafficCalmingMeasuresPercentStreet")
            Me.columnProvideTrafficCalmingMeasuresPercentIntersection = MyBase.Columns("ProvideTrafficCalmingMeasuresPercentIntersection")
            Me.columnProvideTrafficCalmingMeasuresPercentReduction = MyBase.Columns("ProvideTrafficCalmingMeasuresPercentReduction")
            Me.columnImplementNEVNetworkCheck = MyBase.Columns("ImplementNEVNetworkCheck")
            Me.columnImplementNEVNetworkNumber = MyBase.Columns("ImplementNEVNetworkNumber")
            Me.columnLimitParkingSupplyCheck = MyBase.Columns("LimitParkingSupplyCheck")
            Me.columnLimitParkingSupplySpacePercentReduction = MyBase.Columns("LimitParkingSupplySpacePercentReduction")
            Me.columnUnbundleParkingCostCheck = MyBase.Columns("UnbundleParkingCostCheck")
            Me.columnUnbundleParkingCostCost = MyBase.Columns("UnbundleParkingCostCost")
            Me.columnOnStreetMarketPricingCheck = MyBase.Columns("OnStreetMarketPricingCheck")
            Me.columnOnStreetMarketPricingPricePercentIncrease = MyBase.Columns("OnStreetMarketPricingPricePercentIncrease")
            Me.columnProvideBRTSystemCheck = MyBase.Columns("ProvideBRTSystemCheck")
            Me.columnProvideBRTSystemPercentBRT = MyBase.Columns("ProvideBRTSystemPercentBRT")
            Me.columnExpandTransitNetworkCheck = MyBase.Columns("ExpandTransitNetworkCheck")
            Me.columnExpandTransitNetworkTransitCoveragePercentIncrease = MyBase.Columns("ExpandTransitNetworkTransitCoveragePercentIncrease")
            Me.columnElasticityRespectToServiceCoverage = MyBase.Columns("ElasticityRespectToServiceCoverage")
            Me.columnIncreaseTransitFrequencyCheck = MyBase.Columns("IncreaseTransitFrequencyCheck")
            Me.columnIncreaseTransitFrequencyImplementationLevel = MyBase.Columns("IncreaseTransitFrequencyImplementationLevel")
            Me.columnLevelImplementationAdjustment = MyBase.Columns("LevelImplementationAdjustment")
            Me.columnIncreaseTransitFrequencyHeadwaysPercentReduction = MyBase.Columns("IncreaseTransitFrequencyHeadwaysPercentReduction")
            Me.columnElasticityRespectToIncreasedTrasitFreq = MyBase.Columns("ElasticityRespectToIncreasedTrasitFreq")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnProjectSetting = New Global.System.Data.DataColumn("ProjectSetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectSetting)
            Me.columnMode = New Global.System.Data.DataColumn("Mode", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMode)
            Me.columnIncreaseDensityCheck = New Global.System.Data.DataColumn("IncreaseDensityCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseDensityCheck)
            Me.columnIncreaseDensityDUPerAcre = New Global.System.Data.DataColumn("IncreaseDensityDUPerAcre", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseDensityDUPerAcre)
            Me.columnIncreaseDensityJobPerAcre = New Global.System.Data.DataColumn("IncreaseDensityJobPerAcre", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseDensityJobPerAcre)
            Me.columnIncreaseDiversityCheck = New Global.System.Data.DataColumn("IncreaseDiversityCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseDiversityCheck)
            Me.columnIncreaseDiversityNumber = New Global.System.Data.DataColumn("IncreaseDiversityNumber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseDiversityNumber)
            Me.columnImproveWalkabilityDesignCheck = New Global.System.Data.DataColumn("ImproveWalkabilityDesignCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImproveWalkabilityDesignCheck)
            Me.columnImproveWalkabilityDesignIntersections = New Global.System.Data.DataColumn("ImproveWalkabilityDesignIntersections", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImproveWalkabilityDesignIntersections)
            Me.columnImproveDestinationAccessibilityCheck = New Global.System.Data.DataColumn("ImproveDestinationAccessibilityCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImproveDestinationAccessibilityCheck)
            Me.columnImproveDestinationAccessibilityDistance = New Global.System.Data.DataColumn("ImproveDestinationAccessibilityDistance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImproveDestinationAccessibilityDistance)
            Me.columnIncreaseTransitAccessibilityCheck = New Global.System.Data.DataColumn("IncreaseTransitAccessibilityCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseTransitAccessibilityCheck)
            Me.columnIncreaseTransitAccessibilityDistance = New Global.System.Data.DataColumn("IncreaseTransitAccessibilityDistance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseTransitAccessibilityDistance)
            Me.columnIntegrateBelowMarketRateHousingCheck = New Global.System.Data.DataColumn("IntegrateBelowMarketRateHousingCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntegrateBelowMarketRateHousingCheck)
            Me.columnIntegrateBelowMarketRateHousingDU = New Global.System.Data.DataColumn("IntegrateBelowMarketRateHousingDU", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntegrateBelowMarketRateHousingDU)
            Me.columnImprovePedestrianNetworkCheck = New Global.System.Data.DataColumn("ImprovePedestrianNetworkCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImprovePedestrianNetworkCheck)
            Me.columnImprovePedestrianNetworkSelection = New Global.System.Data.DataColumn("ImprovePedestrianNetworkSelection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImprovePedestrianNetworkSelection)
            Me.columnPedestrianNetworkPercentReduction = New Global.System.Data.DataColumn("PedestrianNetworkPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedestrianNetworkPercentReduction)
            Me.columnProvideTrafficCalmingMeasuresCheck = New Global.System.Data.DataColumn("ProvideTrafficCalmingMeasuresCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideTrafficCalmingMeasuresCheck)
            Me.columnProvideTrafficCalmingMeasuresPercentStreet = New Global.System.Data.DataColumn("ProvideTrafficCalmingMeasuresPercentStreet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideTrafficCalmingMeasuresPercentStreet)
            Me.columnProvideTrafficCalmingMeasuresPercentIntersection = New Global.System.Data.DataColumn("ProvideTrafficCalmingMeasuresPercentIntersection", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideTrafficCalmingMeasuresPercentIntersection)
            Me.columnProvideTrafficCalmingMeasuresPercentReduction = New Global.System.Data.DataColumn("ProvideTrafficCalmingMeasuresPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideTrafficCalmingMeasuresPercentReduction)
            Me.columnImplementNEVNetworkCheck = New Global.System.Data.DataColumn("ImplementNEVNetworkCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementNEVNetworkCheck)
            Me.columnImplementNEVNetworkNumber = New Global.System.Data.DataColumn("ImplementNEVNetworkNumber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementNEVNetworkNumber)
            Me.columnLimitParkingSupplyCheck = New Global.System.Data.DataColumn("LimitParkingSupplyCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitParkingSupplyCheck)
            Me.columnLimitParkingSupplySpacePercentReduction = New Global.System.Data.DataColumn("LimitParkingSupplySpacePercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitParkingSupplySpacePercentReduction)
            Me.columnUnbundleParkingCostCheck = New Global.System.Data.DataColumn("UnbundleParkingCostCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnbundleParkingCostCheck)
            Me.columnUnbundleParkingCostCost = New Global.System.Data.DataColumn("UnbundleParkingCostCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnbundleParkingCostCost)
            Me.columnOnStreetMarketPricingCheck = New Global.System.Data.DataColumn("OnStreetMarketPricingCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnStreetMarketPricingCheck)
            Me.columnOnStreetMarketPricingPricePercentIncrease = New Global.System.Data.DataColumn("OnStreetMarketPricingPricePercentIncrease", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnStreetMarketPricingPricePercentIncrease)
            Me.columnProvideBRTSystemCheck = New Global.System.Data.DataColumn("ProvideBRTSystemCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideBRTSystemCheck)
            Me.columnProvideBRTSystemPercentBRT = New Global.System.Data.DataColumn("ProvideBRTSystemPercentBRT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideBRTSystemPercentBRT)
            Me.columnExpandTransitNetworkCheck = New Global.System.Data.DataColumn("ExpandTransitNetworkCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpandTransitNetworkCheck)
            Me.columnExpandTransitNetworkTransitCoveragePercentIncrease = New Global.System.Data.DataColumn("ExpandTransitNetworkTransitCoveragePercentIncrease", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpandTransitNetworkTransitCoveragePercentIncrease)
            Me.columnElasticityRespectToServiceCoverage = New Global.System.Data.DataColumn("ElasticityRespectToServiceCoverage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElasticityRespectToServiceCoverage)
            Me.columnIncreaseTransitFrequencyCheck = New Global.System.Data.DataColumn("IncreaseTransitFrequencyCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseTransitFrequencyCheck)
            Me.columnIncreaseTransitFrequencyImplementationLevel = New Global.System.Data.DataColumn("IncreaseTransitFrequencyImplementationLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseTransitFrequencyImplementationLevel)
            Me.columnLevelImplementationAdjustment = New Global.System.Data.DataColumn("LevelImplementationAdjustment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevelImplementationAdjustment)
            Me.columnIncreaseTransitFrequencyHeadwaysPercentReduction = New Global.System.Data.DataColumn("IncreaseTransitFrequencyHeadwaysPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseTransitFrequencyHeadwaysPercentReduction)
            Me.columnElasticityRespectToIncreasedTrasitFreq = New Global.System.Data.DataColumn("ElasticityRespectToIncreasedTrasitFreq", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElasticityRespectToIncreasedTrasitFreq)
            Me.columnProjectSetting.MaxLength = 30
            Me.columnIncreaseDensityCheck.AllowDBNull = false
            Me.columnIncreaseDiversityCheck.AllowDBNull = false
            Me.columnImproveWalkabilityDesignCheck.AllowDBNull = false
            Me.columnImproveDestinationAccessibilityCheck.AllowDBNull = false
            Me.columnIncreaseTransitAccessibilityCheck.AllowDBNull = false
            Me.columnIntegrateBelowMarketRateHousingCheck.AllowDBNull = false
            Me.columnImprovePedestrianNetworkCheck.AllowDBNull = false
            Me.columnImprovePedestrianNetworkSelection.MaxLength = 50
            Me.columnProvideTrafficCalmingMeasuresCheck.AllowDBNull = false
            Me.columnImplementNEVNetworkCheck.AllowDBNull = false
            Me.columnLimitParkingSupplyCheck.AllowDBNull = false
            Me.columnUnbundleParkingCostCheck.AllowDBNull = false
            Me.columnOnStreetMarketPricingCheck.AllowDBNull = false
            Me.columnProvideBRTSystemCheck.AllowDBNull = false
            Me.columnExpandTransitNetworkCheck.AllowDBNull = false
            Me.columnIncreaseTransitFrequencyCheck.AllowDBNull = false
            Me.columnIncreaseTransitFrequencyImplementationLevel.MaxLength = 30
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblLandUseMitigationRow() As tblLandUseMitigationRow
            Return CType(Me.NewRow,tblLandUseMitigationRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblLandUseMitigationRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblLandUseMitigationRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblLandUseMitigationRowChanged(Me, New tblLandUseMitigationRowChangeEvent(CType(e.Row,tblLandUseMitigationRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblLandUseMitigationRowChanging(Me, New tblLandUseMitigationRowChangeEvent(CType(e.Row,tblLandUseMitigationRow), e.Action))
        End Sub

    End Class

End Class
