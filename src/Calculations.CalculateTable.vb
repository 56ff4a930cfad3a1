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
    ''' comma). CO2E = CO2_NBIO + 25 CH4 + 298 N2O is added when those three columns are written.
    ''' </summary>
    Private Shared Sub InsertConstructionRows(ByVal id As Integer, ByVal phase As Long, ByVal Flag As String, ByVal DescColumns As String, ByVal DescValues As String,
                                              ByVal Columns() As String, ByVal Daily() As String, ByVal Annual() As String, ByVal FromClause As String)
        Dim season As String
        Dim i As Integer
        Dim values As String
        Dim v(UBound(Columns)) As String
        Dim co2e As Boolean = Columns.Contains("CO2_NBIO") And Columns.Contains("CH4") And Columns.Contains("N2O")
        For Each season In {"S", "W", "A"}
            values = ""
            For i = 0 To UBound(Columns)
                If season <> "A" Then
                    v(i) = "(" & Daily(i) & ")"
                ElseIf Annual Is Nothing Then
                    v(i) = "(" & Daily(i) & ")*z.NumberOfDaysAnnual/2000.0"
                Else
                    v(i) = "(" & Annual(i) & ")"
                End If
                values = values & "," & v(i)
            Next
            If co2e Then
                values = values & "," & v(Array.IndexOf(Columns, "CO2_NBIO")) & "+25*" & v(Array.IndexOf(Columns, "CH4")) & "+298*" & v(Array.IndexOf(Columns, "N2O"))
            End If
            RunCalcQuery("insert into clcEmissionsDetail (SubModuleID,LineID,PhaseName,Season,EmissionsYear,MitigationFlag" & DescColumns & ",[" & Join(Columns, "],[") & "]" & IIf(co2e, ",[CO2E]", "") & ") " &
                         "select @SubModuleID,a.LineID,a.PhaseName,'" & season & "',z.EmissionsYear," & Flag & DescValues & values & " " & FromClause & PhaseWhere, id, phase)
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
    ''' VMT/day x factor (g/mile, lkpConstTripEF by VehicleClass, else the trip type's own row) /
    ''' 453.59237 g/lb. The construction mitigation page has no trip measure: mitigated = unmitigated.
    ''' </summary>
    Private Shared Sub ConstructionTripEmissions(ByVal id As Integer, ByVal phase As Long)
        Dim daily(UBound(ExhaustFactors)) As String
        Dim fromClause As String
        Dim i As Integer
        For Each tripType As String In TripTypes
            fromClause = "from tblTripsAndVMT as a inner join clcPhaseYearBreakdown as z on z.PhaseName=a.PhaseName inner join tblTripsAndVMT as t on t.LineID=a.LineID" & PhaseDaysJoin &
                " left join lkpConstTripEF as e on e.VehicleClass=a." & tripType & "VehicleClass left join lkpConstTripEF as d on d.VehicleClass='" & tripType & "'"
            For i = 0 To UBound(ExhaustFactors)
                daily(i) = TripVMT(tripType) & "*coalesce(e." & ExhaustFactors(i) & ",d." & ExhaustFactors(i) & ",0)/" & GramsPerPound
            Next
            InsertConstructionRows(id, phase, "null", ",TripType", ",'" & tripType & "'", ExhaustColumns, daily, Nothing, fromClause)
            InsertConstructionRows(id, phase, "'M'", ",TripType", ",'" & tripType & "'", ExhaustColumns, daily, Nothing, fromClause)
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
                ' The mitigated speed and moisture enter DustRoad_ConstMit's unpaved formula as
                ' the powers the unmitigated formula uses (speed^0.5, moisture^0.2), taken from
                ' the measure only when it lowers speed or raises moisture, so that with no measure
                ' both formulas give the same factor.
                RunCalcQuery(DustRoad_ConstMit(DustFactorList,
                    "POWER(case when a.WaterUnpavedRoadVehicleSpeedCheck=1 and a.WaterUnpavedRoadVehicleSpeed<d.MeanVehicleSpeed then a.WaterUnpavedRoadVehicleSpeed else d.MeanVehicleSpeed end,0.5)",
                    "POWER(case when a.WaterUnpavedRoadMoistureContentCheck=1 and a.WaterUnpavedRoadMoistureContent>d.MaterialMoistureContent then a.WaterUnpavedRoadMoistureContent else d.MaterialMoistureContent end,0.2)"), id, phase)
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
    ''' Paving off-gas ROG for each phase of type Paving: parking lot acres of the land uses x lb/acre
    ''' (lkpConstSourceEF 'Paving'), spread over the phase's working days; LineID is the phase's.
    ''' No construction measure: mitigated = unmitigated.
    ''' </summary>
    Private Shared Sub ConstructionPavingEmissions(ByVal id As Integer, ByVal phase As Long)
        Dim fromClause As String = "from tblConstructionPhase as a inner join clcPhaseYearBreakdown as z on z.PhaseName=a.PhaseName and a.PhaseType='Paving'" & PhaseDaysJoin &
            " inner join (select coalesce(sum(LotAcreage),0) as Acres from tblLandUse where LandUseType='Parking') as l on 1=1 left join lkpConstSourceEF as e on e.SourceName='Paving'"
        Dim rog As String = "l.Acres*coalesce(e.ROG,0)/(case when n.PhaseDays>0 then n.PhaseDays else 1 end)"
        InsertConstructionRows(id, phase, "null", "", "", {"ROG"}, {rog}, Nothing, fromClause)
        InsertConstructionRows(id, phase, "'M'", "", "", {"ROG"}, {rog}, Nothing, fromClause)
    End Sub

End Class
