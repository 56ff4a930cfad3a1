Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWaterMitigationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentReductionInFlowShowerNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.PercentReductionInFlowShowerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentReductionInFlowShowerNull()
            Me(Me.tabletblWaterMitigation.PercentReductionInFlowShowerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTurfReductionTurfAreaNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.TurfReductionTurfAreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTurfReductionTurfAreaNull()
            Me(Me.tabletblWaterMitigation.TurfReductionTurfAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTurfReductionPercentReductionNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.TurfReductionPercentReductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTurfReductionPercentReductionNull()
            Me(Me.tabletblWaterMitigation.TurfReductionPercentReductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEvapotranspirationNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.EvapotranspirationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEvapotranspirationNull()
            Me(Me.tabletblWaterMitigation.EvapotranspirationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseWaterEfficientIrrigationSystemPercentReductionNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.UseWaterEfficientIrrigationSystemPercentReductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseWaterEfficientIrrigationSystemPercentReductionNull()
            Me(Me.tabletblWaterMitigation.UseWaterEfficientIrrigationSystemPercentReductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMAWANull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.MAWAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMAWANull()
            Me(Me.tabletblWaterMitigation.MAWAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsETWUNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.ETWUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetETWUNull()
            Me(Me.tabletblWaterMitigation.ETWUColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblLandUseMitigationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLandUseMitigation As tblLandUseMitigationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLandUseMitigation = CType(Me.Table,tblLandUseMitigationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectSetting() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ProjectSettingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectSetting' in table 'tblLandUseMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ProjectSettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mode() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ModeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mode' in table 'tblLandUseMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncreaseDensityCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.IncreaseDensityCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IncreaseDensityCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncreaseDensityDUPerAcre() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.IncreaseDensityDUPerAcreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncreaseDensityDUPerAcre' in table 'tblLandUseMitigation' is D"& _
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IncreaseDensityDUPerAcreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncreaseDensityJobPerAcre() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.IncreaseDensityJobPerAcreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncreaseDensityJobPerAcre' in table 'tblLandUseMitigation' is"& _
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IncreaseDensityJobPerAcreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncreaseDiversityCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.IncreaseDiversityCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IncreaseDiversityCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncreaseDiversityNumber() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.IncreaseDiversityNumberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncreaseDiversityNumber' in table 'tblLandUseMitigation' is DBN"& _
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IncreaseDiversityNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImproveWalkabilityDesignCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.ImproveWalkabilityDesignCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ImproveWalkabilityDesignCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImproveWalkabilityDesignIntersections() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ImproveWalkabilityDesignIntersectionsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImproveWalkabilityDesignIntersections' in table 'tblLandUseMitig"& _
                            "ation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ImproveWalkabilityDesignIntersectionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImproveDestinationAccessibilityCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.ImproveDestinationAccessibilityCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ImproveDestinationAccessibilityCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImproveDestinationAccessibilityDistance() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ImproveDestinationAccessibilityDistanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImproveDestinationAccessibilityDistance' in table 'tblLandUseMi"& _
                            "tigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ImproveDestinationAccessibilityDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncreaseTransitAccessibilityCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.IncreaseTransitAccessibilityCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IncreaseTransitAccessibilityCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncreaseTransitAccessibilityDistance() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.IncreaseTransitAccessibilityDistanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncreaseTransitAccessibilityDistance' in table 'tblLandUseMitiga"& _
                            "tion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IncreaseTransitAccessibilityDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IntegrateBelowMarketRateHousingCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.IntegrateBelowMarketRateHousingCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IntegrateBelowMarketRateHousingCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IntegrateBelowMarketRateHousingDU() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.IntegrateBelowMarketRateHousingDUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntegrateBelowMarketRateHousingDU' in table 'tblLandUseMitigati"& _
                            "on' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IntegrateBelowMarketRateHousingDUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImprovePedestrianNetworkCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.ImprovePedestrianNetworkCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ImprovePedestrianNetworkCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImprovePedestrianNetworkSelection() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ImprovePedestrianNetworkSelectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImprovePedestrianNetworkSelection' in table 'tblLandUseMitigati"& _
                            "on' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ImprovePedestrianNetworkSelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PedestrianNetworkPercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.PedestrianNetworkPercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedestrianNetworkPercentReduction' in table 'tblLandUseMitigati"& _
                            "on' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.PedestrianNetworkPercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvideTrafficCalmingMeasuresCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvideTrafficCalmingMeasuresPercentStreet() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresPercentStreetColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvideTrafficCalmingMeasuresPercentStreet' in table 'tblLandUse"& _
                            "Mitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresPercentStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvideTrafficCalmingMeasuresPercentIntersection() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresPercentIntersectionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvideTrafficCalmingMeasuresPercentIntersection' in table 'tblLa"& _
                            "ndUseMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresPercentIntersectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvideTrafficCalmingMeasuresPercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresPercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvideTrafficCalmingMeasuresPercentReduction' in table 'tblLand"& _
                            "UseMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresPercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImplementNEVNetworkCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.ImplementNEVNetworkCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ImplementNEVNetworkCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImplementNEVNetworkNumber() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ImplementNEVNetworkNumberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImplementNEVNetworkNumber' in table 'tblLandUseMitigation' is DB"& _
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ImplementNEVNetworkNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LimitParkingSupplyCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.LimitParkingSupplyCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.LimitParkingSupplyCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LimitParkingSupplySpacePercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.LimitParkingSupplySpacePercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitParkingSupplySpacePercentReduction' in table 'tblLandUseMit"& _
                            "igation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.LimitParkingSupplySpacePercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnbundleParkingCostCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.UnbundleParkingCostCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.UnbundleParkingCostCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnbundleParkingCostCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.UnbundleParkingCostCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnbundleParkingCostCost' in table 'tblLandUseMitigation' is DBNu"& _
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.UnbundleParkingCostCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OnStreetMarketPricingCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.OnStreetMarketPricingCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.OnStreetMarketPricingCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OnStreetMarketPricingPricePercentIncrease() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.OnStreetMarketPricingPricePercentIncreaseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnStreetMarketPricingPricePercentIncrease' in table 'tblLandUseM"& _
                            "itigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.OnStreetMarketPricingPricePercentIncreaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvideBRTSystemCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.ProvideBRTSystemCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ProvideBRTSystemCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvideBRTSystemPercentBRT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ProvideBRTSystemPercentBRTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvideBRTSystemPercentBRT' in table 'tblLandUseMitigation' is DB"& _
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ProvideBRTSystemPercentBRTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
