Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptReportGenericEmissionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of rptReportGenericEmissionsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO2_BIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO2_BIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO2_NBIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO2_NBIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCH4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property N2OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN2O
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO2EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO2E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SummaryTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummaryType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rptReportGenericEmissionsRow
            Get
                Return CType(Me.Rows(index),rptReportGenericEmissionsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddrptReportGenericEmissionsRow(ByVal row As rptReportGenericEmissionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddrptReportGenericEmissionsRow( _
                    ByVal SectionHeader As String,  _
                    ByVal RowDescription As String,  _
                    ByVal DescriptionColumnHeader As String,  _
                    ByVal DescriptionColumnSubHeader As String,  _
                    ByVal RowUsage As String,  _
                    ByVal UsageColumnHeader As String,  _
                    ByVal ColumnVisibility As String,  _
                    ByVal FilteringInfo As String,  _
                    ByVal UnitsReg As String,  _
                    ByVal UnitsGHG As String,  _
                    ByVal UnitsUsage As String,  _
                    ByVal PM10_FUG As Double,  _
                    ByVal PM10_EX As Double,  _
                    ByVal PM10 As Double,  _
                    ByVal PM25_FUG As Double,  _
                    ByVal PM25_EX As Double,  _
                    ByVal PM2_5 As Double,  _
                    ByVal SO2 As Double,  _
                    ByVal NOX As Double,  _
                    ByVal PB As Double,  _
                    ByVal ROG As Double,  _
                    ByVal TOG As Double,  _
                    ByVal CO2_BIO As Double,  _
                    ByVal CO2_NBIO As Double,  _
                    ByVal CO As Double,  _
                    ByVal CO2 As Double,  _
                    ByVal CH4 As Double,  _
                    ByVal N2O As Double,  _
                    ByVal CO2E As Double,  _
                    ByVal SummaryType As Integer) As rptReportGenericEmissionsRow
            Dim rptReportGenericEmissionsRowAdded As rptReportGenericEmissionsRow = CType(Me.NewRow,rptReportGenericEmissionsRow)
            Dim columnValuesArray() As Object = New Object() {SectionHeader, RowDescription, DescriptionColumnHeader, DescriptionColumnSubHeader, RowUsage, UsageColumnHeader, ColumnVisibility, FilteringInfo, UnitsReg, UnitsGHG, UnitsUsage, PM10_FUG, PM10_EX, PM10, PM25_FUG, PM25_EX, PM2_5, SO2, NOX, PB, ROG, TOG, CO2_BIO, CO2_NBIO, CO, CO2, CH4, N2O, CO2E, SummaryType}
            rptReportGenericEmissionsRowAdded.ItemArray = columnValuesArray
            Me.Rows.Add(rptReportGenericEmissionsRowAdded)
            Return rptReportGenericEmissionsRowAdded
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rptReportGenericEmissionsDataTable = CType(MyBase.Clone,rptReportGenericEmissionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rptReportGenericEmissionsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSectionHeader = MyBase.Columns("SectionHeader")
            Me.columnRowDescription = MyBase.Columns("RowDescription")
            Me.columnDescriptionColumnHeader = MyBase.Columns("DescriptionColumnHeader")
            Me.columnDescriptionColumnSubHeader = MyBase.Columns("DescriptionColumnSubHeader")
            Me.columnRowUsage = MyBase.Columns("RowUsage")
            Me.columnUsageColumnHeader = MyBase.Columns("UsageColumnHeader")
            Me.columnColumnVisibility = MyBase.Columns("ColumnVisibility")
            Me.columnFilteringInfo = MyBase.Columns("FilteringInfo")
            Me.columnUnitsReg = MyBase.Columns("UnitsReg")
            Me.columnUnitsGHG = MyBase.Columns("UnitsGHG")
            Me.columnUnitsUsage = MyBase.Columns("UnitsUsage")
            Me.columnPM10_FUG = MyBase.Columns("PM10_FUG")
            Me.columnPM10_EX = MyBase.Columns("PM10_EX")
            Me.columnPM10 = MyBase.Columns("PM10")
            Me.columnPM25_FUG = MyBase.Columns("PM25_FUG")
            Me.columnPM25_EX = MyBase.Columns("PM25_EX")
            Me.columnPM2_5 = MyBase.Columns("PM2_5")
            Me.columnSO2 = MyBase.Columns("SO2")
            Me.columnNOX = MyBase.Columns("NOX")
            Me.columnPB = MyBase.Columns("PB")
            Me.columnROG = MyBase.Columns("ROG")
            Me.columnTOG = MyBase.Columns("TOG")
            Me.columnCO2_BIO = MyBase.Columns("CO2_BIO")
            Me.columnCO2_NBIO = MyBase.Columns("CO2_NBIO")
            Me.columnCO = MyBase.Columns("CO")
            Me.columnCO2 = MyBase.Columns("CO2")
            Me.columnCH4 = MyBase.Columns("CH4")
            Me.columnN2O = MyBase.Columns("N2O")
            Me.columnCO2E = MyBase.Columns("CO2E")
            Me.columnSummaryType = MyBase.Columns("SummaryType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSectionHeader = New Global.System.Data.DataColumn("SectionHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSectionHeader)
            Me.columnRowDescription = New Global.System.Data.DataColumn("RowDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowDescription)
            Me.columnDescriptionColumnHeader = New Global.System.Data.DataColumn("DescriptionColumnHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescriptionColumnHeader)
            Me.columnDescriptionColumnSubHeader = New Global.System.Data.DataColumn("DescriptionColumnSubHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescriptionColumnSubHeader)
            Me.columnRowUsage = New Global.System.Data.DataColumn("RowUsage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowUsage)
            Me.columnUsageColumnHeader = New Global.System.Data.DataColumn("UsageColumnHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsageColumnHeader)
            Me.columnColumnVisibility = New Global.System.Data.DataColumn("ColumnVisibility", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumnVisibility)
            Me.columnFilteringInfo = New Global.System.Data.DataColumn("FilteringInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilteringInfo)
            Me.columnUnitsReg = New Global.System.Data.DataColumn("UnitsReg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsReg)
            Me.columnUnitsGHG = New Global.System.Data.DataColumn("UnitsGHG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsGHG)
            Me.columnUnitsUsage = New Global.System.Data.DataColumn("UnitsUsage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsUsage)
            Me.columnPM10_FUG = New Global.System.Data.DataColumn("PM10_FUG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM10_FUG)
            Me.columnPM10_EX = New Global.System.Data.DataColumn("PM10_EX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM10_EX)
            Me.columnPM10 = New Global.System.Data.DataColumn("PM10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM10)
            Me.columnPM25_FUG = New Global.System.Data.DataColumn("PM25_FUG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM25_FUG)
            Me.columnPM25_EX = New Global.System.Data.DataColumn("PM25_EX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM25_EX)
            Me.columnPM2_5 = New Global.System.Data.DataColumn("PM2_5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM2_5)
            Me.columnSO2 = New Global.System.Data.DataColumn("SO2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSO2)
            Me.columnNOX = New Global.System.Data.DataColumn("NOX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOX)
            Me.columnPB = New Global.System.Data.DataColumn("PB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPB)
            Me.columnROG = New Global.System.Data.DataColumn("ROG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROG)
            Me.columnTOG = New Global.System.Data.DataColumn("TOG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOG)
            Me.columnCO2_BIO = New Global.System.Data.DataColumn("CO2_BIO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2_BIO)
            Me.columnCO2_NBIO = New Global.System.Data.DataColumn("CO2_NBIO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2_NBIO)
            Me.columnCO = New Global.System.Data.DataColumn("CO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO)
            Me.columnCO2 = New Global.System.Data.DataColumn("CO2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2)
            Me.columnCH4 = New Global.System.Data.DataColumn("CH4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCH4)
            Me.columnN2O = New Global.System.Data.DataColumn("N2O", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN2O)
            Me.columnCO2E = New Global.System.Data.DataColumn("CO2E", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2E)
            Me.columnSummaryType = New Global.System.Data.DataColumn("SummaryType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummaryType)
            Me.columnSectionHeader.MaxLength = 100
            Me.columnRowDescription.MaxLength = 100
            Me.columnDescriptionColumnHeader.MaxLength = 100
            Me.columnDescriptionColumnSubHeader.MaxLength = 30
            Me.columnRowUsage.MaxLength = 100
            Me.columnUsageColumnHeader.MaxLength = 100
            Me.columnColumnVisibility.MaxLength = 20
            Me.columnFilteringInfo.MaxLength = 20
            Me.columnUnitsReg.MaxLength = 20
            Me.columnUnitsGHG.MaxLength = 20
            Me.columnUnitsUsage.MaxLength = 20
            Me.columnSummaryType.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewrptReportGenericEmissionsRow() As rptReportGenericEmissionsRow
            Return CType(Me.NewRow,rptReportGenericEmissionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rptReportGenericEmissionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rptReportGenericEmissionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rptReportGenericEmissionsRowChangedEvent) Is Nothing) Then
                RaiseEvent rptReportGenericEmissionsRowChanged(Me, New rptReportGenericEmissionsRowChangeEvent(CType(e.Row,rptReportGenericEmissionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rptReportGenericEmissionsRowChangingEvent) Is Nothing) Then
                RaiseEvent rptReportGenericEmissionsRowChanging(Me, New rptReportGenericEmissionsRowChangeEvent(CType(e.Row,rptReportGenericEmissionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rptReportGenericEmissionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent rptReportGenericEmissionsRowDeleted(Me, New rptReportGenericEmissionsRowChangeEvent(CType(e.Row,rptReportGenericEmissionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rptReportGenericEmissionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent rptReportGenericEmissionsRowDeleting(Me, New rptReportGenericEmissionsRowChangeEvent(CType(e.Row,rptReportGenericEmissionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoverptReportGenericEmissionsRow(ByVal row As rptReportGenericEmissionsRow)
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
            attribute2.FixedValue = "rptReportGenericEmissionsDataTable"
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
    Partial Public Class rptPeakDailySubDataTable
        Inherits Global.System.Data.TypedTableBase(Of rptPeakDailySubRow)
        
        Private columnSectionHeader As Global.System.Data.DataColumn
        
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnRecordCategorization As Global.System.Data.DataColumn
        
        Private columnRecordCategorizationVisible As Global.System.Data.DataColumn
        
        Private columnRecordDetail As Global.System.Data.DataColumn
        
        Private columnRecordDetailVisible As Global.System.Data.DataColumn
        
        Private columnUnMit_ROG As Global.System.Data.DataColumn
        
        Private columnUnMit_ROG_Season As Global.System.Data.DataColumn
        
        Private columnUnMit_NOX As Global.System.Data.DataColumn
        
        Private columnUnMit_NOX_Season As Global.System.Data.DataColumn
        
        Private columnUnMit_CO As Global.System.Data.DataColumn
        
        Private columnUnMit_CO_Season As Global.System.Data.DataColumn
        
        Private columnUnMit_SO2 As Global.System.Data.DataColumn
        
        Private columnUnMit_SO2_Season As Global.System.Data.DataColumn
        
        Private columnUnMit_PM10 As Global.System.Data.DataColumn
        
        Private columnUnMit_PM10_Season As Global.System.Data.DataColumn
        
        Private columnUnMit_PM2_5 As Global.System.Data.DataColumn
        
        Private columnUnMit_PM2_5_Season As Global.System.Data.DataColumn
        
        Private columnMit_ROG As Global.System.Data.DataColumn
        
        Private columnMit_ROG_Season As Global.System.Data.DataColumn
        
        Private columnMit_NOX As Global.System.Data.DataColumn
        
        Private columnMit_NOX_Season As Global.System.Data.DataColumn
        
        Private columnMit_CO As Global.System.Data.DataColumn
        
        Private columnMit_CO_Season As Global.System.Data.DataColumn
        
        Private columnMit_SO2 As Global.System.Data.DataColumn
        
        Private columnMit_SO2_Season As Global.System.Data.DataColumn
        
        Private columnMit_PM10 As Global.System.Data.DataColumn
        
        Private columnMit_PM10_Season As Global.System.Data.DataColumn
        
        Private columnMit_PM2_5 As Global.System.Data.DataColumn
        
        Private columnMit_PM2_5_Season As Global.System.Data.DataColumn
        
        Private columnSectionDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rptPeakDailySub"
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
        Public ReadOnly Property SectionHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSectionHeader
            End Get
        End Property
        
    End Class
    
End Class
