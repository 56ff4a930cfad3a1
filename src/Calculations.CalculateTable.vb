Option Strict Off
Option Explicit On

Imports System.Data.SqlServerCe
Imports Breeze.Common.Logging

Partial Public Class Calculations

    ' Exhaust factor columns of the lookup tables and the clcEmissionsDetail columns they fill, in
    ' the same order. Exhaust PM goes to the _EX columns and fossil CO2 to CO2_NBIO.
    Private Shared ReadOnly ExhaustFactors() As String = {"ROG", "NOx", "CO", "SO2", "PM10", "PM25", "CO2", "CH4", "N2O"}
    Private Shared ReadOnly ExhaustColumns() As String = {"ROG", "NOx", "CO", "SO2", "PM10_EX", "PM25_EX", "CO2_NBIO", "CH4", "N2O"}
    Private Shared ReadOnly TripTypes() As String = {"Worker", "Vendor", "Hauling"}
    ' The vehicle class of each trip type's exhaust when its tblTripsAndVMT line names none.
    Private Shared ReadOnly TripClasses() As String = {"LD_Mix", "HDT_Mix", "HHDT"}
    Private Shared ReadOnly CoatingCategories() As String = {"Residential_Interior", "Residential_Exterior", "Nonresidential_Interior", "Nonresidential_Exterior", "Parking"}
    ' The eight road-dust factor columns of clcEmissionsScratchTable (each name gets "_EF"), in the
    ' order DustRoad_Const and DustRoad_ConstMit write them. Factors are lb per vehicle mile.
    Private Const DustFactorList As String = "[PM25_PavedRain],[PM10_PavedRain],[PM25_Paved],[PM10_Paved],[PM25_UnpavedRain],[PM10_UnpavedRain],[PM25_Unpaved],[PM10_Unpaved]"
    Private Const GramsPerPound As String = "453.59237"
    ' Phase filter shared by every construction source: PhaseNumber 0 selects every phase.
    Private Const PhaseWhere As String = " where z.NumberOfDaysAnnual>0 and (@PhaseNumber=0 or a.PhaseName in (select PhaseName from tblConstructionPhase where PhaseNumber=@PhaseNumber))"
    ' Working days of each phase summed over its years, joined as n.PhaseDays. A quantity given for
    ' the whole phase (tons, acres, square feet, hauling trips) is spread evenly over these days.
    Private Const PhaseDaysJoin As String = " inner join (select PhaseName as DaysPhaseName,sum(NumberOfDaysAnnual) as PhaseDays from clcPhaseYearBreakdown group by PhaseName) as n on n.DaysPhaseName=a.PhaseName"

    ''' <summary>
    ''' Rewrites the clcEmissionsDetail rows of one submodule, dispatching on its table. The old rows
    ''' of the submodule (of one phase when PhaseFilter is a phase number other than "0") are deleted
    ''' first. Construction sources write one row per source line, phase and year for seasons S and
    ''' W (lb/day on a working day) and A (short tons in that year = lb/day x working days of the
    ''' phase in that year / 2000), each unmitigated (MitigationFlag NULL) and mitigated ('M').
    ''' SeasonFilter "" means every season. Submodules without a formula here write no rows.
    ''' </summary>
    Private Sub CalculateTable(ByVal SubModule As udtSubModuleInfo, ByVal PhaseFilter As String, ByVal SeasonFilter As String)
        Dim id As Integer = SubModule.SubModuleID
        Dim phase As Long = Val(PhaseFilter)
        Try
            RunCalcQuery("delete from clcEmissionsDetail where SubModuleID=@SubModuleID and (@PhaseNumber=0 or PhaseName in (select PhaseName from tblConstructionPhase where PhaseNumber=@PhaseNumber))", id, phase)
            Select Case SubModule.DataTableName
                Case "tblOffRoadEquipment"
                    OffRoadEquipmentEmissions(id, phase)
                Case "tblTripsAndVMT"
                    ConstructionTripEmissions(id, phase)
                Case "tblOnRoadDust"
                    ConstructionRoadDustEmissions(id, phase)
                Case "tblDemolition", "tblGrading"
                    ConstructionFugitiveDustEmissions(id, phase, SubModule.DataTableName)
                Case "tblArchitecturalCoating"
                    ConstructionCoatingEmissions(id, phase)
                Case "tblPaving"
                    ConstructionPavingEmissions(id, phase)
                Case "tblVehicleTrips"
                    MobileEmissions(id)
                Case "tblRoadDust"
                    RoadDustEmissions(id)
                Case "tblWoodstoves", "tblFireplaces"
                    HearthEmissions(id, SubModule.DataTableName)
                Case "tblConsumerProducts"
                    ConsumerProductEmissions(id)
                Case "tblAreaCoating"
                    AreaCoatingEmissions(id)
                Case "tblLandscapeEquipment"
                    LandscapeEmissions(id)
                Case "tblEnergyUse"
                    EnergyEmissions(id)
                Case "tblWater"
                    WaterEmissions(id)
                Case "tblSolidWaste"
                    WasteEmissions(id)
                Case "tblLandUseChange", "tblSequestration"
                    VegetationEmissions(id, SubModule.DataTableName)
                Case "tblOperationalOffRoadEquipment"
                    OperationalOffRoadEmissions(id)
                Case "tblStationaryGeneratorsPumpsUse", "tblStationaryBoilersUse", "tblStationaryUserDefined"
                    StationaryEmissions(id, SubModule.DataTableName)
            End Select
        Catch ex As Exception
            Logger.Log(LoggerType.Error, "Error calculating " & SubModule.SubModuleName & " emissions.", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs one statement with @SubModuleID and @PhaseNumber bound to the given values (only those
    ''' the text names).
    ''' </summary>
    Private Shared Sub RunCalcQuery(ByVal sql As String, ByVal SubModuleID As Integer, ByVal PhaseNumber As Long)
        Using query As New SqlCeCommand
            query.Connection = conn
            query.CommandText = sql
            query.CommandType = CommandType.Text
            If sql.Contains("@SubModuleID") Then
                Dim p1 = query.CreateParameter()
                p1.ParameterName = "@SubModuleID"
                p1.Value = SubModuleID
                query.Parameters.Add(p1)
            End If
            If sql.Contains("@PhaseNumber") Then
                Dim p2 = query.CreateParameter()
                p2.ParameterName = "@PhaseNumber"
                p2.Value = PhaseNumber
                query.Parameters.Add(p2)
            End If
            query.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Writes the S, W and A rows of one construction source with one MitigationFlag (Flag is "null"
    ''' or "'M'"). Daily holds the lb/day expression of each column of Columns. Annual holds the tons
    ''' per year expressions in the same order; when Nothing, each is the daily value x
    ''' z.NumberOfDaysAnnual / 2000. FromClause names the source as a (LineID, PhaseName) and
    ''' clcPhaseYearBreakdown as z. DescColumns/DescValues add descriptor columns (each with a leading
    ''' comma).
    ''' </summary>
    Private Shared Sub InsertConstructionRows(ByVal id As Integer, ByVal phase As Long, ByVal Flag As String, ByVal DescColumns As String, ByVal DescValues As String,
                                              ByVal Columns() As String, ByVal Daily() As String, ByVal Annual() As String, ByVal FromClause As String)
        Dim yearly(UBound(Columns)) As String
        Dim i As Integer
        For i = 0 To UBound(Columns)
            yearly(i) = If(Annual Is Nothing, "(" & Daily(i) & ")*z.NumberOfDaysAnnual/2000.0", Annual(i))
        Next
        InsertRows(id, phase, Flag, "a.LineID,a.PhaseName,z.EmissionsYear", DescColumns, DescValues, Columns, {Daily, Daily, yearly}, FromClause & PhaseWhere)
    End Sub

    ''' <summary>
    ''' Inserts one clcEmissionsDetail row per source row for each season S, W, A, the values of
    ''' season k (0 = S, 1 = W, 2 = A) in Values(k). Keys gives LineID, PhaseName and EmissionsYear.
    ''' CO2E = CO2_BIO + CO2_NBIO + 25 CH4 + 298 N2O over the greenhouse gas columns written.
    ''' </summary>
    Private Shared Sub InsertRows(ByVal id As Integer, ByVal phase As Long, ByVal Flag As String, ByVal Keys As String, ByVal DescColumns As String, ByVal DescValues As String,
                                  ByVal Columns() As String, ByVal Values()() As String, ByVal FromWhere As String)
        Dim seasons() As String = {"S", "W", "A"}
        Dim gases() As String = {"CO2_BIO", "CO2_NBIO", "CH4", "N2O"}
        Dim weights() As String = {"1", "1", "25", "298"}
        Dim k As Integer
        Dim i As Integer
        Dim list As String
        Dim co2e As String
        For k = 0 To 2
            list = ""
            co2e = ""
            For i = 0 To UBound(Columns)
                list = list & ",(" & Values(k)(i) & ")"
                If gases.Contains(Columns(i)) Then
                    co2e = co2e & "+" & weights(Array.IndexOf(gases, Columns(i))) & "*coalesce(" & Values(k)(i) & ",0)"
                End If
            Next
            RunCalcQuery("insert into clcEmissionsDetail (SubModuleID,LineID,PhaseName,EmissionsYear,Season,MitigationFlag" & DescColumns & ",[" & Join(Columns, "],[") & "]" & If(co2e = "", "", ",[CO2E]") & ") " &
                         "select @SubModuleID," & Keys & ",'" & seasons(k) & "'," & Flag & DescValues & list & If(co2e = "", "", ",0" & co2e) & " " & FromWhere, id, phase)
        Next
    End Sub

    ''' <summary>
    ''' Exhaust of one off-road equipment line, lb/day = count x hours/day x horsepower x load
    ''' factor x factor (g/bhp-hr, lkpOffRoadEquipmentEF by horsepower range) / 453.59237 g/lb.
    ''' Mitigated: the share f = NumberOfEquipmentMitigated / TotalNumberOfEquipmentMitigated of the
    ''' equipment type (tblConstEquipMitigation) runs at the factor x the multipliers of its Tier,
    ''' DPF and FuelType (lkpConstEquipMitigationEF, 1 when not listed) x (1 - OxidationCatalyst %)
    ''' for ROG, CO and PM; the rest (1 - f) is unchanged.
    ''' </summary>
    Private Shared Sub OffRoadEquipmentEmissions(ByVal id As Integer, ByVal phase As Long)
        Dim activity As String = "coalesce(a.OffRoadEquipmentUnitAmount,0)*coalesce(a.UsageHours,0)*coalesce(a.HorsePower,0)*coalesce(a.LoadFactor,0)"
        Dim share As String = "(case when coalesce(m.TotalNumberOfEquipmentMitigated,0)>0 then coalesce(m.NumberOfEquipmentMitigated,0)*1.0/m.TotalNumberOfEquipmentMitigated else 0 end)"
        Dim fromClause As String = "from tblOffRoadEquipment as a inner join clcPhaseYearBreakdown as z on z.PhaseName=a.PhaseName " &
            "left join lkpOffRoadEquipmentEF as e on a.HorsePower>=e.HorsePowerMin and a.HorsePower<e.HorsePowerMax " &
            "left join tblConstEquipMitigation as m on m.ConstMitigationEquipmentType=a.OffRoadEquipmentType " &
            "left join lkpConstEquipMitigationEF as t on t.MitigationType='Tier' and t.MitigationValue=m.Tier " &
            "left join lkpConstEquipMitigationEF as d on d.MitigationType='DPF' and d.MitigationValue=m.DPF " &
            "left join lkpConstEquipMitigationEF as f on f.MitigationType='FuelType' and f.MitigationValue=m.FuelType"
        Dim daily(UBound(ExhaustFactors)) As String
        Dim mitigated(UBound(ExhaustFactors)) As String
        Dim i As Integer
        Dim p As String
        For i = 0 To UBound(ExhaustFactors)
            p = ExhaustFactors(i)
            daily(i) = activity & "*coalesce(e." & p & ",0)/" & GramsPerPound
            mitigated(i) = daily(i) & "*(1-" & share & "+" & share & "*coalesce(t." & p & ",1)*coalesce(d." & p & ",1)*coalesce(f." & p & ",1)" &
                IIf(p = "ROG" Or p = "CO" Or p = "PM10" Or p = "PM25", "*(1-coalesce(m.OxidationCatalyst,0)/100.0)", "") & ")"
        Next
        InsertConstructionRows(id, phase, "null", ",EquipmentType", ",a.OffRoadEquipmentType", ExhaustColumns, daily, Nothing, fromClause)
        InsertConstructionRows(id, phase, "'M'", ",EquipmentType", ",a.OffRoadEquipmentType", ExhaustColumns, mitigated, Nothing, fromClause)
    End Sub

    ''' <summary>
    ''' Daily vehicle miles of one trip type of a tblTripsAndVMT line a: trips/day x miles/trip.
    ''' HaulingTripNumber is the phase's total, so hauling trips/day = total / working days (n).
    ''' </summary>
    Private Shared Function TripVMT(ByVal TripType As String) As String
        If TripType = "Hauling" Then
            Return "coalesce(t.HaulingTripNumber,0)*coalesce(t.HaulingTripLength,0)/(case when n.PhaseDays>0 then n.PhaseDays else 1 end)"
        End If
        Return "coalesce(t." & TripType & "TripNumber,0)*coalesce(t." & TripType & "TripLength,0)"
    End Function

    ''' <summary>
    ''' Worker, vendor and hauling exhaust per tblTripsAndVMT line, one row per TripType, lb/day =
    ''' VMT/day x factor / 453.59237 g/lb, and tons/yr = lb/day x working days of the year / 2000.
    ''' The factor (g/mile) is the lkpConstEMFAC row of the pollutant (EmissionType) for the line's
    ''' VehicleClass (else the trip type's class in TripClasses), the phase year and the row's season.
    ''' The construction mitigation page has no trip measure: mitigated = unmitigated.
    ''' </summary>
    Private Shared Sub ConstructionTripEmissions(ByVal id As Integer, ByVal phase As Long)
        Dim seasons() As String = {"S", "W", "A"}
        Dim values()() As String = {New String(UBound(ExhaustFactors)) {}, New String(UBound(ExhaustFactors)) {}, New String(UBound(ExhaustFactors)) {}}
        Dim fromClause As String
        Dim e As String
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        For j = 0 To UBound(TripTypes)
            fromClause = "from tblTripsAndVMT as a inner join clcPhaseYearBreakdown as z on z.PhaseName=a.PhaseName inner join tblTripsAndVMT as t on t.LineID=a.LineID" & PhaseDaysJoin
            For k = 0 To 2
                For i = 0 To UBound(ExhaustFactors)
                    e = "e" & k & "_" & i
                    fromClause = fromClause & " left join lkpConstEMFAC as " & e & " on " & e & ".VehicleClass=coalesce(a." & TripTypes(j) & "VehicleClass,'" & TripClasses(j) & "') and " &
                        e & ".[Year]=z.EmissionsYear and " & e & ".Season='" & seasons(k) & "' and " & e & ".EmissionType='" & ExhaustFactors(i) & "'"
                    values(k)(i) = TripVMT(TripTypes(j)) & "*coalesce(" & e & ".EmissionFactor,0)/" & GramsPerPound & IIf(k = 2, "*z.NumberOfDaysAnnual/2000.0", "")
                Next
            Next
            InsertRows(id, phase, "null", "a.LineID,a.PhaseName,z.EmissionsYear", ",TripType", ",'" & TripTypes(j) & "'", ExhaustColumns, values, fromClause & PhaseWhere)
            InsertRows(id, phase, "'M'", "a.LineID,a.PhaseName,z.EmissionsYear", ",TripType", ",'" & TripTypes(j) & "'", ExhaustColumns, values, fromClause & PhaseWhere)
        Next
    End Sub

    ''' <summary>
    ''' On-road fugitive dust per tblOnRoadDust line and trip type. DustRoad_Const (unmitigated) and
    ''' DustRoad_ConstMit (mitigated) fill clcEmissionsScratchTable with the line's factors per
    ''' phase-year (lb/VMT); then lb/day = VMT/day of the phase's trips x (paved share x paved factor
    ''' + unpaved share x unpaved factor) with the dry factors, and tons/yr the same with the
    ''' rain-adjusted factors x the year's working days / 2000.
    ''' </summary>
    Private Shared Sub ConstructionRoadDustEmissions(ByVal id As Integer, ByVal phase As Long)
        Dim columns() As String = {"PM10_FUG", "PM25_FUG"}
        Dim fromClause As String = "from clcEmissionsScratchTable as a inner join clcPhaseYearBreakdown as z on z.PhaseName=a.PhaseName and z.EmissionsYear=a.EmissionsYear " &
            "inner join tblTripsAndVMT as t on t.PhaseName=a.PhaseName" & PhaseDaysJoin
        Dim flag As String
        Dim pave As String
        Dim vmt As String
        For Each flag In {"null", "'M'"}
            RunCalcQuery("delete from clcEmissionsScratchTable", id, phase)
            If flag = "null" Then
                RunCalcQuery(DustRoad_Const(DustFactorList, id, "tblOnRoadDust"), id, phase)
            Else
                ' The mitigated speed and moisture are taken from the measure only when it lowers
                ' speed or raises moisture, so that with no measure both formulas give the same
                ' factor. DustRoad_ConstMit raises them to the unpaved formula's powers.
                RunCalcQuery(DustRoad_ConstMit(DustFactorList,
                    "case when a.WaterUnpavedRoadVehicleSpeedCheck=1 and a.WaterUnpavedRoadVehicleSpeed<d.MeanVehicleSpeed then a.WaterUnpavedRoadVehicleSpeed else d.MeanVehicleSpeed end",
                    "case when a.WaterUnpavedRoadMoistureContentCheck=1 and a.WaterUnpavedRoadMoistureContent>d.MaterialMoistureContent then a.WaterUnpavedRoadMoistureContent else d.MaterialMoistureContent end"), id, phase)
            End If
            For Each tripType As String In TripTypes
                pave = "coalesce(a." & tripType & "PercentPave,0)/100.0"
                vmt = TripVMT(tripType)
                InsertConstructionRows(id, phase, flag, ",TripType", ",'" & tripType & "'", columns,
                    {vmt & "*(" & pave & "*a.PM10_Paved_EF+(1-" & pave & ")*a.PM10_Unpaved_EF)", vmt & "*(" & pave & "*a.PM25_Paved_EF+(1-" & pave & ")*a.PM25_Unpaved_EF)"},
                    {vmt & "*z.NumberOfDaysAnnual*(" & pave & "*a.PM10_PavedRain_EF+(1-" & pave & ")*a.PM10_UnpavedRain_EF)/2000.0", vmt & "*z.NumberOfDaysAnnual*(" & pave & "*a.PM25_PavedRain_EF+(1-" & pave & ")*a.PM25_UnpavedRain_EF)/2000.0"},
                    fromClause)
            Next
        Next
        RunCalcQuery("delete from clcEmissionsScratchTable", id, phase)
    End Sub

    ''' <summary>
    ''' Fugitive dust of demolition and grading, spread over the phase's working days (n). Demolition:
    ''' debris tons (0.046 tons per building square foot, else the amount in tons) x lb/ton.
    ''' Grading: acres graded x lb/acre + cubic yards imported and exported x lb/cubic yard. Factors
    ''' from lkpConstSourceEF. Mitigated: x (1 - water exposed area %) and, for grading, x (1 -
    ''' replace ground cover %), when checked on the construction mitigation page.
    ''' </summary>
    Private Shared Sub ConstructionFugitiveDustEmissions(ByVal id As Integer, ByVal phase As Long, ByVal tableName As String)
        Dim columns() As String = {"PM10_FUG", "PM25_FUG"}
        Dim daily(1) As String
        Dim mitigated(1) As String
        Dim fromClause As String = "from " & tableName & " as a inner join clcPhaseYearBreakdown as z on z.PhaseName=a.PhaseName" & PhaseDaysJoin &
            " left join lkpConstSourceEF as e on e.SourceName='" & IIf(tableName = "tblDemolition", "Demolition", "Grading") & "' left join lkpConstSourceEF as h on h.SourceName='Material Handling' left join tblConstDustMitigation as w on 1=1"
        Dim i As Integer
        Dim p As String
        For i = 0 To 1
            p = Choose(i + 1, "PM10", "PM25")
            If tableName = "tblDemolition" Then
                daily(i) = "(case when a.DemolitionSizeMetric='Building Square Footage' then coalesce(a.DemolitionUnitAmount,0)*0.046 else coalesce(a.DemolitionUnitAmount,0) end)*coalesce(e." & p & ",0)"
            Else
                daily(i) = "(coalesce(a.AcresOfGrading,0)*coalesce(e." & p & ",0)+(coalesce(a.MaterialImported,0)+coalesce(a.MaterialExported,0))*coalesce(h." & p & ",0))"
            End If
            daily(i) = daily(i) & "/(case when n.PhaseDays>0 then n.PhaseDays else 1 end)"
            mitigated(i) = daily(i) & "*(1-(case when w.WaterExposedAreaCheck=1 then coalesce(w.WaterExposedArea" & p & "PercentReduction,0) else 0 end)/100.0)" &
                IIf(tableName = "tblGrading", "*(1-(case when w.ReplaceGroundCoverCheck=1 then coalesce(w.ReplaceGroundCover" & p & "PercentReduction,0) else 0 end)/100.0)", "")
        Next
        InsertConstructionRows(id, phase, "null", "", "", columns, daily, Nothing, fromClause)
        InsertConstructionRows(id, phase, "'M'", "", "", columns, mitigated, Nothing, fromClause)
    End Sub

    ''' <summary>
    ''' Architectural coating ROG of a tblArchitecturalCoating line, spread over the phase's working
    ''' days: sum over the coated areas (sq ft) / coverage (sq ft/gal) x VOC content (g/L) x 3.78541
    ''' L/gal / 453.59237 g/lb (lkpConstCoatingEF). No construction measure: mitigated = unmitigated.
    ''' </summary>
    Private Shared Sub ConstructionCoatingEmissions(ByVal id As Integer, ByVal phase As Long)
        Dim fromClause As String = "from tblArchitecturalCoating as a inner join clcPhaseYearBreakdown as z on z.PhaseName=a.PhaseName" & PhaseDaysJoin
        Dim rog As String = "0"
        Dim i As Integer
        For i = 0 To UBound(CoatingCategories)
            fromClause = fromClause & " left join lkpConstCoatingEF as c" & i & " on c" & i & ".CoatingCategory='" & CoatingCategories(i) & "'"
            rog = rog & "+coalesce(a.ConstArea_" & CoatingCategories(i) & ",0)/c" & i & ".CoverageSquareFeetPerGallon*coalesce(c" & i & ".VOCContent,0)"
        Next
        rog = "(" & rog & ")*3.78541/" & GramsPerPound & "/(case when n.PhaseDays>0 then n.PhaseDays else 1 end)"
        InsertConstructionRows(id, phase, "null", "", "", {"ROG"}, {rog}, Nothing, fromClause)
        InsertConstructionRows(id, phase, "'M'", "", "", {"ROG"}, {rog}, Nothing, fromClause)
    End Sub

    ''' <summary>
    ''' Paving off-gas ROG of a tblPaving line: acres paved x lb/acre (lkpConstSourceEF 'Paving'),
    ''' spread over the phase's working days. No construction measure: mitigated = unmitigated.
    ''' </summary>
    Private Shared Sub ConstructionPavingEmissions(ByVal id As Integer, ByVal phase As Long)
        Dim fromClause As String = "from tblPaving as a inner join clcPhaseYearBreakdown as z on z.PhaseName=a.PhaseName" & PhaseDaysJoin &
            " left join lkpConstSourceEF as e on e.SourceName='Paving'"
        Dim rog As String = "coalesce(a.PavingAcres,0)*coalesce(e.ROG,0)/(case when n.PhaseDays>0 then n.PhaseDays else 1 end)"
        InsertConstructionRows(id, phase, "null", "", "", {"ROG"}, {rog}, Nothing, fromClause)
        InsertConstructionRows(id, phase, "'M'", "", "", {"ROG"}, {rog}, Nothing, fromClause)
    End Sub

    ' Joins the project's single tblProjectCharacteristics row (o): operational rows carry its
    ' OperationalYear as EmissionsYear and no PhaseName.
    Private Const ProjectJoin As String = " left join tblProjectCharacteristics as o on 1=1"
    ' Mobile exhaust types run through EmfactCalcs and the annual builders: each is a
    ' clcEmissionsDetail column and, without "_EX", the tblVehicleEF EmissionType prefix.
    Private Shared ReadOnly MobileTypes() As String = {"NOx", "CO", "SO2", "PM10_EX", "PM25_EX", "CO2_NBIO", "CH4", "N2O"}
    Private Shared ReadOnly TripPurposes() As String = {"HW", "HS", "HO", "CC", "CW", "CNW"}

    ''' <summary>
    ''' Sum of the six trip purposes' columns of a clcEmissionsScratchTable row for one day type,
    ''' e.g. DayColumns("v.", "WkDy", "_VMT") = v.WkDy_HW_VMT+...+v.WkDy_CNW_VMT.
    ''' </summary>
    Private Shared Function DayColumns(ByVal Alias_ As String, ByVal Day As String, ByVal Suffix As String) As String
        Dim s As String = ""
        For Each purpose As String In TripPurposes
            s = s & "+coalesce(" & Alias_ & Day & "_" & purpose & Suffix & ",0)"
        Next
        Return "(" & Mid(s, 2) & ")"
    End Function

    ''' <summary>
    ''' Vehicle exhaust per tblVehicleTrips line: GetReportTripSummaryQueryString fills
    ''' clcEmissionsScratchTable with daily trips and VMT (and mitigated VMT) per land use; the
    ''' emission builders then write S and W rows (lb/day of the peak day type) and A rows (short
    ''' tons/yr) per pollutant from tblVehicleEF and tblFleetMix. Mitigated: the same builders after
    ''' the mitigated VMT is copied over the VMT (trips unchanged).
    ''' </summary>
    Private Shared Sub MobileEmissions(ByVal id As Integer)
        Dim pass As Integer
        Dim season As String
        Dim chem As String
        Dim copy As String = ""
        reports.GetReportTripSummaryQueryString()
        For Each day As String In {"WkDy", "SatDy", "SunDy"}
            For Each purpose As String In TripPurposes
                copy = copy & "," & day & "_" & purpose & "_VMT=" & day & "_" & purpose & "_VMTm"
            Next
        Next
        For pass = 0 To 1
            If pass = 1 Then
                RunCalcQuery("update clcEmissionsScratchTable set " & Mid(copy, 2), id, 0)
                RunCalcQuery("update clcEmissionsDetail set MitigationFlag='U' where SubModuleID=@SubModuleID and MitigationFlag is null", id, 0)
            End If
            For Each chem In MobileTypes
                For Each season In {"S", "W"}
                    RunCalcQuery(If(pass = 0, EmfactCalcs(season, chem), EmfactCalcsMitigated(season, chem)), id, 0)
                Next
                RunCalcQuery(If(pass = 0, EmfactAnnualCalcs(chem), EmfactAnnualCalcsMitigated(chem)), id, 0)
            Next
            For Each chem In {"ROG", "TOG"}
                For Each season In {"S", "W"}
                    RunCalcQuery(EmFactCalcsTOGROG(season, chem), id, 0)
                Next
                RunCalcQuery(If(pass = 0, EmfactAnnualCalcsTOGROG(chem), EmfactAnnualCalcsTOGROGMitigated(chem)), id, 0)
            Next
        Next
        ' The daily ROG/TOG builder has no mitigated twin: its second-pass rows (flag NULL) become
        ' 'M', and the first pass's rows (parked as 'U') unmitigated again.
        RunCalcQuery("update clcEmissionsDetail set MitigationFlag=case when MitigationFlag='U' then null else 'M' end where SubModuleID=@SubModuleID", id, 0)
        RunCalcQuery("update clcEmissionsDetail set EmissionsYear=(select max(OperationalYear) from tblProjectCharacteristics) where SubModuleID=@SubModuleID", id, 0)
        RunCalcQuery("delete from clcEmissionsScratchTable", id, 0)
    End Sub

    ''' <summary>
    ''' Paved and unpaved road dust of the operational vehicle trips, per tblVehicleTrips line: the
    ''' road factors from DustRoad_Op (lb/VMT) go into clcEmissionsScratchTable beside the trip
    ''' rows; then lb/day = weekday VMT x (paved share x paved factor + unpaved share x unpaved
    ''' factor) with the dry factors, tons/yr = (5 x weekday + Saturday + Sunday VMT) x 52 x the
    ''' same with the rain-adjusted factors / 2000. Mitigated: with the mitigated VMT.
    ''' </summary>
    Private Shared Sub RoadDustEmissions(ByVal id As Integer)
        Dim dt As New DataTable
        Dim columns() As String = {"PM10_FUG", "PM25_FUG"}
        Dim pave As String = "coalesce(r.RoadPercentPave,0)/100.0"
        Dim fromWhere As String = "from clcEmissionsScratchTable as a inner join clcEmissionsScratchTable as v on v.LineID=a.LineID and v.SubModuleID<>a.SubModuleID inner join tblRoadDust as r on 1=1" & ProjectJoin & " where a.SubModuleID=@SubModuleID"
        Dim daily As String
        Dim yearly As String
        queries.RunQuery("select coalesce(max(PrecipitationFrequency),0) as Rain from tblProjectCharacteristics", dt)
        reports.GetReportTripSummaryQueryString()
        RunCalcQuery("insert into clcEmissionsScratchTable (SubModuleID,LineID,LandUseSubType," & Replace(DustFactorList, "]", "_EF]") & ") select @SubModuleID,d.LineID,d.VehicleTripsLandUseSubType" & DustRoad_Op("tblRoadDust", CDbl(dt.Rows(0)("Rain"))), id, 0)
        For Each m As String In {"", "m"}
            daily = DayColumns("v.", "WkDy", "_VMT" & m)
            yearly = "(5*" & daily & "+" & DayColumns("v.", "SatDy", "_VMT" & m) & "+" & DayColumns("v.", "SunDy", "_VMT" & m) & ")*52"
            Dim values()() As String = {New String(1) {}, New String(1) {}, New String(1) {}}
            For i As Integer = 0 To 1
                Dim p As String = Choose(i + 1, "PM10", "PM25")
                values(0)(i) = daily & "*(" & pave & "*a." & p & "_Paved_EF+(1-" & pave & ")*a." & p & "_Unpaved_EF)"
                values(1)(i) = values(0)(i)
                values(2)(i) = yearly & "*(" & pave & "*a." & p & "_PavedRain_EF+(1-" & pave & ")*a." & p & "_UnpavedRain_EF)/2000.0"
            Next
            InsertRows(id, 0, If(m = "", "null", "'M'"), "a.LineID,null,o.OperationalYear", ",LandUseSubType", ",a.LandUseSubType", columns, values, fromWhere)
        Next
        RunCalcQuery("delete from clcEmissionsScratchTable", id, 0)
    End Sub

    ''' <summary>
    ''' Combustion exhaust of one area source with per-unit factors from lkpAreaSourceEF: Terms pairs
    ''' each lkpAreaSourceEF alias with the activity it multiplies (factor units x activity = lb).
    ''' Returns one expression per ExhaustFactors entry; CO2 of the terms in Biogenic goes to
    ''' CO2_BIO (last element), the rest to CO2_NBIO.
    ''' </summary>
    Private Shared Function AreaExhaust(ByVal Terms(,) As String, ByVal Biogenic As String) As String()
        Dim e(UBound(ExhaustFactors) + 1) As String
        Dim i As Integer
        Dim j As Integer
        For i = 0 To UBound(e)
            e(i) = "0"
            For j = 0 To UBound(Terms, 1)
                If i > UBound(ExhaustFactors) Then
                    If InStr(Biogenic, "," & Terms(j, 0) & ",") > 0 Then e(i) = e(i) & "+" & Terms(j, 1) & "*coalesce(" & Terms(j, 0) & ".CO2,0)"
                ElseIf ExhaustFactors(i) <> "CO2" Or InStr(Biogenic, "," & Terms(j, 0) & ",") = 0 Then
                    e(i) = e(i) & "+" & Terms(j, 1) & "*coalesce(" & Terms(j, 0) & "." & ExhaustFactors(i) & ",0)"
                End If
            Next
        Next
        Return e
    End Function

    ''' <summary>
    ''' Woodstoves and fireplaces per line, heating on winter days only (S rows 0). Wood: units x
    ''' wood burned per unit (lb/yr) / 2000 x factor (lb/ton of wood) gives lb/yr; a burn day
    ''' is that / days per year. Gas and propane fireplaces: units x hours/day x factor (lb/hour)
    ''' per day, x days per year per year. Mitigated: no hearths gives 0; natural gas only turns
    ''' wood units into gas fireplaces.
    ''' </summary>
    Private Shared Sub HearthEmissions(ByVal id As Integer, ByVal tableName As String)
        Dim stoves As Boolean = (tableName = "tblWoodstoves")
        Dim prefix As String = If(stoves, "a.Woodstove", "a.Fireplace")
        Dim wood As String = "coalesce(" & prefix & "WoodMass,0)/2000.0"
        Dim days As String = "coalesce(" & prefix & "DayYear,0)"
        Dim perDay As String = "/(case when " & days & ">0 then " & days & " else 1 end)"
        Dim noWood As String = "(case when m.NoHearthCheck=1 or m.HearthOnlyNaturalGasHearthCheck=1 then 0 else 1 end)"
        Dim fromWhere As String = "from " & tableName & " as a" & ProjectJoin & " left join tblAreaMitigation as m on 1=1"
        Dim columns() As String = {"ROG", "NOx", "CO", "SO2", "PM10_EX", "PM25_EX", "CO2_NBIO", "CH4", "N2O", "CO2_BIO"}
        Dim kinds() As String
        Dim counts() As String
        If stoves Then
            kinds = {"Noncatalytic", "Catalytic", "Pellet"}
            counts = {"a.NumberNoncatalytic", "a.NumberCatalytic", "a.NumberPellet"}
        Else
            kinds = {"Wood Fireplace", "Gas Fireplace", "Propane Fireplace"}
            counts = {"a.NumberWood", "a.NumberGas", "a.NumberPropane"}
        End If
        Dim i As Integer
        For i = 0 To 2
            fromWhere = fromWhere & " left join lkpAreaSourceEF as h" & i & " on h" & i & ".SourceName='" & kinds(i) & "'"
        Next
        For Each flag As String In {"null", "'M'"}
            Dim terms(2, 1) As String
            Dim yearTerms(2, 1) As String
            For i = 0 To 2
                terms(i, 0) = "h" & i
                yearTerms(i, 0) = "h" & i
                Dim n As String = "coalesce(" & counts(i) & ",0)"
                If flag <> "null" And (stoves Or i = 0) Then n = n & "*" & noWood
                If flag <> "null" And Not stoves And i = 1 Then n = "(" & n & "+(case when m.HearthOnlyNaturalGasHearthCheck=1 then coalesce(a.NumberWood,0) else 0 end))*(case when m.NoHearthCheck=1 then 0 else 1 end)"
                If flag <> "null" And Not stoves And i = 2 Then n = n & "*(case when m.NoHearthCheck=1 then 0 else 1 end)"
                If stoves Or i = 0 Then
                    terms(i, 1) = n & "*" & wood & perDay
                    yearTerms(i, 1) = n & "*" & wood & "/2000.0"
                Else
                    terms(i, 1) = n & "*coalesce(a.FireplaceHourDay,0)"
                    yearTerms(i, 1) = terms(i, 1) & "*" & days & "/2000.0"
                End If
            Next
            Dim winter() As String = AreaExhaust(terms, If(stoves, ",h0,h1,h2,", ",h0,"))
            Dim summer(UBound(winter)) As String
            For i = 0 To UBound(summer)
                summer(i) = "0"
            Next
            InsertRows(id, 0, flag, "a.LineID,null,o.OperationalYear", ",LandUseSubType", If(stoves, ",a.WoodstovesLandUseSubType", ",a.FireplacesLandUseSubType"), columns, {summer, winter, AreaExhaust(yearTerms, If(stoves, ",h0,h1,h2,", ",h0,"))}, fromWhere)
        Next
    End Sub

    ''' <summary>
    ''' Consumer product ROG per land use (tblLandUse line): building square feet x (ROG_EF +
    ''' ROG_EF_Degreaser) + green space square feet x ROG_EF_PesticidesFertilizers, factors in lb per
    ''' square foot per day; tons/yr = lb/day x 365 / 2000. Mitigated: low-VOC cleaning supplies
    ''' scale ROG_EF by lkpAreaSourceEF 'Low VOC Cleaning Supplies' (fraction remaining).
    ''' </summary>
    Private Shared Sub ConsumerProductEmissions(ByVal id As Integer)
        Dim fromWhere As String = "from tblConsumerProducts as c inner join tblLandUse as a on 1=1" & ProjectJoin &
            " left join tblAreaMitigation as m on 1=1 left join lkpAreaSourceEF as x on x.SourceName='Low VOC Cleaning Supplies'"
        For Each flag As String In {"null", "'M'"}
            Dim rog As String = "coalesce(a.LandUseSquareFeet,0)*(coalesce(c.ROG_EF,0)" & If(flag = "null", "", "*(case when m.UseLowVOCCleaningSuppliesCheck=1 then coalesce(x.ROG,1) else 1 end)") &
                "+coalesce(c.ROG_EF_Degreaser,0))+coalesce(a.GreenSpaceSquareFeet,0)*coalesce(c.ROG_EF_PesticidesFertilizers,0)"
            InsertRows(id, 0, flag, "a.LineID,null,o.OperationalYear", ",LandUseSubType", ",a.LandUseSubType", {"ROG"}, {New String() {rog}, New String() {rog}, New String() {"(" & rog & ")*365/2000.0"}}, fromWhere)
        Next
    End Sub

    ''' <summary>
    ''' Operational architectural coating ROG (tblAreaCoating): per category, area (sq ft) x
    ''' reapplication rate % / 100 / coverage (sq ft/gal, lkpConstCoatingEF) x VOC content (g/L,
    ''' Area_EF_) x 3.78541 L/gal / 453.59237 g/lb = lb/yr; lb/day = that / 365. Mitigated: the low-VOC
    ''' paint value replaces the VOC content of each checked category.
    ''' </summary>
    Private Shared Sub AreaCoatingEmissions(ByVal id As Integer)
        Dim fromWhere As String = "from tblAreaCoating as a" & ProjectJoin & " left join tblAreaMitigation as m on 1=1"
        Dim i As Integer
        For i = 0 To UBound(CoatingCategories)
            fromWhere = fromWhere & " left join lkpConstCoatingEF as c" & i & " on c" & i & ".CoatingCategory='" & CoatingCategories(i) & "'"
        Next
        For Each flag As String In {"null", "'M'"}
            Dim rog As String = "0"
            For i = 0 To UBound(CoatingCategories)
                Dim voc As String = "coalesce(a.Area_EF_" & CoatingCategories(i) & ",0)"
                If flag <> "null" Then voc = "(case when m.UseLowVOCPaint" & Replace(CoatingCategories(i), "_", "") & "Check=1 then coalesce(m.UseLowVOCPaint" & Replace(CoatingCategories(i), "_", "") & "Value," & voc & ") else " & voc & " end)"
                rog = rog & "+coalesce(a.Area_" & CoatingCategories(i) & ",0)*coalesce(a.ReapplicationRatePercent,0)/100.0/c" & i & ".CoverageSquareFeetPerGallon*" & voc
            Next
            rog = "(" & rog & ")*3.78541/" & GramsPerPound
            InsertRows(id, 0, flag, "0,null,o.OperationalYear", "", "", {"ROG"}, {New String() {rog & "/365"}, New String() {rog & "/365"}, New String() {rog & "/2000.0"}}, fromWhere)
        Next
    End Sub

    ''' <summary>
    ''' Landscape equipment per land use (tblLandUse line): lot acres x the lawnmower, leafblower and
    ''' chainsaw factors (lb/day per acre, lkpAreaSourceEF) = lb/day on an operating day; tons/yr =
    ''' lb/day x NumberSummerDays / 2000. Mitigated: each equipment's share made electric (checked on
    ''' the area mitigation page) emits nothing.
    ''' </summary>
    Private Shared Sub LandscapeEmissions(ByVal id As Integer)
        Dim equipment() As String = {"Lawnmower", "Leafblower", "Chainsaw"}
        Dim fromWhere As String = "from tblLandscapeEquipment as l inner join tblLandUse as a on 1=1" & ProjectJoin & " left join tblAreaMitigation as m on 1=1"
        Dim i As Integer
        For i = 0 To 2
            fromWhere = fromWhere & " left join lkpAreaSourceEF as q" & i & " on q" & i & ".SourceName='" & equipment(i) & "'"
        Next
        For Each flag As String In {"null", "'M'"}
            Dim terms(2, 1) As String
            Dim yearTerms(2, 1) As String
            For i = 0 To 2
                terms(i, 0) = "q" & i
                yearTerms(i, 0) = "q" & i
                terms(i, 1) = "coalesce(a.LotAcreage,0)" & If(flag = "null", "", "*(1-(case when m.Landscape" & equipment(i) & "Check=1 then coalesce(m.Landscape" & equipment(i) & "PercentElectric,0) else 0 end)/100.0)")
                yearTerms(i, 1) = terms(i, 1) & "*coalesce(l.NumberSummerDays,0)/2000.0"
            Next
            Dim daily() As String = AreaExhaust(terms, "")
            InsertRows(id, 0, flag, "a.LineID,null,o.OperationalYear", ",LandUseSubType", ",a.LandUseSubType", {"ROG", "NOx", "CO", "SO2", "PM10_EX", "PM25_EX", "CO2_NBIO", "CH4", "N2O", "CO2_BIO"}, {daily, daily, AreaExhaust(yearTerms, "")}, fromWhere)
        Next
    End Sub

    ' Joins the tblLandUse line (l) of a land-use based operational line a.
    Private Shared Function LandUseJoin(ByVal Column As String) As String
        Return " inner join tblLandUse as l on l.LandUseSubType=a." & Column & ProjectJoin
    End Function

    ''' <summary>
    ''' Greenhouse gases of electricity use, lb per year for kWh/yr: CO2, CH4 and N2O intensity
    ''' factors of the project (lb/MWh) x kWh / 1000. Order: CO2_NBIO, CH4, N2O.
    ''' </summary>
    Private Shared Function ElectricityGHG(ByVal kWh As String) As String()
        Return {kWh & "*coalesce(o.CO2IntensityFactor,0)/1000.0", kWh & "*coalesce(o.CH4IntensityFactor,0)/1000.0", kWh & "*coalesce(o.N2OIntensityFactor,0)/1000.0"}
    End Function

    ''' <summary>
    ''' Writes operational rows from yearly amounts in lb/yr: A = lb/yr / 2000 (short tons), S and W =
    ''' lb/yr / 365 (lb/day).
    ''' </summary>
    Private Shared Sub InsertYearlyRows(ByVal id As Integer, ByVal Flag As String, ByVal Keys As String, ByVal DescColumns As String, ByVal DescValues As String,
                                        ByVal Columns() As String, ByVal PoundsPerYear() As String, ByVal FromWhere As String)
        Dim daily(UBound(Columns)) As String
        Dim yearly(UBound(Columns)) As String
        Dim i As Integer
        For i = 0 To UBound(Columns)
            daily(i) = "(" & PoundsPerYear(i) & ")/365.0"
            yearly(i) = "(" & PoundsPerYear(i) & ")/2000.0"
        Next
        InsertRows(id, 0, Flag, Keys, DescColumns, DescValues, Columns, {daily, daily, yearly}, FromWhere)
    End Sub

    ''' <summary>
    ''' Energy use per tblEnergyUse line, one row per EnergyUseType. Electricity (kWh/yr) = land use
    ''' units x (T24E + NT24E + LightingElect, kWh per unit per year), greenhouse gases only (project
    ''' intensity factors). Natural gas (kBTU/yr) = units x (T24NG + NT24NG) x factor (lb/MMBtu,
    ''' lkpAreaSourceEF 'Natural Gas') / 1000. Mitigated: exceeding Title 24 lowers the T24 parts,
    ''' efficient lighting the lighting part, and on-site generation the electricity, by their percents.
    ''' </summary>
    Private Shared Sub EnergyEmissions(ByVal id As Integer)
        Dim fromWhere As String = "from tblEnergyUse as a" & LandUseJoin("EnergyUseLandUseSubType") & " left join tblEnergyMitigation as m on 1=1 left join lkpAreaSourceEF as g on g.SourceName='Natural Gas'"
        Dim units As String = "coalesce(l.LandUseUnitAmount,0)"
        For Each flag As String In {"null", "'M'"}
            Dim t24 As String = If(flag = "null", "", "*(1-(case when m.ExceedTitle24Check=1 then coalesce(m.ExceedTitle24CheckPercentImprovement,0) else 0 end)/100.0)")
            Dim light As String = If(flag = "null", "", "*(1-(case when m.InstallHighEfficiencyLightingCheck=1 then coalesce(m.InstallHighEfficiencyLightingPercentEnergyReduction,0) else 0 end)/100.0)")
            Dim onSite As String = If(flag = "null", "", "*(1-(case when m.PercentOfElectricityUseGeneratedCheck=1 then coalesce(m.PercentOfElectricityUseGenerated,0) else 0 end)/100.0)")
            Dim kWh As String = "(" & units & "*(coalesce(a.T24E,0)" & t24 & "+coalesce(a.NT24E,0)+coalesce(a.LightingElect,0)" & light & ")" & onSite & ")"
            Dim kBTU As String = "(" & units & "*(coalesce(a.T24NG,0)" & t24 & "+coalesce(a.NT24NG,0)))"
            InsertYearlyRows(id, flag, "a.LineID,null,o.OperationalYear", ",LandUseSubType,EnergyUseType,ElectricityUse", ",a.EnergyUseLandUseSubType,'Electricity'," & kWh,
                             {"CO2_NBIO", "CH4", "N2O"}, ElectricityGHG(kWh), fromWhere)
            Dim gas(UBound(ExhaustFactors)) As String
            For i As Integer = 0 To UBound(ExhaustFactors)
                gas(i) = kBTU & "/1000.0*coalesce(g." & ExhaustFactors(i) & ",0)"
            Next
            InsertYearlyRows(id, flag, "a.LineID,null,o.OperationalYear", ",LandUseSubType,EnergyUseType,NaturalGasUse", ",a.EnergyUseLandUseSubType,'NaturalGas'," & kBTU,
                             ExhaustColumns, gas, fromWhere)
        Next
    End Sub

    ''' <summary>
    ''' Water per tblWater line: indoor and outdoor use (gal/yr) = land use units x rates (gal per
    ''' unit per year). Electricity (kWh/yr) = Mgal x the line's intensities (kWh/Mgal: supply, treat
    ''' and distribute for both, wastewater treatment for indoor), greenhouse gases from the project
    ''' intensity factors; wastewater treatment adds CH4 and N2O = indoor Mgal x the treatment shares
    ''' (%) x factors (lb/Mgal, lkpWaterWasteEF). Mitigated: the water conservation strategy lowers
    ''' indoor and outdoor use, turf reduction outdoor use, by their percents.
    ''' </summary>
    Private Shared Sub WaterEmissions(ByVal id As Integer)
        Dim fromWhere As String = "from tblWater as a" & LandUseJoin("WaterLandUseSubType") & " left join tblWaterMitigation as m on 1=1" &
            " left join lkpWaterWasteEF as s on s.SourceName='Septic Tank' left join lkpWaterWasteEF as b on b.SourceName='Aerobic' left join lkpWaterWasteEF as g on g.SourceName='Lagoons'"
        Dim units As String = "coalesce(l.LandUseUnitAmount,0)"
        For Each flag As String In {"null", "'M'"}
            Dim conserve As String = If(flag = "null", "", "*(1-(case when m.ApplyWaterConservationStrategyCheck=1 then coalesce(m.ApplyWaterConservationStrategyPercentReduction{0},0) else 0 end)/100.0)")
            Dim indoor As String = "(" & units & "*coalesce(a.IndoorWaterUseRate,0)" & String.Format(conserve, "Indoor") & ")"
            Dim outdoor As String = "(" & units & "*coalesce(a.OutdoorWaterUseRate,0)" & String.Format(conserve, "Outdoor") &
                If(flag = "null", "", "*(1-(case when m.TurfReductionCheck=1 then coalesce(m.TurfReductionPercentReduction,0) else 0 end)/100.0)") & ")"
            Dim supply As String = "(coalesce(a.ElectricityIntensityFactorToSupply,0)+coalesce(a.ElectricityIntensityFactorToTreat,0)+coalesce(a.ElectricityIntensityFactorToDistribute,0))"
            Dim kWh As String = "(" & indoor & "/1000000.0*(" & supply & "+coalesce(a.ElectricityIntensityFactorForWastewaterTreatment,0)))"
            Dim ghg() As String = ElectricityGHG(kWh)
            For i As Integer = 1 To 2
                Dim p As String = Choose(i, "CH4", "N2O")
                ghg(i) = ghg(i) & "+" & indoor & "/1000000.0*(coalesce(a.SepticTankPercent,0)*coalesce(s." & p & ",0)+coalesce(a.AerobicPercent,0)*coalesce(b." & p & ",0)+coalesce(a.AnaerobicandFacultativeLagoonsPercent,0)*coalesce(g." & p & ",0))/100.0"
            Next
            ' Indoor and outdoor use get a row each, as the reports tell them apart.
            InsertYearlyRows(id, flag, "a.LineID,null,o.OperationalYear", ",LandUseSubType,IndoorWaterUse", ",a.WaterLandUseSubType," & indoor,
                             {"CO2_NBIO", "CH4", "N2O"}, ghg, fromWhere)
            InsertYearlyRows(id, flag, "a.LineID,null,o.OperationalYear", ",LandUseSubType,OutdoorWaterUse", ",a.WaterLandUseSubType," & outdoor,
                             {"CO2_NBIO", "CH4", "N2O"}, ElectricityGHG("(" & outdoor & "/1000000.0*" & supply & ")"), fromWhere)
        Next
    End Sub

    ''' <summary>
    ''' Solid waste per tblSolidWaste line: waste (tons/yr) = land use units x generation rate (tons per
    ''' unit per year); CH4 = tons x factor (tons CH4 per ton, lkpWaterWasteEF 'Landfill') x (1 -
    ''' captured share: (flare % + energy recovery %) / 100 x 'Landfill Gas Capture' efficiency);
    ''' biogenic CO2 = tons x factor. Mitigated: recycling and composting lowers the waste by its percent.
    ''' </summary>
    Private Shared Sub WasteEmissions(ByVal id As Integer)
        Dim fromWhere As String = "from tblSolidWaste as a" & LandUseJoin("SolidWasteLandUseSubType") & " left join tblWasteMitigation as m on 1=1" &
            " left join lkpWaterWasteEF as f on f.SourceName='Landfill' left join lkpWaterWasteEF as c on c.SourceName='Landfill Gas Capture'"
        For Each flag As String In {"null", "'M'"}
            Dim tons As String = "(coalesce(l.LandUseUnitAmount,0)*coalesce(a.SolidWasteGenerationRate,0)" &
                If(flag = "null", "", "*(1-(case when m.InstituteRecyclingAndCompostingServicesCheck=1 then coalesce(m.InstituteRecyclingAndCompostingServicesWastePercentReduction,0) else 0 end)/100.0)") & ")"
            Dim ch4 As String = tons & "*coalesce(f.CH4,0)*(1-(coalesce(a.LandFillCaptureGasFlare,0)+coalesce(a.LandFillCaptureGasEnergyRecovery,0))/100.0*coalesce(c.CH4,0))*2000"
            InsertYearlyRows(id, flag, "a.LineID,null,o.OperationalYear", ",LandUseSubType,SolidWasteGenerationRate", ",a.SolidWasteLandUseSubType," & tons,
                             {"CO2_BIO", "CH4"}, {tons & "*coalesce(f.CO2,0)*2000", ch4}, fromWhere)
        Next
    End Sub

    ''' <summary>
    ''' One-time vegetation carbon, Season A only (short tons; 0.90718474 metric tons each). Land use
    ''' change: (initial acres - final acres) x CO2peracre (metric tons/acre). New trees: -(number x
    ''' CO2perTree (metric tons per tree per year) x 20 years of growth). Written as biogenic CO2 and
    ''' CO2E. No mitigation: mitigated = unmitigated.
    ''' </summary>
    Private Shared Sub VegetationEmissions(ByVal id As Integer, ByVal tableName As String)
        Dim co2 As String
        Dim descColumns As String
        Dim descValues As String
        If tableName = "tblLandUseChange" Then
            co2 = "(coalesce(a.AcresBegin,0)-coalesce(a.AcresEnd,0))*coalesce(a.CO2peracre,0)/0.90718474"
            descColumns = ",VegetationLandUseSubType,AcresBegin,AcresEnd"
            descValues = ",a.VegetationLandUseSubType,a.AcresBegin,a.AcresEnd"
        Else
            co2 = "-coalesce(a.NumberOfNewTrees,0)*coalesce(a.CO2perTree,0)*20/0.90718474"
            descColumns = ",BroadSpeciesClass,NumberOfNewTrees"
            descValues = ",a.BroadSpeciesClass,a.NumberOfNewTrees"
        End If
        For Each flag As String In {"null", "'M'"}
            RunCalcQuery("insert into clcEmissionsDetail (SubModuleID,LineID,EmissionsYear,Season,MitigationFlag" & descColumns & ",CO2_BIO,CO2E) select @SubModuleID,a.LineID,o.OperationalYear,'A'," & flag & descValues & "," & co2 & "," & co2 &
                         " from " & tableName & " as a" & ProjectJoin, id, 0)
        Next
    End Sub

    ''' <summary>
    ''' Operational off-road equipment per line: lb/day = number x hours/day x horsepower x load
    ''' factor x factor (g/bhp-hr, lkpOffRoadEquipmentEF by horsepower, x the fuel's multipliers in
    ''' lkpConstEquipMitigationEF) / 453.59237; tons/yr = lb/day x days/yr / 2000. No mitigation.
    ''' </summary>
    Private Shared Sub OperationalOffRoadEmissions(ByVal id As Integer)
        Dim fromWhere As String = "from tblOperationalOffRoadEquipment as a" & ProjectJoin &
            " left join lkpOffRoadEquipmentEF as e on a.OperHorsePower>=e.HorsePowerMin and a.OperHorsePower<e.HorsePowerMax" &
            " left join lkpConstEquipMitigationEF as f on f.MitigationType='FuelType' and f.MitigationValue=a.OperFuelType"
        Dim daily(UBound(ExhaustFactors)) As String
        Dim yearly(UBound(ExhaustFactors)) As String
        For i As Integer = 0 To UBound(ExhaustFactors)
            daily(i) = "coalesce(a.OperOffRoadEquipmentNumber,0)*coalesce(a.OperHoursPerDay,0)*coalesce(a.OperHorsePower,0)*coalesce(a.OperLoadFactor,0)*coalesce(e." & ExhaustFactors(i) & ",0)*coalesce(f." & ExhaustFactors(i) & ",1)/" & GramsPerPound
            yearly(i) = "(" & daily(i) & ")*coalesce(a.OperDaysPerYear,0)/2000.0"
        Next
        For Each flag As String In {"null", "'M'"}
            InsertRows(id, 0, flag, "a.LineID,null,o.OperationalYear", ",EquipmentType", ",a.OperOffRoadEquipmentType", ExhaustColumns, {daily, daily, yearly}, fromWhere)
        Next
    End Sub

    ''' <summary>
    ''' Stationary sources per line. Generators and pumps: number x hours (per day; per year) x
    ''' horsepower x load factor x factor x its conversion to lb (tblStationaryGeneratorsPumpsEF of
    ''' the same LineID). Boilers: number x heat input (MMBtu per day; per year) x factor x its
    ''' conversion to lb/MMBtu (tblStationaryBoilersEF). User defined: the lb/day and tons/yr entered.
    ''' No mitigation: mitigated = unmitigated.
    ''' </summary>
    Private Shared Sub StationaryEmissions(ByVal id As Integer, ByVal tableName As String)
        Dim sources() As String = {"TOG", "ROG", "CO", "NOX", "SO2", "PM10", "PM2_5", "CO2", "CH4"}
        Dim columns() As String = {"TOG", "ROG", "CO", "NOx", "SO2", "PM10_EX", "PM25_EX", "CO2_NBIO", "CH4"}
        Dim daily(UBound(sources)) As String
        Dim yearly(UBound(sources)) As String
        Dim fromWhere As String = "from " & tableName & " as a" & ProjectJoin
        Dim equipment As String
        Dim i As Integer
        For i = 0 To UBound(sources)
            Select Case tableName
                Case "tblStationaryGeneratorsPumpsUse"
                    daily(i) = "coalesce(a.NumberOfEquipment,0)*coalesce(a.HoursPerDay,0)*coalesce(a.HorsePowerValue,0)*coalesce(a.Load_Factor,0)*coalesce(f." & sources(i) & "_EF,0)*coalesce(f." & sources(i) & "_EF_Conversion,0)"
                    yearly(i) = "coalesce(a.NumberOfEquipment,0)*coalesce(a.HoursPerYear,0)*coalesce(a.HorsePowerValue,0)*coalesce(a.Load_Factor,0)*coalesce(f." & sources(i) & "_EF,0)*coalesce(f." & sources(i) & "_EF_Conversion,0)/2000.0"
                Case "tblStationaryBoilersUse"
                    daily(i) = "coalesce(a.NumberOfEquipment,0)*coalesce(a.DailyHeatInput,0)*coalesce(f." & sources(i) & "_EF,0)*coalesce(f." & sources(i) & "_EF_Conversion,0)"
                    yearly(i) = "coalesce(a.NumberOfEquipment,0)*coalesce(a.AnnualHeatInput,0)*coalesce(f." & sources(i) & "_EF,0)*coalesce(f." & sources(i) & "_EF_Conversion,0)/2000.0"
                Case Else
                    daily(i) = "a." & sources(i) & "_lb_day"
                    yearly(i) = "a." & sources(i) & "_tpy"
            End Select
        Next
        Select Case tableName
            Case "tblStationaryGeneratorsPumpsUse"
                equipment = "a.GeneratorsPumpsEquipmentType"
                fromWhere = fromWhere & " left join tblStationaryGeneratorsPumpsEF as f on f.LineID=a.LineID"
            Case "tblStationaryBoilersUse"
                equipment = "a.BoilerEquipmentType"
                fromWhere = fromWhere & " left join tblStationaryBoilersEF as f on f.LineID=a.LineID"
            Case Else
                equipment = "a.UserDefinedEquipmentType"
        End Select
        For Each flag As String In {"null", "'M'"}
            InsertRows(id, 0, flag, "a.LineID,null,o.OperationalYear", ",EquipmentType", "," & equipment, columns, {daily, daily, yearly}, fromWhere)
        Next
    End Sub

End Class
