Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblStationaryBoilersUseRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BoilerEquipmentDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersUse.BoilerEquipmentDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoilerEquipmentDescription' in table 'tblStationaryBoilersUse' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersUse.BoilerEquipmentDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumberOfEquipmentNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryBoilersUse.NumberOfEquipmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumberOfEquipmentNull()
            Me(Me.tabletblStationaryBoilersUse.NumberOfEquipmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBoilerRatingValueNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryBoilersUse.BoilerRatingValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBoilerRatingValueNull()
            Me(Me.tabletblStationaryBoilersUse.BoilerRatingValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDailyHeatInputNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryBoilersUse.DailyHeatInputColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDailyHeatInputNull()
            Me(Me.tabletblStationaryBoilersUse.DailyHeatInputColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDaysPerYearNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryBoilersUse.DaysPerYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDaysPerYearNull()
            Me(Me.tabletblStationaryBoilersUse.DaysPerYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnnualHeatInputNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryBoilersUse.AnnualHeatInputColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnnualHeatInputNull()
            Me(Me.tabletblStationaryBoilersUse.AnnualHeatInputColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBoilerEquipmentTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryBoilersUse.BoilerEquipmentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBoilerEquipmentTypeNull()
            Me(Me.tabletblStationaryBoilersUse.BoilerEquipmentTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBoilerFuelTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryBoilersUse.BoilerFuelTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBoilerFuelTypeNull()
            Me(Me.tabletblStationaryBoilersUse.BoilerFuelTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBoilerEquipmentDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryBoilersUse.BoilerEquipmentDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBoilerEquipmentDescriptionNull()
            Me(Me.tabletblStationaryBoilersUse.BoilerEquipmentDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblStationaryBoilersEFRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblStationaryBoilersEF As tblStationaryBoilersEFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblStationaryBoilersEF = CType(Me.Table,tblStationaryBoilersEFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LineID() As Integer
            Get
                Return CType(Me(Me.tabletblStationaryBoilersEF.LineIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.LineIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BoilerEquipmentDescriptionEF() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.BoilerEquipmentDescriptionEFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoilerEquipmentDescriptionEF' in table 'tblStationaryBoilersE"& _ 
                            "F' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.BoilerEquipmentDescriptionEFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOG_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.TOG_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOG_EF' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.TOG_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOG_EF_UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.TOG_EF_UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOG_EF_UOM' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.TOG_EF_UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOG_EF_Conversion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.TOG_EF_ConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOG_EF_Conversion' in table 'tblStationaryBoilersEF' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.TOG_EF_ConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROG_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.ROG_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROG_EF' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.ROG_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROG_EF_UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.ROG_EF_UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROG_EF_UOM' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.ROG_EF_UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROG_EF_Conversion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.ROG_EF_ConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROG_EF_Conversion' in table 'tblStationaryBoilersEF' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.ROG_EF_ConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.CO_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO_EF' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.CO_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO_EF_UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.CO_EF_UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO_EF_UOM' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.CO_EF_UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO_EF_Conversion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.CO_EF_ConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO_EF_Conversion' in table 'tblStationaryBoilersEF' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.CO_EF_ConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOX_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.NOX_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOX_EF' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.NOX_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOX_EF_UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.NOX_EF_UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOX_EF_UOM' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.NOX_EF_UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOX_EF_Conversion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.NOX_EF_ConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOX_EF_Conversion' in table 'tblStationaryBoilersEF' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.NOX_EF_ConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SO2_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.SO2_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SO2_EF' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.SO2_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SO2_EF_UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.SO2_EF_UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SO2_EF_UOM' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.SO2_EF_UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SO2_EF_Conversion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.SO2_EF_ConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SO2_EF_Conversion' in table 'tblStationaryBoilersEF' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.SO2_EF_ConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM10_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.PM10_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM10_EF' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.PM10_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM10_EF_UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.PM10_EF_UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM10_EF_UOM' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.PM10_EF_UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM10_EF_Conversion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.PM10_EF_ConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM10_EF_Conversion' in table 'tblStationaryBoilersEF' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.PM10_EF_ConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM2_5_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.PM2_5_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM2_5_EF' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.PM2_5_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM2_5_EF_UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.PM2_5_EF_UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM2_5_EF_UOM' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.PM2_5_EF_UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM2_5_EF_Conversion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.PM2_5_EF_ConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM2_5_EF_Conversion' in table 'tblStationaryBoilersEF' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.PM2_5_EF_ConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO2_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.CO2_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO2_EF' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.CO2_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO2_EF_UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.CO2_EF_UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO2_EF_UOM' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.CO2_EF_UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO2_EF_Conversion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.CO2_EF_ConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO2_EF_Conversion' in table 'tblStationaryBoilersEF' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.CO2_EF_ConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CH4_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryBoilersEF.CH4_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CH4_EF' in table 'tblStationaryBoilersEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryBoilersEF.CH4_EFColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
