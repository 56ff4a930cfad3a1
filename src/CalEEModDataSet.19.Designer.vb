Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblStationaryBoilersEFDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblStationaryBoilersEFRow)
        
        Private columnLineID As Global.System.Data.DataColumn
        
        Private columnBoilerEquipmentDescriptionEF As Global.System.Data.DataColumn
        
        Private columnTOG_EF As Global.System.Data.DataColumn
        
        Private columnTOG_EF_UOM As Global.System.Data.DataColumn
        
        Private columnTOG_EF_Conversion As Global.System.Data.DataColumn
        
        Private columnROG_EF As Global.System.Data.DataColumn
        
        Private columnROG_EF_UOM As Global.System.Data.DataColumn
        
        Private columnROG_EF_Conversion As Global.System.Data.DataColumn
        
        Private columnCO_EF As Global.System.Data.DataColumn
        
        Private columnCO_EF_UOM As Global.System.Data.DataColumn
        
        Private columnCO_EF_Conversion As Global.System.Data.DataColumn
        
        Private columnNOX_EF As Global.System.Data.DataColumn
        
        Private columnNOX_EF_UOM As Global.System.Data.DataColumn
        
        Private columnNOX_EF_Conversion As Global.System.Data.DataColumn
        
        Private columnSO2_EF As Global.System.Data.DataColumn
        
        Private columnSO2_EF_UOM As Global.System.Data.DataColumn
        
        Private columnSO2_EF_Conversion As Global.System.Data.DataColumn
        
        Private columnPM10_EF As Global.System.Data.DataColumn
        
        Private columnPM10_EF_UOM As Global.System.Data.DataColumn
        
        Private columnPM10_EF_Conversion As Global.System.Data.DataColumn
        
        Private columnPM2_5_EF As Global.System.Data.DataColumn
        
        Private columnPM2_5_EF_UOM As Global.System.Data.DataColumn
        
        Private columnPM2_5_EF_Conversion As Global.System.Data.DataColumn
        
        Private columnCO2_EF As Global.System.Data.DataColumn
        
        Private columnCO2_EF_UOM As Global.System.Data.DataColumn
        
        Private columnCO2_EF_Conversion As Global.System.Data.DataColumn
        
        Private columnCH4_EF As Global.System.Data.DataColumn
        
        Private columnCH4_EF_UOM As Global.System.Data.DataColumn
        
        Private columnCH4_EF_Conversion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOX_EF_UOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOX_EF_UOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOX_EF_ConversionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOX_EF_Conversion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SO2_EFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSO2_EF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SO2_EF_UOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSO2_EF_UOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SO2_EF_ConversionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSO2_EF_Conversion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM10_EFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM10_EF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM10_EF_UOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM10_EF_UOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM10_EF_ConversionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM10_EF_Conversion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM2_5_EFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM2_5_EF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM2_5_EF_UOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM2_5_EF_UOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM2_5_EF_ConversionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM2_5_EF_Conversion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO2_EFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO2_EF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO2_EF_UOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO2_EF_UOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO2_EF_ConversionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO2_EF_Conversion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CH4_EFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCH4_EF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CH4_EF_UOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCH4_EF_UOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CH4_EF_ConversionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCH4_EF_Conversion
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblStationaryBoilersEFRow
            Get
                Return CType(Me.Rows(index),tblStationaryBoilersEFRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStationaryBoilersEFRowChanging As tblStationaryBoilersEFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStationaryBoilersEFRowChanged As tblStationaryBoilersEFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStationaryBoilersEFRowDeleting As tblStationaryBoilersEFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStationaryBoilersEFRowDeleted As tblStationaryBoilersEFRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblStationaryBoilersEFRow(ByVal row As tblStationaryBoilersEFRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblStationaryBoilersEFRow( _
                    ByVal LineID As Integer,  _
                    ByVal BoilerEquipmentDescriptionEF As String,  _
                    ByVal TOG_EF As Double,  _
                    ByVal TOG_EF_UOM As String,  _
                    ByVal TOG_EF_Conversion As Double,  _
                    ByVal ROG_EF As Double,  _
                    ByVal ROG_EF_UOM As String,  _
                    ByVal ROG_EF_Conversion As Double,  _
                    ByVal CO_EF As Double,  _
                    ByVal CO_EF_UOM As String,  _
                    ByVal CO_EF_Conversion As Double,  _
                    ByVal NOX_EF As Double,  _
                    ByVal NOX_EF_UOM As String,  _
                    ByVal NOX_EF_Conversion As Double,  _
                    ByVal SO2_EF As Double,  _
                    ByVal SO2_EF_UOM As String,  _
                    ByVal SO2_EF_Conversion As Double,  _
                    ByVal PM10_EF As Double,  _
                    ByVal PM10_EF_UOM As String,  _
                    ByVal PM10_EF_Conversion As Double,  _
                    ByVal PM2_5_EF As Double,  _
                    ByVal PM2_5_EF_UOM As String,  _
                    ByVal PM2_5_EF_Conversion As Double,  _
                    ByVal CO2_EF As Double,  _
                    ByVal CO2_EF_UOM As String,  _
                    ByVal CO2_EF_Conversion As Double,  _
                    ByVal CH4_EF As Double,  _
                    ByVal CH4_EF_UOM As String,  _
                    ByVal CH4_EF_Conversion As Double) As tblStationaryBoilersEFRow
            Dim rowtblStationaryBoilersEFRow As tblStationaryBoilersEFRow = CType(Me.NewRow,tblStationaryBoilersEFRow)
            Dim columnValuesArray() As Object = New Object() {LineID, BoilerEquipmentDescriptionEF, TOG_EF, TOG_EF_UOM, TOG_EF_Conversion, ROG_EF, ROG_EF_UOM, ROG_EF_Conversion, CO_EF, CO_EF_UOM, CO_EF_Conversion, NOX_EF, NOX_EF_UOM, NOX_EF_Conversion, SO2_EF, SO2_EF_UOM, SO2_EF_Conversion, PM10_EF, PM10_EF_UOM, PM10_EF_Conversion, PM2_5_EF, PM2_5_EF_UOM, PM2_5_EF_Conversion, CO2_EF, CO2_EF_UOM, CO2_EF_Conversion, CH4_EF, CH4_EF_UOM, CH4_EF_Conversion}
            rowtblStationaryBoilersEFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblStationaryBoilersEFRow)
            Return rowtblStationaryBoilersEFRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLineID(ByVal LineID As Integer) As tblStationaryBoilersEFRow
            Return CType(Me.Rows.Find(New Object() {LineID}),tblStationaryBoilersEFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblStationaryBoilersEFDataTable = CType(MyBase.Clone,tblStationaryBoilersEFDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblStationaryBoilersEFDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLineID = MyBase.Columns("LineID")
            Me.columnBoilerEquipmentDescriptionEF = MyBase.Columns("BoilerEquipmentDescriptionEF")
            Me.columnTOG_EF = MyBase.Columns("TOG_EF")
            Me.columnTOG_EF_UOM = MyBase.Columns("TOG_EF_UOM")
            Me.columnTOG_EF_Conversion = MyBase.Columns("TOG_EF_Conversion")
            Me.columnROG_EF = MyBase.Columns("ROG_EF")
            Me.columnROG_EF_UOM = MyBase.Columns("ROG_EF_UOM")
            Me.columnROG_EF_Conversion = MyBase.Columns("ROG_EF_Conversion")
            Me.columnCO_EF = MyBase.Columns("CO_EF")
            Me.columnCO_EF_UOM = MyBase.Columns("CO_EF_UOM")
            Me.columnCO_EF_Conversion = MyBase.Columns("CO_EF_Conversion")
            Me.columnNOX_EF = MyBase.Columns("NOX_EF")
            Me.columnNOX_EF_UOM = MyBase.Columns("NOX_EF_UOM")
            Me.columnNOX_EF_Conversion = MyBase.Columns("NOX_EF_Conversion")
            Me.columnSO2_EF = MyBase.Columns("SO2_EF")
            Me.columnSO2_EF_UOM = MyBase.Columns("SO2_EF_UOM")
            Me.columnSO2_EF_Conversion = MyBase.Columns("SO2_EF_Conversion")
            Me.columnPM10_EF = MyBase.Columns("PM10_EF")
            Me.columnPM10_EF_UOM = MyBase.Columns("PM10_EF_UOM")
            Me.columnPM10_EF_Conversion = MyBase.Columns("PM10_EF_Conversion")
            Me.columnPM2_5_EF = MyBase.Columns("PM2_5_EF")
            Me.columnPM2_5_EF_UOM = MyBase.Columns("PM2_5_EF_UOM")
            Me.columnPM2_5_EF_Conversion = MyBase.Columns("PM2_5_EF_Conversion")
            Me.columnCO2_EF = MyBase.Columns("CO2_EF")
            Me.columnCO2_EF_UOM = MyBase.Columns("CO2_EF_UOM")
            Me.columnCO2_EF_Conversion = MyBase.Columns("CO2_EF_Conversion")
            Me.columnCH4_EF = MyBase.Columns("CH4_EF")
            Me.columnCH4_EF_UOM = MyBase.Columns("CH4_EF_UOM")
            Me.columnCH4_EF_Conversion = MyBase.Columns("CH4_EF_Conversion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLineID = New Global.System.Data.DataColumn("LineID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineID)
            Me.columnBoilerEquipmentDescriptionEF = New Global.System.Data.DataColumn("BoilerEquipmentDescriptionEF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoilerEquipmentDescriptionEF)
            Me.columnTOG_EF = New Global.System.Data.DataColumn("TOG_EF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOG_EF)
            Me.columnTOG_EF_UOM = New Global.System.Data.DataColumn("TOG_EF_UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOG_EF_UOM)
            Me.columnTOG_EF_Conversion = New Global.System.Data.DataColumn("TOG_EF_Conversion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOG_EF_Conversion)
            Me.columnROG_EF = New Global.System.Data.DataColumn("ROG_EF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROG_EF)
            Me.columnROG_EF_UOM = New Global.System.Data.DataColumn("ROG_EF_UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROG_EF_UOM)
            Me.columnROG_EF_Conversion = New Global.System.Data.DataColumn("ROG_EF_Conversion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROG_EF_Conversion)
            Me.columnCO_EF = New Global.System.Data.DataColumn("CO_EF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO_EF)
            Me.columnCO_EF_UOM = New Global.System.Data.DataColumn("CO_EF_UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO_EF_UOM)
            Me.columnCO_EF_Conversion = New Global.System.Data.DataColumn("CO_EF_Conversion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO_EF_Conversion)
            Me.columnNOX_EF = New Global.System.Data.DataColumn("NOX_EF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOX_EF)
            Me.columnNOX_EF_UOM = New Global.System.Data.DataColumn("NOX_EF_UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOX_EF_UOM)
            Me.columnNOX_EF_Conversion = New Global.System.Data.DataColumn("NOX_EF_Conversion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOX_EF_Conversion)
            Me.columnSO2_EF = New Global.System.Data.DataColumn("SO2_EF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSO2_EF)
            Me.columnSO2_EF_UOM = New Global.System.Data.DataColumn("SO2_EF_UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSO2_EF_UOM)
            Me.columnSO2_EF_Conversion = New Global.System.Data.DataColumn("SO2_EF_Conversion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSO2_EF_Conversion)
            Me.columnPM10_EF = New Global.System.Data.DataColumn("PM10_EF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM10_EF)
            Me.columnPM10_EF_UOM = New Global.System.Data.DataColumn("PM10_EF_UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM10_EF_UOM)
            Me.columnPM10_EF_Conversion = New Global.System.Data.DataColumn("PM10_EF_Conversion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM10_EF_Conversion)
            Me.columnPM2_5_EF = New Global.System.Data.DataColumn("PM2_5_EF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM2_5_EF)
            Me.columnPM2_5_EF_UOM = New Global.System.Data.DataColumn("PM2_5_EF_UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM2_5_EF_UOM)
            Me.columnPM2_5_EF_Conversion = New Global.System.Data.DataColumn("PM2_5_EF_Conversion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM2_5_EF_Conversion)
            Me.columnCO2_EF = New Global.System.Data.DataColumn("CO2_EF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2_EF)
            Me.columnCO2_EF_UOM = New Global.System.Data.DataColumn("CO2_EF_UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2_EF_UOM)
            Me.columnCO2_EF_Conversion = New Global.System.Data.DataColumn("CO2_EF_Conversion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2_EF_Conversion)
            Me.columnCH4_EF = New Global.System.Data.DataColumn("CH4_EF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCH4_EF)
            Me.columnCH4_EF_UOM = New Global.System.Data.DataColumn("CH4_EF_UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCH4_EF_UOM)
            Me.columnCH4_EF_Conversion = New Global.System.Data.DataColumn("CH4_EF_Conversion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCH4_EF_Conversion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLineID}, true))
            Me.columnLineID.AllowDBNull = false
            Me.columnLineID.Unique = true
            Me.columnBoilerEquipmentDescriptionEF.MaxLength = 200
            Me.columnTOG_EF_UOM.MaxLength = 100
            Me.columnROG_EF_UOM.MaxLength = 100
            Me.columnCO_EF_UOM.MaxLength = 100
            Me.columnNOX_EF_UOM.MaxLength = 100
            Me.columnSO2_EF_UOM.MaxLength = 100
            Me.columnPM10_EF_UOM.MaxLength = 100
            Me.columnPM2_5_EF_UOM.MaxLength = 100
            Me.columnCO2_EF_UOM.MaxLength = 100
            Me.columnCH4_EF_UOM.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblStationaryBoilersEFRow() As tblStationaryBoilersEFRow
            Return CType(Me.NewRow,tblStationaryBoilersEFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblStationaryBoilersEFRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblStationaryBoilersEFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblStationaryBoilersEFRowChangedEvent) Is Nothing) Then
                RaiseEvent tblStationaryBoilersEFRowChanged(Me, New tblStationaryBoilersEFRowChangeEvent(CType(e.Row,tblStationaryBoilersEFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblStationaryBoilersEFRowChangingEvent) Is Nothing) Then
                RaiseEvent tblStationaryBoilersEFRowChanging(Me, New tblStationaryBoilersEFRowChangeEvent(CType(e.Row,tblStationaryBoilersEFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblStationaryBoilersEFRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblStationaryBoilersEFRowDeleted(Me, New tblStationaryBoilersEFRowChangeEvent(CType(e.Row,tblStationaryBoilersEFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblStationaryBoilersEFRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblStationaryBoilersEFRowDeleting(Me, New tblStationaryBoilersEFRowChangeEvent(CType(e.Row,tblStationaryBoilersEFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblStationaryBoilersEFRow(ByVal row As tblStationaryBoilersEFRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CalEEModDataSet = New CalEEModDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblStationaryBoilersEFDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
