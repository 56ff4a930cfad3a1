Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblStationaryGeneratorsPumpsEFRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblStationaryGeneratorsPumpsEF As tblStationaryGeneratorsPumpsEFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.CO_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO_EF' in table 'tblStationaryGeneratorsPumpsEF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.CO_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO_EF_UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.CO_EF_UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO_EF_UOM' in table 'tblStationaryGeneratorsPumpsEF' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.CO_EF_UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO_EF_Conversion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.CO_EF_ConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO_EF_Conversion' in table 'tblStationaryGeneratorsPumpsEF'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.CO_EF_ConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOX_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.NOX_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOX_EF' in table 'tblStationaryGeneratorsPumpsEF' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.NOX_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOX_EF_UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.NOX_EF_UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOX_EF_UOM' in table 'tblStationaryGeneratorsPumpsEF' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.NOX_EF_UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOX_EF_Conversion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.NOX_EF_ConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOX_EF_Conversion' in table 'tblStationaryGeneratorsPumpsEF'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.NOX_EF_ConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SO2_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.SO2_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SO2_EF' in table 'tblStationaryGeneratorsPumpsEF' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.SO2_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SO2_EF_UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.SO2_EF_UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SO2_EF_UOM' in table 'tblStationaryGeneratorsPumpsEF' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.SO2_EF_UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SO2_EF_Conversion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.SO2_EF_ConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SO2_EF_Conversion' in table 'tblStationaryGeneratorsPumpsEF'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.SO2_EF_ConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM10_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.PM10_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM10_EF' in table 'tblStationaryGeneratorsPumpsEF' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.PM10_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM10_EF_UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.PM10_EF_UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM10_EF_UOM' in table 'tblStationaryGeneratorsPumpsEF' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.PM10_EF_UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM10_EF_Conversion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.PM10_EF_ConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM10_EF_Conversion' in table 'tblStationaryGeneratorsPumpsEF"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.PM10_EF_ConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM2_5_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.PM2_5_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM2_5_EF' in table 'tblStationaryGeneratorsPumpsEF' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.PM2_5_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM2_5_EF_UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.PM2_5_EF_UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM2_5_EF_UOM' in table 'tblStationaryGeneratorsPumpsEF' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.PM2_5_EF_UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM2_5_EF_Conversion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.PM2_5_EF_ConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM2_5_EF_Conversion' in table 'tblStationaryGeneratorsPumpsE"& _ 
                            "F' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.PM2_5_EF_ConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO2_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.CO2_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO2_EF' in table 'tblStationaryGeneratorsPumpsEF' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.CO2_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO2_EF_UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.CO2_EF_UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO2_EF_UOM' in table 'tblStationaryGeneratorsPumpsEF' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.CO2_EF_UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO2_EF_Conversion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.CO2_EF_ConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO2_EF_Conversion' in table 'tblStationaryGeneratorsPumpsEF'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.CO2_EF_ConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CH4_EF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.CH4_EFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CH4_EF' in table 'tblStationaryGeneratorsPumpsEF' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.CH4_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CH4_EF_UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.CH4_EF_UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CH4_EF_UOM' in table 'tblStationaryGeneratorsPumpsEF' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.CH4_EF_UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CH4_EF_Conversion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblStationaryGeneratorsPumpsEF.CH4_EF_ConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CH4_EF_Conversion' in table 'tblStationaryGeneratorsPumpsEF'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStationaryGeneratorsPumpsEF.CH4_EF_ConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGeneratorsPumpsEquipmentDescriptionEFNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryGeneratorsPumpsEF.GeneratorsPumpsEquipmentDescriptionEFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGeneratorsPumpsEquipmentDescriptionEFNull()
            Me(Me.tabletblStationaryGeneratorsPumpsEF.GeneratorsPumpsEquipmentDescriptionEFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTOG_EFNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryGeneratorsPumpsEF.TOG_EFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTOG_EFNull()
            Me(Me.tabletblStationaryGeneratorsPumpsEF.TOG_EFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTOG_EF_UOMNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryGeneratorsPumpsEF.TOG_EF_UOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTOG_EF_UOMNull()
            Me(Me.tabletblStationaryGeneratorsPumpsEF.TOG_EF_UOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTOG_EF_ConversionNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryGeneratorsPumpsEF.TOG_EF_ConversionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTOG_EF_ConversionNull()
            Me(Me.tabletblStationaryGeneratorsPumpsEF.TOG_EF_ConversionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsROG_EFNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryGeneratorsPumpsEF.ROG_EFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetROG_EFNull()
            Me(Me.tabletblStationaryGeneratorsPumpsEF.ROG_EFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsROG_EF_UOMNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryGeneratorsPumpsEF.ROG_EF_UOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetROG_EF_UOMNull()
            Me(Me.tabletblStationaryGeneratorsPumpsEF.ROG_EF_UOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsROG_EF_ConversionNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryGeneratorsPumpsEF.ROG_EF_ConversionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetROG_EF_ConversionNull()
            Me(Me.tabletblStationaryGeneratorsPumpsEF.ROG_EF_ConversionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCO_EFNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryGeneratorsPumpsEF.CO_EFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCO_EFNull()
            Me(Me.tabletblStationaryGeneratorsPumpsEF.CO_EFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCO_EF_UOMNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryGeneratorsPumpsEF.CO_EF_UOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCO_EF_UOMNull()
            Me(Me.tabletblStationaryGeneratorsPumpsEF.CO_EF_UOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCO_EF_ConversionNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryGeneratorsPumpsEF.CO_EF_ConversionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCO_EF_ConversionNull()
            Me(Me.tabletblStationaryGeneratorsPumpsEF.CO_EF_ConversionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNOX_EFNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryGeneratorsPumpsEF.NOX_EFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNOX_EFNull()
            Me(Me.tabletblStationaryGeneratorsPumpsEF.NOX_EFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNOX_EF_UOMNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryGeneratorsPumpsEF.NOX_EF_UOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNOX_EF_UOMNull()
            Me(Me.tabletblStationaryGeneratorsPumpsEF.NOX_EF_UOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNOX_EF_ConversionNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryGeneratorsPumpsEF.NOX_EF_ConversionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNOX_EF_ConversionNull()
            Me(Me.tabletblStationaryGeneratorsPumpsEF.NOX_EF_ConversionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSO2_EFNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryGeneratorsPumpsEF.SO2_EFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSO2_EFNull()
            Me(Me.tabletblStationaryGeneratorsPumpsEF.SO2_EFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSO2_EF_UOMNull() As Boolean
            Return Me.IsNull(Me.tabletblStationaryGeneratorsPumpsEF.SO2_EF_UOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSO2_EF_UOMNull()
            Me(Me.tabletblStationaryGeneratorsPumpsEF.SO2_EF_UOMColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
