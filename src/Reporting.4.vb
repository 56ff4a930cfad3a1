' Builds SQL statement text that fills report staging tables: one INSERT ... SELECT for trip-type
' figures and three for the emissions report, each read from clcEmissionsDetail with its own WHERE
' filter and set of categories. The emissions builders share one pattern: each output expression
' starts as 'case ', gains one WHEN branch per category keyed on SubModuleID (sometimes also
' Season or EnergyUseType), and is closed with an ELSE, so the first true branch decides a row's
' labels. The same expressions are repeated in the GROUP BY. Caller-supplied chemical column lists
' are spliced into both the INSERT column list and the SELECT list. The methods only return
' strings and run nothing.
Partial Public Class Reporting


    ''' <summary>
    ''' Returns the statement that copies each tblVehicleTrips row into rptTripType. For each of the
    ''' three trip categories it picks either the HW/HS/HO or the CW/CC/CNW trip-length and
    ''' trip-percentage columns, depending on the joined land-use type.
    ''' </summary>
    Friend Function GetReportTripTypeQueryString() As String
        ' The LEFT JOIN keeps vehicle-trip rows that have no matching LandUseSubType. Their
        ' y.LandUseType is NULL, so the 'Residential' test is not true and they take the CW/CC/CNW
        ' columns. A subtype listed more than once in tblLandUse gives one inserted row per match.
        Return "INSERT INTO rptTripType " &
               "(LandUseType,HW_CW_miles,HS_CC_miles,HO_CNW_miles,HW_CW_trip,HS_CC_trip,HO_CNW_trip, PR_TP, DV_TP, PB_TP)" &
               "SELECT x.VehicleTripsLandUseSubType " &
               ",case when y.LandUseType = 'Residential' then HW_TL else CW_TL end " &
               ",case when y.LandUseType = 'Residential' then HS_TL else CC_TL end " &
               ",case when y.LandUseType = 'Residential' then HO_TL else CNW_TL end " &
               ",case when y.LandUseType = 'Residential' then HW_TTP else CW_TTP end " &
               ",case when y.LandUseType = 'Residential' then HS_TTP else CC_TTP end " &
               ",case when y.LandUseType = 'Residential' then HO_TTP else CNW_TTP end " &
               ",PR_TP " &
               ",DV_TP " &
               ",PB_TP" &
               " FROM tblVehicleTrips as x LEFT JOIN tblLandUse as y ON x.VehicleTripsLandUseSubType = y.LandUseSubType"
    End Function
    ''' <summary>
    ''' Builds the statement for the summary sections 2.1, 2.2 and 2.3. chemliststring is appended
    ''' right after the last SELECT expression and insertchemstring right after FilteringInfo, so
    ''' each must be empty or begin with its own comma. The chemliststring expressions are left out
    ''' of the GROUP BY, so they have to be aggregates or constants for the query to be valid.
    ''' </summary>
    Friend Function GetReportEmissionsQueryStringPart1(chemliststring As String, insertchemstring As String) As String
        Dim reportgenericemissionsinsertstring As String
        Dim insideselectstringprefix, insideselectstringpostfix As String
        ' Starts as the literal 1 and is replaced below by an expression once the category 1 test
        ' is known.
        Dim SummaryTypeColumn As String = "1"
        ' Prefixed to the GROUP BY list. It stays empty unless SummaryTypeColumn becomes an
        ' expression, and then it carries that expression plus a trailing comma.
        Dim GroupBySummaryTypeColumn As String = ""
        Dim selectstring As String = ""
        Dim rowsort As Long = 0
        ' Each of these starts as an open CASE. Every category block appends one 'when ... then
        ' value' branch, and the lines after the last category close them all with an ELSE.
        Dim SectionheaderColumn As String = "case "
        Dim UnitsRegColumn As String = "case "
        Dim UnitsGHGColumn As String = "case "
        Dim DescriptionColumnStr As String = "case "
        Dim DescriptionColumnSubHeaderColumn As String = "case "
        Dim UsageColumnHeaderColumn As String = "case "
        Dim FilteringColumn As String = "case "
        Dim ColumnVisibilityColumn As String = "case "
        ' Not tied to a category. Rows whose Season starts with W or S are in lb/day, SubModuleID
        ' 23 and 24 are in tons, and everything else is in tons/yr. A NULL Season becomes '' and
        ' takes the non-daily branches.
        Dim UnitsUsageColumnStr As String = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'tons' else 'tons/yr' end end "
        ' Same split as UnitsUsageColumnStr, with 'MT' and 'MT/yr' in place of the tons labels.
        Dim UnitsRegColumnStr As String = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'MT' else 'MT/yr' end end "
        ' Becomes a text key made of the category digits, one Season letter and one mitigation
        ' letter, built in each category block.
        Dim RowSortColumn As String = "case "
        ' Limits source rows to the SubModuleIDs the three branches deal with. A row that passes
        ' this filter but matches no branch is still inserted, with the ELSE values.
        insideselectstringpostfix = "where SubModuleID between 4 and 24 or SubModuleID=99 or SubModuleID=34 or SubModuleID=36 or SubModuleID=37 or SubModuleID=38 "

        'CATEGORY 1 TOTAL ROWS
        rowsort = 21
        ' A row counts as a construction total when its Season starts with W or S and SubModuleID
        ' is 99, or when its Season starts with A and SubModuleID is 4 to 11. The inner CASE
        ' returns 1 for those rows and the WHEN compares that result to 1. Other construction
        ' rows, for example SubModuleID 5 with a Season starting W, or SubModuleID 99 with a
        ' Season starting A, match no later branch and get the ELSE values.
        insideselectstringprefix = "when case when substring(coalesce(Season,''),1,1) in ('W','S') and SubModuleID=99 then 1 when substring(coalesce(Season,''),1,1) = 'A' and SubModuleID between 4 and 11 then 1 else 0 end = 1 then "

        ' Seasonal rows get ' (Maximum Daily Emission)' appended. A Season starting with S gives
        ' '2.1 Overall Construction (Maximum Daily Emission)', while a Season starting with A
        ' gives the bare title.
        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'2.1 Overall Construction'+case when substring(coalesce(Season,''),1,1) in ('W','S') then ' (Maximum Daily Emission)' else '' end "
        ' Repeats the category 1 test so that exactly those rows get SummaryType 2 and all others
        ' get 1. It is a separate expression, not a CASE branch, so it must be kept in step with
        ' the prefix above by hand.
        SummaryTypeColumn = "(case when substring(coalesce(Season,''),1,1) in ('W','S') and SubModuleID=99 then 2 when substring(coalesce(Season,''),1,1) = 'A' and SubModuleID between 4 and 11 then 2 else 1 end)"
        ' The trailing comma lets it sit directly before the SectionHeader expression in the GROUP
        ' BY.
        GroupBySummaryTypeColumn = SummaryTypeColumn + ","
        ' A MitigationFlag of 'M' gives 'Mitigated Construction'. Any other value, NULL included,
        ' gives 'Unmitigated Construction'.
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated Construction' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'Year' "
        ' Each construction total row is labelled by its year, and a NULL EmissionsYear becomes an
        ' empty label.
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "coalesce(cast(EmissionsYear as nvarchar),'') "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'' "
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "'' "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'' "
        ' The chemical-visibility text comes from ConvertChemsToFieldVisibility with 'ALL', and
        ' '0' is added as a final character. The land-use rows in
        ' GetReportEmissionsQueryStringPart3 that carry a usage quantity add '1' instead.
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("ALL") + "+'0' "
        ' The key takes the last two characters of '00'+rowsort, then the first letter of Season,
        ' then the first letter of the uppercased MitigationFlag, each padded with a space when
        ' missing. With rowsort 21, a Season starting with A and flag 'm', substring('0021',3,2)
        ' gives '21' and the key is '21AM'. With Season and flag both NULL it is '21' followed by
        ' two spaces.
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        'CATEGORY 2 TOTAL ROWS
        rowsort = 22
        ' Operational rows are SubModuleID 12 to 22 plus 34, 36, 37 and 38. This condition has no
        ' Season test, so rows of every season fall into it.
        insideselectstringprefix = "when SubModuleID between 12 and 22 or SubModuleID=34 or SubModuleID=36 or SubModuleID=37 or SubModuleID=38 then "

        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'2.2 Overall Operational' "
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated Operational' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'Category' "
        ' Maps the IDs reaching this branch to category labels: 12-14 Mobile, 15-19 Area, 20
        ' Energy, 21 Water, 34 Offroad, and 36-38 Stationary. The only remaining ID, 22, reaches
        ' the ELSE and is labelled Waste.
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "case when SubModuleID between 12 and 14 then 'Mobile' when SubModuleID between 15 and 19 then 'Area' when SubModuleID=34 then 'Offroad' when SubModuleID=20 then 'Energy' when SubModuleID=21 then 'Water' when SubModuleID=36 then 'Stationary' when SubModuleID=37 then 'Stationary' when SubModuleID=38 then 'Stationary' else 'Waste' end "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'' "
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "'' "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'' "
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("ALL") + "+'0' "
        ' With rowsort 22 the key starts with '22', which sets these rows apart from the '21'
        ' construction totals.
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        'CATEGORY 2.3
        rowsort = 23
        ' Vegetation rows are SubModuleID 23 and 24. The shared units expressions give them tons
        ' or MT instead of the per-year units, unless their Season starts with W or S.
        insideselectstringprefix = "when SubModuleID between 23 and 24 then "

        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'2.3 Vegetation' "
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "'Vegetation' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'Category' "
        ' SubModuleID 23 is labelled 'Vegetation Land Change', and 24, the only other ID reaching
        ' this branch, is labelled 'New Trees'.
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "case when SubModuleID=23 then 'Vegetation Land Change' else 'New Trees' end "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'' "
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "'' "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'' "
        ' Only CO2E is passed to ConvertChemsToFieldVisibility here, whereas the 2.1 and 2.2 rows
        ' pass 'ALL'.
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("CO2E") + "+'0' "
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "
        ' Closing each CASE with an ELSE gives rows that match no branch NULL text columns. Those
        ' rows are grouped together under NULL labels rather than dropped.
        SectionheaderColumn = SectionheaderColumn + "else null end"
        DescriptionColumnStr = DescriptionColumnStr + "else null end"
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + "else null end"
        FilteringColumn = FilteringColumn + "else null end"
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + "else null end"
        ' ColumnVisibilityColumn and UnitsRegColumn close with '' rather than NULL. Since no
        ' branch yields NULL for them, the extra + '' on UnitsRegColumn leaves the value
        ' unchanged.
        ColumnVisibilityColumn = ColumnVisibilityColumn + "else '' end "
        UnitsRegColumn = UnitsRegColumn & "else '' end + ''"
        RowSortColumn = RowSortColumn + "else null end"
        UnitsGHGColumn = UnitsGHGColumn + "else null end"

        'put the report together 
        reportgenericemissionsinsertstring = "INSERT INTO rptReportGenericEmissions " &
                                             "(SummaryType, SectionHeader,RowDescription,DescriptionColumnHeader,DescriptionColumnSubHeader,UsageColumnHeader,ColumnVisibility,RowUsage,UnitsUsage,UnitsReg,UnitsGHG,FilteringInfo" &
                                             insertchemstring & ") " &
                                             "SELECT " & SummaryTypeColumn & "," & SectionheaderColumn & "," & UsageColumnHeaderColumn & "," & DescriptionColumnStr & "," & DescriptionColumnSubHeaderColumn & "," & FilteringColumn & "," & UnitsGHGColumn & "," & ColumnVisibilityColumn & "," & UnitsRegColumn & "," & UnitsUsageColumnStr & "," & UnitsRegColumnStr & "," & RowSortColumn & chemliststring &
                                             " FROM clcEmissionsDetail " &
                                             insideselectstringpostfix &
                                             " GROUP BY " & GroupBySummaryTypeColumn & SectionheaderColumn & "," & UsageColumnHeaderColumn & "," & DescriptionColumnStr & "," & DescriptionColumnSubHeaderColumn & "," & FilteringColumn & "," & UnitsGHGColumn & "," & ColumnVisibilityColumn & "," & UnitsRegColumn & "," & UnitsUsageColumnStr & "," & UnitsRegColumnStr & "," & RowSortColumn

        ' INSERT ... SELECT pairs columns by position, not by name, so the statement above fills
        ' the table as follows: RowDescription gets UsageColumnHeaderColumn,
        ' DescriptionColumnHeader gets DescriptionColumnStr, UsageColumnHeader gets
        ' FilteringColumn, ColumnVisibility gets UnitsGHGColumn, RowUsage gets
        ' ColumnVisibilityColumn, UnitsUsage gets UnitsRegColumn, UnitsReg gets
        ' UnitsUsageColumnStr, UnitsGHG gets UnitsRegColumnStr, and FilteringInfo gets
        ' RowSortColumn. SummaryType, SectionHeader and DescriptionColumnSubHeader get their
        ' like-named expressions.
        selectstring = reportgenericemissionsinsertstring
        ' The GROUP BY above repeats every full CASE expression, because no aliases are defined.
        ' Source rows with identical labels, units and sort key are merged into one inserted row,
        ' which is why the chemical expressions in chemliststring must aggregate over them.
        Return selectstring
    End Function
    ''' <summary>
    ''' Builds the statement for the category 3 rows: construction by phase and year, then the
    ''' mobile, energy, area, water, waste and vegetation breakdowns. SummaryTypeColumn stays the
    ''' literal 1 and GroupBySummaryTypeColumn stays empty, so every row gets SummaryType 1 and the
    ''' GROUP BY starts with the SectionHeader expression.
    ''' </summary>
    Friend Function GetReportEmissionsQueryStringPart2(chemliststring As String, insertchemstring As String) As String
        Dim reportgenericemissionsinsertstring As String
        Dim insideselectstringprefix, insideselectstringpostfix As String
        Dim SummaryTypeColumn As String = "1"
        Dim GroupBySummaryTypeColumn As String = ""
        Dim rowsort As Long = 0
        Dim SectionheaderColumn As String = "case "
        Dim UnitsRegColumn As String = "case "
        Dim UnitsGHGColumn As String = "case "
        Dim DescriptionColumnStr As String = "case "
        Dim DescriptionColumnSubHeaderColumn As String = "case "
        Dim UsageColumnHeaderColumn As String = "case "
        Dim FilteringColumn As String = "case "
        Dim ColumnVisibilityColumn As String = "case "
        Dim UnitsUsageColumnStr As String = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'tons' else 'tons/yr' end end "
        Dim UnitsRegColumnStr As String = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'MT' else 'MT/yr' end end "
        Dim RowSortColumn As String = "case "
        ' Reads only SubModuleID 4 to 24, so IDs 99, 34 and 36 to 38 are left out of this section.
        insideselectstringpostfix = "where SubModuleID between 4 and 24"

        'CATEGORY 3 CONSTRUCTION
        rowsort = 30
        ' Across this method the branch ranges are 4-11, 12-14, 20, 15-19, 21, 22 and 23-24. They
        ' do not overlap and together cover 4 to 24, so every row that passes the WHERE clause
        ' matches exactly one branch and none reaches the ELSE.
        insideselectstringprefix = "when SubModuleID between 4 and 11 then "

        ' Phase sections are numbered from PhaseNumber plus one, so PhaseNumber 0 gives a header
        ' beginning '3.1 ', followed by the phase name, ' - ' and the year. PhaseName is qualified
        ' because tblConstructionPhase, joined in the FROM clause, also has a PhaseName column.
        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'3.'+coalesce(cast(PhaseNumber+1 as nvarchar),'')+' '+clcEmissionsDetail.PhaseName+' - '+cast(EmissionsYear as nvarchar)"
        ' SubModuleID 6 and 7 are labelled Off-Site, and the other construction IDs (4, 5 and 8 to
        ' 11) are labelled On-Site.
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated Construction '+case when SubModuleID between 6 and 7 then 'Off-Site' else 'On-Site' end "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'Category' "
        ' SubModuleID 5, 8-9, 10 and 11 get fixed labels. IDs 4, 6 and 7 reach the ELSE and show
        ' TripType, or an empty label when TripType is NULL.
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "case when SubModuleID=5 then 'Off-Road' when SubModuleID between 8 and 9 then 'Fugitive Dust' when SubModuleID=10 then 'Archit. Coating' when SubModuleID=11 then 'Paving' else coalesce(TripType,'') end  "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'' "
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "'' "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'' "
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("ALL") + "+'0' "
        ' The construction key is longer. It is made of '30', the Season letter, PhaseNumber as
        ' two digits, the first four characters of EmissionsYear (padded with zeros if shorter),
        ' the mitigation letter, and 'Z' for off-site or 'Y' for on-site. For PhaseNumber 3 the
        ' phase part is substring('003',2,2) = '03'. A NULL PhaseNumber gives '00'+'' and so '00'.
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring('00'+coalesce(cast(PhaseNumber as nvarchar),''),len('00'+coalesce(cast(PhaseNumber as nvarchar),''))-1,2)+substring(cast(EmissionsYear as nvarchar)+'0000',1,4)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1)+case when SubModuleID between 6 and 7 then 'Z' else 'Y' end "

        'CATEGORY 3 MOBILE
        rowsort = 40
        ' Mobile rows have no section header or description of their own and differ only by the
        ' mitigation text in their label.
        insideselectstringprefix = "when SubModuleID between 12 and 14 then "

        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'' "
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "'' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'Category' "
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'' "
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "'' "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'' "
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("ALL") + "+'0' "
        ' The key here has no mitigation letter, so mitigated and unmitigated rows share a key
        ' such as '40A' for a Season starting with A. They still stay separate rows because the
        ' mitigation text in UsageColumnHeaderColumn is also grouped on.
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-1,2)+substring(coalesce(Season,'')+' ',1,1) "

        'CATEGORY 3 ENERGY
        rowsort = 50
        ' 'between 20 and 20' matches SubModuleID 20 alone, and the same form is used for 21 and
        ' 22 below.
        insideselectstringprefix = "when SubModuleID between 20 and 20 then "

        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'' "
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "'' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'Category' "
        ' The label joins the energy type and the mitigation status. EnergyUseType 'Electricity'
        ' with flag 'M' gives 'Electricity Mitigated', while a NULL type leaves a leading space
        ' before the status.
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "coalesce(EnergyUseType,'')+' '+case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'' "
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "'' "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'' "
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("ALL") + "+'0' "
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-1,2)+substring(coalesce(Season,'')+' ',1,1) "

        'CATEGORY 3 AREA
        rowsort = 60
        ' Area is listed after energy, but the ranges do not overlap, so the branch order has no
        ' effect here. The relative order of keys comes from rowsort 50 and 60.
        insideselectstringprefix = "when SubModuleID between 15 and 19 then "

        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'' "
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "'' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'Category' "
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'' "
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "'' "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'' "
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("ALL") + "+'0' "
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-1,2)+substring(coalesce(Season,'')+' ',1,1) "

        'CATEGORY 3 WATER
        rowsort = 70
        insideselectstringprefix = "when SubModuleID between 21 and 21 then "

        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'' "
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "'' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'Category' "
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'' "
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "'' "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'' "
        ' Water rows, and the waste and vegetation rows after them, pass only CO2, CH4, N2O and
        ' CO2E to ConvertChemsToFieldVisibility, not 'ALL'.
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") + "+'0' "
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-1,2)+substring(coalesce(Season,'')+' ',1,1) "

        'CATEGORY 3 WASTE BY YEAR
        rowsort = 80
        insideselectstringprefix = "when SubModuleID between 22 and 22 then "

        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'' "
        ' Waste uses 'Category/Year' as its description and leaves the sub-header empty, because
        ' its label carries the emission year.
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "'Category/Year' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'' "
        ' With EmissionsYear NULL the label starts with an empty string and a space, for example '
        ' Unmitigated'.
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "coalesce(cast(EmissionsYear as nvarchar),'')+' '+case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'' "
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "'' "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'' "
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") + "+'0' "
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-1,2)+substring(coalesce(Season,'')+' ',1,1) "

        'CATEGORY 3 VEGETATION
        rowsort = 110
        ' Vegetation uses rowsort 110, which has three digits and needs the wider key below.
        insideselectstringprefix = "when SubModuleID between 23 and 24 then "

        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'' "
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "'' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'Category' "
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'' "
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "'' "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'' "
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") + "+'0' "
        ' This key keeps three characters: substring('00110', len('00110')-2, 3) =
        ' substring('00110', 3, 3) = '110'. The two-character form used elsewhere would give only
        ' '10'.
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-2,3)+substring(coalesce(Season,'')+' ',1,1) "
        SectionheaderColumn = SectionheaderColumn + "else null end"
        DescriptionColumnStr = DescriptionColumnStr + "else null end"
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + "else null end"
        FilteringColumn = FilteringColumn + "else null end"
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + "else null end"
        ColumnVisibilityColumn = ColumnVisibilityColumn + "else '' end "
        UnitsRegColumn = UnitsRegColumn & "else '' end + ''"
        RowSortColumn = RowSortColumn + "else null end"
        UnitsGHGColumn = UnitsGHGColumn + "else null end"

        'put the report together 
        reportgenericemissionsinsertstring = "INSERT INTO rptReportGenericEmissions " &
                                             "(SummaryType,SectionHeader,RowDescription,DescriptionColumnHeader,DescriptionColumnSubHeader,UsageColumnHeader,ColumnVisibility,RowUsage,UnitsUsage,UnitsReg,UnitsGHG,FilteringInfo" &
                                             insertchemstring & ") " &
                                             "SELECT " & SummaryTypeColumn & "," & SectionheaderColumn & "," & UsageColumnHeaderColumn & "," & DescriptionColumnStr & "," & DescriptionColumnSubHeaderColumn & "," & FilteringColumn & "," & UnitsGHGColumn & "," & ColumnVisibilityColumn & "," & UnitsRegColumn & "," & UnitsUsageColumnStr & "," & UnitsRegColumnStr & "," & RowSortColumn & chemliststring &
                                             " FROM clcEmissionsDetail left join tblConstructionPhase " &
                                             "on clcEmissionsDetail.PhaseName=tblConstructionPhase.PhaseName " &
                                             insideselectstringpostfix &
                                             " GROUP BY " & GroupBySummaryTypeColumn & SectionheaderColumn & "," & UsageColumnHeaderColumn & "," & DescriptionColumnStr & "," & DescriptionColumnSubHeaderColumn & "," & FilteringColumn & "," & UnitsGHGColumn & "," & ColumnVisibilityColumn & "," & UnitsRegColumn & "," & UnitsUsageColumnStr & "," & UnitsRegColumnStr & "," & RowSortColumn

        ' The statement above LEFT JOINs tblConstructionPhase on PhaseName, so rows with no
        ' matching phase, including all non-construction rows, are kept. A phase name matched by
        ' several tblConstructionPhase rows multiplies those rows before grouping. Columns pair by
        ' position exactly as in GetReportEmissionsQueryStringPart1.
        Return reportgenericemissionsinsertstring

    End Function

    ''' <summary>
    ''' Builds the breakdowns for sections 5 to 11: natural gas and electricity by land use, area by
    ''' subcategory, water and waste by land use, offroad and stationary equipment, vegetation
    ''' change, and new trees. For energy, water, waste and vegetation rows it also fills RowUsage
    ''' and UnitsUsage with a quantity and its unit, which the other builders leave empty. Every row
    ''' gets SummaryType 1.
    ''' </summary>
    Friend Function GetReportEmissionsQueryStringPart3(chemliststring As String, insertchemstring As String) As String
        Dim reportgenericemissionsinsertstring As String
        Dim insideselectstringprefix, insideselectstringpostfix As String
        Dim SummaryTypeColumn As String = "1"
        Dim GroupBySummaryTypeColumn As String = ""
        Dim rowsort As Long = 0
        Dim SectionheaderColumn As String = "case "
        Dim UnitsRegColumn As String = "case "
        Dim UnitsGHGColumn As String = "case "
        Dim DescriptionColumnStr As String = "case "
        Dim DescriptionColumnSubHeaderColumn As String = "case "
        Dim UsageColumnHeaderColumn As String = "case "
        Dim FilteringColumn As String = "case "
        Dim ColumnVisibilityColumn As String = "case "
        Dim UnitsUsageColumnStr As String = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'tons' else 'tons/yr' end end "
        Dim UnitsRegColumnStr As String = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'MT' else 'MT/yr' end end "
        Dim RowSortColumn As String = "case "
        ' Reads 15 to 24 and the equipment IDs 34 and 36 to 38. Construction (4-11), mobile
        ' (12-14) and 99 are not read.
        insideselectstringpostfix = "where (SubModuleID between 15 and 24) or (SubModuleID = 34) or (SubModuleID = 36 or SubModuleID = 37 or SubModuleID = 38)"

        'CATEGORY 5 ENERGY NATURAL GAS
        rowsort = 52
        ' Energy rows split on EnergyUseType: 'NaturalGas' goes to 5.2 and 'Electricity' to 5.3.
        ' Any other value, or NULL, under SubModuleID 20 matches no branch in this method and gets
        ' the NULL ELSE values.
        insideselectstringprefix = "when (SubModuleID between 20 and 20) and (coalesce(EnergyUseType,'')= 'NaturalGas') then "

        ' The header appends the energy type and reads '5.2 Energy by Land Use - NaturalGas'.
        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'5.2 Energy by Land Use - '+coalesce(EnergyUseType,'') "
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'Land Use' "
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "coalesce(LandUseSubType,'') "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "coalesce(EnergyUseType,'')+' Use' "
        ' Puts the usage quantity as text into RowUsage: ElectricityUse for electricity rows and
        ' NaturalGasUse otherwise, which in this branch means NaturalGasUse. The value is also
        ' grouped on, so rows of one land use with different usage figures stay separate.
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "case when coalesce(EnergyUseType,'')='Electricity' then cast(ElectricityUse as nvarchar) else cast(NaturalGasUse as nvarchar) end "
        ' Gives the unit for the quantity chosen above: kWh/yr for electricity and kBTU/yr
        ' otherwise.
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "case when coalesce(EnergyUseType,'')='Electricity' then 'kWh/yr' else 'kBTU/yr' end "
        ' Electricity rows list only the four greenhouse-gas chemicals, while other energy rows
        ' list 'ALL'. '1' is added to whichever string is chosen, as on the other rows here that
        ' carry a usage quantity. Rows without one get '0'.
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + "case when coalesce(EnergyUseType,'')='Electricity' then " & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & " else " & ConvertChemsToFieldVisibility("ALL") & " end + '1' "
        ' With rowsort 52, a Season starting with A and flag 'M', the key is '52AM'.
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "


        'CATEGORY 5 ENERGY ELECTRICITY
        rowsort = 53
        insideselectstringprefix = "when (SubModuleID between 20 and 20) and (coalesce(EnergyUseType,'')= 'Electricity') then "

        ' Matches the natural-gas block in every expression except the WHEN condition, the '5.3'
        ' header and rowsort 53.
        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'5.3 Energy by Land Use - '+coalesce(EnergyUseType,'') "
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'Land Use' "
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "coalesce(LandUseSubType,'') "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "coalesce(EnergyUseType,'')+' Use' "
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "case when coalesce(EnergyUseType,'')='Electricity' then cast(ElectricityUse as nvarchar) else cast(NaturalGasUse as nvarchar) end "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "case when coalesce(EnergyUseType,'')='Electricity' then 'kWh/yr' else 'kBTU/yr' end "
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + "case when coalesce(EnergyUseType,'')='Electricity' then " & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & " else " & ConvertChemsToFieldVisibility("ALL") & " end + '1' "
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        'CATEGORY 6 AREA
        rowsort = 62
        insideselectstringprefix = "when SubModuleID between 15 and 19 then "

        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'6.2 Area by SubCategory' "
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'SubCategory' "
        ' SubModuleID 15 and 16 share the label 'Hearth' and the same key, so their emissions
        ' merge into one row per season and mitigation status.
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "case when SubModuleID=15 or SubModuleID=16 then 'Hearth' when SubModuleID=17 then 'Consumer Products' when SubModuleID=18 then 'Architectural Coating' when SubModuleID=19 then 'Landscaping' else '' end "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'' "
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "'' "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'' "
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("ALL") + "+'0' "
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "


        'CATEGORY 7 WATER
        rowsort = 72
        insideselectstringprefix = "when SubModuleID between 21 and 21 then "

        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'7.2 Water by Land Use' "
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'Land Use' "
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "coalesce(LandUseSubType,'') "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'Indoor/Outdoor Use' "
        ' Indoor and outdoor water use are each divided by one million to match the 'Mgal' unit
        ' and shown as 'indoor / outdoor'. A NULL side appears as empty text next to the ' / '.
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "coalesce(cast(IndoorWaterUse/1000000 as nvarchar),'')+' / '+coalesce(cast(OutdoorWaterUse/1000000 as nvarchar),'') "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'Mgal' "
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") + "+'1' "
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        'CATEGORY 8 SOLID WASTE
        rowsort = 82
        insideselectstringprefix = "when SubModuleID between 22 and 22 then "

        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'8.2 Waste by Land Use' "
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'Land Use' "
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "coalesce(LandUseSubType,'') "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'Waste Disposed' "
        ' Cast without coalesce, so a NULL SolidWasteGenerationRate makes RowUsage NULL for that
        ' row. The value is reported in tons as 'Waste Disposed'.
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "cast(SolidWasteGenerationRate as nvarchar) "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'tons' "
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") + "+'1' "
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        'CATEGORY 9 OFFROAD EQUIPMENT
        rowsort = 95
        insideselectstringprefix = "when SubModuleID between 34 and 34 then "

        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'' "
        ' These rows have no section header and a fixed 'UnMitigated/Mitigated' description. They
        ' are told apart by EquipmentType and by the sort key, which does include the mitigation
        ' letter.
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "'UnMitigated/Mitigated' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'Equipment Type' "
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "coalesce(EquipmentType,'') "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'' "
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "'' "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'' "
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("ALL") + "+'0' "
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        'CATEGORY 10 STATIONARY SOURCES
        rowsort = 101
        ' IDs 36, 37 and 38 share one branch and one header and are told apart by EquipmentType.
        insideselectstringprefix = "when SubModuleID between 36 and 38 then "

        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'10.1 Stationary Sources' "
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "'Unmitigated/Mitigated' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'Equipment Type' "
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "coalesce(EquipmentType,'') "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'' "
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "'' "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'' "
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("ALL") + "+'0' "
        ' rowsort 101 has three digits, so three are kept: substring('00101',3,3) = '101'.
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        'CATEGORY 11.1 VEGETATION
        rowsort = 111
        ' Vegetation is split here, with 23 alone going to 11.1 and 24 alone going to 11.2, unlike
        ' the combined 23-24 branches in the other two builders.
        insideselectstringprefix = "when SubModuleID between 23 and 23 then "

        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'11.1 Vegetation Land Change' "
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "'Vegetation Type' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'' "
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "coalesce(VegetationLandUseSubType,'') "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'Initial/Final' "
        ' Shows the acreage as 'begin / end', with each side empty when NULL.
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "coalesce(cast(AcresBegin as nvarchar),'')+' / '+coalesce(cast(AcresEnd as nvarchar),'') "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'Acres' "
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") + "+'1' "
        ' The vegetation keys end with a fixed space instead of a mitigation letter, for example
        ' '111A ' for a Season starting with A. Nothing else grouped here carries the mitigation
        ' status, so mitigated and unmitigated rows with the same subtype and acreage merge into
        ' one row.
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+' ' "

        'CATEGORY 11.2 Net New Trees
        rowsort = 112
        insideselectstringprefix = "when SubModuleID between 24 and 24 then "

        SectionheaderColumn = SectionheaderColumn + insideselectstringprefix + "'11.2 Net New Trees' "
        DescriptionColumnStr = DescriptionColumnStr + insideselectstringprefix + "'Species Class' "
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + insideselectstringprefix + "'' "
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + insideselectstringprefix + "coalesce(BroadSpeciesClass,'') "
        FilteringColumn = FilteringColumn + insideselectstringprefix + "'Number of Trees' "
        ' Cast without coalesce, so a NULL NumberOfNewTrees makes RowUsage NULL for that row.
        ColumnVisibilityColumn = ColumnVisibilityColumn + insideselectstringprefix + "cast(NumberOfNewTrees as nvarchar) "
        UnitsRegColumn = UnitsRegColumn + insideselectstringprefix + "'' "
        UnitsGHGColumn = UnitsGHGColumn + insideselectstringprefix + ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") + "+'1' "
        RowSortColumn = RowSortColumn & insideselectstringprefix & "substring('00" & rowsort & "',len('00" & rowsort & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+' ' "
        SectionheaderColumn = SectionheaderColumn + "else null end"
        DescriptionColumnStr = DescriptionColumnStr + "else null end"
        DescriptionColumnSubHeaderColumn = DescriptionColumnSubHeaderColumn + "else null end"
        FilteringColumn = FilteringColumn + "else null end"
        UsageColumnHeaderColumn = UsageColumnHeaderColumn + "else null end"
        ColumnVisibilityColumn = ColumnVisibilityColumn + "else '' end "
        UnitsRegColumn = UnitsRegColumn & "else '' end + ''"
        RowSortColumn = RowSortColumn + "else null end"
        UnitsGHGColumn = UnitsGHGColumn + "else null end"

        'put the report together 
        reportgenericemissionsinsertstring = "INSERT INTO rptReportGenericEmissions " &
                                             "(SummaryType,SectionHeader,RowDescription,DescriptionColumnHeader,DescriptionColumnSubHeader,UsageColumnHeader,ColumnVisibility,RowUsage,UnitsUsage,UnitsReg,UnitsGHG,FilteringInfo" &
                                             insertchemstring & ") " &
                                             "SELECT " & SummaryTypeColumn & "," & SectionheaderColumn & "," & UsageColumnHeaderColumn & "," & DescriptionColumnStr & "," & DescriptionColumnSubHeaderColumn & "," & FilteringColumn & "," & UnitsGHGColumn & "," & ColumnVisibilityColumn & "," & UnitsRegColumn & "," & UnitsUsageColumnStr & "," & UnitsRegColumnStr & "," & RowSortColumn & chemliststring &
                                             " FROM clcEmissionsDetail " &
                                             insideselectstringpostfix &
                                             " GROUP BY " & GroupBySummaryTypeColumn & SectionheaderColumn & "," & UsageColumnHeaderColumn & "," & DescriptionColumnStr & "," & DescriptionColumnSubHeaderColumn & "," & FilteringColumn & "," & UnitsGHGColumn & "," & ColumnVisibilityColumn & "," & UnitsRegColumn & "," & UnitsUsageColumnStr & "," & UnitsRegColumnStr & "," & RowSortColumn

        ' The statement above uses the same positional column pairing and full-expression GROUP BY
        ' as GetReportEmissionsQueryStringPart1. Its FROM clause has no join, so every column
        ' referenced above, such as LandUseSubType, EnergyUseType, AcresBegin or
        ' BroadSpeciesClass, has to exist on clcEmissionsDetail.
        Return reportgenericemissionsinsertstring
    End Function

End Class
