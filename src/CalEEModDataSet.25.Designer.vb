Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblApplianceMitigationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblApplianceMitigation As tblApplianceMitigationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentImprovement() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplianceMitigation.PercentImprovementColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentImprovement' in table 'tblApplianceMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplianceMitigation.PercentImprovementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApplianceTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblApplianceMitigation.ApplianceTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApplianceTypeNull()
            Me(Me.tabletblApplianceMitigation.ApplianceTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApplianceLandUseSubTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblApplianceMitigation.ApplianceLandUseSubTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApplianceLandUseSubTypeNull()
            Me(Me.tabletblApplianceMitigation.ApplianceLandUseSubTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentImprovementNull() As Boolean
            Return Me.IsNull(Me.tabletblApplianceMitigation.PercentImprovementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentImprovementNull()
            Me(Me.tabletblApplianceMitigation.PercentImprovementColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblWaterMitigationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblWaterMitigation As tblWaterMitigationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblWaterMitigation = CType(Me.Table,tblWaterMitigationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApplyWaterConservationStrategyCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApplyWaterConservationStrategyPercentReductionIndoor() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyPercentReductionIndoorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplyWaterConservationStrategyPercentReductionIndoor' in table "& _ 
                            "'tblWaterMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyPercentReductionIndoorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApplyWaterConservationStrategyPercentReductionOutdoor() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyPercentReductionOutdoorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplyWaterConservationStrategyPercentReductionOutdoor' in tabl"& _ 
                            "e 'tblWaterMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyPercentReductionOutdoorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseReclaimedWaterCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblWaterMitigation.UseReclaimedWaterCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWaterMitigation.UseReclaimedWaterCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentOutdoorReclaimedWaterUse() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.PercentOutdoorReclaimedWaterUseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentOutdoorReclaimedWaterUse' in table 'tblWaterMitigation'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.PercentOutdoorReclaimedWaterUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentIndoorReclaimedWaterUse() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.PercentIndoorReclaimedWaterUseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentIndoorReclaimedWaterUse' in table 'tblWaterMitigation' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.PercentIndoorReclaimedWaterUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseGreyWaterCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblWaterMitigation.UseGreyWaterCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWaterMitigation.UseGreyWaterCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentOutdoorGreyWaterUse() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.PercentOutdoorGreyWaterUseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentOutdoorGreyWaterUse' in table 'tblWaterMitigation' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.PercentOutdoorGreyWaterUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentIndoorGreyWaterUse() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.PercentIndoorGreyWaterUseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentIndoorGreyWaterUse' in table 'tblWaterMitigation' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.PercentIndoorGreyWaterUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InstallLowFlowBathroomFaucetCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblWaterMitigation.InstallLowFlowBathroomFaucetCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWaterMitigation.InstallLowFlowBathroomFaucetCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentReductionInFlowBathroomFaucet() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.PercentReductionInFlowBathroomFaucetColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentReductionInFlowBathroomFaucet' in table 'tblWaterMitigat"& _ 
                            "ion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.PercentReductionInFlowBathroomFaucetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InstallLowFlowKitchenFaucetCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblWaterMitigation.InstallLowFlowKitchenFaucetCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWaterMitigation.InstallLowFlowKitchenFaucetCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentReductionInFlowKitchenFaucet() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.PercentReductionInFlowKitchenFaucetColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentReductionInFlowKitchenFaucet' in table 'tblWaterMitigati"& _ 
                            "on' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.PercentReductionInFlowKitchenFaucetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InstallLowFlowToiletCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblWaterMitigation.InstallLowFlowToiletCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWaterMitigation.InstallLowFlowToiletCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentReductionInFlowToilet() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.PercentReductionInFlowToiletColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentReductionInFlowToilet' in table 'tblWaterMitigation' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.PercentReductionInFlowToiletColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InstallLowFlowShowerCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblWaterMitigation.InstallLowFlowShowerCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWaterMitigation.InstallLowFlowShowerCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentReductionInFlowShower() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.PercentReductionInFlowShowerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentReductionInFlowShower' in table 'tblWaterMitigation' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.PercentReductionInFlowShowerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TurfReductionCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblWaterMitigation.TurfReductionCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWaterMitigation.TurfReductionCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TurfReductionTurfArea() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.TurfReductionTurfAreaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TurfReductionTurfArea' in table 'tblWaterMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.TurfReductionTurfAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TurfReductionPercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.TurfReductionPercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TurfReductionPercentReduction' in table 'tblWaterMitigation' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.TurfReductionPercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Evapotranspiration() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.EvapotranspirationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Evapotranspiration' in table 'tblWaterMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.EvapotranspirationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseWaterEfficientIrrigationSystemCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblWaterMitigation.UseWaterEfficientIrrigationSystemCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWaterMitigation.UseWaterEfficientIrrigationSystemCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseWaterEfficientIrrigationSystemPercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.UseWaterEfficientIrrigationSystemPercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseWaterEfficientIrrigationSystemPercentReduction' in table 'tbl"& _ 
                            "WaterMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.UseWaterEfficientIrrigationSystemPercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterEfficientLandscapeCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblWaterMitigation.WaterEfficientLandscapeCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWaterMitigation.WaterEfficientLandscapeCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAWA() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.MAWAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAWA' in table 'tblWaterMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.MAWAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ETWU() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.ETWUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ETWU' in table 'tblWaterMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.ETWUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApplyWaterConservationStrategyPercentReductionIndoorNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyPercentReductionIndoorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApplyWaterConservationStrategyPercentReductionIndoorNull()
            Me(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyPercentReductionIndoorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApplyWaterConservationStrategyPercentReductionOutdoorNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyPercentReductionOutdoorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApplyWaterConservationStrategyPercentReductionOutdoorNull()
            Me(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyPercentReductionOutdoorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentOutdoorReclaimedWaterUseNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.PercentOutdoorReclaimedWaterUseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentOutdoorReclaimedWaterUseNull()
            Me(Me.tabletblWaterMitigation.PercentOutdoorReclaimedWaterUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentIndoorReclaimedWaterUseNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.PercentIndoorReclaimedWaterUseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentIndoorReclaimedWaterUseNull()
            Me(Me.tabletblWaterMitigation.PercentIndoorReclaimedWaterUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentOutdoorGreyWaterUseNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.PercentOutdoorGreyWaterUseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentOutdoorGreyWaterUseNull()
            Me(Me.tabletblWaterMitigation.PercentOutdoorGreyWaterUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentIndoorGreyWaterUseNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.PercentIndoorGreyWaterUseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentIndoorGreyWaterUseNull()
            Me(Me.tabletblWaterMitigation.PercentIndoorGreyWaterUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentReductionInFlowBathroomFaucetNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.PercentReductionInFlowBathroomFaucetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentReductionInFlowBathroomFaucetNull()
            Me(Me.tabletblWaterMitigation.PercentReductionInFlowBathroomFaucetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentReductionInFlowKitchenFaucetNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.PercentReductionInFlowKitchenFaucetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentReductionInFlowKitchenFaucetNull()
            Me(Me.tabletblWaterMitigation.PercentReductionInFlowKitchenFaucetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentReductionInFlowToiletNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterMitigation.PercentReductionInFlowToiletColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentReductionInFlowToiletNull()
            Me(Me.tabletblWaterMitigation.PercentReductionInFlowToiletColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
