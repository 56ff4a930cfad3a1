Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptPeakDailySubDataTable
        Inherits Global.System.Data.TypedTableBase(Of rptPeakDailySubRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecordCategorizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordCategorization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecordCategorizationVisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordCategorizationVisible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecordDetailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordDetail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecordDetailVisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordDetailVisible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnMit_ROGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnMit_ROG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnMit_ROG_SeasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnMit_ROG_Season
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnMit_NOXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnMit_NOX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnMit_NOX_SeasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnMit_NOX_Season
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnMit_COColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnMit_CO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnMit_CO_SeasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnMit_CO_Season
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnMit_SO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnMit_SO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnMit_SO2_SeasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnMit_SO2_Season
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnMit_PM10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnMit_PM10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnMit_PM10_SeasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnMit_PM10_Season
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnMit_PM2_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnMit_PM2_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnMit_PM2_5_SeasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnMit_PM2_5_Season
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mit_ROGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMit_ROG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mit_ROG_SeasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMit_ROG_Season
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mit_NOXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMit_NOX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mit_NOX_SeasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMit_NOX_Season
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mit_COColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMit_CO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mit_CO_SeasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMit_CO_Season
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mit_SO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMit_SO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mit_SO2_SeasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMit_SO2_Season
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mit_PM10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMit_PM10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mit_PM10_SeasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMit_PM10_Season
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mit_PM2_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMit_PM2_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mit_PM2_5_SeasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMit_PM2_5_Season
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SectionDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSectionDescription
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rptPeakDailySubRow
            Get
                Return CType(Me.Rows(index),rptPeakDailySubRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptPeakDailySubRowChanging As rptPeakDailySubRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptPeakDailySubRowChanged As rptPeakDailySubRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptPeakDailySubRowDeleting As rptPeakDailySubRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptPeakDailySubRowDeleted As rptPeakDailySubRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddrptPeakDailySubRow(ByVal row As rptPeakDailySubRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddrptPeakDailySubRow( _
                    ByVal SectionHeader As String,  _
                    ByVal Year As Integer,  _
                    ByVal RecordCategorization As String,  _
                    ByVal RecordCategorizationVisible As Boolean,  _
                    ByVal RecordDetail As String,  _
                    ByVal RecordDetailVisible As Boolean,  _
                    ByVal UnMit_ROG As Double,  _
                    ByVal UnMit_ROG_Season As String,  _
                    ByVal UnMit_NOX As Double,  _
                    ByVal UnMit_NOX_Season As String,  _
                    ByVal UnMit_CO As Double,  _
                    ByVal UnMit_CO_Season As String,  _
                    ByVal UnMit_SO2 As Double,  _
                    ByVal UnMit_SO2_Season As String,  _
                    ByVal UnMit_PM10 As Double,  _
                    ByVal UnMit_PM10_Season As String,  _
                    ByVal UnMit_PM2_5 As Double,  _
                    ByVal UnMit_PM2_5_Season As String,  _
                    ByVal Mit_ROG As Double,  _
                    ByVal Mit_ROG_Season As String,  _
                    ByVal Mit_NOX As Double,  _
                    ByVal Mit_NOX_Season As String,  _
                    ByVal Mit_CO As Double,  _
                    ByVal Mit_CO_Season As String,  _
                    ByVal Mit_SO2 As Double,  _
                    ByVal Mit_SO2_Season As String,  _
                    ByVal Mit_PM10 As Double,  _
                    ByVal Mit_PM10_Season As String,  _
                    ByVal Mit_PM2_5 As Double,  _
                    ByVal Mit_PM2_5_Season As String,  _
                    ByVal SectionDescription As String) As rptPeakDailySubRow
            Dim rowrptPeakDailySubRow As rptPeakDailySubRow = CType(Me.NewRow,rptPeakDailySubRow)
            Dim columnValuesArray() As Object = New Object() {SectionHeader, Year, RecordCategorization, RecordCategorizationVisible, RecordDetail, RecordDetailVisible, UnMit_ROG, UnMit_ROG_Season, UnMit_NOX, UnMit_NOX_Season, UnMit_CO, UnMit_CO_Season, UnMit_SO2, UnMit_SO2_Season, UnMit_PM10, UnMit_PM10_Season, UnMit_PM2_5, UnMit_PM2_5_Season, Mit_ROG, Mit_ROG_Season, Mit_NOX, Mit_NOX_Season, Mit_CO, Mit_CO_Season, Mit_SO2, Mit_SO2_Season, Mit_PM10, Mit_PM10_Season, Mit_PM2_5, Mit_PM2_5_Season, SectionDescription}
            rowrptPeakDailySubRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrptPeakDailySubRow)
            Return rowrptPeakDailySubRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rptPeakDailySubDataTable = CType(MyBase.Clone,rptPeakDailySubDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rptPeakDailySubDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSectionHeader = MyBase.Columns("SectionHeader")
            Me.columnYear = MyBase.Columns("Year")
            Me.columnRecordCategorization = MyBase.Columns("RecordCategorization")
            Me.columnRecordCategorizationVisible = MyBase.Columns("RecordCategorizationVisible")
            Me.columnRecordDetail = MyBase.Columns("RecordDetail")
            Me.columnRecordDetailVisible = MyBase.Columns("RecordDetailVisible")
            Me.columnUnMit_ROG = MyBase.Columns("UnMit_ROG")
            Me.columnUnMit_ROG_Season = MyBase.Columns("UnMit_ROG_Season")
            Me.columnUnMit_NOX = MyBase.Columns("UnMit_NOX")
            Me.columnUnMit_NOX_Season = MyBase.Columns("UnMit_NOX_Season")
            Me.columnUnMit_CO = MyBase.Columns("UnMit_CO")
            Me.columnUnMit_CO_Season = MyBase.Columns("UnMit_CO_Season")
            Me.columnUnMit_SO2 = MyBase.Columns("UnMit_SO2")
            Me.columnUnMit_SO2_Season = MyBase.Columns("UnMit_SO2_Season")
            Me.columnUnMit_PM10 = MyBase.Columns("UnMit_PM10")
            Me.columnUnMit_PM10_Season = MyBase.Columns("UnMit_PM10_Season")
            Me.columnUnMit_PM2_5 = MyBase.Columns("UnMit_PM2_5")
            Me.columnUnMit_PM2_5_Season = MyBase.Columns("UnMit_PM2_5_Season")
            Me.columnMit_ROG = MyBase.Columns("Mit_ROG")
            Me.columnMit_ROG_Season = MyBase.Columns("Mit_ROG_Season")
            Me.columnMit_NOX = MyBase.Columns("Mit_NOX")
            Me.columnMit_NOX_Season = MyBase.Columns("Mit_NOX_Season")
            Me.columnMit_CO = MyBase.Columns("Mit_CO")
            Me.columnMit_CO_Season = MyBase.Columns("Mit_CO_Season")
            Me.columnMit_SO2 = MyBase.Columns("Mit_SO2")
            Me.columnMit_SO2_Season = MyBase.Columns("Mit_SO2_Season")
            Me.columnMit_PM10 = MyBase.Columns("Mit_PM10")
            Me.columnMit_PM10_Season = MyBase.Columns("Mit_PM10_Season")
            Me.columnMit_PM2_5 = MyBase.Columns("Mit_PM2_5")
            Me.columnMit_PM2_5_Season = MyBase.Columns("Mit_PM2_5_Season")
            Me.columnSectionDescription = MyBase.Columns("SectionDescription")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSectionHeader = New Global.System.Data.DataColumn("SectionHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSectionHeader)
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            Me.columnRecordCategorization = New Global.System.Data.DataColumn("RecordCategorization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordCategorization)
            Me.columnRecordCategorizationVisible = New Global.System.Data.DataColumn("RecordCategorizationVisible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordCategorizationVisible)
            Me.columnRecordDetail = New Global.System.Data.DataColumn("RecordDetail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordDetail)
            Me.columnRecordDetailVisible = New Global.System.Data.DataColumn("RecordDetailVisible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordDetailVisible)
            Me.columnUnMit_ROG = New Global.System.Data.DataColumn("UnMit_ROG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnMit_ROG)
            Me.columnUnMit_ROG_Season = New Global.System.Data.DataColumn("UnMit_ROG_Season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnMit_ROG_Season)
            Me.columnUnMit_NOX = New Global.System.Data.DataColumn("UnMit_NOX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnMit_NOX)
            Me.columnUnMit_NOX_Season = New Global.System.Data.DataColumn("UnMit_NOX_Season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnMit_NOX_Season)
            Me.columnUnMit_CO = New Global.System.Data.DataColumn("UnMit_CO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnMit_CO)
            Me.columnUnMit_CO_Season = New Global.System.Data.DataColumn("UnMit_CO_Season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnMit_CO_Season)
            Me.columnUnMit_SO2 = New Global.System.Data.DataColumn("UnMit_SO2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnMit_SO2)
            Me.columnUnMit_SO2_Season = New Global.System.Data.DataColumn("UnMit_SO2_Season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnMit_SO2_Season)
            Me.columnUnMit_PM10 = New Global.System.Data.DataColumn("UnMit_PM10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnMit_PM10)
            Me.columnUnMit_PM10_Season = New Global.System.Data.DataColumn("UnMit_PM10_Season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnMit_PM10_Season)
            Me.columnUnMit_PM2_5 = New Global.System.Data.DataColumn("UnMit_PM2_5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnMit_PM2_5)
            Me.columnUnMit_PM2_5_Season = New Global.System.Data.DataColumn("UnMit_PM2_5_Season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnMit_PM2_5_Season)
            Me.columnMit_ROG = New Global.System.Data.DataColumn("Mit_ROG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMit_ROG)
            Me.columnMit_ROG_Season = New Global.System.Data.DataColumn("Mit_ROG_Season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMit_ROG_Season)
            Me.columnMit_NOX = New Global.System.Data.DataColumn("Mit_NOX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMit_NOX)
            Me.columnMit_NOX_Season = New Global.System.Data.DataColumn("Mit_NOX_Season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMit_NOX_Season)
            Me.columnMit_CO = New Global.System.Data.DataColumn("Mit_CO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMit_CO)
            Me.columnMit_CO_Season = New Global.System.Data.DataColumn("Mit_CO_Season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMit_CO_Season)
            Me.columnMit_SO2 = New Global.System.Data.DataColumn("Mit_SO2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMit_SO2)
            Me.columnMit_SO2_Season = New Global.System.Data.DataColumn("Mit_SO2_Season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMit_SO2_Season)
            Me.columnMit_PM10 = New Global.System.Data.DataColumn("Mit_PM10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMit_PM10)
            Me.columnMit_PM10_Season = New Global.System.Data.DataColumn("Mit_PM10_Season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMit_PM10_Season)
            Me.columnMit_PM2_5 = New Global.System.Data.DataColumn("Mit_PM2_5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMit_PM2_5)
            Me.columnMit_PM2_5_Season = New Global.System.Data.DataColumn("Mit_PM2_5_Season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMit_PM2_5_Season)
            Me.columnSectionDescription = New Global.System.Data.DataColumn("SectionDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSectionDescription)
            Me.columnSectionHeader.AllowDBNull = false
            Me.columnSectionHeader.MaxLength = 100
            Me.columnYear.AllowDBNull = false
            Me.columnRecordCategorization.AllowDBNull = false
            Me.columnRecordCategorization.MaxLength = 100
            Me.columnRecordCategorizationVisible.AllowDBNull = false
            Me.columnRecordDetail.AllowDBNull = false
            Me.columnRecordDetail.MaxLength = 100
            Me.columnRecordDetailVisible.AllowDBNull = false
            Me.columnUnMit_ROG.AllowDBNull = false
            Me.columnUnMit_ROG_Season.AllowDBNull = false
            Me.columnUnMit_ROG_Season.MaxLength = 1
            Me.columnUnMit_NOX.AllowDBNull = false
            Me.columnUnMit_NOX_Season.AllowDBNull = false
            Me.columnUnMit_NOX_Season.MaxLength = 1
            Me.columnUnMit_CO.AllowDBNull = false
            Me.columnUnMit_CO_Season.AllowDBNull = false
            Me.columnUnMit_CO_Season.MaxLength = 1
            Me.columnUnMit_SO2.AllowDBNull = false
            Me.columnUnMit_SO2_Season.AllowDBNull = false
            Me.columnUnMit_SO2_Season.MaxLength = 1
            Me.columnUnMit_PM10.AllowDBNull = false
            Me.columnUnMit_PM10_Season.AllowDBNull = false
            Me.columnUnMit_PM10_Season.MaxLength = 1
            Me.columnUnMit_PM2_5.AllowDBNull = false
            Me.columnUnMit_PM2_5_Season.AllowDBNull = false
            Me.columnUnMit_PM2_5_Season.MaxLength = 1
            Me.columnMit_ROG.AllowDBNull = false
            Me.columnMit_ROG_Season.AllowDBNull = false
            Me.columnMit_ROG_Season.MaxLength = 1
            Me.columnMit_NOX.AllowDBNull = false
            Me.columnMit_NOX_Season.AllowDBNull = false
            Me.columnMit_NOX_Season.MaxLength = 1
            Me.columnMit_CO.AllowDBNull = false
            Me.columnMit_CO_Season.AllowDBNull = false
            Me.columnMit_CO_Season.MaxLength = 1
            Me.columnMit_SO2.AllowDBNull = false
            Me.columnMit_SO2_Season.AllowDBNull = false
            Me.columnMit_SO2_Season.MaxLength = 1
            Me.columnMit_PM10.AllowDBNull = false
            Me.columnMit_PM10_Season.AllowDBNull = false
            Me.columnMit_PM10_Season.MaxLength = 1
            Me.columnMit_PM2_5.AllowDBNull = false
            Me.columnMit_PM2_5_Season.AllowDBNull = false
            Me.columnMit_PM2_5_Season.MaxLength = 1
            Me.columnSectionDescription.AllowDBNull = false
            Me.columnSectionDescription.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewrptPeakDailySubRow() As rptPeakDailySubRow
            Return CType(Me.NewRow,rptPeakDailySubRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rptPeakDailySubRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rptPeakDailySubRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent rptPeakDailySubRowChanged(Me, New rptPeakDailySubRowChangeEvent(CType(e.Row,rptPeakDailySubRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rptPeakDailySubRowChanging(Me, New rptPeakDailySubRowChangeEvent(CType(e.Row,rptPeakDailySubRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent rptPeakDailySubRowDeleted(Me, New rptPeakDailySubRowChangeEvent(CType(e.Row,rptPeakDailySubRow), e.Action))
        End Sub
        
    End Class
    
End Class
