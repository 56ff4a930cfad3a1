' Reads and writes project settings in the database through Globals.queries.RunQuery, which each
' method calls with a SQL string built by concatenation and a DataTable for any result rows. The
' getters walk every returned row and keep the last non-null value, falling back to a fixed
' default or to -1 when nothing usable comes back. The update helpers rewrite whole columns, or
' one tblLandUse row, in project, land-use and mitigation tables.
' UpdateTableAreaMitigationLowVOCPaint_ works through UpdateTableFieldFromTableField, and
' UpdateTableFieldFromNumericValue works through UpdateTableFieldFromValue.
Partial Public Class SqlQueries

    Friend Function GetOperationalYear() As Integer
        Dim queryDataTable = New DataTable()
        ' 2018 is returned when the query yields no rows or only nulls; with several rows, the
        ' last non-null value wins.
        GetOperationalYear = 2018
        Dim Query As String = "Select OperationalYear from tblProjectCharacteristics"
        Globals.queries.RunQuery(Query, queryDataTable)
        For Each row As DataRow In queryDataTable.Rows
            If Not IsNothing(row.Item("OperationalYear")) AndAlso Not IsDBNull(row.Item("OperationalYear")) Then
                GetOperationalYear = CInt(row.Item("OperationalYear"))
            End If
        Next
    End Function

    Friend Function GetStartConstructionDate() As Date
        Dim queryDataTable = New DataTable()
        ' 1 January 2018 is returned when no row holds a start date; with several rows, the last
        ' non-null date wins.
        GetStartConstructionDate = New Date(2018, 1, 1)
        Dim Query As String = "Select ConstructionPhaseStartDate from tblProjectCharacteristics"
        Globals.queries.RunQuery(Query, queryDataTable)
        For Each row As DataRow In queryDataTable.Rows
            If Not IsNothing(row.Item("ConstructionPhaseStartDate")) AndAlso Not IsDBNull(row.Item("ConstructionPhaseStartDate")) Then
                GetStartConstructionDate = CDate(row.Item("ConstructionPhaseStartDate"))
            End If
        Next
    End Function

    ''' <summary>
    ''' The loop starts at index 1, so element 0 of gDontHighlightList is never compared; the first
    ''' match returns False, and anything unmatched stays True.
    ''' </summary>
    Function IsHighlightable(fieldname As String) As Boolean
        Dim j As Long

        IsHighlightable = True

        For j = 1 To UBound(gDontHighlightList)
            If gDontHighlightList(j) = fieldname Then
                IsHighlightable = False
                Exit Function
            End If
        Next
    End Function

    Sub SyncDataForLanduseTables()
        Dim queryDataTable As DataTable = Nothing
        ' Applies to every row: with both edit flags off, building space takes the whole land-use
        ' area and both other areas become 0; with a flag on, that area gets LandUse minus
        ' Building. Example: LandUse 1000, Building 400, green flag 1, rec flag 0 gives Green 600
        ' and Rec 0.
        Dim Query As String = "update tbllanduse " &
                              "set BuildingSpaceSquareFeet=(case when GreenSpaceAllowEdit=1 or RecSwimmingAreaAllowEdit=1 then BuildingSpaceSquareFeet else LandUseSquareFeet end), " &
                              "RecSwimmingAreaSquareFeet=(case when RecSwimmingAreaAllowEdit=1 then LandUseSquareFeet-BuildingSpaceSquareFeet else 0 end), " &
                              "GreenSpaceSquareFeet=(case when GreenSpaceAllowEdit=1 then LandUseSquareFeet-BuildingSpaceSquareFeet else 0 end) "

        ' The table argument is Nothing, since the statement yields no rows to fill.
        Globals.queries.RunQuery(Query, queryDataTable)
    End Sub

    Sub SyncDefaultDataForLanduseTables()
        Dim queryDataTable As DataTable = Nothing
        ' Applies the same split rule to the Default columns of every deflanduse row.
        Dim Query As String = "update deflanduse " &
                              "set DefaultBuildingSpaceSquareFeet=(case when DefaultGreenSpaceAllowEdit=1 or DefaultRecSwimmingAreaAllowEdit=1 then DefaultBuildingSpaceSquareFeet else DefaultLandUseSquareFeet end), " &
                              "DefaultRecSwimmingAreaSquareFeet=(case when DefaultRecSwimmingAreaAllowEdit=1 then DefaultLandUseSquareFeet-DefaultBuildingSpaceSquareFeet else 0 end), " &
                              "DefaultGreenSpaceSquareFeet=(case when DefaultGreenSpaceAllowEdit=1 then DefaultLandUseSquareFeet-DefaultBuildingSpaceSquareFeet else 0 end) "

        Globals.queries.RunQuery(Query, queryDataTable)
    End Sub

    Function UpdateConstructionPhaseFromDefault(defaultDate As Date, Optional resetOperation As Boolean = False)
        Dim queryDataTable = New DataTable
        ' The operational year is two years after the start year, e.g. a 2020-03-15 start gives
        ' 2022; it is written only when resetOperation is True.
        Dim operationYear As Integer = defaultDate.Year + 2
        Dim Query As String

        If resetOperation Then
            ' yyyyMMdd with the invariant culture gives an unseparated string such as '20200315',
            ' which SQL Server reads the same way whatever its language setting.
            Query = "UPDATE tblProjectCharacteristics SET ConstructionPhaseStartDate = CAST('" & defaultDate.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "' AS DATETIME), OperationalYear = " & operationYear
        Else
            Query = "UPDATE tblProjectCharacteristics SET ConstructionPhaseStartDate = CAST('" & defaultDate.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "' AS DATETIME)"
        End If
        ' The default start date and year are cleared only after the project values have been
        ' written, because Query runs before Query2.
        Dim Query2 As String = "UPDATE defProjectCharacteristics SET DefaultConstructionPhaseStartDate = null, DefaultOperationalYear=null"
        Globals.queries.RunQuery(Query, queryDataTable)
        Globals.queries.RunQuery(Query2, queryDataTable)
        Return Nothing
    End Function

    ''' <summary>
    ''' Selects the fallback literal in UpdateTableFieldFromTableField: 0 for Numeric_ and an empty
    ''' string for String_.
    ''' </summary>
    Public Enum FieldDataType As Integer
        Numeric_ = 1
        String_ = 2
    End Enum

    ''' <summary>
    ''' Copies four paint emission factors from one tblAreaCoating row into every tblAreaMitigation
    ''' row, using 0 when the source is null or has no row.
    ''' </summary>
    Public Sub UpdateTableAreaMitigationLowVOCPaint_()
        UpdateTableFieldFromTableField("tblAreaCoating", "Area_EF_Residential_Interior", "tblAreaMitigation", "UseLowVOCPaintResidentialInteriorValue", SqlQueries.FieldDataType.Numeric_)
        UpdateTableFieldFromTableField("tblAreaCoating", "Area_EF_Residential_Exterior", "tblAreaMitigation", "UseLowVOCPaintResidentialExteriorValue", SqlQueries.FieldDataType.Numeric_)
        UpdateTableFieldFromTableField("tblAreaCoating", "Area_EF_Nonresidential_Interior", "tblAreaMitigation", "UseLowVOCPaintNonresidentialInteriorValue", SqlQueries.FieldDataType.Numeric_)
        UpdateTableFieldFromTableField("tblAreaCoating", "Area_EF_Nonresidential_Exterior", "tblAreaMitigation", "UseLowVOCPaintNonresidentialExteriorValue", SqlQueries.FieldDataType.Numeric_)
    End Sub

    ''' <summary>
    ''' Compares the total row count with the count of distinct (ApplianceType,
    ''' ApplianceLandUseSubType) pairs; a gap means some pair repeats. Example: 5 rows with 4
    ''' distinct pairs returns True, while an empty table (0 and 0) returns False.
    ''' </summary>
    Function ApplianceEnergyMitigationIsRedundant() As Boolean
        Dim queryDatatable As DataTable = New DataTable
        Dim Query As String = "Select * from tblApplianceMitigation;"
        queries.RunQuery(Query, queryDatatable)
        Dim queryDatatable1 As DataTable
        queryDatatable1 = New DataTable
        Query = "Select Distinct ApplianceType, ApplianceLandUseSubType from tblApplianceMitigation;"
        queries.RunQuery(Query, queryDatatable1)

        If queryDatatable.Rows.Count = queryDatatable1.Rows.Count Then
            Return False
        Else
            Return True
        End If
    End Function

    Sub UpdateLandUseBuildingSpace(lineID As Integer, buildingSpace As Decimal)
        Dim queryDatatable As DataTable
        queryDatatable = New DataTable
        Dim Query As String = "UPDATE tblLandUse SET BuildingSpaceSquareFeet = " & buildingSpace.ToString() & " Where LineID = " & lineID
        queries.RunQuery(Query, queryDatatable)
        ' Recomputes the remainder from the stored values, including the building space just
        ' written, and multiplies it by each edit flag, so an area whose flag is 0 or null becomes
        ' 0. Example: land 1000, building 250, green flag 1, rec null gives Green 750 and Rec 0.
        ' Null sizes count as 0, and only this LineID changes.
        Query = "UPDATE tblLandUse SET GreenSpaceSquareFeet = (coalesce([LandUseSquareFeet],0)-coalesce([BuildingSpaceSquareFeet],0))*coalesce([GreenSpaceAllowEdit],0)," &
                "RecSwimmingAreaSquareFeet=   (coalesce([LandUseSquareFeet],0)-coalesce([BuildingSpaceSquareFeet],0))*coalesce([RecSwimmingAreaAllowEdit],0) Where LineID =  " & lineID
        queries.RunQuery(Query, queryDatatable)
    End Sub

    Function GetConstDustMitigationMinVehicleSpeed() As Decimal
        ' 999.9 is a sentinel; MIN returns one row, which is null when no road is partly unpaved,
        ' and then -1 is returned. A minimum of 999.9 or more also returns -1.
        Dim meanVehicleSpeed As Decimal = 999.9D
        Dim bSet As Boolean = False

        Dim queryDataTable = New DataTable()
        ' Keeps trips where the paved share of worker, vendor or hauling trips is below 100
        ' percent.
        Dim Query As String = "SELECT MIN(MeanVehicleSpeed) As MinMeanVehicleSpeed FROM tblOnRoadDust WHERE WorkerPercentPave < 100 OR VendorPercentPave < 100 OR HaulingPercentPave < 100"
        Dim row As Object

        Globals.queries.RunQuery(Query, queryDataTable)
        For Each row In queryDataTable.Rows
            If Not IsDBNull(row("MinMeanVehicleSpeed")) Then
                If CDec(row("MinMeanVehicleSpeed")) < meanVehicleSpeed Then
                    meanVehicleSpeed = row("MinMeanVehicleSpeed")
                    bSet = True
                End If
            End If
        Next
        If bSet Then
            Return meanVehicleSpeed
        Else
            Return -1
        End If
    End Function

    Function GetConstDustMitigationMaxMoistureContent() As Decimal
        ' Starting at 0 means a maximum of 0 or less never counts as set, so it returns -1 just
        ' like an empty match.
        Dim materialMoistureContent As Decimal = 0
        Dim bSet As Boolean = False

        Dim queryDataTable = New DataTable()
        Dim Query As String = "SELECT MAX(MaterialMoistureContent) As MaxMaterialMoistureContent FROM tblOnRoadDust WHERE WorkerPercentPave < 100 OR VendorPercentPave < 100 OR HaulingPercentPave < 100"
        Dim rrow As Object

        Globals.queries.RunQuery(Query, queryDataTable)
        For Each rrow In queryDataTable.Rows
            If Not IsDBNull(rrow("MaxMaterialMoistureContent")) Then
                If CDec(rrow("MaxMaterialMoistureContent")) > materialMoistureContent Then
                    materialMoistureContent = rrow("MaxMaterialMoistureContent")
                    bSet = True
                End If
            End If
        Next
        If bSet Then
            Return materialMoistureContent
        Else
            Return -1
        End If
    End Function

    Public Function GetRemarkCount() As Integer
        Dim totalRemarks As Integer = 0

        Dim queryDataTable = New DataTable()
        ' Counts only remarks that are neither null nor empty; COUNT always yields one row, so the
        ' loop reads it once.
        Dim Query As String = "SELECT Count(*) AS TotalRemarks FROM tblRemarks where COALESCE(Remarks, '') <> '';"
        Dim row As Object

        Globals.queries.RunQuery(Query, queryDataTable)
        For Each row In queryDataTable.Rows
            totalRemarks = row("TotalRemarks")
        Next

        Return totalRemarks
    End Function

    Function CanUseCARBUnpavedRoadDust() As Boolean
        Dim useCARBDefaultMethodUnpavedRoad As Boolean = False

        Dim queryDataTable = New DataTable()
        ' The left join keeps the project row even when its EMFAC_ID has no lookup match; the flag
        ' is then null and the result stays False.
        Dim sql As String =
            "select tblProjectCharacteristics.EMFAC_ID, lkpEMFAC_ID.UseCARBDefaultMethodUnpavedRoad " &
            "from tblProjectCharacteristics " &
            "left join lkpEMFAC_ID on tblProjectCharacteristics.EMFAC_ID = lkpEMFAC_ID.EMFAC_ID"
        Dim row As Object

        Globals.queries.RunQuery(sql, queryDataTable)
        For Each row In queryDataTable.Rows
            If Not IsDBNull(row("UseCARBDefaultMethodUnpavedRoad")) Then
                If Not IsNothing(row("UseCARBDefaultMethodUnpavedRoad")) Then
                    useCARBDefaultMethodUnpavedRoad = row("UseCARBDefaultMethodUnpavedRoad")
                End If
            End If
        Next
        Return useCARBDefaultMethodUnpavedRoad
    End Function

    ''' <summary>
    ''' Every row of ToTableName receives FromFieldName from a TOP(1) row of FromTableName; without
    ''' ORDER BY, the database chooses which row. The fallback is 0 for Numeric_ and an empty string
    ''' for String_ or any other value.
    ''' </summary>
    Function UpdateTableFieldFromTableField(FromTableName As String, FromFieldName As String, ToTableName As String, ToFieldName As String, ToFieldDataType As SqlQueries.FieldDataType)

        Dim queryDataTable = New DataTable()
        Dim Query As String
        If ToFieldDataType = SqlQueries.FieldDataType.Numeric_ Then
            Query = "UPDATE " & ToTableName & " SET " & ToFieldName & "  = COALESCE((SELECT TOP(1) " & FromFieldName & " FROM " & FromTableName & "), 0)"
        ElseIf ToFieldDataType = SqlQueries.FieldDataType.String_ Then
            Query = "UPDATE " & ToTableName & " SET " & ToFieldName & "  = COALESCE((SELECT TOP(1) " & FromFieldName & " FROM " & FromTableName & "), '')"
        Else
            Query = "UPDATE " & ToTableName & " SET " & ToFieldName & "  = COALESCE((SELECT TOP(1) " & FromFieldName & " FROM " & FromTableName & "), '')"
        End If
        Globals.queries.RunQuery(Query, queryDataTable)
        Return Nothing
    End Function

    ''' <summary>
    ''' Val is spliced into the SQL verbatim, so the caller must pass a ready SQL literal, such as a
    ''' quoted string for text. There is no WHERE, so every row changes.
    ''' </summary>
    Function UpdateTableFieldFromValue(ToTableName As String, ToFieldName As String, Val As String)

        Dim queryDataTable = New DataTable()
        Dim Query As String
        Query = "UPDATE " & ToTableName & " SET " & ToFieldName & "  = " & Val & ";"
        Globals.queries.RunQuery(Query, queryDataTable)
        Return Nothing
    End Function

    Function UpdateTableFieldFromNumericValue(ToTableName As String, ToFieldName As String, Val As String)

        ' Non-numeric input is skipped silently; numeric input is rewritten through Double, so "
        ' 7 " is sent as 7.
        If IsNumeric(Val) Then
            UpdateTableFieldFromValue(ToTableName, ToFieldName, CStr(CDbl(Val)))
        End If
        Return Nothing
    End Function

End Class
