Option Strict Off
Option Explicit On
Imports CalEEMod.Globals
Imports System.Globalization

Partial Public Class Reporting
    ''' <summary>
    ''' Works out each mitigation fraction from tblLandUse, tblLandUseMitigation and
    ''' tblCommuteMitigation, then refills clcEmissionsScratchTable with daily trips and VMT per
    ''' land use, before and after mitigation. The returned INSERT into rptTripSummary is not run
    ''' here. It reads the scratch table, so it must be run after this call and before the table is
    ''' cleared again.
    ''' </summary>
    Friend Function GetReportTripSummaryQueryString() As String

        'mitigation values used in calculations
        Dim gProjectSetting As String
        ' Mitigation inputs copied from one row of tblLandUseMitigation or tblCommuteMitigation.
        ' The Check values are Doubles because the combining products multiply by them rather than
        ' testing them as flags. A Check of 0 turns its factor into 1 and removes the measure,
        ' while a nonzero Check also scales the fraction it multiplies.
        Dim gIncreaseDensityCheck As Double
        ' Dwelling units per acre. The density step measures it against its own baseline, and a
        ' null stored value reads as 0.
        Dim gIncreaseDensityDUPerAcre As Double
        Dim gIncreaseDensityJobPerAcre As Double
        Dim gIncreaseDiversityCheck As Double
        Dim gImproveWalkabilityDesignCheck As Double
        ' Intersection count, compared with 36 in the walkability step. The fraction grows
        ' linearly with the count and has no lower bound.
        Dim gImproveWalkabilityDesignIntersections As Double
        Dim gIncreaseTransitAccessibilityCheck As Double
        ' The distance picks a branch of the transit access curve: up to 0.5, above 0.5 up to 3,
        ' or beyond 3, where the value is 0.
        Dim gIncreaseTransitAccessibilityDistance As Double
        Dim gIntegrateBelowMarketRateHousingCheck As Double
        Dim gIntegrateBelowMarketRateHousingDU As Double
        Dim gImprovePedestrianNetworkCheck As Double
        ' Declared as String, so under Option Strict Off the numeric 0 stored for a null becomes
        ' the text "0". The pedestrian factor in the transportation network product uses the
        ' percent reduction field below.
        Dim gImprovePedestrianNetworkSelection As String
        ' Entered as a percent and divided by 100 in the transportation network product. With a
        ' Check of -1, a value of 2 gives a factor of 0.98.
        Dim gPedestrianNetworkPercentReduction As Double
        Dim gImproveDestinationAccessibilityCheck As Double
        Dim gImproveDestinationAccessibilityDistance As Double
        ' Percent fewer spaces. Half of it becomes the fraction, so 100 percent would give 0.5
        ' before the 0.2 parking cap.
        Dim gLimitParkingSupplySpacePercentReduction As Double
        Dim gLimitParkingSupplyCheck As Double
        Dim gUnbundleParkingCostCheck As Double
        ' Multiplied by 0.34 * 12 / 4000 further down, so a cost of about 196 reaches the 0.2
        ' parking cap by itself.
        Dim gUnbundleParkingCostCost As Double
        Dim gOnStreetMarketPricingCheck As Double
        Dim gOnStreetMarketPricingPricePercentIncrease As Double
        Dim gExpandTransitNetworkCheck As Double
        Dim gExpandTransitNetworkTransitCoveragePercentIncrease As Double
        ' An elasticity multiplies the formula directly with no division by 100, unlike the
        ' percent inputs beside it.
        Dim gElasticityRespecttoServiceCoverage As Double
        Dim gImplementTripReductionProgramCheck As Double
        Dim gImplementTripReductionProgramPercentEmployee As Double
        Dim gImplementTripReductionProgramType As String
        ' Percent reductions from the commute table are used as stored. Each is divided by 100 in
        ' the employer product and forced to 0 when its measure is unchecked.
        Dim gImplementTripReductionProgramPercentReduction As Double
        Dim gImplementEmployeeParkingCashOutCheck As Double
        Dim gImplementEmployeeParkingCashOutPercentEmployee As Double
        Dim gImplementEmployeeParkingCashOutPercentReduction As Double
        Dim gWorkplaceParkingChargeCheck As Double
        Dim gWorkplaceParkingChargePercentEmployee As Double
        Dim gWorkplaceParkingChargeCost As String
        Dim gWorkplaceParkingChargePercentReduction As Double
        Dim gMarketCommuteTripReductionOptionCheck As Double
        Dim gMarketCommuteTripReductionOptionPercentEmployee As Double
        ' Percent of families. It becomes 0.75 times its fraction, so 100 percent would give 0.75
        ' before the home-school cap.
        Dim gImplementSchoolBusProgramCheck As Double
        Dim gImplementSchoolBusProgramPercentFamilyUsing As Double
        Dim gTransitSubsidyCheck As Double
        Dim gTransitSubsidyPercentEmployee As Double
        Dim gTransitSubsidyDailySubsidyAmount As String
        Dim gTransitSubsidyDailySubsidyPercentReduction As Double
        ' The BRT fraction needs this check, the percent of the line that is BRT, and Mode from
        ' the same mitigation row.
        Dim gProvideBRTSystemCheck As Double
        Dim gProvideBRTSystemPercentBRT As Double
        ' NEV has only a check. Its fraction is the fixed 0.005 set in the transportation network
        ' step.
        Dim gImplementNEVNetworkCheck As Double
        Dim gEncourageTelecommutingCheck As Double
        ' These three telecommute values are Strings and take the text "0" when null. The
        ' telecommute reduction is built from the three PR Doubles below.
        Dim gEncourageTelecommutingPercentEmployee9_80 As String
        Dim gEncourageTelecommutingPercentEmployee4_40 As String
        Dim gEncourageTelecommutingPercentEmployee1_5days As String
        Dim gEncourageTelecommutingPercentEmployee9_80PR As Double
        Dim gEncourageTelecommutingPercentEmployee4_40PR As Double
        Dim gEncourageTelecommutingPercentEmployee1_5daysPR As Double
        ' Vanpool produces a fraction directly rather than a percent, so it enters the employer
        ' product without a division by 100.
        Dim gEmployeeVanpoolCheck As Double
        Dim gEmployeeVanpoolPercentEmployee As Double
        Dim gEmployeeVanpoolPercentModeShare As Double
        Dim gProvideTrafficCalmingMeasuresCheck As Double
        Dim gProvideTrafficCalmingMeasuresPercentIntersection As Double
        Dim gProvideTrafficCalmingMeasuresPercentStreet As Double
        ' Divided by 100 and multiplied into the transportation network product when traffic
        ' calming is checked.
        Dim gProvideTrafficCalmingMeasuresPercentReduction As Double
        Dim gProvideRideSharingProgramCheck As Double
        ' Ride sharing uses this stored percent reduction. It is divided by 100 in the employer
        ' product and zeroed when the measure is unchecked.
        Dim gProvideRideSharingProgramPercentReduction As Double
        Dim gProvideRideSharingProgramPercentEmployee As Double
        Dim gIncreaseTransitFrequencyCheck As Double
        ' Text label, matched exactly against "< 50%" and ">= 50%" to pick a numeric level of 0.5
        ' or 0.85.
        Dim gIncreaseTransitFrequencyImplementationLevel As String
        Dim gIncreaseTransitFrequencyHeadwaysPercentReduction As Double
        Dim gElasticityRespectToIncreasedTrasitFreq As Double

        'temp variables
        Dim smode As Double
        Dim sql As String
        ' One DataTable serves every SELECT below. Each loop reads it right after the RunQuery
        ' that fills it, so a query and its loop must stay together and in that order.
        Dim tbl As New DataTable
        Dim row As DataRow

        ' Each fraction is one category's share of the total square footage, floored at 0.01.
        ' Together the six feed only the diversity index.
        Dim FractionCommercial As Double
        Dim FractionIndustrial As Double
        Dim FractionInstitutional As Double
        Dim FractionRecreational As Double
        Dim FractionSingleFamilyHousing As Double
        Dim FractionMultiFamilyHousing As Double
        ' Holds the combined value of the three parking measures. It is computed after the
        ' transportation network step, capped at 0.2, and enters combinedLandUse as one factor.
        Dim IntegrateBelowMarketRateHousing As Double

        Dim Population As Double
        ' Total square footage over all land use rows. A category fraction divides by it only when
        ' that category's own sum is nonzero. An empty tblLandUse therefore leaves every fraction
        ' at the 0.01 floor and never divides.
        Dim SumSquarefootage As Double

        ' Scratch value reused for each category sum before that sum is turned into a fraction.
        Dim sSubTypeSquareFeet As Double


        ' coalesce maps a null TotalPopulation to 0. If tblProjectCharacteristics holds several
        ' rows, the loop keeps the last one. If it holds none, Population stays 0.
        sql = "SELECT coalesce(TotalPopulation,0) as Population " _
           & " FROM tblProjectCharacteristics"
        queries.RunQuery(sql, tbl)

        For Each row In tbl.Rows
            Population = row("Population")
        Next

        sql = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootage FROM tblLandUse"

        queries.RunQuery(sql, tbl)


        For Each row In tbl.Rows
            SumSquarefootage = row("SumSquarefootage")

        Next

        ' A SUM with coalesce always returns one row, with 0 when nothing matches. The denominator
        ' is the square footage of every land use row, so the six fractions need not add up to 1.
        sql = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageSFH FROM tblLandUse WHERE LandUseSubType = 'Single Family Housing'"

        queries.RunQuery(sql, tbl)


        For Each row In tbl.Rows
            sSubTypeSquareFeet = row("SumSquarefootageSFH")

            ' Math.Log(0) is negative infinity, and 0 times that is NaN, which would turn the
            ' diversity index into NaN. The 0.01 floor keeps every term finite. The same floor is
            ' used for the other five categories.
            If sSubTypeSquareFeet = 0 Then
                FractionSingleFamilyHousing = 0.01
            Else
                ' Example: 30000 of 100000 total square feet gives a fraction of 0.3.
                FractionSingleFamilyHousing = sSubTypeSquareFeet / SumSquarefootage
            End If
        Next

        ' Multi family covers every Residential row whose subtype is not Single Family Housing, so
        ' no row counts toward both residential fractions.
        sql = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageMFH FROM tblLandUse WHERE LandUseType = 'Residential' AND LandUseSubType <> 'Single Family Housing'"

        queries.RunQuery(sql, tbl)

        For Each row In tbl.Rows
            sSubTypeSquareFeet = row("SumSquarefootageMFH")

            If sSubTypeSquareFeet = 0 Then
                FractionMultiFamilyHousing = 0.01
            Else
                FractionMultiFamilyHousing = sSubTypeSquareFeet / SumSquarefootage
            End If
        Next

        ' Commercial and Retail are pooled into one category. A project split evenly between the
        ' two therefore scores as a single use in the diversity index.
        sql = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageCommercial FROM tblLandUse WHERE LandUseType = 'Commercial' OR LandUseType = 'Retail'"

        queries.RunQuery(sql, tbl)

        For Each row In tbl.Rows
            sSubTypeSquareFeet = row("SumSquarefootageCommercial")

            If sSubTypeSquareFeet = 0 Then
                FractionCommercial = 0.01
            Else
                FractionCommercial = sSubTypeSquareFeet / SumSquarefootage
            End If
        Next
        sql = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageIndustrial FROM tblLandUse WHERE LandUseType = 'Industrial'"
        queries.RunQuery(sql, tbl)
        For Each row In tbl.Rows
            sSubTypeSquareFeet = row("SumSquarefootageIndustrial")
            If sSubTypeSquareFeet = 0 Then
                FractionIndustrial = 0.01
            Else
                FractionIndustrial = sSubTypeSquareFeet / SumSquarefootage
            End If
        Next
        ' Educational land uses make up the institutional category.
        sql = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageInstitutional FROM tblLandUse WHERE LandUseType = 'Educational'"
        queries.RunQuery(sql, tbl)
        For Each row In tbl.Rows
            sSubTypeSquareFeet = row("SumSquarefootageInstitutional")
            If sSubTypeSquareFeet = 0 Then
                FractionInstitutional = 0.01
            Else
                FractionInstitutional = sSubTypeSquareFeet / SumSquarefootage
            End If
        Next

        sql = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageRecreational FROM tblLandUse WHERE LandUseType ='Recreational'"
        queries.RunQuery(sql, tbl)
        For Each row In tbl.Rows
            sSubTypeSquareFeet = row("SumSquarefootageRecreational")
            If sSubTypeSquareFeet = 0 Then
                FractionRecreational = 0.01
            Else
                FractionRecreational = sSubTypeSquareFeet / SumSquarefootage
            End If
        Next
        ' The six category queries run again with the same SQL and assign the same six fractions.
        ' If tblLandUse does not change in between, the values equal those of the first pass.
        sql = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageSFH FROM tblLandUse WHERE LandUseSubType = 'Single Family Housing'"

        queries.RunQuery(sql, tbl)

        For Each row In tbl.Rows
            sSubTypeSquareFeet = row("SumSquarefootageSFH")

            If sSubTypeSquareFeet = 0 Then
                FractionSingleFamilyHousing = 0.01
            Else
                FractionSingleFamilyHousing = sSubTypeSquareFeet / SumSquarefootage
            End If
        Next

        sql = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageMFH FROM tblLandUse WHERE LandUseType = 'Residential' AND LandUseSubType <> 'Single Family Housing'"

        queries.RunQuery(sql, tbl)

        For Each row In tbl.Rows
            sSubTypeSquareFeet = row("SumSquarefootageMFH")

            If sSubTypeSquareFeet = 0 Then
                FractionMultiFamilyHousing = 0.01
            Else
                FractionMultiFamilyHousing = sSubTypeSquareFeet / SumSquarefootage
            End If
        Next

        sql = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageCommercial FROM tblLandUse WHERE LandUseType = 'Commercial' OR LandUseType = 'Retail'"

        queries.RunQuery(sql, tbl)

        For Each row In tbl.Rows
            sSubTypeSquareFeet = row("SumSquarefootageCommercial")

            If sSubTypeSquareFeet = 0 Then
                FractionCommercial = 0.01
            Else
                FractionCommercial = sSubTypeSquareFeet / SumSquarefootage
            End If
        Next
        sql = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageIndustrial FROM tblLandUse WHERE LandUseType = 'Industrial'"
        queries.RunQuery(sql, tbl)
        For Each row In tbl.Rows
            sSubTypeSquareFeet = row("SumSquarefootageIndustrial")
            If sSubTypeSquareFeet = 0 Then
                FractionIndustrial = 0.01
            Else
                FractionIndustrial = sSubTypeSquareFeet / SumSquarefootage
            End If
        Next
        sql = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageInstitutional FROM tblLandUse WHERE LandUseType = 'Educational'"
        queries.RunQuery(sql, tbl)
        For Each row In tbl.Rows
            sSubTypeSquareFeet = row("SumSquarefootageInstitutional")
            If sSubTypeSquareFeet = 0 Then
                FractionInstitutional = 0.01
            Else
                FractionInstitutional = sSubTypeSquareFeet / SumSquarefootage
            End If
        Next

        sql = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageRecreational FROM tblLandUse WHERE LandUseType ='Recreational'"
        queries.RunQuery(sql, tbl)
        For Each row In tbl.Rows
            sSubTypeSquareFeet = row("SumSquarefootageRecreational")
            If sSubTypeSquareFeet = 0 Then
                FractionRecreational = 0.01
            Else
                FractionRecreational = sSubTypeSquareFeet / SumSquarefootage
            End If
        Next

        ' Loads the land use and transportation mitigation settings. Every input that the land
        ' use, transportation network, parking and transit products need comes from this row.
        sql = "SELECT * FROM tblLandUseMitigation"
        queries.RunQuery(sql, tbl)
        ' If the table has several rows, the last row's values are kept. If it has none, every
        ' value stays 0 and gProjectSetting stays Nothing. No setting cap below then matches, and
        ' all combined values go uncapped.
        For Each row In tbl.Rows
            ' ProjectSetting is also read without a DBNull guard, so it needs a value. Its text
            ' picks the caps for landUseReduction, combinedLandUse, combinedHomeSchool and
            ' combinedCommute.
            gProjectSetting = row("ProjectSetting")
            ' Mode is a percent and is divided by 100 in every transit formula that uses it.
            smode = IIf(IsDBNull(row("Mode")), 0, row("Mode"))

            ' Check columns are read without a DBNull guard, so they must hold a value. The other
            ' columns fall back to 0 when null.
            gIncreaseDensityCheck = row("IncreaseDensityCheck")
            ' IIf evaluates both of its value arguments. That does no harm here, because reading a
            ' null cell returns DBNull without throwing. Only the chosen value is stored, and it
            ' is converted to Double at run time.
            gIncreaseDensityDUPerAcre = IIf(IsDBNull(row("IncreaseDensityDUPerAcre")), 0, row("IncreaseDensityDUPerAcre"))
            gIncreaseDensityJobPerAcre = IIf(IsDBNull(row("IncreaseDensityJobPerAcre")), 0, row("IncreaseDensityJobPerAcre"))

            ' Diversity needs only its check from this row. Its fractions come from tblLandUse.
            gIncreaseDiversityCheck = row("IncreaseDiversityCheck")

            gImproveWalkabilityDesignCheck = row("ImproveWalkabilityDesignCheck")
            ' A null intersection count reads as 0, which gives a walkability fraction of -0.12
            ' when the measure is checked.
            gImproveWalkabilityDesignIntersections = IIf(IsDBNull(row("ImproveWalkabilityDesignIntersections")), 0, row("ImproveWalkabilityDesignIntersections"))

            gImproveDestinationAccessibilityCheck = row("ImproveDestinationAccessibilityCheck")
            ' A null distance reads as 0 and gives the full 0.2 destination fraction.
            gImproveDestinationAccessibilityDistance = IIf(IsDBNull(row("ImproveDestinationAccessibilityDistance")), 0, row("ImproveDestinationAccessibilityDistance"))

            gIncreaseTransitAccessibilityCheck = row("IncreaseTransitAccessibilityCheck")
            ' A null distance reads as 0, which falls in the nearest branch and gives 36.7 percent
            ' before scaling.
            gIncreaseTransitAccessibilityDistance = IIf(IsDBNull(row("IncreaseTransitAccessibilityDistance")), 0, row("IncreaseTransitAccessibilityDistance"))

            gIntegrateBelowMarketRateHousingCheck = row("IntegrateBelowMarketRateHousingCheck")
            gIntegrateBelowMarketRateHousingDU = IIf(IsDBNull(row("IntegrateBelowMarketRateHousingDU")), 0, row("IntegrateBelowMarketRateHousingDU"))
            gImprovePedestrianNetworkCheck = row("ImprovePedestrianNetworkCheck")
            gImprovePedestrianNetworkSelection = IIf(IsDBNull(row("ImprovePedestrianNetworkSelection")), 0, row("ImprovePedestrianNetworkSelection"))
            gPedestrianNetworkPercentReduction = IIf(IsDBNull(row("PedestrianNetworkPercentReduction")), 0, row("PedestrianNetworkPercentReduction"))
            gProvideTrafficCalmingMeasuresCheck = row("ProvideTrafficCalmingMeasuresCheck")
            gProvideTrafficCalmingMeasuresPercentStreet = IIf(IsDBNull(row("ProvideTrafficCalmingMeasuresPercentStreet")), 0, row("ProvideTrafficCalmingMeasuresPercentStreet"))
            gProvideTrafficCalmingMeasuresPercentIntersection = IIf(IsDBNull(row("ProvideTrafficCalmingMeasuresPercentIntersection")), 0, row("ProvideTrafficCalmingMeasuresPercentIntersection"))
            gProvideTrafficCalmingMeasuresPercentReduction = IIf(IsDBNull(row("ProvideTrafficCalmingMeasuresPercentReduction")), 0, row("ProvideTrafficCalmingMeasuresPercentReduction"))
            gImplementNEVNetworkCheck = row("ImplementNEVNetworkCheck")
            ' Each parking check zeroes its own factor in the parking product when it is 0. Each
            ' also decides whether its fraction is computed at all.
            gLimitParkingSupplyCheck = row("LimitParkingSupplyCheck")
            gLimitParkingSupplySpacePercentReduction = IIf(IsDBNull(row("LimitParkingSupplySpacePercentReduction")), 0, row("LimitParkingSupplySpacePercentReduction"))
            gUnbundleParkingCostCheck = row("UnbundleParkingCostCheck")
            ' The cost is kept in its stored unit and scaled by 12 / 4000 in the unbundled parking
            ' step.
            gUnbundleParkingCostCost = IIf(IsDBNull(row("UnbundleParkingCostCost")), 0, row("UnbundleParkingCostCost"))
            gOnStreetMarketPricingCheck = row("OnStreetMarketPricingCheck")
            gOnStreetMarketPricingPricePercentIncrease = IIf(IsDBNull(row("OnStreetMarketPricingPricePercentIncrease")), 0, row("OnStreetMarketPricingPricePercentIncrease"))
            gProvideBRTSystemCheck = row("ProvideBRTSystemCheck")
            ' Percent of the line that is BRT. It multiplies the Mode percent, and each of the two
            ' is divided by 100.
            gProvideBRTSystemPercentBRT = IIf(IsDBNull(row("ProvideBRTSystemPercentBRT")), 0, row("ProvideBRTSystemPercentBRT"))
            gExpandTransitNetworkCheck = row("ExpandTransitNetworkCheck")
            gExpandTransitNetworkTransitCoveragePercentIncrease = IIf(IsDBNull(row("ExpandTransitNetworkTransitCoveragePercentIncrease")), 0, row("ExpandTransitNetworkTransitCoveragePercentIncrease"))
            ' A null elasticity gives 0, which cancels the transit network fraction even when that
            ' measure is checked.
            gElasticityRespecttoServiceCoverage = IIf(IsDBNull(row("ElasticityRespectToServiceCoverage")), 0, row("ElasticityRespectToServiceCoverage"))
            ' Unlike the other check columns, this one has a null guard: a null gives 0, and the
            ' frequency measure drops out.
            gIncreaseTransitFrequencyCheck = IIf(IsDBNull(row("IncreaseTransitFrequencyCheck")), 0, row("IncreaseTransitFrequencyCheck"))
            ' An empty string for null means neither implementation level label matches later.
            gIncreaseTransitFrequencyImplementationLevel = IIf(IsDBNull(row("IncreaseTransitFrequencyImplementationLevel")), "", row("IncreaseTransitFrequencyImplementationLevel"))
            ' Percent cut in headways, divided by 100 in the frequency formula.
            gIncreaseTransitFrequencyHeadwaysPercentReduction = IIf(IsDBNull(row("IncreaseTransitFrequencyHeadwaysPercentReduction")), 0, row("IncreaseTransitFrequencyHeadwaysPercentReduction"))
            gElasticityRespectToIncreasedTrasitFreq = IIf(IsDBNull(row("ElasticityRespectToIncreasedTrasitFreq")), 0, row("ElasticityRespectToIncreasedTrasitFreq"))

        Next
        ' Resets the class-level gIncreaseDensityFractionReduction. The density calculation below
        ' works in the local IncreaseDensityFractionReduction.
        gIncreaseDensityFractionReduction = 0
        'increase density
        Dim IncreaseDensityFractionReduction As Double
        ' When unchecked, the local fraction is set to 0. The 0 check also turns its factor in the
        ' land use product into 1.
        If gIncreaseDensityCheck <> 0 Then
            'Calc wieghting for residential and non res
            Dim WeightingResidential As Double
            ' Weighting is the fractional rise over 7.6 units per acre. 15.2 gives a weighting of
            ' 1 and 0.07, while 45.6 or more is held at 5 and 0.35. Densities below the baselines
            ' give negative weights, because only the upper bound is applied.
            WeightingResidential = (gIncreaseDensityDUPerAcre - 7.6) / 7.6

            If WeightingResidential > 5 Then WeightingResidential = 5
            Dim IncreaseDensityFractionResidential As Double
            ' 30.4 units per acre gives a weighting of 3 and a residential fraction of 0.21.
            IncreaseDensityFractionResidential = 0.07 * WeightingResidential

            Dim WeightingNonR As Double
            ' The same scheme with a baseline of 20 jobs per acre: 40 gives 0.07.
            WeightingNonR = (gIncreaseDensityJobPerAcre - 20) / 20
            If WeightingNonR > 5 Then WeightingNonR = 5
            Dim IncreaseDensityFractionNonR As Double
            ' 60 jobs per acre gives a weighting of 2 and a fraction of 0.14. Null density inputs
            ' give a weighting of -1 and a fraction of -0.07.
            IncreaseDensityFractionNonR = 0.07 * WeightingNonR

            ' Only the larger of the residential and non-residential fractions counts, then it is
            ' capped at 0.3.
            If IncreaseDensityFractionResidential > IncreaseDensityFractionNonR Then
                ' With 30.4 units and 60 jobs per acre, 0.21 is larger than 0.14 and is kept. The
                ' two fractions are never added.
                IncreaseDensityFractionReduction = IncreaseDensityFractionResidential
            Else
                IncreaseDensityFractionReduction = IncreaseDensityFractionNonR
            End If

            ' The weighting cap of 5 still allows 0.35, so this cap binds first. It takes over
            ' from a weighting of about 4.29, reached near 40.2 units or 105.7 jobs per acre.
            If IncreaseDensityFractionReduction > 0.3 Then IncreaseDensityFractionReduction = 0.3
        Else
            ' With the check at 0, both this 0 fraction and the check itself leave the density
            ' factor at 1.
            IncreaseDensityFractionReduction = 0
        End If

        'calc diversity shannon index
        Dim DiversityShannon As Double
        Dim DiversityWeight As Double
        Dim IncreaseDiversityFractionReduction As Double


        ' Shannon index of the six land use fractions, divided by Log(6) so that an even mix
        ' scores 1. Example: six fractions of 1/6 give 1. The weight is then (1 - 0.15) / 0.15 =
        ' 5.67, which is capped to 5. Times 0.09 that gives 0.45, which is capped to 0.3. This is
        ' computed whatever gIncreaseDiversityCheck holds; the check only matters in the combining
        ' product.
        DiversityShannon = -(FractionSingleFamilyHousing * Math.Log(FractionSingleFamilyHousing) + FractionMultiFamilyHousing * Math.Log(FractionMultiFamilyHousing) + FractionCommercial * Math.Log(FractionCommercial) + FractionIndustrial * Math.Log(FractionIndustrial) + FractionInstitutional * Math.Log(FractionInstitutional) + FractionRecreational * Math.Log(FractionRecreational)) / Math.Log(6)
        ' Single use example: one category at 1 and five at 0.01 give an index of 0.1285, a weight
        ' of -0.143 and a fraction of -0.0129. Two categories at 0.5 and four at 0.01 give an
        ' index of 0.4897, a weight of 2.264 and a fraction of 0.2038.
        DiversityWeight = (DiversityShannon - 0.15) / 0.15
        If DiversityWeight > 5 Then DiversityWeight = 5
        ' At 0.09 per unit of weight, the weight cap of 5 allows 0.45. The 0.3 cap below therefore
        ' binds from a weight of about 3.33, which is an index near 0.65.
        IncreaseDiversityFractionReduction = DiversityWeight * 0.09
        If IncreaseDiversityFractionReduction > 0.3 Then IncreaseDiversityFractionReduction = 0.3

        'calculate walkability design reduction
        Dim ImproveWalkabilityDesignFractionReduction As Double
        ' When unchecked the fraction is 0, and the cap below does not change it.
        If gImproveWalkabilityDesignCheck <> 0 Then
            ' 72 intersections give 0.12 * (72 - 36) / 36 = 0.12. The 0.6 cap is reached at 216.
            ImproveWalkabilityDesignFractionReduction = 0.12 * ((gImproveWalkabilityDesignIntersections - 36) / 36)
        Else
            ImproveWalkabilityDesignFractionReduction = 0
        End If
        ' The cap runs after the branch and has no lower counterpart. With 0 intersections the
        ' fraction is -0.12, and any count below 36 stays negative.
        If ImproveWalkabilityDesignFractionReduction > 0.6 Then ImproveWalkabilityDesignFractionReduction = 0.6


        'calculate improve destination accessibility fraction reduction
        Dim ImproveDestinationAccessibilityFractionReduction As Double
        ' Example past the zero point: distance 24 gives 0.2 * (-12 / 12) = -0.2, and that value
        ' is kept.
        If gImproveDestinationAccessibilityCheck <> 0 Then
            ' Distance 0 gives 0.2, distance 6 gives 0.1 and distance 12 gives 0. No lower bound
            ' is applied beyond 12.
            ImproveDestinationAccessibilityFractionReduction = 0.2 * ((12 - gImproveDestinationAccessibilityDistance) / 12)
        Else
            ImproveDestinationAccessibilityFractionReduction = 0
        End If

        'calculate increaase accessibility to transit
        Dim IncreaseTransitAccessibilityFractionReduction As Double
        ' This is computed whatever the check holds; the check only enters the combining product.
        If gIncreaseTransitAccessibilityDistance <= 0.5 Then
            ' Distance 0.25 gives -12.5 + 38 - 1.3 = 24.2 percent.
            IncreaseTransitAccessibilityFractionReduction = -50 * gIncreaseTransitAccessibilityDistance + 38 - 1.3
        ElseIf gIncreaseTransitAccessibilityDistance > 0.5 And gIncreaseTransitAccessibilityDistance <= 3 Then
            ' Distance 2 gives -8.8 + 15.2 - 1.3 = 5.1 percent.
            IncreaseTransitAccessibilityFractionReduction = -4.4 * gIncreaseTransitAccessibilityDistance + 15.2 - 1.3
        Else
            IncreaseTransitAccessibilityFractionReduction = 0
        End If

        Dim IncreaseTransitAccessibilityFractionReductionPercent As Double
        ' The piecewise values are percents, scaled by 0.67 and divided by 100. At distance 0.5
        ' both branches give 11.7, so the curve is continuous there, and 11.7 * 0.67 / 100 =
        ' 0.0784. At 3 the second branch gives 0.7, and beyond 3 the value is 0. At distance 0 the
        ' result is 0.2459, which is under the 0.3 cap.
        IncreaseTransitAccessibilityFractionReductionPercent = IncreaseTransitAccessibilityFractionReduction * 0.67 / 100
        ' Distance 0 gives only 0.2459. This cap therefore binds only for distances below about
        ' -0.16, where the first branch passes 44.8 percent.
        If IncreaseTransitAccessibilityFractionReductionPercent > 0.3 Then IncreaseTransitAccessibilityFractionReductionPercent = 0.3

        'calculate integrate below market rate housing reduction
        Dim IntegrateBelowMarketRateHousingFractionReduction As Double
        ' A null unit percent reads as 0 and gives a fraction of 0 even when the measure is
        ' checked.
        If gIntegrateBelowMarketRateHousingCheck <> 0 Then
            ' The unit input is a percent: 50 gives 0.04 * 0.5 = 0.02.
            IntegrateBelowMarketRateHousingFractionReduction = 0.04 * gIntegrateBelowMarketRateHousingDU / 100
        Else
            IntegrateBelowMarketRateHousingFractionReduction = 0
        End If

        Dim landUseReduction As Double
        ' Each factor has the form (1 - (-1 * check * fraction)). With a check value of -1, -1 *
        ' check is 1, so the factor becomes (1 - fraction). With a check of 0 the factor is 1 and
        ' the measure drops out. Reductions combine by multiplying what remains, not by adding:
        ' 0.1 and 0.2 give 1 - 0.9 * 0.8 = 0.28. The combining steps that follow use the same
        ' pattern.
        landUseReduction = 1 - (1 - (-1 * gIncreaseDensityCheck * IncreaseDensityFractionReduction)) * (1 - (-1 * gIncreaseDiversityCheck * IncreaseDiversityFractionReduction)) * (1 - (-1 * gImproveWalkabilityDesignCheck * ImproveWalkabilityDesignFractionReduction)) * (1 - (-1 * gImproveDestinationAccessibilityCheck * ImproveDestinationAccessibilityFractionReduction)) * (1 - (-1 * gIncreaseTransitAccessibilityCheck * IncreaseTransitAccessibilityFractionReductionPercent)) * (1 - (-1 * gIntegrateBelowMarketRateHousingCheck * IntegrateBelowMarketRateHousingFractionReduction))

        ' The land use product is capped by setting: 0.05, 0.1, 0.3 or 0.65. Any other setting
        ' text leaves it uncapped. The caps below follow the same rule.
        Select Case gProjectSetting
            ' Example: a product of 0.28 in a Low Density Suburban project is cut to 0.05, while
            ' an Urban project keeps the full 0.28.
            Case "Low Density Suburban"
                If landUseReduction > 0.05 Then landUseReduction = 0.05
            Case "Suburban Center"
                If landUseReduction > 0.1 Then landUseReduction = 0.1

            Case "Urban Center"
                If landUseReduction > 0.3 Then landUseReduction = 0.3

            Case "Urban"
                If landUseReduction > 0.65 Then landUseReduction = 0.65

        End Select

        Dim ImplementNEVNetworkFractionReduction As Double
        ' NEV adds a fixed 0.005 whenever it is checked. No input scales it.
        If gImplementNEVNetworkCheck <> 0 Then
            ImplementNEVNetworkFractionReduction = 0.005
        Else
            ImplementNEVNetworkFractionReduction = 0
        End If

        'implement pedestrian network fraction
        Dim transportationNetwork As Double
        ' Percent reductions are divided by 100 before combining. The NEV fraction is already a
        ' fraction.
        transportationNetwork = 1 - (1 - (-1 * gImprovePedestrianNetworkCheck * gPedestrianNetworkPercentReduction / 100)) * (1 - (-1 * gProvideTrafficCalmingMeasuresCheck * gProvideTrafficCalmingMeasuresPercentReduction / 100)) * (1 - (-1 * gImplementNEVNetworkCheck * ImplementNEVNetworkFractionReduction))

        ' The cap rises from 0.05 to 0.15 only when the NEV measure is checked.
        If gImplementNEVNetworkCheck = 0 Then
            ' Example with checks of -1: 2 percent pedestrian and 1 percent traffic calming give 1
            ' - 0.98 * 0.99 = 0.0298. Adding NEV gives 1 - 0.98 * 0.99 * 0.995 = 0.0347. Neither
            ' value reaches its cap.
            If transportationNetwork > 0.05 Then transportationNetwork = 0.05
        ElseIf gImplementNEVNetworkCheck <> 0 Then
            If transportationNetwork > 0.15 Then transportationNetwork = 0.15
        End If

        'calculate Fraction Reduction for limit parking supplyy
        Dim LimitParkingSupplyFractionReduction As Double
        ' An unchecked measure gets 0 here. Its 0 check also makes its factor in the parking
        ' product equal 1.
        If gLimitParkingSupplyCheck = 0 Then
            LimitParkingSupplyFractionReduction = 0
        Else
            ' 20 percent fewer spaces give 0.5 * 0.2 = 0.1.
            LimitParkingSupplyFractionReduction = 0.5 * gLimitParkingSupplySpacePercentReduction / 100
        End If
        'unbundle parking cost fraction reduction
        Dim UnbundleParkingCostFractionReduction As Double
        ' When checked, the fraction rises with cost and has no bound of its own. Only the 0.2 cap
        ' on the parking product limits it.
        If gUnbundleParkingCostCheck = 0 Then
            UnbundleParkingCostFractionReduction = 0
        Else
            ' A cost of 100 gives 0.34 * 100 * 12 / 4000 = 0.102.
            UnbundleParkingCostFractionReduction = 0.34 * gUnbundleParkingCostCost * 12 / 4000
        End If
        ' on street market for fraction reduction
        Dim OnStreetMarketPricingFractionReduction As Double
        ' A price rise of about 182 percent reaches the 0.2 parking cap by itself.
        If gOnStreetMarketPricingCheck = 0 Then
            OnStreetMarketPricingFractionReduction = 0
        Else
            ' A 50 percent price increase gives 0.11 * 0.5 = 0.055.
            OnStreetMarketPricingFractionReduction = 0.11 * gOnStreetMarketPricingPricePercentIncrease / 100
        End If

        ' The three parking measures combine in one product capped at 0.2.
        IntegrateBelowMarketRateHousing = 1 - (1 - (-1 * gLimitParkingSupplyCheck * LimitParkingSupplyFractionReduction)) * (1 - (-1 * gUnbundleParkingCostCheck * UnbundleParkingCostFractionReduction)) * (1 - (-1 * gOnStreetMarketPricingCheck * OnStreetMarketPricingFractionReduction))
        ' Example with the sample values 0.1, 0.102 and 0.055: 1 - 0.9 * 0.898 * 0.945 = 0.2363,
        ' which is cut to 0.2.
        If IntegrateBelowMarketRateHousing > 0.2 Then IntegrateBelowMarketRateHousing = 0.2

        'calculate BRT
        Dim ProvideBRTSystemFractionReduction As Double
        ' smode is a percent of trips. A null Mode gives 0, which zeroes the BRT, transit network
        ' and frequency fractions together.
        If gProvideBRTSystemCheck <> 0 Then
            ' Mode 10 percent and 50 percent BRT give 0.28 * 0.1 * 50 * 0.67 / 100 = 0.0094.
            ProvideBRTSystemFractionReduction = 0.28 * (smode / 100) * gProvideBRTSystemPercentBRT * 0.67 / 100
        Else
            ProvideBRTSystemFractionReduction = 0
        End If

        'expand transit network

        Dim ExpandTransitNetworkFractionReduction As Double

        ' The coverage increase, elasticity and Mode all multiply, so a 0 in any one of them gives
        ' 0.
        If gExpandTransitNetworkCheck <> 0 Then
            ' A 100 percent coverage increase, elasticity 0.5 and mode 10 give 1 * 0.5 * 0.1 *
            ' 0.67 = 0.0335.
            ExpandTransitNetworkFractionReduction = gExpandTransitNetworkTransitCoveragePercentIncrease / 100 * gElasticityRespecttoServiceCoverage * (smode / 100) * 0.67
        Else
            ExpandTransitNetworkFractionReduction = 0
        End If

        'calc increase transit freq
        Dim IncreaseTransitFrequencyFractionReduction As Double
        ' Numeric level picked from the text label held in the g variable of the same name.
        Dim IncreaseTransitFrequencyImplementationLevel As Double

        ' Only these two exact labels give a level. Any other text, including the empty string
        ' stored for a null, gives 0. The frequency reduction is then 0 even when the measure is
        ' checked.
        If gIncreaseTransitFrequencyImplementationLevel = "< 50%" Then
            IncreaseTransitFrequencyImplementationLevel = 0.5
        ElseIf gIncreaseTransitFrequencyImplementationLevel = ">= 50%" Then
            IncreaseTransitFrequencyImplementationLevel = 0.85
        Else
            IncreaseTransitFrequencyImplementationLevel = 0
        End If


        ' Headway and mode percents are divided by 100. Example: 50 percent headway cut,
        ' elasticity 0.5, level 0.85 and mode 10 give 0.5 * 0.5 * 0.85 * 0.1 * 0.67 = 0.0142.
        If gIncreaseTransitFrequencyCheck <> 0 Then
            IncreaseTransitFrequencyFractionReduction = gIncreaseTransitFrequencyHeadwaysPercentReduction / 100 * gElasticityRespectToIncreasedTrasitFreq * IncreaseTransitFrequencyImplementationLevel * (smode / 100) * 0.67
        Else
            IncreaseTransitFrequencyFractionReduction = 0
        End If

        Dim ProvideIntercityRailCityCenter As Double
        ' The three transit measures combine in one product capped at 0.1.
        ProvideIntercityRailCityCenter = 1 - (1 - (-1 * gProvideBRTSystemCheck * ProvideBRTSystemFractionReduction)) * (1 - (-1 * gExpandTransitNetworkCheck * ExpandTransitNetworkFractionReduction)) * (1 - (-1 * gIncreaseTransitFrequencyCheck * IncreaseTransitFrequencyFractionReduction))
        ' Example with the sample values 0.0094, 0.0335 and 0.0142: 1 - 0.9906 * 0.9665 * 0.9858 =
        ' 0.0562, which is under the 0.1 cap.
        If ProvideIntercityRailCityCenter > 0.1 Then ProvideIntercityRailCityCenter = 0.1

        Dim combinedLandUse As Double
        ' The four group values combine in one product. Example: 0.05, 0.05, 0.1 and 0.02 give 1 -
        ' 0.95 * 0.95 * 0.9 * 0.98 = 0.204, before the setting cap of 0.1, 0.15, 0.35 or 0.7.
        combinedLandUse = 1 - (1 - landUseReduction) * (1 - transportationNetwork) * (1 - IntegrateBelowMarketRateHousing) * (1 - ProvideIntercityRailCityCenter)

        ' Each of these caps is 0.05 above the land use cap for the same setting. A setting that
        ' matches none of the cases leaves the value uncapped.
        Select Case gProjectSetting
            Case "Low Density Suburban"
                If combinedLandUse > 0.1 Then combinedLandUse = 0.1

            Case "Suburban Center"
                If combinedLandUse > 0.15 Then combinedLandUse = 0.15

            Case "Urban Center"
                If combinedLandUse > 0.35 Then combinedLandUse = 0.35

            Case "Urban"
                If combinedLandUse > 0.7 Then combinedLandUse = 0.7

        End Select

        'second mitigation table
        sql = "SELECT * FROM tblCommuteMitigation"
        ' Loads the employer commute measures. They enter combinedCommute and combinedOther, but
        ' never combinedLandUse.
        queries.RunQuery(sql, tbl)

        ' If several rows come back, the last row's values are kept. With no rows every commute
        ' measure stays 0.
        For Each row In tbl.Rows
            ' Check columns in this table also have no DBNull guard and must hold a value.
            gImplementTripReductionProgramCheck = row("ImplementTripReductionProgramCheck")
            gImplementTripReductionProgramPercentEmployee = IIf(IsDBNull(row("ImplementTripReductionProgramPercentEmployee")), 0, row("ImplementTripReductionProgramPercentEmployee"))
            ' The target is a String, so a null program type is stored as the text "0".
            gImplementTripReductionProgramType = IIf(IsDBNull(row("ImplementTripReductionProgramType")), 0, row("ImplementTripReductionProgramType"))
            gImplementTripReductionProgramPercentReduction = IIf(IsDBNull(row("ImplementTripReductionProgramPercentReduction")), 0, row("ImplementTripReductionProgramPercentReduction"))
            ' The transit subsidy enters the employer product only through its stored percent
            ' reduction.
            gTransitSubsidyCheck = row("TransitSubsidyCheck")
            gTransitSubsidyPercentEmployee = IIf(IsDBNull(row("TransitSubsidyPercentEmployee")), 0, row("TransitSubsidyPercentEmployee"))
            gTransitSubsidyDailySubsidyAmount = IIf(IsDBNull(row("TransitSubsidyDailySubsidyAmount")), 0, row("TransitSubsidyDailySubsidyAmount"))
            gTransitSubsidyDailySubsidyPercentReduction = IIf(IsDBNull(row("TransitSubsidyDailySubsidyPercentReduction")), 0, row("TransitSubsidyDailySubsidyPercentReduction"))
            gImplementEmployeeParkingCashOutCheck = row("ImplementEmployeeParkingCashOutCheck")
            gImplementEmployeeParkingCashOutPercentEmployee = IIf(IsDBNull(row("ImplementEmployeeParkingCashOutPercentEmployee")), 0, row("ImplementEmployeeParkingCashOutPercentEmployee"))
            gImplementEmployeeParkingCashOutPercentReduction = IIf(IsDBNull(row("ImplementEmployeeParkingCashOutPercentReduction")), 0, row("ImplementEmployeeParkingCashOutPercentReduction"))
            gWorkplaceParkingChargeCheck = row("WorkplaceParkingChargeCheck")
            gWorkplaceParkingChargePercentEmployee = IIf(IsDBNull(row("WorkplaceParkingChargePercentEmployee")), 0, row("WorkplaceParkingChargePercentEmployee"))
            gWorkplaceParkingChargeCost = IIf(IsDBNull(row("WorkplaceParkingChargeCost")), 0, row("WorkplaceParkingChargeCost"))
            gWorkplaceParkingChargePercentReduction = IIf(IsDBNull(row("WorkplaceParkingChargePercentReduction")), 0, row("WorkplaceParkingChargePercentReduction"))
            ' When this check is nonzero, the three PR columns below are added into one
            ' telecommute percent.
            gEncourageTelecommutingCheck = row("EncourageTelecommutingCheck")
            gEncourageTelecommutingPercentEmployee9_80 = IIf(IsDBNull(row("EncourageTelecommutingPercentEmployee9_80")), 0, row("EncourageTelecommutingPercentEmployee9_80"))
            gEncourageTelecommutingPercentEmployee4_40 = IIf(IsDBNull(row("EncourageTelecommutingPercentEmployee4_40")), 0, row("EncourageTelecommutingPercentEmployee4_40"))
            gEncourageTelecommutingPercentEmployee1_5days = IIf(IsDBNull(row("EncourageTelecommutingPercentEmployee1_5days")), 0, row("EncourageTelecommutingPercentEmployee1_5days"))
            gEncourageTelecommutingPercentEmployee9_80PR = IIf(IsDBNull(row("EncourageTelecommutingPercentEmployee9_80PR")), 0, row("EncourageTelecommutingPercentEmployee9_80PR"))
            gEncourageTelecommutingPercentEmployee4_40PR = IIf(IsDBNull(row("EncourageTelecommutingPercentEmployee4_40PR")), 0, row("EncourageTelecommutingPercentEmployee4_40PR"))
            gEncourageTelecommutingPercentEmployee1_5daysPR = IIf(IsDBNull(row("EncourageTelecommutingPercentEmployee1_5daysPR")), 0, row("EncourageTelecommutingPercentEmployee1_5daysPR"))
            ' Market commute uses its percent of employees, which becomes 0.04 times that fraction
            ' further down.
            gMarketCommuteTripReductionOptionCheck = row("MarketCommuteTripReductionOptionCheck")
            gMarketCommuteTripReductionOptionPercentEmployee = IIf(IsDBNull(row("MarketCommuteTripReductionOptionPercentEmployee")), 0, row("MarketCommuteTripReductionOptionPercentEmployee"))
            gEmployeeVanpoolCheck = row("EmployeeVanpoolCheck")
            gEmployeeVanpoolPercentEmployee = IIf(IsDBNull(row("EmployeeVanpoolPercentEmployee")), 0, row("EmployeeVanpoolPercentEmployee"))
            ' Mode share and percent of employees are both percents. Each is divided by 100 before
            ' they are multiplied with 0.67.
            gEmployeeVanpoolPercentModeShare = IIf(IsDBNull(row("EmployeeVanpoolPercentModeShare")), 0, row("EmployeeVanpoolPercentModeShare"))
            gProvideRideSharingProgramCheck = row("ProvideRideSharingProgramCheck")
            gProvideRideSharingProgramPercentEmployee = IIf(IsDBNull(row("ProvideRideSharingProgramPercentEmployee")), 0, row("ProvideRideSharingProgramPercentEmployee"))
            gProvideRideSharingProgramPercentReduction = IIf(IsDBNull(row("ProvideRideSharingProgramPercentReduction")), 0, row("ProvideRideSharingProgramPercentReduction"))
            ' School bus feeds only combinedHomeSchool and combinedOther.
            gImplementSchoolBusProgramCheck = row("ImplementSchoolBusProgramCheck")
            gImplementSchoolBusProgramPercentFamilyUsing = IIf(IsDBNull(row("ImplementSchoolBusProgramPercentFamilyUsing")), 0, row("ImplementSchoolBusProgramPercentFamilyUsing"))

        Next


        ' Zeroing the stored percent of an unchecked measure keeps it out of every later sum.
        If gImplementTripReductionProgramCheck = 0 Then gImplementTripReductionProgramPercentReduction = 0
        If gTransitSubsidyCheck = 0 Then gTransitSubsidyDailySubsidyPercentReduction = 0
        If gImplementEmployeeParkingCashOutCheck = 0 Then gImplementEmployeeParkingCashOutPercentReduction = 0
        If gWorkplaceParkingChargeCheck = 0 Then gWorkplaceParkingChargePercentReduction = 0
        Dim telecommutePercent As Double
        ' An unchecked telecommute measure zeroes the three PR values and the total, so none of
        ' them reaches the employer product.
        If gEncourageTelecommutingCheck = 0 Then
            telecommutePercent = 0
            gEncourageTelecommutingPercentEmployee9_80PR = 0
            gEncourageTelecommutingPercentEmployee4_40PR = 0
            gEncourageTelecommutingPercentEmployee1_5daysPR = 0

        Else
            ' The three telecommute percents are added before the single division by 100: 2 + 3 +
            ' 1 gives a 6 percent reduction.
            telecommutePercent = gEncourageTelecommutingPercentEmployee9_80PR + gEncourageTelecommutingPercentEmployee4_40PR + gEncourageTelecommutingPercentEmployee1_5daysPR
        End If

        Dim MarketCommuteTripReductionOptionFractionReduction As Double

        If gMarketCommuteTripReductionOptionCheck <> 0 Then
            ' 50 percent of employees give 0.04 * 0.5 = 0.02.
            MarketCommuteTripReductionOptionFractionReduction = 0.04 * gMarketCommuteTripReductionOptionPercentEmployee / 100
        Else
            MarketCommuteTripReductionOptionFractionReduction = 0
        End If

        ' Already a fraction, like the market commute value, so the employer product does not
        ' divide it by 100.
        Dim EmployeeVanpoolPercentVmtReduced As Double
        If gEmployeeVanpoolCheck <> 0 Then
            ' A 20 percent mode share with 50 percent of employees gives 0.2 * 0.5 * 0.67 = 0.067.
            EmployeeVanpoolPercentVmtReduced = gEmployeeVanpoolPercentModeShare / 100 * (gEmployeeVanpoolPercentEmployee / 100) * 0.67
        Else
            EmployeeVanpoolPercentVmtReduced = 0
        End If

        ' The ride sharing percent is zeroed when unchecked, the same as the other stored
        ' percents.
        If gProvideRideSharingProgramCheck = 0 Then gProvideRideSharingProgramPercentReduction = 0

        Dim employersite As Double
        ' By operator precedence, 1 - -1 * check * x / 100 reads as 1 - (-1 * check * x / 100),
        ' matching the other factors. The combined employer value is capped at 0.25.
        employersite = 1 - (1 - -1 * gImplementTripReductionProgramCheck * gImplementTripReductionProgramPercentReduction / 100) * (1 - (-1 * gTransitSubsidyCheck * gTransitSubsidyDailySubsidyPercentReduction / 100)) * (1 - (-1 * gImplementEmployeeParkingCashOutCheck * gImplementEmployeeParkingCashOutPercentReduction / 100)) * (1 - (-1 * gWorkplaceParkingChargeCheck * gWorkplaceParkingChargePercentReduction / 100)) * (1 - (-1 * gEncourageTelecommutingCheck * telecommutePercent / 100)) * (1 - (-1 * gMarketCommuteTripReductionOptionCheck * MarketCommuteTripReductionOptionFractionReduction)) * (1 - (-1 * gEmployeeVanpoolCheck * EmployeeVanpoolPercentVmtReduced)) * (1 - (-1 * gProvideRideSharingProgramCheck * gProvideRideSharingProgramPercentReduction / 100))
        ' Example with checks of -1: a 5 percent trip reduction program and a 10 percent transit
        ' subsidy give 1 - 0.95 * 0.9 = 0.145, which is under the 0.25 cap.
        If employersite > 0.25 Then employersite = 0.25

        Dim implementSchoolBusProgramPercentReduction As Double

        If gImplementSchoolBusProgramCheck <> 0.0 Then
            ' 40 percent of families give 0.75 * 0.4 = 0.3.
            implementSchoolBusProgramPercentReduction = 0.75 * gImplementSchoolBusProgramPercentFamilyUsing / 100
        Else
            implementSchoolBusProgramPercentReduction = 0
        End If

        Dim combinedHomeSchool As Double
        ' Builds on the setting-capped combinedLandUse and adds only the school bus measure.
        ' Example: 0.1 and 0.3 give 1 - 0.9 * 0.7 = 0.37.
        combinedHomeSchool = 1 - (1 - combinedLandUse) * (1 - implementSchoolBusProgramPercentReduction)
        'limit percent reduction home-school travel by project setting
        Select Case gProjectSetting
            Case "Low Density Suburban"
                If combinedHomeSchool > 0.15 Then combinedHomeSchool = 0.15
            ' The 0.37 example is cut to 0.2 in a Suburban Center project.
            Case "Suburban Center"
                If combinedHomeSchool > 0.2 Then combinedHomeSchool = 0.2
            Case "Urban Center"
                If combinedHomeSchool > 0.4 Then combinedHomeSchool = 0.4
            Case "Urban"
                If combinedHomeSchool > 0.75 Then combinedHomeSchool = 0.75
        End Select

        Dim combinedCommute As Double
        ' The commute value layers employer measures on the capped land use value, then is capped
        ' by setting at 0.15, 0.2, 0.4 or 0.75.
        combinedCommute = 1 - (1 - combinedLandUse) * (1 - employersite)

        'limit percent reduction commute trips by project setting
        Select Case gProjectSetting
            ' Example: combinedLandUse 0.1 and employersite 0.25 give 1 - 0.9 * 0.75 = 0.325.
            ' Urban Center and Urban keep that value, while Suburban Center cuts it to 0.2 and Low
            ' Density Suburban to 0.15.
            Case "Low Density Suburban"
                If combinedCommute > 0.15 Then combinedCommute = 0.15
            Case "Suburban Center"
                If combinedCommute > 0.2 Then combinedCommute = 0.2
            Case "Urban Center"
                If combinedCommute > 0.4 Then combinedCommute = 0.4
            Case "Urban"
                If combinedCommute > 0.75 Then combinedCommute = 0.75
        End Select

        'calculate fraction reduction home-other trips (total land use combined)
        Dim combinedOther As Double
        ' No setting cap is applied to this value. It is used only for CC trips of Educational
        ' land uses.
        combinedOther = 1 - (1 - combinedLandUse) * (1 - employersite) * (1 - implementSchoolBusProgramPercentReduction)

        ' The scratch table is emptied first, so it holds only the rows inserted below when the
        ' report query runs.
        sql = "DELETE FROM clcEmissionsScratchTable"

        ' The DELETE runs before the INSERT is built. The INSERT joins tblVehicleTrips to
        ' tblLandUse on subtype, so each matching tblLandUse row yields its own scratch row. The
        ' combined values are spliced into the SQL text with the invariant culture so that the
        ' decimal separator is a point in every locale.
        queries.RunQuery(sql, Nothing)

        ' Mitigated VMT columns take different factors by trip purpose. HW and CW use
        ' combinedCommute. HS uses combinedHomeSchool. HO and CNW use combinedLandUse. CC uses combinedOther for
        ' Educational land uses and combinedCommute otherwise. A trip row with no matching land
        ' use gets a null LandUseType, so its CC column falls to combinedCommute. Its unit amount
        ' coalesces to 0, so all of its values are 0.
        sql = "INSERT INTO clcEmissionsScratchTable (SubModuleID," _
                & "LineID," _
                & "LandUseSubType," _
                & "UnitAmount," _
                & "PhaseName," _
                & "Season," _
                & "EmissionsYear " _
                & ",WkDy_HW_Trip" _
                & ",WkDy_HS_Trip" _
                & ",WkDy_HO_Trip" _
                & ",WkDy_CC_Trip" _
                & ",WkDy_CW_Trip" _
                & ",WkDy_CNW_Trip" _
                & ",SatDy_HW_Trip" _
                & ",SatDy_HS_Trip" _
                & ",SatDy_HO_Trip" _
                & ",SatDy_CC_Trip" _
                & ",SatDy_CW_Trip" _
                & ",SatDy_CNW_Trip" _
                & ",SunDy_HW_Trip" _
                & ",SunDy_HS_Trip" _
                & ",SunDy_HO_Trip" _
                & ",SunDy_CC_Trip" _
                & ",SunDy_CW_Trip" _
                & ",SunDy_CNW_Trip " _
                & ",WkDy_HW_VMT" _
                & ",WkDy_HS_VMT" _
                & ",WkDy_HO_VMT" _
                & ",WkDy_CC_VMT" _
                & ",WkDy_CW_VMT" _
                & ",WkDy_CNW_VMT" _
                & ",SatDy_HW_VMT" _
                & ",SatDy_HS_VMT" _
                & ",SatDy_HO_VMT" _
                & ",SatDy_CC_VMT" _
                & ",SatDy_CW_VMT" _
                & ",SatDy_CNW_VMT" _
                & ",SunDy_HW_VMT" _
                & ",SunDy_HS_VMT" _
                & ",SunDy_HO_VMT" _
                & ",SunDy_CC_VMT" _
                & ",SunDy_CW_VMT" _
                & ",SunDy_CNW_VMT " _
                & ",WkDy_HW_VMTm" _
                & ",WkDy_HS_VMTm" _
                & ",WkDy_HO_VMTm" _
                & ",WkDy_CC_VMTm" _
                & ",WkDy_CW_VMTm" _
                & ",WkDy_CNW_VMTm" _
                & ",SatDy_HW_VMTm" _
                & ",SatDy_HS_VMTm" _
                & ",SatDy_HO_VMTm" _
                & ",SatDy_CC_VMTm" _
                & ",SatDy_CW_VMTm" _
                & ",SatDy_CNW_VMTm" _
                & ",SunDy_HW_VMTm" _
                & ",SunDy_HS_VMTm" _
                & ",SunDy_HO_VMTm" _
                & ",SunDy_CC_VMTm" _
                & ",SunDy_CW_VMTm" _
                & ",SunDy_CNW_VMTm)" _
                & " SELECT 12" _
                & ",d.LineID" _
                & ",d.VehicleTripsLandUseSubType" _
                & ",y.LandUseUnitAmount" _
                & ",''" _
                & ",''" _
                & ",0 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*coalesce(d.HW_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*coalesce(d.HS_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*coalesce(d.HO_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*coalesce(d.CC_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*coalesce(d.CW_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*coalesce(d.CNW_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*coalesce(d.HW_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*coalesce(d.HS_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*coalesce(d.HO_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*coalesce(d.CC_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*coalesce(d.CW_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*coalesce(d.CNW_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*coalesce(d.HW_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*coalesce(d.HS_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*coalesce(d.HO_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*coalesce(d.CC_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*coalesce(d.CW_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*coalesce(d.CNW_TTP,0)/100 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HS_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HO_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CC_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CNW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HS_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HO_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CC_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CNW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HS_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HO_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CC_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CNW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*(1 - " & combinedCommute.ToString(CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*(1 - " & combinedHomeSchool.ToString(CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HS_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*(1 - " & combinedLandUse.ToString(CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HO_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*(case when y.LandUseType = 'Educational' then (1 - " & combinedOther.ToString(CultureInfo.InvariantCulture) & ") else (1 - " & combinedCommute.ToString(CultureInfo.InvariantCulture) & ") end)*((coalesce(d.PR_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CC_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*(1 - " & combinedCommute.ToString(CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*(1 - " & combinedLandUse.ToString(CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CNW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*(1 - " & combinedCommute.ToString(CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*(1 - " & combinedHomeSchool.ToString(CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HS_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*(1 - " & combinedLandUse.ToString(CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HO_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*(case when y.LandUseType = 'Educational' then (1 - " & combinedOther.ToString(CultureInfo.InvariantCulture) & ") else (1 - " & combinedCommute.ToString(CultureInfo.InvariantCulture) & ") end)*((coalesce(d.PR_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CC_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*(1 - " & combinedCommute.ToString(CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*(1 - " & combinedLandUse.ToString(CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CNW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*(1 - " & combinedCommute.ToString(CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*(1 - " & combinedHomeSchool.ToString(CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HS_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*(1 - " & combinedLandUse.ToString(CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HO_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*(case when y.LandUseType = 'Educational' then (1 - " & combinedOther.ToString(CultureInfo.InvariantCulture) & ") else (1 - " & combinedCommute.ToString(CultureInfo.InvariantCulture) & ") end)*((coalesce(d.PR_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CC_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*(1 - " & combinedCommute.ToString(CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CW_TTP,0)*0.1))/10000 " _
                & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*(1 - " & combinedLandUse.ToString(CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CNW_TTP,0)*0.1))/10000" _
                & " FROM tblVehicleTrips as d LEFT JOIN tblLandUse as y ON d.VehicleTripsLandUseSubType = y.LandUseSubType"

        ' Each trip column is the unit amount times the WD_TR, ST_TR or SU_TR rate times the
        ' purpose percent / 100: 100 units at rate 9.5 with 40 percent give 380. VMT columns
        ' divide by 10000 because two percents multiply. PR_TP trips count the full length, DV_TP
        ' trips a quarter of it, and PB_TP trips a fixed 0.1 with no length. With 86, 11 and 3,
        ' purpose 40 and length 10, the bracket is 34400 + 1100 + 12 = 35512, so 100 * 9.5 * 35512
        ' / 10000 = 3373.6. CAST(1 as float) keeps integer columns from truncating the divisions.
        queries.RunQuery(sql, Nothing)

        ' The report SELECT has no GROUP BY, so rptTripSummary receives one row per scratch row,
        ' and a subtype that appears twice stays as two rows. AnnualVmtMitigated applies the same
        ' weekly sum to the VMTm columns, so it differs from AnnualVmt only by the per-purpose
        ' factors.
        Dim reportString As String

        ' Annual VMT is (5 weekdays + Saturday + Sunday) * 52 weeks. Example: weekday 1000,
        ' Saturday 800 and Sunday 600 give (5000 + 1400) * 52 = 332800. The three trip columns
        ' stay daily totals.
        reportString = "INSERT INTO rptTripSummary (LandUseSubType,WkDy_Trip,SatDy_Trip,SunDy_Trip,AnnualVmt,AnnualVmtMitigated) " _
        & "SELECT LandUseSubType" _
        & ",WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip" _
        & ",SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip" _
        & ",SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip" _
        & ",((5*(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT))*52) " _
                & ",((5*(WkDy_HW_VMTm+WkDy_HS_VMTm+WkDy_HO_VMTm+WkDy_CC_VMTm+WkDy_CW_VMTm+WkDy_CNW_VMTm)+(SatDy_HW_VMTm+SatDy_HS_VMTm+SatDy_HO_VMTm+SatDy_CC_VMTm+SatDy_CW_VMTm+SatDy_CNW_VMTm)+(SunDy_HW_VMTm+SunDy_HS_VMTm+SunDy_HO_VMTm+SunDy_CC_VMTm+SunDy_CW_VMTm+SunDy_CNW_VMTm))*52) " _
                & "FROM clcEmissionsScratchTable as a"

        ' The caller must run this string to fill rptTripSummary from the scratch table.
        Return reportString
    End Function

End Class
