Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblStationaryGeneratorsPumpsUseDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblStationaryGeneratorsPumpsUseRow)
        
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
            attribute2.FixedValue = "tblStationaryGeneratorsPumpsUseDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblStationaryUserDefinedDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblStationaryUserDefinedRow)
        
        Private columnLineID As Global.System.Data.DataColumn
        
        Private columnTOG_lb_day As Global.System.Data.DataColumn
        
        Private columnTOG_tpy As Global.System.Data.DataColumn
        
        Private columnROG_lb_day As Global.System.Data.DataColumn
        
        Private columnROG_tpy As Global.System.Data.DataColumn
        
        Private columnCO_lb_day As Global.System.Data.DataColumn
        
        Private columnCO_tpy As Global.System.Data.DataColumn
        
        Private columnNOX_lb_day As Global.System.Data.DataColumn
        
        Private columnNOX_tpy As Global.System.Data.DataColumn
        
        Private columnSO2_lb_day As Global.System.Data.DataColumn
        
        Private columnSO2_tpy As Global.System.Data.DataColumn
        
        Private columnPM10_lb_day As Global.System.Data.DataColumn
        
        Private columnPM10_tpy As Global.System.Data.DataColumn
        
        Private columnPM2_5_lb_day As Global.System.Data.DataColumn
        
        Private columnPM2_5_tpy As Global.System.Data.DataColumn
        
        Private columnCO2_lb_day As Global.System.Data.DataColumn
        
        Private columnCO2_tpy As Global.System.Data.DataColumn
        
        Private columnCH4_lb_day As Global.System.Data.DataColumn
        
        Private columnCH4_tpy As Global.System.Data.DataColumn
        
        Private columnUserDefinedEquipmentType As Global.System.Data.DataColumn
        
        Private columnUserDefinedFuelTypes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblStationaryUserDefined"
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
        Public ReadOnly Property TOG_lb_dayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOG_lb_day
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOG_tpyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOG_tpy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROG_lb_dayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROG_lb_day
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROG_tpyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROG_tpy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO_lb_dayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO_lb_day
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO_tpyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO_tpy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOX_lb_dayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOX_lb_day
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOX_tpyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOX_tpy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SO2_lb_dayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSO2_lb_day
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SO2_tpyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSO2_tpy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM10_lb_dayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM10_lb_day
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM10_tpyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM10_tpy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM2_5_lb_dayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM2_5_lb_day
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM2_5_tpyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM2_5_tpy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO2_lb_dayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO2_lb_day
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO2_tpyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO2_tpy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CH4_lb_dayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCH4_lb_day
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CH4_tpyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCH4_tpy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserDefinedEquipmentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserDefinedEquipmentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserDefinedFuelTypesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserDefinedFuelTypes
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblStationaryUserDefinedRow
            Get
                Return CType(Me.Rows(index),tblStationaryUserDefinedRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStationaryUserDefinedRowChanging As tblStationaryUserDefinedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStationaryUserDefinedRowChanged As tblStationaryUserDefinedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStationaryUserDefinedRowDeleting As tblStationaryUserDefinedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStationaryUserDefinedRowDeleted As tblStationaryUserDefinedRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblStationaryUserDefinedRow(ByVal row As tblStationaryUserDefinedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblStationaryUserDefinedRow( _
                    ByVal LineID As Integer,  _
                    ByVal TOG_lb_day As Double,  _
                    ByVal TOG_tpy As Double,  _
                    ByVal ROG_lb_day As Double,  _
                    ByVal ROG_tpy As Double,  _
                    ByVal CO_lb_day As Double,  _
                    ByVal CO_tpy As Double,  _
                    ByVal NOX_lb_day As Double,  _
                    ByVal NOX_tpy As Double,  _
                    ByVal SO2_lb_day As Double,  _
                    ByVal SO2_tpy As Double,  _
                    ByVal PM10_lb_day As Double,  _
                    ByVal PM10_tpy As Double,  _
                    ByVal PM2_5_lb_day As Double,  _
                    ByVal PM2_5_tpy As Double,  _
                    ByVal CO2_lb_day As Double,  _
                    ByVal CO2_tpy As Double,  _
                    ByVal CH4_lb_day As Double,  _
                    ByVal CH4_tpy As Double,  _
                    ByVal UserDefinedEquipmentType As String,  _
                    ByVal UserDefinedFuelTypes As String) As tblStationaryUserDefinedRow
            Dim rowtblStationaryUserDefinedRow As tblStationaryUserDefinedRow = CType(Me.NewRow,tblStationaryUserDefinedRow)
            Dim columnValuesArray() As Object = New Object() {LineID, TOG_lb_day, TOG_tpy, ROG_lb_day, ROG_tpy, CO_lb_day, CO_tpy, NOX_lb_day, NOX_tpy, SO2_lb_day, SO2_tpy, PM10_lb_day, PM10_tpy, PM2_5_lb_day, PM2_5_tpy, CO2_lb_day, CO2_tpy, CH4_lb_day, CH4_tpy, UserDefinedEquipmentType, UserDefinedFuelTypes}
            rowtblStationaryUserDefinedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblStationaryUserDefinedRow)
            Return rowtblStationaryUserDefinedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLineID(ByVal LineID As Integer) As tblStationaryUserDefinedRow
            Return CType(Me.Rows.Find(New Object() {LineID}),tblStationaryUserDefinedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblStationaryUserDefinedDataTable = CType(MyBase.Clone,tblStationaryUserDefinedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblStationaryUserDefinedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLineID = MyBase.Columns("LineID")
            Me.columnTOG_lb_day = MyBase.Columns("TOG_lb_day")
            Me.columnTOG_tpy = MyBase.Columns("TOG_tpy")
            Me.columnROG_lb_day = MyBase.Columns("ROG_lb_day")
            Me.columnROG_tpy = MyBase.Columns("ROG_tpy")
            Me.columnCO_lb_day = MyBase.Columns("CO_lb_day")
            Me.columnCO_tpy = MyBase.Columns("CO_tpy")
            Me.columnNOX_lb_day = MyBase.Columns("NOX_lb_day")
            Me.columnNOX_tpy = MyBase.Columns("NOX_tpy")
            Me.columnSO2_lb_day = MyBase.Columns("SO2_lb_day")
            Me.columnSO2_tpy = MyBase.Columns("SO2_tpy")
            Me.columnPM10_lb_day = MyBase.Columns("PM10_lb_day")
            Me.columnPM10_tpy = MyBase.Columns("PM10_tpy")
            Me.columnPM2_5_lb_day = MyBase.Columns("PM2_5_lb_day")
            Me.columnPM2_5_tpy = MyBase.Columns("PM2_5_tpy")
            Me.columnCO2_lb_day = MyBase.Columns("CO2_lb_day")
            Me.columnCO2_tpy = MyBase.Columns("CO2_tpy")
            Me.columnCH4_lb_day = MyBase.Columns("CH4_lb_day")
            Me.columnCH4_tpy = MyBase.Columns("CH4_tpy")
            Me.columnUserDefinedEquipmentType = MyBase.Columns("UserDefinedEquipmentType")
            Me.columnUserDefinedFuelTypes = MyBase.Columns("UserDefinedFuelTypes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLineID = New Global.System.Data.DataColumn("LineID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineID)
            Me.columnTOG_lb_day = New Global.System.Data.DataColumn("TOG_lb_day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOG_lb_day)
            Me.columnTOG_tpy = New Global.System.Data.DataColumn("TOG_tpy", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOG_tpy)
            Me.columnROG_lb_day = New Global.System.Data.DataColumn("ROG_lb_day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROG_lb_day)
            Me.columnROG_tpy = New Global.System.Data.DataColumn("ROG_tpy", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROG_tpy)
            Me.columnCO_lb_day = New Global.System.Data.DataColumn("CO_lb_day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO_lb_day)
            Me.columnCO_tpy = New Global.System.Data.DataColumn("CO_tpy", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO_tpy)
            Me.columnNOX_lb_day = New Global.System.Data.DataColumn("NOX_lb_day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOX_lb_day)
            Me.columnNOX_tpy = New Global.System.Data.DataColumn("NOX_tpy", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOX_tpy)
            Me.columnSO2_lb_day = New Global.System.Data.DataColumn("SO2_lb_day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSO2_lb_day)
            Me.columnSO2_tpy = New Global.System.Data.DataColumn("SO2_tpy", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSO2_tpy)
            Me.columnPM10_lb_day = New Global.System.Data.DataColumn("PM10_lb_day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM10_lb_day)
            Me.columnPM10_tpy = New Global.System.Data.DataColumn("PM10_tpy", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM10_tpy)
            Me.columnPM2_5_lb_day = New Global.System.Data.DataColumn("PM2_5_lb_day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM2_5_lb_day)
            Me.columnPM2_5_tpy = New Global.System.Data.DataColumn("PM2_5_tpy", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM2_5_tpy)
            Me.columnCO2_lb_day = New Global.System.Data.DataColumn("CO2_lb_day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2_lb_day)
            Me.columnCO2_tpy = New Global.System.Data.DataColumn("CO2_tpy", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2_tpy)
            Me.columnCH4_lb_day = New Global.System.Data.DataColumn("CH4_lb_day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCH4_lb_day)
            Me.columnCH4_tpy = New Global.System.Data.DataColumn("CH4_tpy", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCH4_tpy)
            Me.columnUserDefinedEquipmentType = New Global.System.Data.DataColumn("UserDefinedEquipmentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserDefinedEquipmentType)
            Me.columnUserDefinedFuelTypes = New Global.System.Data.DataColumn("UserDefinedFuelTypes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserDefinedFuelTypes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLineID}, true))
            Me.columnLineID.AllowDBNull = false
            Me.columnLineID.Unique = true
            Me.columnTOG_lb_day.AllowDBNull = false
            Me.columnTOG_tpy.AllowDBNull = false
            Me.columnROG_lb_day.AllowDBNull = false
            Me.columnROG_tpy.AllowDBNull = false
            Me.columnCO_lb_day.AllowDBNull = false
            Me.columnCO_tpy.AllowDBNull = false
            Me.columnNOX_lb_day.AllowDBNull = false
            Me.columnNOX_tpy.AllowDBNull = false
            Me.columnSO2_lb_day.AllowDBNull = false
            Me.columnSO2_tpy.AllowDBNull = false
            Me.columnPM10_lb_day.AllowDBNull = false
            Me.columnPM10_tpy.AllowDBNull = false
            Me.columnPM2_5_lb_day.AllowDBNull = false
            Me.columnPM2_5_tpy.AllowDBNull = false
            Me.columnCO2_lb_day.AllowDBNull = false
            Me.columnCO2_tpy.AllowDBNull = false
            Me.columnCH4_lb_day.AllowDBNull = false
            Me.columnCH4_tpy.AllowDBNull = false
            Me.columnUserDefinedEquipmentType.MaxLength = 100
            Me.columnUserDefinedFuelTypes.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblStationaryUserDefinedRow() As tblStationaryUserDefinedRow
            Return CType(Me.NewRow,tblStationaryUserDefinedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblStationaryUserDefinedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblStationaryUserDefinedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblStationaryUserDefinedRowChanged(Me, New tblStationaryUserDefinedRowChangeEvent(CType(e.Row,tblStationaryUserDefinedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblStationaryUserDefinedRowChanging(Me, New tblStationaryUserDefinedRowChangeEvent(CType(e.Row,tblStationaryUserDefinedRow), e.Action))
        End Sub
        
    End Class
    
End Class
