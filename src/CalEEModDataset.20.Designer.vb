Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblStationaryGeneratorsPumpsEFDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblStationaryGeneratorsPumpsEFRow)
        
        Private columnLineID As Global.System.Data.DataColumn
        
        Private columnGeneratorsPumpsEquipmentDescriptionEF As Global.System.Data.DataColumn
        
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
        Public Sub New()
            MyBase.New
            Me.TableName = "tblStationaryGeneratorsPumpsEF"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LineIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GeneratorsPumpsEquipmentDescriptionEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeneratorsPumpsEquipmentDescriptionEF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOG_EFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOG_EF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOG_EF_UOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOG_EF_UOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOG_EF_ConversionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOG_EF_Conversion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROG_EFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROG_EF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROG_EF_UOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROG_EF_UOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROG_EF_ConversionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROG_EF_Conversion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO_EFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO_EF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO_EF_UOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO_EF_UOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO_EF_ConversionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO_EF_Conversion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOX_EFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOX_EF
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblStationaryGeneratorsPumpsEFRow
            Get
                Return CType(Me.Rows(index),tblStationaryGeneratorsPumpsEFRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStationaryGeneratorsPumpsEFRowChanging As tblStationaryGeneratorsPumpsEFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStationaryGeneratorsPumpsEFRowChanged As tblStationaryGeneratorsPumpsEFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStationaryGeneratorsPumpsEFRowDeleting As tblStationaryGeneratorsPumpsEFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStationaryGeneratorsPumpsEFRowDeleted As tblStationaryGeneratorsPumpsEFRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblStationaryGeneratorsPumpsEFRow(ByVal row As tblStationaryGeneratorsPumpsEFRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblStationaryGeneratorsPumpsEFRow(ByVal LineID As Integer, ByVal GeneratorsPumpsEquipmentDescriptionEF As String, ByVal TOG_EF As Double, ByVal TOG_EF_UOM As String, ByVal TOG_EF_Conversion As Double, ByVal ROG_EF As Double, ByVal ROG_EF_UOM As String, ByVal ROG_EF_Conversion As Double, ByVal CO_EF As Double, ByVal CO_EF_UOM As String, ByVal CO_EF_Conversion As Double, ByVal NOX_EF As Double, ByVal NOX_EF_UOM As String, ByVal NOX_EF_Conversion As Double, ByVal SO2_EF As Double, ByVal SO2_EF_UOM As String, ByVal SO2_EF_Conversion As Double, ByVal PM10_EF As Double, ByVal PM10_EF_UOM As String, ByVal PM10_EF_Conversion As Double, ByVal PM2_5_EF As Double, ByVal PM2_5_EF_UOM As String, ByVal PM2_5_EF_Conversion As Double, ByVal CO2_EF As Double, ByVal CO2_EF_UOM As String, ByVal CO2_EF_Conversion As Double, ByVal CH4_EF As Double, ByVal CH4_EF_UOM As String, ByVal CH4_EF_Conversion As Double) As tblStationaryGeneratorsPumpsEFRow
            Dim rowtblStationaryGeneratorsPumpsEFRow As tblStationaryGeneratorsPumpsEFRow = CType(Me.NewRow,tblStationaryGeneratorsPumpsEFRow)
            Dim columnValuesArray() As Object = New Object() {LineID, GeneratorsPumpsEquipmentDescriptionEF, TOG_EF, TOG_EF_UOM, TOG_EF_Conversion, ROG_EF, ROG_EF_UOM, ROG_EF_Conversion, CO_EF, CO_EF_UOM, CO_EF_Conversion, NOX_EF, NOX_EF_UOM, NOX_EF_Conversion, SO2_EF, SO2_EF_UOM, SO2_EF_Conversion, PM10_EF, PM10_EF_UOM, PM10_EF_Conversion, PM2_5_EF, PM2_5_EF_UOM, PM2_5_EF_Conversion, CO2_EF, CO2_EF_UOM, CO2_EF_Conversion, CH4_EF, CH4_EF_UOM, CH4_EF_Conversion}
            rowtblStationaryGeneratorsPumpsEFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblStationaryGeneratorsPumpsEFRow)
            Return rowtblStationaryGeneratorsPumpsEFRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLineID(ByVal LineID As Integer) As tblStationaryGeneratorsPumpsEFRow
            Return CType(Me.Rows.Find(New Object() {LineID}),tblStationaryGeneratorsPumpsEFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblStationaryGeneratorsPumpsEFDataTable = CType(MyBase.Clone,tblStationaryGeneratorsPumpsEFDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblStationaryGeneratorsPumpsEFDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLineID = MyBase.Columns("LineID")
            Me.columnGeneratorsPumpsEquipmentDescriptionEF = MyBase.Columns("GeneratorsPumpsEquipmentDescriptionEF")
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
            Me.columnGeneratorsPumpsEquipmentDescriptionEF = New Global.System.Data.DataColumn("GeneratorsPumpsEquipmentDescriptionEF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneratorsPumpsEquipmentDescriptionEF)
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
            Me.columnGeneratorsPumpsEquipmentDescriptionEF.MaxLength = 200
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
        
    End Class
    
End Class
