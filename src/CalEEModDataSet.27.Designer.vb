Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCommuteMitigationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCommuteMitigation As tblCommuteMitigationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImplementTripReductionProgramPercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.ImplementTripReductionProgramPercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImplementTripReductionProgramPercentReduction' in table '"& _ 
                            "tblCommuteMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.ImplementTripReductionProgramPercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransitSubsidyCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblCommuteMitigation.TransitSubsidyCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.TransitSubsidyCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransitSubsidyPercentEmployee() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.TransitSubsidyPercentEmployeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransitSubsidyPercentEmployee' in table 'tblCommuteMitigation"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.TransitSubsidyPercentEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransitSubsidyDailySubsidyAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.TransitSubsidyDailySubsidyAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransitSubsidyDailySubsidyAmount' in table 'tblCommuteMitigat"& _ 
                            "ion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.TransitSubsidyDailySubsidyAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransitSubsidyDailySubsidyPercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.TransitSubsidyDailySubsidyPercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransitSubsidyDailySubsidyPercentReduction' in table 'tblComm"& _ 
                            "uteMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.TransitSubsidyDailySubsidyPercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImplementEmployeeParkingCashOutCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblCommuteMitigation.ImplementEmployeeParkingCashOutCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.ImplementEmployeeParkingCashOutCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImplementEmployeeParkingCashOutPercentEmployee() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.ImplementEmployeeParkingCashOutPercentEmployeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImplementEmployeeParkingCashOutPercentEmployee' in table 'tbl"& _ 
                            "CommuteMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.ImplementEmployeeParkingCashOutPercentEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImplementEmployeeParkingCashOutPercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.ImplementEmployeeParkingCashOutPercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImplementEmployeeParkingCashOutPercentReduction' in table 'tbl"& _ 
                            "CommuteMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.ImplementEmployeeParkingCashOutPercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WorkplaceParkingChargeCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblCommuteMitigation.WorkplaceParkingChargeCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.WorkplaceParkingChargeCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WorkplaceParkingChargePercentEmployee() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.WorkplaceParkingChargePercentEmployeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkplaceParkingChargePercentEmployee' in table 'tblCommuteMit"& _ 
                            "igation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.WorkplaceParkingChargePercentEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WorkplaceParkingChargeCost() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.WorkplaceParkingChargeCostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkplaceParkingChargeCost' in table 'tblCommuteMitigation' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.WorkplaceParkingChargeCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WorkplaceParkingChargePercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.WorkplaceParkingChargePercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkplaceParkingChargePercentReduction' in table 'tblCommuteMit"& _ 
                            "igation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.WorkplaceParkingChargePercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EncourageTelecommutingCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblCommuteMitigation.EncourageTelecommutingCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.EncourageTelecommutingCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EncourageTelecommutingPercentEmployee9_80() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee9_80Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EncourageTelecommutingPercentEmployee9_80' in table 'tblCommute"& _ 
                            "Mitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee9_80Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EncourageTelecommutingPercentEmployee4_40() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee4_40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EncourageTelecommutingPercentEmployee4_40' in table 'tblCommute"& _ 
                            "Mitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee4_40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EncourageTelecommutingPercentEmployee1_5days() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee1_5daysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EncourageTelecommutingPercentEmployee1_5days' in table 'tblComm"& _ 
                            "uteMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee1_5daysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EncourageTelecommutingPercentEmployee9_80PR() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee9_80PRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EncourageTelecommutingPercentEmployee9_80PR' in table 'tblComm"& _ 
                            "uteMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee9_80PRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EncourageTelecommutingPercentEmployee4_40PR() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee4_40PRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EncourageTelecommutingPercentEmployee4_40PR' in table 'tblComm"& _ 
                            "uteMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee4_40PRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EncourageTelecommutingPercentEmployee1_5daysPR() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee1_5daysPRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EncourageTelecommutingPercentEmployee1_5daysPR' in table 'tblCom"& _ 
                            "muteMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.EncourageTelecommutingPercentEmployee1_5daysPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MarketCommuteTripReductionOptionCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblCommuteMitigation.MarketCommuteTripReductionOptionCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.MarketCommuteTripReductionOptionCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MarketCommuteTripReductionOptionPercentEmployee() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.MarketCommuteTripReductionOptionPercentEmployeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketCommuteTripReductionOptionPercentEmployee' in table 'tblC"& _ 
                            "ommuteMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.MarketCommuteTripReductionOptionPercentEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeVanpoolCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblCommuteMitigation.EmployeeVanpoolCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.EmployeeVanpoolCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeVanpoolPercentEmployee() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.EmployeeVanpoolPercentEmployeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeVanpoolPercentEmployee' in table 'tblCommuteMitigation"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.EmployeeVanpoolPercentEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeVanpoolPercentModeShare() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.EmployeeVanpoolPercentModeShareColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeVanpoolPercentModeShare' in table 'tblCommuteMitigation"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.EmployeeVanpoolPercentModeShareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvideRideSharingProgramCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblCommuteMitigation.ProvideRideSharingProgramCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.ProvideRideSharingProgramCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvideRideSharingProgramPercentEmployee() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.ProvideRideSharingProgramPercentEmployeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvideRideSharingProgramPercentEmployee' in table 'tblCommute"& _ 
                            "Mitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.ProvideRideSharingProgramPercentEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvideRideSharingProgramPercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.ProvideRideSharingProgramPercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvideRideSharingProgramPercentReduction' in table 'tblCommute"& _ 
                            "Mitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.ProvideRideSharingProgramPercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImplementSchoolBusProgramCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblCommuteMitigation.ImplementSchoolBusProgramCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.ImplementSchoolBusProgramCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImplementSchoolBusProgramPercentFamilyUsing() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCommuteMitigation.ImplementSchoolBusProgramPercentFamilyUsingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImplementSchoolBusProgramPercentFamilyUsing' in table 'tblCommut"& _ 
                            "eMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCommuteMitigation.ImplementSchoolBusProgramPercentFamilyUsingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCommuteProjectSettingNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.CommuteProjectSettingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCommuteProjectSettingNull()
            Me(Me.tabletblCommuteMitigation.CommuteProjectSettingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImplementTripReductionProgramPercentEmployeeNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.ImplementTripReductionProgramPercentEmployeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImplementTripReductionProgramPercentEmployeeNull()
            Me(Me.tabletblCommuteMitigation.ImplementTripReductionProgramPercentEmployeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImplementTripReductionProgramTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.ImplementTripReductionProgramTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImplementTripReductionProgramTypeNull()
            Me(Me.tabletblCommuteMitigation.ImplementTripReductionProgramTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImplementTripReductionProgramPercentReductionNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.ImplementTripReductionProgramPercentReductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImplementTripReductionProgramPercentReductionNull()
            Me(Me.tabletblCommuteMitigation.ImplementTripReductionProgramPercentReductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTransitSubsidyPercentEmployeeNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.TransitSubsidyPercentEmployeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTransitSubsidyPercentEmployeeNull()
            Me(Me.tabletblCommuteMitigation.TransitSubsidyPercentEmployeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTransitSubsidyDailySubsidyAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.TransitSubsidyDailySubsidyAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTransitSubsidyDailySubsidyAmountNull()
            Me(Me.tabletblCommuteMitigation.TransitSubsidyDailySubsidyAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTransitSubsidyDailySubsidyPercentReductionNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.TransitSubsidyDailySubsidyPercentReductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTransitSubsidyDailySubsidyPercentReductionNull()
            Me(Me.tabletblCommuteMitigation.TransitSubsidyDailySubsidyPercentReductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImplementEmployeeParkingCashOutPercentEmployeeNull() As Boolean
            Return Me.IsNull(Me.tabletblCommuteMitigation.ImplementEmployeeParkingCashOutPercentEmployeeColumn)
        End Function
        
    End Class
    
End Class
