Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCommuteMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCommuteMitigationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCommuteProjectSetting = MyBase.Columns("CommuteProjectSetting")
            Me.columnImplementTripReductionProgramCheck = MyBase.Columns("ImplementTripReductionProgramCheck")
            Me.columnImplementTripReductionProgramPercentEmployee = MyBase.Columns("ImplementTripReductionProgramPercentEmployee")
            Me.columnImplementTripReductionProgramType = MyBase.Columns("ImplementTripReductionProgramType")
            Me.columnImplementTripReductionProgramPercentReduction = MyBase.Columns("ImplementTripReductionProgramPercentReduction")
            Me.columnTransitSubsidyCheck = MyBase.Columns("TransitSubsidyCheck")
            Me.columnTransitSubsidyPercentEmployee = MyBase.Columns("TransitSubsidyPercentEmployee")
            Me.columnTransitSubsidyDailySubsidyAmount = MyBase.Columns("TransitSubsidyDailySubsidyAmount")
            Me.columnTransitSubsidyDailySubsidyPercentReduction = MyBase.Columns("TransitSubsidyDailySubsidyPercentReduction")
            Me.columnImplementEmployeeParkingCashOutCheck = MyBase.Columns("ImplementEmployeeParkingCashOutCheck")
            Me.columnImplementEmployeeParkingCashOutPercentEmployee = MyBase.Columns("ImplementEmployeeParkingCashOutPercentEmployee")
            Me.columnImplementEmployeeParkingCashOutPercentReduction = MyBase.Columns("ImplementEmployeeParkingCashOutPercentReduction")
            Me.columnWorkplaceParkingChargeCheck = MyBase.Columns("WorkplaceParkingChargeCheck")
            Me.columnWorkplaceParkingChargePercentEmployee = MyBase.Columns("WorkplaceParkingChargePercentEmployee")
            Me.columnWorkplaceParkingChargeCost = MyBase.Columns("WorkplaceParkingChargeCost")
            Me.columnWorkplaceParkingChargePercentReduction = MyBase.Columns("WorkplaceParkingChargePercentReduction")
            Me.columnEncourageTelecommutingCheck = MyBase.Columns("EncourageTelecommutingCheck")
            Me.columnEncourageTelecommutingPercentEmployee9_80 = MyBase.Columns("EncourageTelecommutingPercentEmployee9_80")
            Me.columnEncourageTelecommutingPercentEmployee4_40 = MyBase.Columns("EncourageTelecommutingPercentEmployee4_40")
            Me.columnEncourageTelecommutingPercentEmployee1_5days = MyBase.Columns("EncourageTelecommutingPercentEmployee1_5days")
            Me.columnEncourageTelecommutingPercentEmployee9_80PR = MyBase.Columns("EncourageTelecommutingPercentEmployee9_80PR")
            Me.columnEncourageTelecommutingPercentEmployee4_40PR = MyBase.Columns("EncourageTelecommutingPercentEmployee4_40PR")
            Me.columnEncourageTelecommutingPercentEmployee1_5daysPR = MyBase.Columns("EncourageTelecommutingPercentEmployee1_5daysPR")
            Me.columnMarketCommuteTripReductionOptionCheck = MyBase.Columns("MarketCommuteTripReductionOptionCheck")
            Me.columnMarketCommuteTripReductionOptionPercentEmployee = MyBase.Columns("MarketCommuteTripReductionOptionPercentEmployee")
            Me.columnEmployeeVanpoolCheck = MyBase.Columns("EmployeeVanpoolCheck")
            Me.columnEmployeeVanpoolPercentEmployee = MyBase.Columns("EmployeeVanpoolPercentEmployee")
            Me.columnEmployeeVanpoolPercentModeShare = MyBase.Columns("EmployeeVanpoolPercentModeShare")
            Me.columnProvideRideSharingProgramCheck = MyBase.Columns("ProvideRideSharingProgramCheck")
            Me.columnProvideRideSharingProgramPercentEmployee = MyBase.Columns("ProvideRideSharingProgramPercentEmployee")
            Me.columnProvideRideSharingProgramPercentReduction = MyBase.Columns("ProvideRideSharingProgramPercentReduction")
            Me.columnImplementSchoolBusProgramCheck = MyBase.Columns("ImplementSchoolBusProgramCheck")
            Me.columnImplementSchoolBusProgramPercentFamilyUsing = MyBase.Columns("ImplementSchoolBusProgramPercentFamilyUsing")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCommuteProjectSetting = New Global.System.Data.DataColumn("CommuteProjectSetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommuteProjectSetting)
            Me.columnImplementTripReductionProgramCheck = New Global.System.Data.DataColumn("ImplementTripReductionProgramCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementTripReductionProgramCheck)
            Me.columnImplementTripReductionProgramPercentEmployee = New Global.System.Data.DataColumn("ImplementTripReductionProgramPercentEmployee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementTripReductionProgramPercentEmployee)
            Me.columnImplementTripReductionProgramType = New Global.System.Data.DataColumn("ImplementTripReductionProgramType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementTripReductionProgramType)
            Me.columnImplementTripReductionProgramPercentReduction = New Global.System.Data.DataColumn("ImplementTripReductionProgramPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementTripReductionProgramPercentReduction)
            Me.columnTransitSubsidyCheck = New Global.System.Data.DataColumn("TransitSubsidyCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransitSubsidyCheck)
            Me.columnTransitSubsidyPercentEmployee = New Global.System.Data.DataColumn("TransitSubsidyPercentEmployee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransitSubsidyPercentEmployee)
            Me.columnTransitSubsidyDailySubsidyAmount = New Global.System.Data.DataColumn("TransitSubsidyDailySubsidyAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransitSubsidyDailySubsidyAmount)
            Me.columnTransitSubsidyDailySubsidyPercentReduction = New Global.System.Data.DataColumn("TransitSubsidyDailySubsidyPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransitSubsidyDailySubsidyPercentReduction)
            Me.columnImplementEmployeeParkingCashOutCheck = New Global.System.Data.DataColumn("ImplementEmployeeParkingCashOutCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementEmployeeParkingCashOutCheck)
            Me.columnImplementEmployeeParkingCashOutPercentEmployee = New Global.System.Data.DataColumn("ImplementEmployeeParkingCashOutPercentEmployee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementEmployeeParkingCashOutPercentEmployee)
            Me.columnImplementEmployeeParkingCashOutPercentReduction = New Global.System.Data.DataColumn("ImplementEmployeeParkingCashOutPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementEmployeeParkingCashOutPercentReduction)
            Me.columnWorkplaceParkingChargeCheck = New Global.System.Data.DataColumn("WorkplaceParkingChargeCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkplaceParkingChargeCheck)
            Me.columnWorkplaceParkingChargePercentEmployee = New Global.System.Data.DataColumn("WorkplaceParkingChargePercentEmployee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkplaceParkingChargePercentEmployee)
            Me.columnWorkplaceParkingChargeCost = New Global.System.Data.DataColumn("WorkplaceParkingChargeCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkplaceParkingChargeCost)
            Me.columnWorkplaceParkingChargePercentReduction = New Global.System.Data.DataColumn("WorkplaceParkingChargePercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkplaceParkingChargePercentReduction)
            Me.columnEncourageTelecommutingCheck = New Global.System.Data.DataColumn("EncourageTelecommutingCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncourageTelecommutingCheck)
            Me.columnEncourageTelecommutingPercentEmployee9_80 = New Global.System.Data.DataColumn("EncourageTelecommutingPercentEmployee9_80", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncourageTelecommutingPercentEmployee9_80)
            Me.columnEncourageTelecommutingPercentEmployee4_40 = New Global.System.Data.DataColumn("EncourageTelecommutingPercentEmployee4_40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncourageTelecommutingPercentEmployee4_40)
            Me.columnEncourageTelecommutingPercentEmployee1_5days = New Global.System.Data.DataColumn("EncourageTelecommutingPercentEmployee1_5days", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncourageTelecommutingPercentEmployee1_5days)
            Me.columnEncourageTelecommutingPercentEmployee9_80PR = New Global.System.Data.DataColumn("EncourageTelecommutingPercentEmployee9_80PR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncourageTelecommutingPercentEmployee9_80PR)
            Me.columnEncourageTelecommutingPercentEmployee4_40PR = New Global.System.Data.DataColumn("EncourageTelecommutingPercentEmployee4_40PR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncourageTelecommutingPercentEmployee4_40PR)
            Me.columnEncourageTelecommutingPercentEmployee1_5daysPR = New Global.System.Data.DataColumn("EncourageTelecommutingPercentEmployee1_5daysPR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncourageTelecommutingPercentEmployee1_5daysPR)
            Me.columnMarketCommuteTripReductionOptionCheck = New Global.System.Data.DataColumn("MarketCommuteTripReductionOptionCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketCommuteTripReductionOptionCheck)
            Me.columnMarketCommuteTripReductionOptionPercentEmployee = New Global.System.Data.DataColumn("MarketCommuteTripReductionOptionPercentEmployee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketCommuteTripReductionOptionPercentEmployee)
            Me.columnEmployeeVanpoolCheck = New Global.System.Data.DataColumn("EmployeeVanpoolCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeVanpoolCheck)
            Me.columnEmployeeVanpoolPercentEmployee = New Global.System.Data.DataColumn("EmployeeVanpoolPercentEmployee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeVanpoolPercentEmployee)
            Me.columnEmployeeVanpoolPercentModeShare = New Global.System.Data.DataColumn("EmployeeVanpoolPercentModeShare", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeVanpoolPercentModeShare)
            Me.columnProvideRideSharingProgramCheck = New Global.System.Data.DataColumn("ProvideRideSharingProgramCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideRideSharingProgramCheck)
            Me.columnProvideRideSharingProgramPercentEmployee = New Global.System.Data.DataColumn("ProvideRideSharingProgramPercentEmployee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideRideSharingProgramPercentEmployee)
            Me.columnProvideRideSharingProgramPercentReduction = New Global.System.Data.DataColumn("ProvideRideSharingProgramPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideRideSharingProgramPercentReduction)
            Me.columnImplementSchoolBusProgramCheck = New Global.System.Data.DataColumn("ImplementSchoolBusProgramCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementSchoolBusProgramCheck)
            Me.columnImplementSchoolBusProgramPercentFamilyUsing = New Global.System.Data.DataColumn("ImplementSchoolBusProgramPercentFamilyUsing", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementSchoolBusProgramPercentFamilyUsing)
            Me.columnCommuteProjectSetting.MaxLength = 30
            Me.columnImplementTripReductionProgramCheck.AllowDBNull = false
            Me.columnImplementTripReductionProgramType.MaxLength = 30
            Me.columnTransitSubsidyCheck.AllowDBNull = false
            Me.columnTransitSubsidyDailySubsidyAmount.MaxLength = 30
            Me.columnImplementEmployeeParkingCashOutCheck.AllowDBNull = false
            Me.columnWorkplaceParkingChargeCheck.AllowDBNull = false
            Me.columnWorkplaceParkingChargeCost.MaxLength = 30
            Me.columnEncourageTelecommutingCheck.AllowDBNull = false
            Me.columnEncourageTelecommutingPercentEmployee9_80.MaxLength = 30
            Me.columnEncourageTelecommutingPercentEmployee4_40.MaxLength = 30
            Me.columnEncourageTelecommutingPercentEmployee1_5days.MaxLength = 30
            Me.columnMarketCommuteTripReductionOptionCheck.AllowDBNull = false
            Me.columnEmployeeVanpoolCheck.AllowDBNull = false
            Me.columnProvideRideSharingProgramCheck.AllowDBNull = false
            Me.columnImplementSchoolBusProgramCheck.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblCommuteMitigationRow() As tblCommuteMitigationRow
            Return CType(Me.NewRow,tblCommuteMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCommuteMitigationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCommuteMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblCommuteMitigationRowChangedEvent) Is Nothing) Then
                RaiseEvent tblCommuteMitigationRowChanged(Me, New tblCommuteMitigationRowChangeEvent(CType(e.Row,tblCommuteMitigationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblCommuteMitigationRowChangingEvent) Is Nothing) Then
                RaiseEvent tblCommuteMitigationRowChanging(Me, New tblCommuteMitigationRowChangeEvent(CType(e.Row,tblCommuteMitigationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblCommuteMitigationRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblCommuteMitigationRowDeleted(Me, New tblCommuteMitigationRowChangeEvent(CType(e.Row,tblCommuteMitigationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblCommuteMitigationRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblCommuteMitigationRowDeleting(Me, New tblCommuteMitigationRowChangeEvent(CType(e.Row,tblCommuteMitigationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblCommuteMitigationRow(ByVal row As tblCommuteMitigationRow)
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
            attribute2.FixedValue = "tblCommuteMitigationDataTable"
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
    Partial Public Class rptReportGenericEmissionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of rptReportGenericEmissionsRow)
        
        Private columnSectionHeader As Global.System.Data.DataColumn
        
        Private columnRowDescription As Global.System.Data.DataColumn
        
        Private columnDescriptionColumnHeader As Global.System.Data.DataColumn
        
        Private columnDescriptionColumnSubHeader As Global.System.Data.DataColumn
        
        Private columnRowUsage As Global.System.Data.DataColumn
        
        Private columnUsageColumnHeader As Global.System.Data.DataColumn
        
        Private columnColumnVisibility As Global.System.Data.DataColumn
        
        Private columnFilteringInfo As Global.System.Data.DataColumn
        
        Private columnUnitsReg As Global.System.Data.DataColumn
        
        Private columnUnitsGHG As Global.System.Data.DataColumn
        
        Private columnUnitsUsage As Global.System.Data.DataColumn
        
        Private columnPM10_FUG As Global.System.Data.DataColumn
        
        Private columnPM10_EX As Global.System.Data.DataColumn
        
        Private columnPM10 As Global.System.Data.DataColumn
        
        Private columnPM25_FUG As Global.System.Data.DataColumn
        
        Private columnPM25_EX As Global.System.Data.DataColumn
        
        Private columnPM2_5 As Global.System.Data.DataColumn
        
        Private columnSO2 As Global.System.Data.DataColumn
        
        Private columnNOX As Global.System.Data.DataColumn
        
        Private columnPB As Global.System.Data.DataColumn
        
        Private columnROG As Global.System.Data.DataColumn
        
        Private columnTOG As Global.System.Data.DataColumn
        
        Private columnCO2_BIO As Global.System.Data.DataColumn
        
        Private columnCO2_NBIO As Global.System.Data.DataColumn
        
        Private columnCO As Global.System.Data.DataColumn
        
        Private columnCO2 As Global.System.Data.DataColumn
        
        Private columnCH4 As Global.System.Data.DataColumn
        
        Private columnN2O As Global.System.Data.DataColumn
        
        Private columnCO2E As Global.System.Data.DataColumn
        
        Private columnSummaryType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rptReportGenericEmissions"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumnHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescriptionColumnHeader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumnSubHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescriptionColumnSubHeader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowUsageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowUsage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsageColumnHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsageColumnHeader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColumnVisibilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumnVisibility
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FilteringInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilteringInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnitsRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsReg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnitsGHGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsGHG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnitsUsageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsUsage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM10_FUGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM10_FUG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM10_EXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM10_EX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM25_FUGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM25_FUG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM25_EXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM25_EX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM2_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM2_5
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptReportGenericEmissionsRowChanging As rptReportGenericEmissionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptReportGenericEmissionsRowChanged As rptReportGenericEmissionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptReportGenericEmissionsRowDeleting As rptReportGenericEmissionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptReportGenericEmissionsRowDeleted As rptReportGenericEmissionsRowChangeEventHandler
        
    End Class
    
End Class
