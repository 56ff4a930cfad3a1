Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblStationaryUserDefinedRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblStationaryUserDefined As tblStationaryUserDefinedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SO2_tpy() As Double
            Get
                Return CType(Me(Me.tabletblStationaryUserDefined.SO2_tpyColumn),Double)
            End Get
            Set
                Me(Me.tabletblStationaryUserDefined.SO2_tpyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM10_lb_day() As Double
            Get
                Return CType(Me(Me.tabletblStationaryUserDefined.PM10_lb_dayColumn),Double)
            End Get
            Set
                Me(Me.tabletblStationaryUserDefined.PM10_lb_dayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM10_tpy() As Double
            Get
                Return CType(Me(Me.tabletblStationaryUserDefined.PM10_tpyColumn),Double)
            End Get
            Set
                Me(Me.tabletblStationaryUserDefined.PM10_tpyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM2_5_lb_day() As Double
            Get
                Return CType(Me(Me.tabletblStationaryUserDefined.PM2_5_lb_dayColumn),Double)
            End Get
            Set
                Me(Me.tabletblStationaryUserDefined.PM2_5_lb_dayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM2_5_tpy() As Double
            Get
                Return CType(Me(Me.tabletblStationaryUserDefined.PM2_5_tpyColumn),Double)
            End Get
            Set
                Me(Me.tabletblStationaryUserDefined.PM2_5_tpyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO2_lb_day() As Double
            Get
                Return CType(Me(Me.tabletblStationaryUserDefined.CO2_lb_dayColumn),Double)
            End Get
            Set
                Me(Me.tabletblStationaryUserDefined.CO2_lb_dayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO2_tpy() As Double
            Get
                Return CType(Me(Me.tabletblStationaryUserDefined.CO2_tpyColumn),Double)
            End Get
            Set
                Me(Me.tabletblStationaryUserDefined.CO2_tpyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CH4_lb_day() As Double
            Get
                Return CType(Me(Me.tabletblStationaryUserDefined.CH4_lb_dayColumn),Double)
            End Get
            Set
                Me(Me.tabletblStationaryUserDefined.CH4_lb_dayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CH4_tpy() As Double
            Get
                Return CType(Me(Me.tabletblStationaryUserDefined.CH4_tpyColumn),Double)
            End Get
            Set
                Me(Me.tabletblStationaryUserDefined.CH4_tpyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserDefinedEquipmentType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryUserDefined.UserDefinedEquipmentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserDefinedEquipmentType' in table 'tblStationaryUserDefined' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryUserDefined.UserDefinedEquipmentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserDefinedFuelTypes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryUserDefined.UserDefinedFuelTypesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserDefinedFuelTypes' in table 'tblStationaryUserDefined' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryUserDefined.UserDefinedFuelTypesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserDefinedEquipmentTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryUserDefined.UserDefinedEquipmentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserDefinedEquipmentTypeNull()
            Me(Me.tabletblStationaryUserDefined.UserDefinedEquipmentTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserDefinedFuelTypesNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryUserDefined.UserDefinedFuelTypesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserDefinedFuelTypesNull()
            Me(Me.tabletblStationaryUserDefined.UserDefinedFuelTypesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblConstDustMitigationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblConstDustMitigation As tblConstDustMitigationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblConstDustMitigation = CType(Me.Table,tblConstDustMitigationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SoilStabilizerCheck() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.SoilStabilizerCheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoilStabilizerCheck' in table 'tblConstDustMitigation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.SoilStabilizerCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SoilStabilizerPM10PercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.SoilStabilizerPM10PercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoilStabilizerPM10PercentReduction' in table 'tblConstDustMiti"& _ 
                            "gation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.SoilStabilizerPM10PercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SoilStabilizerPM25PercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.SoilStabilizerPM25PercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoilStabilizerPM25PercentReduction' in table 'tblConstDustMiti"& _ 
                            "gation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.SoilStabilizerPM25PercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReplaceGroundCoverCheck() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.ReplaceGroundCoverCheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReplaceGroundCoverCheck' in table 'tblConstDustMitigation' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.ReplaceGroundCoverCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReplaceGroundCoverPM10PercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.ReplaceGroundCoverPM10PercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReplaceGroundCoverPM10PercentReduction' in table 'tblConstDustM"& _ 
                            "itigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.ReplaceGroundCoverPM10PercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReplaceGroundCoverPM25PercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.ReplaceGroundCoverPM25PercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReplaceGroundCoverPM25PercentReduction' in table 'tblConstDustM"& _ 
                            "itigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.ReplaceGroundCoverPM25PercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterExposedAreaCheck() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.WaterExposedAreaCheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterExposedAreaCheck' in table 'tblConstDustMitigation' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.WaterExposedAreaCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterExposedAreaFrequency() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.WaterExposedAreaFrequencyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterExposedAreaFrequency' in table 'tblConstDustMitigation' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.WaterExposedAreaFrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterExposedAreaPM10PercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.WaterExposedAreaPM10PercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterExposedAreaPM10PercentReduction' in table 'tblConstDustMiti"& _ 
                            "gation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.WaterExposedAreaPM10PercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterExposedAreaPM25PercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.WaterExposedAreaPM25PercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterExposedAreaPM25PercentReduction' in table 'tblConstDustMiti"& _ 
                            "gation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.WaterExposedAreaPM25PercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterUnpavedRoadMoistureContentCheck() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.WaterUnpavedRoadMoistureContentCheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterUnpavedRoadMoistureContentCheck' in table 'tblConstDustMit"& _ 
                            "igation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.WaterUnpavedRoadMoistureContentCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterUnpavedRoadVehicleSpeedCheck() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.WaterUnpavedRoadVehicleSpeedCheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterUnpavedRoadVehicleSpeedCheck' in table 'tblConstDustMitigat"& _ 
                            "ion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.WaterUnpavedRoadVehicleSpeedCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterUnpavedRoadMoistureContent() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.WaterUnpavedRoadMoistureContentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterUnpavedRoadMoistureContent' in table 'tblConstDustMitigatio"& _ 
                            "n' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.WaterUnpavedRoadMoistureContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterUnpavedRoadVehicleSpeed() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.WaterUnpavedRoadVehicleSpeedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterUnpavedRoadVehicleSpeed' in table 'tblConstDustMitigation' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.WaterUnpavedRoadVehicleSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CleanPavedRoadCheck() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.CleanPavedRoadCheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CleanPavedRoadCheck' in table 'tblConstDustMitigation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.CleanPavedRoadCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CleanPavedRoadPercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblConstDustMitigation.CleanPavedRoadPercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CleanPavedRoadPercentReduction' in table 'tblConstDustMitigatio"& _ 
                            "n' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblConstDustMitigation.CleanPavedRoadPercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSoilStabilizerCheckNull() As Boolean
            Return Me.IsNull(Me.tabletblConstDustMitigation.SoilStabilizerCheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSoilStabilizerCheckNull()
            Me(Me.tabletblConstDustMitigation.SoilStabilizerCheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSoilStabilizerPM10PercentReductionNull() As Boolean
            Return Me.IsNull(Me.tabletblConstDustMitigation.SoilStabilizerPM10PercentReductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSoilStabilizerPM10PercentReductionNull()
            Me(Me.tabletblConstDustMitigation.SoilStabilizerPM10PercentReductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSoilStabilizerPM25PercentReductionNull() As Boolean
            Return Me.IsNull(Me.tabletblConstDustMitigation.SoilStabilizerPM25PercentReductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSoilStabilizerPM25PercentReductionNull()
            Me(Me.tabletblConstDustMitigation.SoilStabilizerPM25PercentReductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReplaceGroundCoverCheckNull() As Boolean
            Return Me.IsNull(Me.tabletblConstDustMitigation.ReplaceGroundCoverCheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReplaceGroundCoverCheckNull()
            Me(Me.tabletblConstDustMitigation.ReplaceGroundCoverCheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReplaceGroundCoverPM10PercentReductionNull() As Boolean
            Return Me.IsNull(Me.tabletblConstDustMitigation.ReplaceGroundCoverPM10PercentReductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReplaceGroundCoverPM10PercentReductionNull()
            Me(Me.tabletblConstDustMitigation.ReplaceGroundCoverPM10PercentReductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReplaceGroundCoverPM25PercentReductionNull() As Boolean
            Return Me.IsNull(Me.tabletblConstDustMitigation.ReplaceGroundCoverPM25PercentReductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReplaceGroundCoverPM25PercentReductionNull()
            Me(Me.tabletblConstDustMitigation.ReplaceGroundCoverPM25PercentReductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWaterExposedAreaCheckNull() As Boolean
            Return Me.IsNull(Me.tabletblConstDustMitigation.WaterExposedAreaCheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWaterExposedAreaCheckNull()
            Me(Me.tabletblConstDustMitigation.WaterExposedAreaCheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWaterExposedAreaFrequencyNull() As Boolean
            Return Me.IsNull(Me.tabletblConstDustMitigation.WaterExposedAreaFrequencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWaterExposedAreaFrequencyNull()
            Me(Me.tabletblConstDustMitigation.WaterExposedAreaFrequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWaterExposedAreaPM10PercentReductionNull() As Boolean
            Return Me.IsNull(Me.tabletblConstDustMitigation.WaterExposedAreaPM10PercentReductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWaterExposedAreaPM10PercentReductionNull()
            Me(Me.tabletblConstDustMitigation.WaterExposedAreaPM10PercentReductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWaterExposedAreaPM25PercentReductionNull() As Boolean
            Return Me.IsNull(Me.tabletblConstDustMitigation.WaterExposedAreaPM25PercentReductionColumn)
        End Function
        
    End Class
    
End Class
