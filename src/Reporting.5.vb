' Builds the text of INSERT…SELECT statements that copy grouped rows from clcEmissionsDetail into
' rptReportGenericEmissions, one statement per report section: off-road equipment mitigation, the
' construction mitigation summary and the operational percent reduction summary. Each function
' keeps a set of parallel SQL CASE strings, one per output column, adds the same WHEN condition to
' every one of them for each kind of row, closes them all with an ELSE, and then places those
' strings both in the SELECT list and in the GROUP BY. The caller's chemliststring and
' insertchemstring are spliced into that statement. The functions only return the SQL; nothing
' here runs it.
Imports System.Data.SqlServerCe

Partial Public Class Reporting

#Region "Add Mitigation Values"

    ''' <summary>
    ''' Returns one INSERT…SELECT for SubModuleID 5 annual rows. There is a single WHEN branch, and
    ''' it matches every row the WHERE clause keeps, so the ELSE arms of these CASE expressions are
    ''' never reached here.
    ''' </summary>
    Friend Function GetOffRoadEquipmentMitigation(ByVal chemliststring As String, ByVal insertchemstring As String) As String
        ' ReportNumber is written as a bare literal into the SummaryType position. SQLGroup is an
        ' empty prefix that is put in front of the GROUP BY expressions.
        Dim ReportNumber As String = "1"
        Dim SQLGroup As String = ""
        Dim CaseDescription As String
        Dim CaseDescriptionColumnHeader As String
        Dim CaseDescriptionSubColumnHeader As String
        Dim CaseUsageColumnHeader As String
        Dim ReportCommand As String
        Dim CaseUsage As String
        Dim CaseFlags As String
        Dim CaseColumnVisibility As String
        Dim ReportFilterCommand As String
        Dim ReportSQL As String
        Dim RowOrder As Long
        Dim SqlSelect As String
        Dim CaseUnitsUsage As String
        Dim CaseUnitsReg As String
        Dim CaseUnitsGHG As String
        ReportSQL = ""
        ' Each of these strings starts as an open "case " and only becomes valid SQL once WHEN
        ' branches and the closing "else … end" have been appended below; assembling the statement
        ' earlier would give broken SQL.
        CaseDescription = "case "
        CaseDescriptionColumnHeader = "case "
        CaseDescriptionSubColumnHeader = "case "
        CaseUsageColumnHeader = "case "
        CaseUsage = "case "
        CaseFlags = "case "
        ReportCommand = "case "
        CaseColumnVisibility = "case "
        ' Season 'W' or 'S' gives 'lb/day'. Otherwise SubModuleID 23 or 24 gives 'tons', and
        ' anything else gives 'tons/yr'. Under this function's filter (SubModuleID 5, Season 'A'),
        ' the result is always 'tons/yr', and CaseUnitsReg is always 'MT/yr'.
        CaseUnitsUsage = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'tons' else 'tons/yr' end end "
        CaseUnitsReg = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'MT' else 'MT/yr' end end "
        CaseUnitsGHG = "case "
        ' Only annual rows ('A') reach the SELECT. Because of this, the season character inside
        ' the FilteringInfo code is always 'A' for this statement.
        ReportFilterCommand = "where (SubModuleID = 5) and (Season = 'A') "

        ' RowOrder is turned into the leading three-character sort key of FilteringInfo in the
        ' ReportCommand expression below.
        RowOrder = 133
        SqlSelect = "when SubModuleID = 5 then "
        CaseDescription = CaseDescription & SqlSelect & "'OffRoad Equipment Mitigation'"
        ' Produces "Mitigated Construction " only when MitigationFlag is exactly 'M'. A null,
        ' lowercase or other flag fails the comparison and yields "Unmitigated Construction ".
        CaseDescriptionColumnHeader = CaseDescriptionColumnHeader & SqlSelect & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated Construction ' "
        CaseDescriptionSubColumnHeader = CaseDescriptionSubColumnHeader & SqlSelect & "'Equipment Type' "
        CaseUsage = CaseUsage & SqlSelect & "coalesce(EquipmentType,'') "
        CaseUsageColumnHeader = CaseUsageColumnHeader & SqlSelect & "'' "
        CaseFlags = CaseFlags & SqlSelect & "'' "
        CaseUnitsGHG = CaseUnitsGHG & SqlSelect & "'' "
        ' The SQL expression produced by ConvertChemsToFieldVisibility for "ALL" has the character
        ' '0' concatenated to its end in SQL. The operational energy, water and waste rows append
        ' '1' instead.
        CaseColumnVisibility = CaseColumnVisibility & SqlSelect & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        ' Zero-pads RowOrder to three digits and keeps the last three. For 133: '00133' has length
        ' 5, so substring from position 3 for 3 characters gives '133'. Then the first character
        ' of Season is added, with a trailing space so a null or empty Season still adds one
        ' character. Last comes the upper-cased first character of MitigationFlag, padded the same
        ' way. Season 'A' with flag 'm' gives '133AM'. A RowOrder above 999 would keep only its
        ' last three digits.
        ReportCommand = ReportCommand & SqlSelect & "substring('00" & RowOrder & "',len('00" & RowOrder & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "
        ' Closing every CASE with ELSE lets rows that match no WHEN branch produce null here.
        ' CaseFlags and CaseUnitsGHG produce '' instead.
        CaseDescription = CaseDescription & "else null end"
        CaseDescriptionColumnHeader = CaseDescriptionColumnHeader & "else null end"
        CaseDescriptionSubColumnHeader = CaseDescriptionSubColumnHeader & "else null end"
        CaseUsageColumnHeader = CaseUsageColumnHeader & "else null end"
        CaseUsage = CaseUsage & "else null end"
        CaseFlags = CaseFlags & "else '' end "
        CaseUnitsGHG = CaseUnitsGHG & "else '' end + ''"
        ReportCommand = ReportCommand & "else null end"
        CaseColumnVisibility = CaseColumnVisibility & "else null end"
        ' Values are matched to the insert columns by position, not by name. So CaseUsage fills
        ' RowDescription, CaseFlags fills RowUsage, CaseUnitsGHG fills UnitsUsage, CaseUnitsUsage
        ' fills UnitsReg, CaseUnitsReg fills UnitsGHG and ReportCommand fills FilteringInfo. No
        ' comma is inserted before insertchemstring or chemliststring, so each must begin with its
        ' own comma and list matching columns in the same order. Every other SELECT expression is
        ' repeated in GROUP BY, so under SQL grouping rules anything in chemliststring must be an
        ' aggregate or constant.
        ReportSQL = "INSERT INTO rptReportGenericEmissions (SummaryType,SectionHeader,RowDescription,DescriptionColumnHeader,DescriptionColumnSubHeader,UsageColumnHeader,ColumnVisibility,RowUsage,UnitsUsage,UnitsReg,UnitsGHG,FilteringInfo" & insertchemstring & ") SELECT " & ReportNumber & "," & CaseDescription & "," & CaseUsage & "," & CaseDescriptionColumnHeader & "," & CaseDescriptionSubColumnHeader & "," & CaseUsageColumnHeader & "," & CaseColumnVisibility & "," & CaseFlags & "," & CaseUnitsGHG & "," & CaseUnitsUsage & "," & CaseUnitsReg & "," & ReportCommand & chemliststring & " FROM clcEmissionsDetail " & ReportFilterCommand & " GROUP BY " & SQLGroup & CaseDescription & "," & CaseUsage & "," & CaseDescriptionColumnHeader & "," & CaseDescriptionSubColumnHeader & "," & CaseUsageColumnHeader & "," & CaseColumnVisibility & "," & CaseFlags & "," & CaseUnitsGHG & "," & CaseUnitsUsage & "," & CaseUnitsReg & "," & ReportCommand
        Return ReportSQL
    End Function
#End Region

    ''' <summary>
    ''' Returns one INSERT…SELECT covering SubModuleID 4 through 11 annual rows. All of them fall
    ''' into one WHEN branch whose header and sub-header CASEs split the rows by SubModuleID, and
    ''' each construction phase name becomes its own row.
    ''' </summary>
    Friend Function GetConstructionMitigationSummary(ByVal chemliststring As String, ByVal insertchemstring As String) As String
        Dim ReportNumber As String = "1"
        Dim SQLGroup As String = ""
        Dim CaseDescription As String
        Dim CaseDescriptionColumnHeader As String
        Dim CaseDescriptionSubColumnHeader As String
        Dim CaseUsageColumnHeader As String
        Dim ReportCommand As String
        Dim CaseUsage As String
        Dim CaseFlags As String
        Dim CaseColumnVisibility As String
        Dim ReportFilterCommand As String
        Dim ReportSQL As String
        Dim RowOrder As Long
        Dim SqlSelect As String
        Dim CaseUnitsUsage As String
        Dim CaseUnitsReg As String
        Dim CaseUnitsGHG As String
        ReportSQL = ""
        CaseDescription = "case "
        CaseDescriptionColumnHeader = "case "
        CaseDescriptionSubColumnHeader = "case "
        CaseUsageColumnHeader = "case "
        CaseFlags = "case "
        CaseUsage = "case "
        ReportCommand = "case "
        CaseColumnVisibility = "case "
        CaseUnitsUsage = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'tons' else 'tons/yr' end end "
        CaseUnitsReg = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'MT' else 'MT/yr' end end "
        CaseUnitsGHG = "case "
        ' The WHERE range equals the single WHEN range below, so every row that is kept takes that
        ' branch.
        ReportFilterCommand = "where (SubModuleID between 4 and 11) and (Season = 'A') "

        ' RowOrder 144 becomes the FilteringInfo prefix '144' through the same padding expression
        ' used in the other functions.
        RowOrder = 144
        SqlSelect = "when SubModuleID between 4 and 11 then "
        CaseDescription = CaseDescription & SqlSelect & "'Construction Mitigation Summary' "
        ' Prefixes "Mitigated"/"Unmitigated" as in the off-road header, then adds 'Off-Site' for
        ' SubModuleID 6 or 7 and 'On-Site' for every other ID in 4–11. SubModuleID 6 with flag 'M'
        ' gives "Mitigated Construction Off-Site".
        CaseDescriptionColumnHeader = CaseDescriptionColumnHeader & SqlSelect & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated Construction '+case when SubModuleID between 6 and 7 then 'Off-Site' else 'On-Site' end "
        ' Inner WHENs are checked in order: 5 gives 'Off-Road', 8–9 give 'Fugitive Dust', 10 gives
        ' 'Archit. Coating', 11 gives 'Paving'. The remaining IDs 4, 6 and 7 show TripType, or ''
        ' when TripType is null.
        CaseDescriptionSubColumnHeader = CaseDescriptionSubColumnHeader & SqlSelect & "case when SubModuleID=5 then 'Off-Road' when SubModuleID between 8 and 9 then 'Fugitive Dust' when SubModuleID=10 then 'Archit. Coating' when SubModuleID=11 then 'Paving' else coalesce(TripType,'') end  "
        ' The column is qualified with the table name because the join below brings in a second
        ' PhaseName column, and an unqualified reference would be ambiguous.
        CaseUsage = CaseUsage & SqlSelect & "clcEmissionsDetail.PhaseName "
        CaseUsageColumnHeader = CaseUsageColumnHeader & SqlSelect & "'' "
        CaseFlags = CaseFlags & SqlSelect & "'' "
        CaseUnitsGHG = CaseUnitsGHG & SqlSelect & "'' "
        CaseColumnVisibility = CaseColumnVisibility & SqlSelect & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        ReportCommand = ReportCommand & SqlSelect & "substring('00" & RowOrder & "',len('00" & RowOrder & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "
        CaseDescription = CaseDescription & "else null end"
        CaseDescriptionColumnHeader = CaseDescriptionColumnHeader & "else null end"
        CaseDescriptionSubColumnHeader = CaseDescriptionSubColumnHeader & "else null end"
        CaseUsageColumnHeader = CaseUsageColumnHeader & "else null end"
        CaseUsage = CaseUsage & "else null end"
        CaseFlags = CaseFlags & "else '' end "
        CaseUnitsGHG = CaseUnitsGHG & "else '' end + ''"
        ReportCommand = ReportCommand & "else null end"
        CaseColumnVisibility = CaseColumnVisibility & "else null end"
        ' The left join keeps detail rows that have no matching construction phase. A PhaseName
        ' that matches several tblConstructionPhase rows repeats the detail row once per match
        ' before grouping, which affects any aggregate in chemliststring.
        ReportSQL = "INSERT INTO rptReportGenericEmissions (SummaryType,SectionHeader,RowDescription,DescriptionColumnHeader,DescriptionColumnSubHeader,UsageColumnHeader,ColumnVisibility,RowUsage,UnitsUsage,UnitsReg,UnitsGHG,FilteringInfo" & insertchemstring & ") SELECT " & ReportNumber & "," & CaseDescription & "," & CaseUsage & "," & CaseDescriptionColumnHeader & "," & CaseDescriptionSubColumnHeader & "," & CaseUsageColumnHeader & "," & CaseColumnVisibility & "," & CaseFlags & "," & CaseUnitsGHG & "," & CaseUnitsUsage & "," & CaseUnitsReg & "," & ReportCommand & chemliststring & " FROM clcEmissionsDetail left join tblConstructionPhase on clcEmissionsDetail.PhaseName=tblConstructionPhase.PhaseName " & ReportFilterCommand & " GROUP BY " & SQLGroup & CaseDescription & "," & CaseUsage & "," & CaseDescriptionColumnHeader & "," & CaseDescriptionSubColumnHeader & "," & CaseUsageColumnHeader & "," & CaseColumnVisibility & "," & CaseFlags & "," & CaseUnitsGHG & "," & CaseUnitsUsage & "," & CaseUnitsReg & "," & ReportCommand
        Return ReportSQL
    End Function

    ''' <summary>
    ''' Returns one INSERT…SELECT for SubModuleID 12 through 22 annual rows. Each category of row
    ''' has its own WHEN branch, and SQL CASE uses the first branch that matches, so the order of
    ''' the blocks below decides which label a row receives.
    ''' </summary>
    Friend Function GetOperationalSummary(ByVal chemliststring As String, ByVal insertchemstring As String) As String
        Dim ReportNumber As String = "1"
        Dim SQLGroup As String = ""
        Dim CaseDescription As String
        Dim CaseDescriptionColumnHeader As String
        Dim CaseDescriptionSubColumnHeader As String
        Dim CaseUsageColumnHeader As String
        Dim ReportCommand As String
        Dim CaseUsage As String
        Dim CaseFlags As String
        Dim CaseColumnVisibility As String
        Dim ReportFilterCommand As String
        Dim ReportSQL As String
        Dim RowOrder As Long
        Dim SqlSelect As String
        Dim CaseUnitsUsage As String
        Dim CaseUnitsReg As String
        Dim CaseUnitsGHG As String
        ReportSQL = ""
        CaseDescription = "case "
        CaseDescriptionColumnHeader = "case "
        CaseDescriptionSubColumnHeader = "case "
        CaseUsageColumnHeader = "case "
        CaseFlags = "case "
        CaseUsage = "case "
        ReportCommand = "case "
        CaseColumnVisibility = "case "
        CaseUnitsUsage = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'tons' else 'tons/yr' end end "
        CaseUnitsReg = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'MT' else 'MT/yr' end end "
        CaseUnitsGHG = "case "
        ' The filter spans 12–22, and the WHEN branches below together cover every ID in that
        ' range. SubModuleID 20 and 21 are matched only under the extra conditions in their
        ' branches.
        ReportFilterCommand = "where (SubModuleID between 12 and 22) and (Season = 'A') "

        RowOrder = 155
        ' Mobile rows cover SubModuleID 12–14 and have no usage value. They are the only rows in
        ' this function with an empty sub-header.
        SqlSelect = "when SubModuleID between 12 and 14 then "
        CaseDescription = CaseDescription & SqlSelect & "'Operational Percent Reduction Summary' "
        CaseDescriptionColumnHeader = CaseDescriptionColumnHeader & SqlSelect & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        CaseDescriptionSubColumnHeader = CaseDescriptionSubColumnHeader & SqlSelect & "'' "
        CaseUsage = CaseUsage & SqlSelect & "'Mobile' "
        CaseUsageColumnHeader = CaseUsageColumnHeader & SqlSelect & "'' "
        CaseFlags = CaseFlags & SqlSelect & "'' "
        CaseUnitsGHG = CaseUnitsGHG & SqlSelect & "'' "
        CaseColumnVisibility = CaseColumnVisibility & SqlSelect & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        ReportCommand = ReportCommand & SqlSelect & "substring('00" & RowOrder & "',len('00" & RowOrder & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        RowOrder = 156
        ' Only natural-gas energy rows take this branch. A SubModuleID 20 row whose EnergyUseType
        ' is neither 'NaturalGas' nor 'Electricity' matches no WHEN, gets nulls (or '') from every
        ' CASE, and is still inserted as its own grouped row.
        SqlSelect = "when (SubModuleID between 20 and 20) and (coalesce(EnergyUseType,'')= 'NaturalGas') then "
        CaseDescription = CaseDescription & SqlSelect & "'Operational Percent Reduction Summary' "
        CaseDescriptionColumnHeader = CaseDescriptionColumnHeader & SqlSelect & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        CaseDescriptionSubColumnHeader = CaseDescriptionSubColumnHeader & SqlSelect & "'Land Use' "
        CaseUsage = CaseUsage & SqlSelect & "'Energy Natural Gas' "
        CaseUsageColumnHeader = CaseUsageColumnHeader & SqlSelect & "coalesce(EnergyUseType,'')+' Use' "
        ' Inside this branch EnergyUseType is 'NaturalGas', so the inner test always takes its
        ' ELSE. The usage is NaturalGasUse cast to text, and the matching unit on the next line is
        ' 'kBTU/yr'.
        CaseFlags = CaseFlags & SqlSelect & "case when coalesce(EnergyUseType,'')='Electricity' then cast(ElectricityUse as nvarchar) else cast(NaturalGasUse as nvarchar) end "
        CaseUnitsGHG = CaseUnitsGHG & SqlSelect & "case when coalesce(EnergyUseType,'')='Electricity' then 'kWh/yr' else 'kBTU/yr' end "
        ' For natural-gas rows this resolves to the "ALL" visibility. The '1' suffix marks rows
        ' that carry a usage value, unlike the '0' rows.
        CaseColumnVisibility = CaseColumnVisibility & SqlSelect & "case when coalesce(EnergyUseType,'')='Electricity' then " & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & " else " & ConvertChemsToFieldVisibility("ALL") & " end + '1' "
        ReportCommand = ReportCommand & SqlSelect & "substring('00" & RowOrder & "',len('00" & RowOrder & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        RowOrder = 157
        ' Electricity rows reuse the same inner CASEs. Here the 'Electricity' test is always true,
        ' so they take ElectricityUse, 'kWh/yr' and the "CO2,CH4,N2O,CO2E" visibility.
        SqlSelect = "when (SubModuleID between 20 and 20) and (coalesce(EnergyUseType,'')= 'Electricity') then "
        CaseDescription = CaseDescription & SqlSelect & "'Operational Percent Reduction Summary' "
        CaseDescriptionColumnHeader = CaseDescriptionColumnHeader & SqlSelect & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        CaseDescriptionSubColumnHeader = CaseDescriptionSubColumnHeader & SqlSelect & "'Land Use' "
        CaseUsage = CaseUsage & SqlSelect & "'Energy Electricity' "
        CaseUsageColumnHeader = CaseUsageColumnHeader & SqlSelect & "coalesce(EnergyUseType,'')+' Use' "
        CaseFlags = CaseFlags & SqlSelect & "case when coalesce(EnergyUseType,'')='Electricity' then cast(ElectricityUse as nvarchar) else cast(NaturalGasUse as nvarchar) end "
        CaseUnitsGHG = CaseUnitsGHG & SqlSelect & "case when coalesce(EnergyUseType,'')='Electricity' then 'kWh/yr' else 'kBTU/yr' end "
        CaseColumnVisibility = CaseColumnVisibility & SqlSelect & "case when coalesce(EnergyUseType,'')='Electricity' then " & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & " else " & ConvertChemsToFieldVisibility("ALL") & " end + '1' "
        ReportCommand = ReportCommand & SqlSelect & "substring('00" & RowOrder & "',len('00" & RowOrder & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        RowOrder = 158
        ' Both SubModuleID 15 and 16 map to the single 'Hearth' row with RowOrder 158, so their
        ' rows group together when their other grouped values are equal.
        SqlSelect = "when (SubModuleID = 15) or (SubModuleID = 16) then "
        CaseDescription = CaseDescription & SqlSelect & "'Operational Percent Reduction Summary' "
        CaseDescriptionColumnHeader = CaseDescriptionColumnHeader & SqlSelect & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        CaseDescriptionSubColumnHeader = CaseDescriptionSubColumnHeader & SqlSelect & "'SubCategory' "
        CaseUsage = CaseUsage & SqlSelect & "'Hearth' "
        CaseUsageColumnHeader = CaseUsageColumnHeader & SqlSelect & "'' "
        CaseFlags = CaseFlags & SqlSelect & "'' "
        CaseUnitsGHG = CaseUnitsGHG & SqlSelect & "'' "
        CaseColumnVisibility = CaseColumnVisibility & SqlSelect & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        ReportCommand = ReportCommand & SqlSelect & "substring('00" & RowOrder & "',len('00" & RowOrder & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        RowOrder = 159
        SqlSelect = "when SubModuleID = 17 then "
        CaseDescription = CaseDescription & SqlSelect & "'Operational Percent Reduction Summary' "
        CaseDescriptionColumnHeader = CaseDescriptionColumnHeader & SqlSelect & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        CaseDescriptionSubColumnHeader = CaseDescriptionSubColumnHeader & SqlSelect & "'SubCategory' "
        CaseUsage = CaseUsage & SqlSelect & "'Consumer Products' "
        CaseUsageColumnHeader = CaseUsageColumnHeader & SqlSelect & "'' "
        CaseFlags = CaseFlags & SqlSelect & "'' "
        CaseUnitsGHG = CaseUnitsGHG & SqlSelect & "'' "
        CaseColumnVisibility = CaseColumnVisibility & SqlSelect & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        ReportCommand = ReportCommand & SqlSelect & "substring('00" & RowOrder & "',len('00" & RowOrder & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        ' RowOrder jumps from 159 to 190. Only the three-digit value matters for the FilteringInfo
        ' prefix, so the gap changes nothing in the SQL itself.
        RowOrder = 190
        SqlSelect = "when SubModuleID = 18 then "
        CaseDescription = CaseDescription & SqlSelect & "'Operational Percent Reduction Summary' "
        CaseDescriptionColumnHeader = CaseDescriptionColumnHeader & SqlSelect & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        CaseDescriptionSubColumnHeader = CaseDescriptionSubColumnHeader & SqlSelect & "'SubCategory' "
        CaseUsage = CaseUsage & SqlSelect & "'Architectural Coating' "
        CaseUsageColumnHeader = CaseUsageColumnHeader & SqlSelect & "'' "
        CaseFlags = CaseFlags & SqlSelect & "'' "
        CaseUnitsGHG = CaseUnitsGHG & SqlSelect & "'' "
        CaseColumnVisibility = CaseColumnVisibility & SqlSelect & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        ReportCommand = ReportCommand & SqlSelect & "substring('00" & RowOrder & "',len('00" & RowOrder & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        RowOrder = 191
        SqlSelect = "when SubModuleID = 19 then "
        CaseDescription = CaseDescription & SqlSelect & "'Operational Percent Reduction Summary' "
        CaseDescriptionColumnHeader = CaseDescriptionColumnHeader & SqlSelect & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        CaseDescriptionSubColumnHeader = CaseDescriptionSubColumnHeader & SqlSelect & "'SubCategory' "
        ' The text written into RowDescription is this literal exactly as spelled.
        CaseUsage = CaseUsage & SqlSelect & "'Lanscaping' "
        CaseUsageColumnHeader = CaseUsageColumnHeader & SqlSelect & "'' "
        CaseFlags = CaseFlags & SqlSelect & "'' "
        CaseUnitsGHG = CaseUnitsGHG & SqlSelect & "'' "
        CaseColumnVisibility = CaseColumnVisibility & SqlSelect & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        ReportCommand = ReportCommand & SqlSelect & "substring('00" & RowOrder & "',len('00" & RowOrder & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        RowOrder = 192
        ' Indoor water is tested before outdoor water. A SubModuleID 21 row with both
        ' IndoorWaterUse and OutdoorWaterUse present takes only this branch, so its outdoor value
        ' is not reported. A row with both null matches no branch.
        SqlSelect = "when (SubModuleID between 21 and 21) and (IndoorWaterUse is not null) then "
        CaseDescription = CaseDescription & SqlSelect & "'Operational Percent Reduction Summary' "
        CaseDescriptionColumnHeader = CaseDescriptionColumnHeader & SqlSelect & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        CaseDescriptionSubColumnHeader = CaseDescriptionSubColumnHeader & SqlSelect & "'Land Use' "
        CaseUsage = CaseUsage & SqlSelect & "'Water Indoor' "
        CaseUsageColumnHeader = CaseUsageColumnHeader & SqlSelect & "'Indoor/Outdoor Use' "
        ' Divides the indoor volume by 1,000,000 before casting to text, and the next line labels
        ' the value 'Mgal'. The coalesce turns a null result into ''.
        CaseFlags = CaseFlags & SqlSelect & "coalesce(cast(IndoorWaterUse/1000000 as nvarchar),'') "
        CaseUnitsGHG = CaseUnitsGHG & SqlSelect & "'Mgal' "
        CaseColumnVisibility = CaseColumnVisibility & SqlSelect & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & "+'1' "
        ReportCommand = ReportCommand & SqlSelect & "substring('00" & RowOrder & "',len('00" & RowOrder & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        RowOrder = 193
        SqlSelect = "when (SubModuleID between 21 and 21) and (OutdoorWaterUse is not null) then "
        CaseDescription = CaseDescription & SqlSelect & "'Operational Percent Reduction Summary' "
        CaseDescriptionColumnHeader = CaseDescriptionColumnHeader & SqlSelect & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        CaseDescriptionSubColumnHeader = CaseDescriptionSubColumnHeader & SqlSelect & "'Land Use' "
        CaseUsage = CaseUsage & SqlSelect & "'Water Outdoor' "
        CaseUsageColumnHeader = CaseUsageColumnHeader & SqlSelect & "'Indoor/Outdoor Use' "
        ' Same scaling as the indoor branch. A row reaches this branch only when IndoorWaterUse is
        ' null and OutdoorWaterUse is not.
        CaseFlags = CaseFlags & SqlSelect & "coalesce(cast(OutdoorWaterUse/1000000 as nvarchar),'') "
        CaseUnitsGHG = CaseUnitsGHG & SqlSelect & "'Mgal' "
        CaseColumnVisibility = CaseColumnVisibility & SqlSelect & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & "+'1' "
        ReportCommand = ReportCommand & SqlSelect & "substring('00" & RowOrder & "',len('00" & RowOrder & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        RowOrder = 194
        SqlSelect = "when SubModuleID between 22 and 22 then "
        CaseDescription = CaseDescription & SqlSelect & "'Operational Percent Reduction Summary' "
        CaseDescriptionColumnHeader = CaseDescriptionColumnHeader & SqlSelect & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        CaseDescriptionSubColumnHeader = CaseDescriptionSubColumnHeader & SqlSelect & "'Land Use' "
        CaseUsage = CaseUsage & SqlSelect & "'Solid Waste' "
        CaseUsageColumnHeader = CaseUsageColumnHeader & SqlSelect & "'Waste Disposed' "
        ' SolidWasteGenerationRate is cast to text with no coalesce, so a null rate leaves
        ' RowUsage null for this row instead of ''.
        CaseFlags = CaseFlags & SqlSelect & "cast(SolidWasteGenerationRate as nvarchar) "
        CaseUnitsGHG = CaseUnitsGHG & SqlSelect & "'tons' "
        CaseColumnVisibility = CaseColumnVisibility & SqlSelect & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & "+'1' "
        ReportCommand = ReportCommand & SqlSelect & "substring('00" & RowOrder & "',len('00" & RowOrder & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        ' Rows kept by the WHERE clause but matched by no WHEN (the SubModuleID 20 and 21 cases
        ' noted above) get null in the text columns and '' in CaseFlags and CaseUnitsGHG.
        CaseDescription = CaseDescription & "else null end"
        CaseDescriptionColumnHeader = CaseDescriptionColumnHeader & "else null end"
        CaseDescriptionSubColumnHeader = CaseDescriptionSubColumnHeader & "else null end"
        CaseUsageColumnHeader = CaseUsageColumnHeader & "else null end"
        CaseUsage = CaseUsage & "else null end"
        CaseFlags = CaseFlags & "else '' end "
        CaseUnitsGHG = CaseUnitsGHG & "else '' end + ''"
        ReportCommand = ReportCommand & "else null end"
        CaseColumnVisibility = CaseColumnVisibility & "else null end"
        ' Same statement shape as the other two functions: positional column mapping, caller
        ' strings that start with a comma, and the CASE expressions repeated in GROUP BY. It reads
        ' from clcEmissionsDetail alone, without the phase join.
        ReportSQL = "INSERT INTO rptReportGenericEmissions (SummaryType,SectionHeader,RowDescription,DescriptionColumnHeader,DescriptionColumnSubHeader,UsageColumnHeader,ColumnVisibility,RowUsage,UnitsUsage,UnitsReg,UnitsGHG,FilteringInfo" & insertchemstring & ") SELECT " & ReportNumber & "," & CaseDescription & "," & CaseUsage & "," & CaseDescriptionColumnHeader & "," & CaseDescriptionSubColumnHeader & "," & CaseUsageColumnHeader & "," & CaseColumnVisibility & "," & CaseFlags & "," & CaseUnitsGHG & "," & CaseUnitsUsage & "," & CaseUnitsReg & "," & ReportCommand & chemliststring & " FROM clcEmissionsDetail " & ReportFilterCommand & " GROUP BY " & SQLGroup & CaseDescription & "," & CaseUsage & "," & CaseDescriptionColumnHeader & "," & CaseDescriptionSubColumnHeader & "," & CaseUsageColumnHeader & "," & CaseColumnVisibility & "," & CaseFlags & "," & CaseUnitsGHG & "," & CaseUnitsUsage & "," & CaseUnitsReg & "," & ReportCommand
        Return ReportSQL
    End Function

End Class
