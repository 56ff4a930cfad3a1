Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCommuteMitigationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImplementEmployeeParkingCashOutPercentEmployeeNull()
            Me(Me.tabletblCommuteMitigation.ImplementEmployeeParkingCashOutPercentEmployeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImplementEmployeeParkingCashOutPercentReductionNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.ImplementEmployeeParkingCashOutPercentReductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImplementEmployeeParkingCashOutPercentReductionNull()
            Me(Me.tabletblCommuteMitigation.ImplementEmployeeParkingCashOutPercentReductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWorkplaceParkingChargePercentEmployeeNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.WorkplaceParkingChargePercentEmployeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWorkplaceParkingChargePercentEmployeeNull()
            Me(Me.tabletblCommuteMitigation.WorkplaceParkingChargePercentEmployeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWorkplaceParkingChargeCostNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.WorkplaceParkingChargeCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWorkplaceParkingChargeCostNull()
            Me(Me.tabletblCommuteMitigation.WorkplaceParkingChargeCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWorkplaceParkingChargePercentReductionNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.WorkplaceParkingChargePercentReductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWorkplaceParkingChargePercentReductionNull()
            Me(Me.tabletblCommuteMitigation.WorkplaceParkingChargePercentReductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEncourageTelecommutingPercentEmployee9_80Null() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee9_80Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEncourageTelecommutingPercentEmployee9_80Null()
            Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee9_80Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEncourageTelecommutingPercentEmployee4_40Null() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee4_40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEncourageTelecommutingPercentEmployee4_40Null()
            Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee4_40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEncourageTelecommutingPercentEmployee1_5daysNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee1_5daysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEncourageTelecommutingPercentEmployee1_5daysNull()
            Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee1_5daysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEncourageTelecommutingPercentEmployee9_80PRNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee9_80PRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEncourageTelecommutingPercentEmployee9_80PRNull()
            Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee9_80PRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEncourageTelecommutingPercentEmployee4_40PRNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee4_40PRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEncourageTelecommutingPercentEmployee4_40PRNull()
            Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee4_40PRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEncourageTelecommutingPercentEmployee1_5daysPRNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee1_5daysPRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEncourageTelecommutingPercentEmployee1_5daysPRNull()
            Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee1_5daysPRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMarketCommuteTripReductionOptionPercentEmployeeNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.MarketCommuteTripReductionOptionPercentEmployeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMarketCommuteTripReductionOptionPercentEmployeeNull()
            Me(Me.tabletblCommuteMitigation.MarketCommuteTripReductionOptionPercentEmployeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeVanpoolPercentEmployeeNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.EmployeeVanpoolPercentEmployeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeVanpoolPercentEmployeeNull()
            Me(Me.tabletblCommuteMitigation.EmployeeVanpoolPercentEmployeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeVanpoolPercentModeShareNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.EmployeeVanpoolPercentModeShareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeVanpoolPercentModeShareNull()
            Me(Me.tabletblCommuteMitigation.EmployeeVanpoolPercentModeShareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProvideRideSharingProgramPercentEmployeeNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.ProvideRideSharingProgramPercentEmployeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProvideRideSharingProgramPercentEmployeeNull()
            Me(Me.tabletblCommuteMitigation.ProvideRideSharingProgramPercentEmployeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProvideRideSharingProgramPercentReductionNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.ProvideRideSharingProgramPercentReductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProvideRideSharingProgramPercentReductionNull()
            Me(Me.tabletblCommuteMitigation.ProvideRideSharingProgramPercentReductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImplementSchoolBusProgramPercentFamilyUsingNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.ImplementSchoolBusProgramPercentFamilyUsingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImplementSchoolBusProgramPercentFamilyUsingNull()
            Me(Me.tabletblCommuteMitigation.ImplementSchoolBusProgramPercentFamilyUsingColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rptReportGenericEmissionsRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptReportGenericEmissions As rptReportGenericEmissionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptReportGenericEmissions = CType(Me.Table,rptReportGenericEmissionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SectionHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.SectionHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SectionHeader' in table 'rptReportGenericEmissions' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.SectionHeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.RowDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowDescription' in table 'rptReportGenericEmissions' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.RowDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescriptionColumnHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.DescriptionColumnHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescriptionColumnHeader' in table 'rptReportGenericEmission"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.DescriptionColumnHeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescriptionColumnSubHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.DescriptionColumnSubHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescriptionColumnSubHeader' in table 'rptReportGenericEmissi"& _ 
                            "ons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.DescriptionColumnSubHeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowUsage() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.RowUsageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowUsage' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.RowUsageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UsageColumnHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.UsageColumnHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsageColumnHeader' in table 'rptReportGenericEmissions' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.UsageColumnHeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ColumnVisibility() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.ColumnVisibilityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColumnVisibility' in table 'rptReportGenericEmissions' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.ColumnVisibilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FilteringInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.FilteringInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilteringInfo' in table 'rptReportGenericEmissions' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.FilteringInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnitsReg() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.UnitsRegColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsReg' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.UnitsRegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnitsGHG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.UnitsGHGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsGHG' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.UnitsGHGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnitsUsage() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.UnitsUsageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsUsage' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.UnitsUsageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM10_FUG() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.PM10_FUGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM10_FUG' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.PM10_FUGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM10_EX() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.PM10_EXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM10_EX' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.PM10_EXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.PM10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM10' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.PM10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM25_FUG() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.PM25_FUGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM25_FUG' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.PM25_FUGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM25_EX() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.PM25_EXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM25_EX' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.PM25_EXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM2_5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.PM2_5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM2_5' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.PM2_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SO2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.SO2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SO2' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.SO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOX() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.NOXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOX' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.NOXColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
