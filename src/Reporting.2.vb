' Copies project input tables into the rpt* report tables by building SQL INSERT ... SELECT
' strings and running them through queries.RunQuery, and keeps per-year lists of construction
' phases and operational activities free of duplicate keys. LoadAllReportTables is the driver: it
' fills a 1-based string array from the Get... builders, runs each entry in order, then hands the
' same array to GetMitigationSettingsQueryStrings, which replaces its contents with the mitigation
' comment inserts, and runs those too. The emission and summary builders share the two chemical
' strings produced once at the start. GetListOfNonHighlightableFields separately fills the shared
' gDontHighlightList array from sysSubModuleFields.
Imports System.Data.SqlServerCe

Partial Public Class Reporting

    ''' <summary>
    ''' Adds a ConstReport for the Year/Phase pair only when no entry in L already matches both,
    ''' then returns the same list object, so the caller's list is changed in place. For example,
    ''' with L holding an entry for 2020 and "Grading", calling with 2020 and "Grading" leaves L
    ''' alone, while 2021 and "Grading" appends a new entry. Every entry's Phase must be
    ''' non-Nothing, because Equals is called on it.
    ''' </summary>
    Public Function RptIdentity(ByVal L As List(Of Report.ConstReport), ByVal Year As Integer, ByVal Phase As String, ByVal Phase_Length_Days As Integer) As List(Of Report.ConstReport)
        Dim PhaseDone As Boolean = False

        ' The loop has no early exit, so the whole list is scanned even after a match is found.
        For Each Rpt In L
            If Rpt.Year.Equals(Year) And Rpt.Phase.Equals(Phase) Then
                PhaseDone = True
            End If
        Next
        If PhaseDone = False Then
            ' Phase_Length_Days is used only when a new entry is created. An existing entry for
            ' the same year and phase keeps its original length. The year is passed to the
            ' constructor as a string.
            L.Add(New Report.ConstReport(Phase, Phase_Length_Days, Year.ToString))
        End If

        ' The returned reference is the input list itself, not a copy.
        Return L
    End Function
    ''' <summary>
    ''' Same add-if-absent rule as RptIdentity, but the key is Year, Activity and Location together.
    ''' Two entries for the same year and activity at different locations are kept apart. For
    ''' example, 2025/"Hauling"/"Site A" does not block 2025/"Hauling"/"Site B".
    ''' </summary>
    Public Function OperationRptIdentity(ByVal L As List(Of Report.OperationReport), ByVal Year As Integer, ByVal Activity As String, ByVal Location As String) As List(Of Report.OperationReport)
        Dim PhaseDone As Boolean = False

        For Each Rpt In L
            ' All three parts must match. Each entry needs non-Nothing Activity and Location,
            ' since Equals is called on both.
            If Rpt.Year.Equals(Year) And Rpt.Activity.Equals(Activity) And Rpt.Location.Equals(Location) Then
                PhaseDone = True
            End If
        Next
        If PhaseDone = False Then
            ' Unlike RptIdentity, the year string comes from CStr. There is no length argument
            ' here.
            L.Add(New Report.OperationReport(Activity, Location, CStr(Year)))
        End If

        Return L
    End Function
    ''' <summary>
    ''' Fills the report tables in two batches. First it runs the fifteen base inserts, then it runs
    ''' the mitigation comment inserts. The second batch depends on q being replaced by
    ''' GetMitigationSettingsQueryStrings.
    ''' </summary>
    Friend Sub LoadAllReportTables()
        ' Declared with room for indexes 0 to 17. Slot 0 is never used, because cnt is incremented
        ' before each assignment.
        Dim q(17) As String
        ' cnt starts at 0 as a Long default. The first increment therefore writes to slot 1.
        Dim cnt As Long

        Dim GetChemString As String
        Dim GetChemTotalsStr As String = Nothing

        ' Both chemical strings are set up once with "D5" and passed unchanged to every builder
        ' that takes them, so all emission and summary inserts share the same column text.
        ' GetChemTotalsStr starts as Nothing.
        GetChemString = GetChemTotalsString(GetChemTotalsStr, "D5")

        cnt += 1
        q(cnt) = GetReportConstructionPhaseQueryString()
        cnt += 1
        q(cnt) = GetReportOffRoadEquipmentQueryString()
        cnt += 1
        q(cnt) = GetReportTripsAndVMTQueryString()
        cnt += 1
        q(cnt) = GetReportDemolitionQueryString()
        cnt += 1
        q(cnt) = GetReportProjectCharacetristicsQueryString()
        cnt += 1
        q(cnt) = GetReportLandUseQueryString()
        cnt += 1
        q(cnt) = GetReportCommentsQueryString()
        cnt += 1
        ' rptComments first receives the remark rows from GetReportCommentsQueryString. The
        ' mitigation rows from the second batch are added after them.
        q(cnt) = GetReportTripSummaryQueryString()

        cnt += 1
        q(cnt) = GetReportTripTypeQueryString()
        cnt += 1
        ' The emissions report is built by three separate statements. They run in Part1, Part2,
        ' Part3 order because the loop walks the array by index.
        q(cnt) = GetReportEmissionsQueryStringPart1(GetChemString, GetChemTotalsStr)
        cnt += 1
        q(cnt) = GetReportEmissionsQueryStringPart2(GetChemString, GetChemTotalsStr)
        cnt += 1
        q(cnt) = GetReportEmissionsQueryStringPart3(GetChemString, GetChemTotalsStr)

        cnt += 1
        q(cnt) = GetOffRoadEquipmentMitigation(GetChemString, GetChemTotalsStr)
        cnt += 1
        q(cnt) = GetConstructionMitigationSummary(GetChemString, GetChemTotalsStr)

        cnt += 1
        q(cnt) = GetOperationalSummary(GetChemString, GetChemTotalsStr)
        ' Trims q to the 15 filled slots (0 to 15). UBound(q) then equals the number of
        ' statements, and the loop below stops exactly at the last one.
        ReDim Preserve q(cnt)

        ' The loop reuses cnt as its index. Nothing is passed in place of a DataTable because
        ' these statements insert rows and return none, unlike the select in
        ' GetListOfNonHighlightableFields.
        For cnt = 1 To UBound(q)
            queries.RunQuery(q(cnt), Nothing)
        Next

        ' q is passed ByRef and redimensioned inside the call, so the base statements are
        ' discarded and replaced by the mitigation statements (slots 1 to 60). The function's
        ' return value is not used.
        GetMitigationSettingsQueryStrings(q)

        ' UBound(q) now reflects the array trimmed by GetMitigationSettingsQueryStrings, so this
        ' loop runs over the mitigation inserts only.
        For cnt = 1 To UBound(q)
            queries.RunQuery(q(cnt), Nothing)
        Next

    End Sub
    ''' <summary>
    ''' Stores in gDontHighlightList the DataFieldName of every sysSubModuleFields row that has
    ''' HighlightMismatches = 0 and a non-empty DefaultMethodName. The names are 1-based.
    ''' </summary>
    Friend Sub GetListOfNonHighlightableFields()

        Dim dt As New DataTable
        Dim count As Long

        ' coalesce turns a null DefaultMethodName into an empty string, so fields with no method
        ' name are excluded just like those with ''.
        queries.RunQuery("select DataFieldName from sysSubModuleFields where HighlightMismatches=0 and coalesce(DefaultMethodName,'')<>''", dt)
        ' Sizing to Rows.Count gives indexes 0 to Count. Slot 0 stays Nothing and the names fill 1
        ' to Count. For example, 3 rows produce an array of length 4 with names at 1, 2 and 3.
        ' With no rows, the array still has one empty slot 0.
        ReDim gDontHighlightList(dt.Rows.Count)

        count = 0
        For Each dr As DataRow In dt.Rows
            count += 1
            ' CStr requires a non-null DataFieldName, because a DBNull value cannot be converted.
            ' The lowercase column name still finds the column, because DataRow lookup falls back
            ' to a case-insensitive match.
            gDontHighlightList(count) = CStr(dr.Item("datafieldname"))
        Next
    End Sub

    ''' <summary>
    ''' Copies every row of tblConstructionPhase into rptConstructionPhase with the same column
    ''' names. There is no filter, so all phases are reported.
    ''' </summary>
    Friend Function GetReportConstructionPhaseQueryString() As String

        Dim q As String

        q = "INSERT INTO rptConstructionPhase " &
            "(PhaseNumber, " &
            "PhaseName, " &
            "PhaseType, " &
            "PhaseStartDate, " &
            "PhaseEndDate, " &
            "NumDaysWeek, " &
            "NumDays, " &
            "DCY, " &
            "PhaseDescription ) " &
            "SELECT " &
            "PhaseNumber, " &
            "PhaseName, " &
            "PhaseType, " &
            "PhaseStartDate, " &
            "PhaseEndDate, " &
            "NumDaysWeek, " &
            "NumDays, " &
            "DCY, " &
            "PhaseDescription " &
            "FROM tblConstructionPhase"


        Return q

    End Function
    ''' <summary>
    ''' Copies every tblOffRoadEquipment row, column for column, into rptOffRoadEquipment. Rows are
    ''' tied to phases only by PhaseName.
    ''' </summary>
    Friend Function GetReportOffRoadEquipmentQueryString() As String

        Dim q As String

        q = "INSERT INTO rptOffRoadEquipment " &
            "(PhaseName, " &
            "OffRoadEquipmentType, " &
            "OffRoadEquipmentUnitAmount, " &
            "UsageHours, " &
            "HorsePower, " &
            "LoadFactor ) " &
            "SELECT " &
            "PhaseName, " &
            "OffRoadEquipmentType, " &
            "OffRoadEquipmentUnitAmount, " &
            "UsageHours, " &
            "HorsePower, " &
            "LoadFactor " &
            "FROM tblOffRoadEquipment"


        Return q

    End Function
    ''' <summary>
    ''' Copies worker, vendor and hauling trip counts, lengths and vehicle classes for every phase
    ''' row in tblTripsAndVMT into rptTripsAndVMT.
    ''' </summary>
    Friend Function GetReportTripsAndVMTQueryString() As String

        Dim q As String


        q = "INSERT INTO rptTripsAndVMT " &
            "(PhaseName, " &
            "OffRoadEquipmentCount, " &
            "WorkerTripNumber, " &
            "VendorTripNumber, " &
            "HaulingTripNumber, " &
            "WorkerTripLength, " &
            "VendorTripLength, " &
            "HaulingTripLength, " &
            "WorkerVehicleClass, " &
            "VendorVehicleClass, " &
            "HaulingVehicleClass ) " &
            "SELECT " &
            "PhaseName, " &
            "OffRoadEquipmentCount, " &
            "WorkerTripNumber, " &
            "VendorTripNumber, " &
            "HaulingTripNumber, " &
            "WorkerTripLength, " &
            "VendorTripLength, " &
            "HaulingTripLength, " &
            "WorkerVehicleClass, " &
            "VendorVehicleClass, " &
            "HaulingVehicleClass " &
            "FROM tblTripsAndVMT"

        Return q

    End Function
    ''' <summary>
    ''' Copies every demolition row, with its size metric and amount, into rptDemolition.
    ''' </summary>
    Friend Function GetReportDemolitionQueryString() As String

        Dim q As String


        q = "INSERT INTO rptDemolition " &
            "(PhaseName, " &
            "DemolitionSizeMetric, " &
            "DemolitionUnitAmount ) " &
            "SELECT " &
            "PhaseName, " &
            "DemolitionSizeMetric, " &
            "DemolitionUnitAmount " &
            "FROM tblDemolition"

        Return q

    End Function
    ''' <summary>
    ''' Fills rptReportMain from the project characteristics. Several columns are renamed on the
    ''' way: DisplayName goes to LocationType, PrecipitationFrequency to Precipitation, and
    ''' UrbanizationLevel to Urbanization. The LEFT JOIN keeps each project row even when no
    ''' lkpLocation row matches, leaving LocationType null. If several lkpLocation rows match, one
    ''' report row is inserted per match.
    ''' </summary>
    Friend Function GetReportProjectCharacetristicsQueryString() As String

        Dim q As String

        q = "INSERT INTO rptReportMain " &
            "(ProjectName, " &
            "LocationType, " &
            "Location, " &
            "WindSpeed, " &
            "Precipitation, " &
            "ClimateZone, " &
            "Urbanization, " &
            "UtilityCompany, " &
            "OperationalYear, " &
            "CO2IntensityFactor, " &
            "CH4IntensityFactor, " &
            "N2OIntensityFactor, " &
            "UsingHistoricalEnergyUseData) " &
            "SELECT " &
            "ProjectName, " &
            "DisplayName, " &
            "Location, " &
            "WindSpeed, " &
            "PrecipitationFrequency, " &
            "ClimateZone, " &
            "UrbanizationLevel, " &
            "UtilityCompany, " &
            "OperationalYear, " &
            "CO2IntensityFactor, " &
            "CH4IntensityFactor, " &
            "N2OIntensityFactor, " &
            "UsingHistoricalEnergyUseData " &
            "FROM tblProjectCharacteristics LEFT JOIN lkpLocation ON LocationScope = LocationType"

        Return q

    End Function
    ''' <summary>
    ''' Copies every land-use row, including lot acreage, square feet and population, into
    ''' rptLandUse.
    ''' </summary>
    Friend Function GetReportLandUseQueryString() As String

        Dim q As String


        q = "INSERT INTO rptLandUse " &
            "(LandUseSubType, " &
            "LandUseUnitAmount, " &
            "LandUseSizeMetric, " &
            "LotAcreage, " &
            "LandUseSquareFeet, " &
            "Population  ) " &
            "SELECT " &
            "LandUseSubType, " &
            "LandUseUnitAmount, " &
            "LandUseSizeMetric, " &
            "LotAcreage, " &
            "LandUseSquareFeet, " &
            "Population " &
            "FROM tblLandUse"

        Return q

    End Function
    ''' <summary>
    ''' Builds one rptComments row per remark, with a fixed-width CommentInfo key and a Comment of
    ''' the form "SubModuleName - Remarks". The key is 'Comment', then the last two digits of
    ''' SubModuleID, then the last four digits of PhaseNumber, then Season. Because the widths are
    ''' fixed, the keys sort in numeric order.
    ''' </summary>
    Friend Function GetReportCommentsQueryString() As String

        Dim q As String


        ' Worked example: SubModuleID 3 gives '003', whose last two characters are '03'.
        ' PhaseNumber 12 gives '000012', whose last four are '0012'. With Season 'Summer', the key
        ' is 'Comment030012Summer'. A remark with no matching phase (LEFT JOIN) gets '0000'. A
        ' SubModuleID of 123 keeps only '23'. The INNER JOIN drops remarks whose SubModuleID has
        ' no syssubmodule row.
        q = "INSERT INTO rptComments " &
            "(CommentInfo,Comment)" &
            "SELECT " &
            "'Comment' + substring('00' + cast(x.SubModuleID as nvarchar),len('00' + cast(x.SubModuleID as nvarchar))-1,2) + " &
            "substring('0000' + coalesce(cast(PhaseNumber as nvarchar),''),len('0000' + coalesce(cast(PhaseNumber as nvarchar),''))-3,4)+coalesce(Season,''), " &
            "z.SubModuleName+' - '+Remarks " &
            "FROM tblRemarks as x " &
            "left join tblConstructionPhase as y on x.PhaseName=y.PhaseName " &
            "INNER JOIN syssubmodule as z ON x.SubModuleID=z.SubModuleID"

        Return q

    End Function


    ''' <summary>
    ''' Replaces the caller's array with one INSERT per mitigation option. Each INSERT writes a
    ''' fixed label into rptComments for every row of its source table that meets the option's
    ''' condition. CommentInfo is 'Mitigation', a category letter, and cnt as two digits. Because
    ''' the number is the statement's position, adding a statement in the middle renumbers
    ''' everything after it. The statements reach the caller only through the ByRef array.
    ''' </summary>
    Friend Function GetMitigationSettingsQueryStrings(ByRef querystrings() As String) As String

        ' cnt runs on across all categories without resetting. The letters mark the category (M
        ' for land use and commute, C for construction, A for area, E for energy, W for water, S
        ' for waste), but the numbers are global (1 to 60).
        Dim cnt As Long

        ' ReDim without Preserve discards whatever the caller's array held. The capacity of 100
        ' must stay at least the final cnt. Format(cnt, "00") is two digits only up to 99.
        ReDim querystrings(100)

        cnt += 1
        ' The first statement produces the key 'MitigationM01'. Every row of tblLandUseMitigation
        ' with IncreaseDensityCheck = 1 adds one comment row.
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Increase Density' " &
            "from tblLandUseMitigation " &
            "where IncreaseDensityCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Increase Diversity' " &
            "from tblLandUseMitigation " &
            "where IncreaseDiversityCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Improve Walkability Design' " &
            "from tblLandUseMitigation " &
            "where ImproveWalkabilityDesignCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Improve Destination Accessibility' " &
            "from tblLandUseMitigation " &
            "where ImproveDestinationAccessibilityCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Increase Transit Accessibility' " &
            "from tblLandUseMitigation " &
            "where IncreaseTransitAccessibilityCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Integrate Below Market Rate Housing' " &
            "from tblLandUseMitigation " &
            "where IntegrateBelowMarketRateHousingCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Improve Pedestrian Network' " &
            "from tblLandUseMitigation " &
            "where ImprovePedestrianNetworkCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Provide Traffic Calming Measures' " &
            "from tblLandUseMitigation " &
            "where ProvideTrafficCalmingMeasuresCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Implement NEV Network' " &
            "from tblLandUseMitigation " &
            "where ImplementNEVNetworkCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Limit Parking Supply' " &
            "from tblLandUseMitigation " &
            "where LimitParkingSupplyCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Unbundle Parking Cost' " &
            "from tblLandUseMitigation " &
            "where UnbundleParkingCostCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'On Street Market Pricing' " &
            "from tblLandUseMitigation " &
            "where OnStreetMarketPricingCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Provide BRT System' " &
            "from tblLandUseMitigation " &
            "where ProvideBRTSystemCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Expand Transit Network' " &
            "from tblLandUseMitigation " &
            "where ExpandTransitNetworkCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Increase Transit Frequency' " &
            "from tblLandUseMitigation " &
            "where IncreaseTransitFrequencyCheck=1"
        cnt += 1
        ' Commute options come from a different table but continue the M numbering, so this one is
        ' 'MitigationM16'.
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Implement Trip Reduction Program' " &
            "from tblCommuteMitigation " &
            "where ImplementTripReductionProgramCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Transit Subsidy' " &
            "from tblCommuteMitigation " &
            "where TransitSubsidyCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Implement Employee Parking CashOut' " &
            "from tblCommuteMitigation " &
            "where ImplementEmployeeParkingCashOutCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Workplace Parking Charge' " &
            "from tblCommuteMitigation " &
            "where WorkplaceParkingChargeCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Encourage Telecommuting and Alternative Work Schedules' " &
            "from tblCommuteMitigation " &
            "where EncourageTelecommutingCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Market Commute Trip Reduction Option' " &
            "from tblCommuteMitigation " &
            "where MarketCommuteTripReductionOptionCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Employee Vanpool/Shuttle' " &
            "from tblCommuteMitigation " &
            "where EmployeeVanpoolCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Provide Riade Sharing Program' " &
            "from tblCommuteMitigation " &
            "where ProvideRideSharingProgramCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationM" & Format(cnt, "00") & "'," &
            "'Implement School Bus Program' " &
            "from tblCommuteMitigation " &
            "where ImplementSchoolBusProgramCheck=1"


        cnt += 1
        ' Construction keys start at 'MitigationC25', not C01, because cnt carries on from the
        ' commute block. A null FuelType becomes '', which differs from 'Diesel', so null rows
        ' also count as alternative fuel.
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationC" & Format(cnt, "00") & "'," &
            "'Use Alternative Fuel for Construction Equipment' " &
            "from tblConstEquipMitigation " &
            "where coalesce(FuelType,'') <> 'Diesel'"
        cnt += 1
        ' A row counts only when Tier is neither 'No Change' nor empty or null.
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationC" & Format(cnt, "00") & "'," &
            "'Use Cleaner Engines for Construction Equipment' " &
            "from tblConstEquipMitigation " &
            "where coalesce(Tier,'') <> 'No Change' and coalesce(Tier,'')<>''"
        cnt += 1
        ' Same rule as Tier: DPF must be set and must not be 'No Change'.
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationC" & Format(cnt, "00") & "'," &
            "'Use DPF for Construction Equipment' " &
            "from tblConstEquipMitigation " &
            "where coalesce(DPF,'') <> 'No Change' and coalesce(DPF,'')<>''"

        cnt += 1
        ' OxidationCatalyst is treated as a number. A null value becomes 0 and does not qualify.
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationC" & Format(cnt, "00") & "'," &
            "'Use Oxidation Catalyst for Construction Equipment' " &
            "from tblConstEquipMitigation " &
            "where coalesce(OxidationCatalyst,0) > 0"


        cnt += 1
        ' Dust-control options read tblConstDustMitigation and continue the C numbering at 29.
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationC" & Format(cnt, "00") & "'," &
            "'Use Soil Stabilizer' " &
            "from tblConstDustMitigation " &
            "where SoilStabilizerCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationC" & Format(cnt, "00") & "'," &
            "'Replace Ground Cover' " &
            "from tblConstDustMitigation " &
            "where ReplaceGroundCoverCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationC" & Format(cnt, "00") & "'," &
            "'Water Exposed Area' " &
            "from tblConstDustMitigation " &
            "where WaterExposedAreaCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationC" & Format(cnt, "00") & "'," &
            "'Water Unpaved Roads' " &
            "from tblConstDustMitigation " &
            "where WaterUnpavedRoadMoistureContentCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationC" & Format(cnt, "00") & "'," &
            "'Reduce Vehicle Speed on Unpaved Roads' " &
            "from tblConstDustMitigation " &
            "where WaterUnpavedRoadVehicleSpeedCheck=1"
        cnt += 1
        ' This option uses a percentage instead of a check flag. A null
        ' CleanPavedRoadPercentReduction makes the comparison unknown, so the row is skipped.
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationC" & Format(cnt, "00") & "'," &
            "'Clean Paved Roads' " &
            "from tblConstDustMitigation " &
            "where CleanPavedRoadPercentReduction>0"

        cnt += 1
        ' Area options start at 'MitigationA35'.
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationA" & Format(cnt, "00") & "'," &
            "'Use Electric Lawnmower' " &
            "from tblAreaMitigation " &
            "where LandscapeLawnmowerCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationA" & Format(cnt, "00") & "'," &
            "'Use Electric Leafblower' " &
            "from tblAreaMitigation " &
            "where LandscapeLeafblowerCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationA" & Format(cnt, "00") & "'," &
            "'Use Electric Chainsaw' " &
            "from tblAreaMitigation " &
            "where LandscapeChainsawCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationA" & Format(cnt, "00") & "'," &
            "'Use Low VOC Paint - Residential Interior' " &
            "from tblAreaMitigation " &
            "where UseLowVOCPaintResidentialInteriorCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationA" & Format(cnt, "00") & "'," &
            "'Use Low VOC Paint - Residential Exterior' " &
            "from tblAreaMitigation " &
            "where UseLowVOCPaintResidentialExteriorCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationA" & Format(cnt, "00") & "'," &
            "'Use Low VOC Paint - Non-Residential Interior' " &
            "from tblAreaMitigation " &
            "where UseLowVOCPaintNonResidentialInteriorCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationA" & Format(cnt, "00") & "'," &
            "'Use Low VOC Paint - Non-Residential Exterior' " &
            "from tblAreaMitigation " &
            "where UseLowVOCPaintNonResidentialExteriorCheck=1"

        cnt += 1
        ' The two hearth options are separate statements, so both comments can appear if both
        ' flags are set.
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationA" & Format(cnt, "00") & "'," &
            "'Use only Natural Gas Hearths' " &
            "from tblAreaMitigation " &
            "where HearthOnlyNaturalGasHearthCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationA" & Format(cnt, "00") & "'," &
            "'No Hearths Installed' " &
            "from tblAreaMitigation " &
            "where NoHearthCheck=1"

        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationA" & Format(cnt, "00") & "'," &
            "'Use Low VOC Cleaning Supplies' " &
            "from tblAreaMitigation " &
            "where UseLowVOCCleaningSuppliesCheck=1"


        cnt += 1
        ' Energy options start at 'MitigationE45'.
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationE" & Format(cnt, "00") & "'," &
            "'Exceed Title 24' " &
            "from tblEnergyMitigation " &
            "where ExceedTitle24Check=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationE" & Format(cnt, "00") & "'," &
            "'Install High Efficiency Lighting' " &
            "from tblEnergyMitigation " &
            "where InstallHighEfficiencyLightingCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationE" & Format(cnt, "00") & "'," &
            "'Kilowatt Hours of Renewable Electricity Generated' " &
            "from tblEnergyMitigation " &
            "where KwhGeneratedCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationE" & Format(cnt, "00") & "'," &
            "'Percent of Electricity Use Generated with Renewable Energy' " &
            "from tblEnergyMitigation " &
            "where PercentOfElectricityUseGeneratedCheck=1"
        cnt += 1
        ' This statement has no WHERE clause. It inserts one row for each pairing of tblEnergyUse
        ' and tblApplianceMitigation with the same land-use subtype, so three matching subtypes
        ' produce three identical 'MitigationE49' rows.
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationE" & Format(cnt, "00") & "'," &
            "'Install Energy Efficient Appliances' " &
            "from tblEnergyUse " &
            "INNER JOIN tblApplianceMitigation " &
            "ON ApplianceLandUseSubType = EnergyUseLandUseSubType"

        cnt += 1
        ' Water options start at 'MitigationW50' and run to W59.
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationW" & Format(cnt, "00") & "'," &
            "'Apply Water Conservation Strategy' " &
            "from tblWaterMitigation " &
            "where ApplyWaterConservationStrategyCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationW" & Format(cnt, "00") & "'," &
            "'Use Reclaimed Water' " &
            "from tblWaterMitigation " &
            "where UseReclaimedWaterCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationW" & Format(cnt, "00") & "'," &
            "'Use Grey Water' " &
            "from tblWaterMitigation " &
            "where UseGreyWaterCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationW" & Format(cnt, "00") & "'," &
            "'Install Low Flow Bathroom Faucet' " &
            "from tblWaterMitigation " &
            "where InstallLowFlowBathroomFaucetCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationW" & Format(cnt, "00") & "'," &
            "'Install Low Flow Kitchen Faucet' " &
            "from tblWaterMitigation " &
            "where InstallLowFlowKitchenFaucetCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationW" & Format(cnt, "00") & "'," &
            "'Install Low Flow Toilet' " &
            "from tblWaterMitigation " &
            "where InstallLowFlowToiletCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationW" & Format(cnt, "00") & "'," &
            "'Install Low Flow Shower' " &
            "from tblWaterMitigation " &
            "where InstallLowFlowShowerCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationW" & Format(cnt, "00") & "'," &
            "'Turf Reduction' " &
            "from tblWaterMitigation " &
            "where TurfReductionCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationW" & Format(cnt, "00") & "'," &
            "'Use Water Efficient Irrigation System' " &
            "from tblWaterMitigation " &
            "where UseWaterEfficientIrrigationSystemCheck=1"
        cnt += 1
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationW" & Format(cnt, "00") & "'," &
            "'Use Water Efficient Landscaping' " &
            "from tblWaterMitigation " &
            "where WaterEfficientLandscapeCheck=1"


        cnt += 1
        ' The single waste option is the sixtieth statement, 'MitigationS60'.
        querystrings(cnt) = "INSERT INTO rptComments " &
            "(CommentInfo,Comment) " &
            "select 'MitigationS" & Format(cnt, "00") & "'," &
            "'Institute Recycling and Composting Services' " &
            "from tblWasteMitigation " &
            "where InstituteRecyclingAndCompostingServicesCheck=1"


        ' Trims the array to 0 to 60, so UBound gives the caller exactly the number of statements
        ' built.
        ReDim Preserve querystrings(cnt)

    End Function
End Class
