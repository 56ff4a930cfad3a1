Partial Public Class Reporting

    ''' <summary>
    ''' Rebuilds the three summary tables from rptReportGenericEmissions: rptAnnualGHGSub,
    ''' rptPeakDailySub and rptPeakDailyConstSub. Each table is emptied before it is filled, so
    ''' running this again replaces the previous rows instead of adding to them. Only
    ''' rptReportGenericEmissions and tblConstructionPhase are read.
    ''' </summary>
    Friend Sub LoadAllSummaryReportTables()

        ' Every query reuses this one table. Each loop over its rows reads whatever the most
        ' recent RunQuery left in it, so a query cannot be moved between a select and the loop
        ' that reads it.
        Dim mydt As New DataTable
        ' Holds the pollutant column names that drive every generated pollutant column in the
        ' per-activity, season-total and construction selects. Rows are read back by alias name,
        ' so the order of this list changes only the column order in the SQL text. It does not
        ' change which value reaches which report property.
        Dim ghgs As List(Of String)
        ' The single construction peak entry. It is filled only after the summer-or-winter maximum
        ' has been taken for every phase entry, and it becomes the last row written to
        ' rptPeakDailyConstSub because it is appended after all phase entries.
        Dim ghgreport As Report.ConstReport
        ' Output entries for rptPeakDailyConstSub. These entries never receive row values
        ' directly. After the maximum step each matched entry holds, per pollutant, the larger of
        ' its summer and winter sums together with that season's letter, and each entry is then
        ' written as one insert.
        Dim ghgreportlist As List(Of Report.ConstReport)
        ' The operational peak total row. Its values come from the four whole-section season
        ' totals, not from the per-activity entries in operationreportlist. It joins that list
        ' only after the maximum step has finished, so the maximum step never pairs it with
        ' anything.
        Dim operationreport As Report.OperationReport
        ' Output entries for rptPeakDailySub, keyed on Year, Activity and Location. The
        ' accumulation loops write only to the two seasonal lists, so every pollutant value an
        ' entry holds at insert time was copied in by the maximum step or, for the peak row, by
        ' the total comparison.
        Dim operationreportlist As List(Of Report.OperationReport)
        ' Activity names handed to AddMissingOperationalToGenericEmissions. That call runs before
        ' any query reads rptReportGenericEmissions.
        Dim offroad_stationary As List(Of String)
        Dim onsite As String
        ' Label for mitigated rows. The operational select and the construction select both write
        ' this text into their Mitigation column, and both accumulation loops compare against it
        ' with Equals.
        Dim mitigatedString As String
        Dim unMitigatedString As String
        ' One loop variable shared by all the loops that build pollutant columns. Each loop starts
        ' again from the first name, so the value a previous loop left behind is never read.
        Dim g As String
        Dim offsite As String
        Dim summerString As String
        Dim winterString As String
        ' Winter sums per operational key. An entry here receives only rows whose Season is the
        ' winter letter, so every label written into it is that letter.
        Dim winterMaxGHG As List(Of Report.OperationReport)
        ' Summer sums per operational key. It is filled by the same rows and the same key as the
        ' winter list, and only rows with the summer letter add into it.
        Dim summerMaxGHG As List(Of Report.OperationReport)
        ' Summer sums per construction phase and year. An entry is matched on Year and Phase only.
        Dim summerConstMaxGHG As List(Of Report.ConstReport)
        ' Winter sums per construction phase and year. The construction maximum step compares it
        ' against the summer list entry by entry.
        Dim winterConstMaxGHG As List(Of Report.ConstReport)
        ' Kept as an Integer so it can be joined straight into the SQL text as a bare number. It
        ' is also used as the year for both season totals and for the operational peak row.
        Dim operationalYear As Integer


        ' This one year is given to every operational row and to the operational peak row,
        ' whatever year the source rows carry.
        operationalYear = queries.GetOperationalYear

        ' Built before any query runs because it is the only input to the call that may add rows
        ' to rptReportGenericEmissions before the reads.
        offroad_stationary = New List(Of String)
        offroad_stationary.Add("Offroad")
        offroad_stationary.Add("Stationary")
        ' This runs before the first read of rptReportGenericEmissions, so whatever it writes
        ' there is seen by every query below.
        AddMissingOperationalToGenericEmissions(offroad_stationary)

        'Pull Operational Values
        Dim query As String = "delete from rptAnnualGHGSub"
        ' The table is emptied first because the inserts below only append. Without this, a second
        ' run would leave two sets of annual rows.
        queries.RunQuery(query, mydt)


        ' INSERT ... SELECT fills the target columns by position, not by the aliases in the select
        ' list. The twelve columns listed here must stay in the same order as the twelve values
        ' selected below: three labels, the year, then the eight pollutant sums alternating
        ' mitigated and unmitigated.
        query = "Insert into rptAnnualGHGSub (SectionHeader,SectionDescription,GHG_Activity,Year,"
        ' The mitigated column of each pair is fed by code '22AM' and the unmitigated column by
        ' '22A'. Swapping the code in one CASE moves that pollutant's values into the other column
        ' without raising any error.
        query &= "Mit_CO2,UnMit_CO2,Mit_CH4,UnMit_CH4,Mit_N2O,UnMit_N2O,Mit_CO2e,UnMit_CO2e) "
        ' The year is written into the SQL as a bare number. It must stay an Integer so the text
        ' stays a valid literal.
        query &= "select 'Annual GHG', 'Annual GHG', 'Operational', " & operationalYear & ", "
        ' ELSE NULL keeps each column's Sum to rows with its own code, because Sum skips NULLs.
        ' For example, '22A' rows with CO2 10 and 5 plus a '22AM' row with CO2 12 give UnMit_CO2
        ' 15 and Mit_CO2 12. The aggregate has no GROUP BY, so it always inserts exactly one
        ' Operational row. When no row matches, every sum in that row is NULL.
        query &= " Sum(Case When FilteringInfo = '22AM' Then  CO2 " & "  Else null  End)As Mit_CO2,"
        query &= " Sum(Case When FilteringInfo = '22A' Then  CO2  " & "  Else null End) As UnMit_CO2,"
        query &= "Sum(Case When FilteringInfo = '22AM' Then CH4   " & " Else null End) As Mit_CH4,"
        query &= "Sum(Case When FilteringInfo = '22A' Then  CH4   " & " Else null End) As UnMit_CH4,"
        query &= "Sum(Case When FilteringInfo = '22AM' Then  N2O   " & " Else null End) As Mit_N2O,"
        query &= "Sum(Case When FilteringInfo = '22A' Then  N2O   " & " Else null End) As UnMit_N2O,"
        query &= "Sum(Case When FilteringInfo = '22AM' Then  CO2e   " & " Else null End) As Mit_CO2e,"
        ' The last CASE has no trailing comma, and the space before from keeps the select list
        ' apart from the from clause in the joined text.
        query &= "Sum(Case When FilteringInfo = '22A' Then  CO2e   " & " Else null End)   As UnMit_CO2e "
        query &= "from rptReportGenericEmissions "
        ' The header must equal this text under the database's collation. Rows from any other
        ' section are ignored even when their code is '22A' or '22AM'.
        query &= "where sectionheader = '2.2 Overall Operational' "
        ' Only annual-unit rows are summed. Daily rows in the same section are left out of this
        ' table and are read by the peak daily query instead.
        query &= "and (FilteringInfo = '22AM' or FilteringInfo = '22A') and UnitsGHG = 'MT/yr';"

        ' Nothing reads mydt after this insert. The next loop over mydt comes only after the peak
        ' daily select has replaced its contents.
        queries.RunQuery(query, mydt)

        ' Uses the same twelve-column list in the same positional order as the operational insert,
        ' so the construction rows line up under the same Mit_ and UnMit_ columns.
        query = "Insert into rptAnnualGHGSub (SectionHeader,SectionDescription,GHG_Activity,Year,"
        query &= "Mit_CO2,UnMit_CO2,Mit_CH4,UnMit_CH4,Mit_N2O,UnMit_N2O,Mit_CO2e,UnMit_CO2e) "
        ' Unlike the operational insert, this select groups. When no '21A' or '21AM' row in MT/yr
        ' exists, it returns no rows at all and no Construction row is inserted.
        query &= "Select  "
        query &= "'Annual GHG', 'Annual GHG', 'Construction',  "
        ' A NULL RowDescription casts to NULL, so those rows are grouped and stored under year
        ' 1900.
        query &= "Coalesce(Cast(a.RowDescription as int),1900) AS ConstYear, "
        ' In a group that holds only '21A' rows, every mit value is NULL and Sum returns NULL.
        ' That year's mitigated columns are then stored as NULL rather than 0.
        query &= "Sum(mit.CO2 ) as Mit_CO2, "
        query &= "Sum( unmit.CO2 ) as UnMit_CO2, "
        query &= "Sum( mit.CH4  ) as Mit_CH4, "
        query &= "Sum( unmit.CH4   ) as UnMit_CH4, "
        query &= "Sum( mit.N2O   ) as Mit_N2O, "
        query &= "Sum( unmit.N2O   ) as UnMit_N2O, "
        query &= "Sum( mit.CO2e ) as Mit_CO2e, "
        ' The unmitigated sums come only from the unmit alias, so a group that holds only '21AM'
        ' rows stores NULL in all four UnMit_ columns.
        query &= "Sum( unmit.CO2e ) as UnMit_CO2e "

        ' Alias a supplies the rows that are grouped and filtered. The mit and unmit aliases only
        ' contribute values, so a row's own pollutant numbers reach the sums only through its
        ' partner in one of those aliases.
        query &= "from rptReportGenericEmissions as a "

        ' The join repeats the code filter in its own condition. A rows with code '21A' therefore
        ' get NULL mitigated columns and add nothing to the Mit_ sums, and the same holds the
        ' other way round. Each A row joins every row that shares its header, code, units and
        ' RowDescription. The sums equal the source values only while each RowDescription has at
        ' most one row per code. With n such rows, each sum is multiplied by n.
        query &= "left join rptReportGenericEmissions as mit "
        query &= "on (a.sectionheader = mit.sectionheader  "
        query &= "and a.FilteringInfo = mit.filteringinfo  "
        ' This condition sits in the ON clause, not in the where clause. An a row that fails it is
        ' therefore kept with NULL mit columns instead of being dropped from the grouping.
        query &= "and mit.filteringinfo = '21AM'  "
        query &= "and a.UnitsGHG = mit.UnitsGHG  "
        ' Equality is not true when either RowDescription is NULL, so an a row with a NULL
        ' RowDescription never finds a partner in either alias. The 1900 row built from such rows
        ' therefore has NULL in all eight pollutant columns.
        query &= "and a.RowDescription = mit.RowDescription) "

        ' Each a row can find partners through only one of the two aliases. Its own code must
        ' equal the alias code, and that code is '21AM' for mit and '21A' for unmit.
        query &= "left join rptReportGenericEmissions as unmit "
        query &= "on (a.sectionheader = unmit.sectionheader  "
        query &= "and a.FilteringInfo = unmit.filteringinfo  "
        ' As with mit, the code test stays in the ON clause, so '21AM' rows of a are kept here
        ' with NULL unmit columns.
        query &= "and  unmit.filteringinfo = '21A'  "
        query &= "and a.UnitsGHG = unmit.UnitsGHG  "
        ' The same NULL rule applies here: an a row with NULL RowDescription gets NULL unmit
        ' values.
        query &= "and a.RowDescription = unmit.RowDescription) "

        ' Only the construction section is read. The where clause limits a, and the join
        ' conditions carry a's header over to both partner aliases.
        query &= "where a.sectionheader = '2.1 Overall Construction'  "
        ' The units of a are fixed to MT/yr here and the joins require equal units, so every
        ' partner row is MT/yr as well. Daily rows of this section never reach this table.
        query &= "and (a.FilteringInfo = '21AM' or a.FilteringInfo = '21A') and a.UnitsGHG = 'MT/yr' "
        ' Grouping on RowDescription gives one Construction row per distinct value. The cast below
        ' means each value must convert to int or the insert fails.
        query &= "group by a.RowDescription "

        ' After this insert rptAnnualGHGSub is complete. Nothing later in this method reads or
        ' writes that table, so the peak daily work below cannot change it.
        queries.RunQuery(query, mydt)
        ' These labels are both written into SQL results and compared against them in VB with
        ' Equals. Changing one of them changes both sides together. The construction query and the
        ' season totals also use the literals 'Off-Site' and "On-Site", so those must stay equal
        ' to these values.
        summerString = "S"
        ' Single letter written into the Season column by both the operational and construction
        ' selects. The winter lists copy it into every label they carry, and the peak comparisons
        ' write it directly.
        winterString = "W"


        ' Compared with each row's Mitigation value using String.Equals, which is ordinal and
        ' case-sensitive. The selects return exactly this text, so the match holds as long as both
        ' sides come from this one variable.
        mitigatedString = "Mitigated"
        ' Every code that is not classed as mitigated gets this label. The ElseIf branches that
        ' test for it therefore run for every remaining matched row.
        unMitigatedString = "Unmitigated"

        ' Only the Mobile activity receives this label in the operational select. The construction
        ' select writes the literal text 'Off-Site' on its own.
        offsite = "Off-Site"
        onsite = "On-Site"

        ' Each name is used in three places: as a column of rptReportGenericEmissions, as the
        ' alias read back with r("..."), and in the matching report property names. The three must
        ' stay identical. The names are put into the SQL unquoted, so each one must be a plain
        ' column name.
        ghgs = New List(Of String)
        ' There are eighteen names, one for each pair of Mit_ and UnMit_ properties accumulated
        ' below. Adding a name only adds a select column. The accumulation, maximum and total code
        ' names every property explicitly, so a new pollutant also needs its own lines in each of
        ' those places.
        ghgs.Add("PM10_FUG")
        ghgs.Add("PM10_EX")
        ghgs.Add("PM10")
        ghgs.Add("PM25_FUG")
        ghgs.Add("PM25_EX")
        ' PM2_5 is used as it stands here, while the two fine-particle parts use the PM25_ form.
        ' Each name must match its source column exactly.
        ghgs.Add("PM2_5")
        ghgs.Add("SO2")
        ghgs.Add("NOX")
        ghgs.Add("PB")
        ghgs.Add("ROG")
        ghgs.Add("TOG")
        ghgs.Add("CO2_BIO")
        ghgs.Add("CO2_NBIO")
        ghgs.Add("CO")
        ghgs.Add("CO2")
        ghgs.Add("CH4")
        ghgs.Add("N2O")
        ' CO2E is the last name, so it is the last pollutant column appended to every generated
        ' select.
        ghgs.Add("CO2E")

        ' Same as above for the peak daily operational table. It must be emptied before the insert
        ' loop further down.
        query = "delete from rptPeakDailySub"

        ' Runs before the select below, so mydt is overwritten by the select's results before any
        ' loop reads it.
        queries.RunQuery(query, mydt)


        'Part 2 Begin
        query = "select  "
        ' Only the Mobile activity is reported as off-site. Every other activity, including the
        ' ones passed to AddMissingOperationalToGenericEmissions, is reported as on-site.
        query &= "(Case When RowDescription = 'Mobile' Then '" & offsite & "' Else '" & onsite & "' End) As Location, "
        ' Activity is the raw RowDescription text and becomes part of each entry's key. It is
        ' later compared with String.Equals, so rows whose descriptions differ only in case or
        ' trailing spaces never add into the same entry.
        query &= "RowDescription As Activity, "
        ' Season and mitigation are taken from the lower-case codes in the where clause below. The
        ' totals queries further down filter on upper-case codes such as '22S'. The two sets
        ' select the same rows only under a case-insensitive collation.
        query &= "(Case When FilteringInfo like '22s%' Then '" & summerString & "' When FilteringInfo like '22w%'  Then '" & winterString & "' Else '' End) As Season, "
        ' Any code ending in M counts as mitigated, and every other code counts as unmitigated.
        query &= "(Case When FilteringInfo like '%M' Then '" & mitigatedString & "' Else '" & unMitigatedString & "' End) As Mitigation, "
        ' Every row gets the same year, so the Year part of the operational key never separates
        ' entries. Location is itself derived from the Activity text, so entries are in practice
        ' told apart by Activity alone.
        query &= "" & operationalYear & " as Year "

        ' Each pass appends ", Coalesce(name,0) As name". The first pollutant column therefore
        ' follows the Year column after a comma, and no column ends with a trailing comma before
        ' from.
        For Each g In ghgs

            ' Missing values become 0 in the query, so the += steps below add a number instead of
            ' DBNull.
            query &= ", Coalesce(" & g & ",0) As " & g & " "

        Next

        ' Reads the same source table and section as the annual query, but with seasonal codes and
        ' daily units instead of annual ones.
        query &= "from rptReportGenericEmissions "
        query &= "where sectionheader = '2.2 Overall Operational' "
        ' Four codes are accepted: summer and winter, each mitigated or not. The two CASE
        ' expressions above turn each of them into exactly one Season value and one Mitigation
        ' value.
        query &= "and (filteringinfo = '22sm' "
        query &= "or filteringinfo = '22wm' "
        query &= "or filteringinfo = '22s' "
        query &= "or filteringinfo = '22w') "
        ' Peak daily values use only the lb/day rows. The annual table above uses the MT/yr rows
        ' of the same section.
        query &= "and unitsreg='lb/day' "
        ' After this call mydt holds one row per matching source row, with nothing aggregated. The
        ' loops below do all of the summing in VB.
        queries.RunQuery(query, mydt)

        'Part 2
        summerMaxGHG = New List(Of Report.OperationReport)
        ' All three lists are created anew on each call, so entries from a previous run never
        ' carry over into this one.
        winterMaxGHG = New List(Of Report.OperationReport)
        operationreportlist = New List(Of Report.OperationReport)
        ' The two seasonal lists and the output list are built from the same rows and keyed the
        ' same way. The max step below pairs entries across all three on Year, Activity and
        ' Location.
        For Each r As DataRow In mydt.Rows
            ' The row's values are passed as Object straight from the DataRow. The returned list
            ' replaces the variable, so the loops below work with whatever list this call hands
            ' back.
            summerMaxGHG = OperationRptIdentity(summerMaxGHG, r("Year"), r("Activity"), r("Location"))
            ' Receives the same row values as the summer call, so the winter list is built with
            ' the same keys as the summer list.
            winterMaxGHG = OperationRptIdentity(winterMaxGHG, r("Year"), r("Activity"), r("Location"))
            operationreportlist = OperationRptIdentity(operationreportlist, r("Year"), r("Activity"), r("Location"))
        Next
        ' This second pass starts only after every row has been offered to all three lists. Each
        ' row is therefore added into an entry created in the first pass, whatever order the rows
        ' arrive in.
        For Each r As DataRow In mydt.Rows
            ' Every row that matches a key is added into that entry, so the entry ends up as the
            ' sum for its season and mitigation state. For example, two summer unmitigated rows
            ' with NOX 3 and 4 give UnMit_NOX 7. The where clause above limits the codes to the
            ' four seasonal ones, so Season is never the empty string here.
            If r("Season").Equals(summerString) Then
                ' There is no Exit For, so every summer entry whose key matches receives the row.
                ' The scan costs one full pass over the summer list for each summer row.
                For Each o As Report.OperationReport In summerMaxGHG
                    ' CInt keeps this match working whatever numeric type the Year column comes
                    ' back as. Integer.Equals(Object) returns False for any boxed value that is
                    ' not an Int32, so without it no row would ever match. Activity and Location
                    ' are compared as exact, case-sensitive strings.
                    If o.Year.Equals(CInt(r("Year"))) And o.Activity.Equals(r("Activity")) And o.Location.Equals(r("Location")) Then
                        ' Mitigation is always one of the two strings from the select, so exactly
                        ' one of these branches runs for each matching row.
                        If r("Mitigation").Equals(mitigatedString) Then
                            ' The right-hand side is an Object taken from the DataRow, so the
                            ' addition is resolved at run time against the property's type. The
                            ' Coalesce in the select means the Object holds a number rather than
                            ' DBNull.
                            o.Mit_PM10_FUG += r("PM10_FUG")
                            o.Mit_PM10_EX += r("PM10_EX")
                            o.Mit_PM10 += r("PM10")
                            o.Mit_PM25_FUG += r("PM25_FUG")
                            o.Mit_PM25_EX += r("PM25_EX")
                            o.Mit_PM2_5 += r("PM2_5")
                            o.Mit_SO2 += r("SO2")
                            o.Mit_NOX += r("NOX")
                            o.Mit_PB += r("PB")
                            o.Mit_ROG += r("ROG")
                            o.Mit_TOG += r("TOG")
                            o.Mit_CO2_BIO += r("CO2_BIO")
                            o.Mit_CO2_NBIO += r("CO2_NBIO")
                            o.Mit_CO += r("CO")
                            o.Mit_CO2 += r("CO2")
                            o.Mit_CH4 += r("CH4")
                            o.Mit_N2O += r("N2O")
                            o.Mit_CO2E += r("CO2E")
                            ' All pollutant labels in the entry get the same letter. They only
                            ' record which seasonal list the value came from, so the max step
                            ' below can carry the label over together with the number.
                            o.Mit_PM10_FUG_S = summerString
                            o.Mit_PM10_EX_S = summerString
                            o.Mit_PM10_S = summerString
                            o.Mit_PM25_FUG_S = summerString
                            o.Mit_PM25_EX_S = summerString
                            o.Mit_PM2_5_S = summerString
                            o.Mit_SO2_S = summerString
                            o.Mit_NOX_S = summerString
                            o.Mit_PB_S = summerString
                            o.Mit_ROG_S = summerString
                            o.Mit_TOG_S = summerString
                            o.Mit_CO2_BIO_S = summerString
                            o.Mit_CO2_NBIO_S = summerString
                            o.Mit_CO_S = summerString
                            o.Mit_CO2_S = summerString
                            o.Mit_CH4_S = summerString
                            o.Mit_N2O_S = summerString
                            o.Mit_CO2E_S = summerString
                        ElseIf r("Mitigation").Equals(unMitigatedString) Then
                            ' Unmitigated rows add only into the UnMit_ properties. One entry can
                            ' therefore hold a mitigated sum and an unmitigated sum for the same
                            ' season and pollutant.
                            o.UnMit_PM10_FUG += r("PM10_FUG")
                            o.UnMit_PM10_EX += r("PM10_EX")
                            o.UnMit_PM10 += r("PM10")
                            o.UnMit_PM25_FUG += r("PM25_FUG")
                            o.UnMit_PM25_EX += r("PM25_EX")
                            o.UnMit_PM2_5 += r("PM2_5")
                            o.UnMit_SO2 += r("SO2")
                            o.UnMit_NOX += r("NOX")
                            o.UnMit_PB += r("PB")
                            o.UnMit_ROG += r("ROG")
                            o.UnMit_TOG += r("TOG")
                            o.UnMit_CO2_BIO += r("CO2_BIO")
                            o.UnMit_CO2_NBIO += r("CO2_NBIO")
                            o.UnMit_CO += r("CO")
                            o.UnMit_CO2 += r("CO2")
                            o.UnMit_CH4 += r("CH4")
                            o.UnMit_N2O += r("N2O")
                            o.UnMit_CO2E += r("CO2E")
                            ' These labels are written only on this path. An entry that never
                            ' receives an unmitigated row keeps whatever labels it was created
                            ' with.
                            o.UnMit_PM10_FUG_S = summerString
                            o.UnMit_PM10_EX_S = summerString
                            o.UnMit_PM10_S = summerString
                            o.UnMit_PM25_FUG_S = summerString
                            o.UnMit_PM25_EX_S = summerString
                            o.UnMit_PM2_5_S = summerString
                            o.UnMit_SO2_S = summerString
                            o.UnMit_NOX_S = summerString
                            o.UnMit_PB_S = summerString
                            o.UnMit_ROG_S = summerString
                            o.UnMit_TOG_S = summerString
                            o.UnMit_CO2_BIO_S = summerString
                            o.UnMit_CO2_NBIO_S = summerString
                            o.UnMit_CO_S = summerString
                            o.UnMit_CO2_S = summerString
                            o.UnMit_CH4_S = summerString
                            o.UnMit_N2O_S = summerString
                            o.UnMit_CO2E_S = summerString
                        End If
                    End If
                Next
            ElseIf r("Season").Equals(winterString) Then
                ' Same accumulation into the winter list, with the same key and the same CInt on
                ' Year.
                For Each o As Report.OperationReport In winterMaxGHG

                    ' Winter rows are matched only against the winter list. The summer list is
                    ' never touched on this path.
                    If o.Year.Equals(CInt(r("Year"))) And o.Activity.Equals(r("Activity")) And o.Location.Equals(r("Location")) Then
                        ' A mitigated winter row adds into the same Mit_ properties a summer row
                        ' would use, but in the winter list's entry. The two seasons therefore
                        ' stay in separate objects until the maximum step.
                        If r("Mitigation").Equals(mitigatedString) Then
                            o.Mit_PM10_FUG += r("PM10_FUG")
                            o.Mit_PM10_EX += r("PM10_EX")
                            o.Mit_PM10 += r("PM10")
                            o.Mit_PM25_FUG += r("PM25_FUG")
                            o.Mit_PM25_EX += r("PM25_EX")
                            o.Mit_PM2_5 += r("PM2_5")
                            o.Mit_SO2 += r("SO2")
                            o.Mit_NOX += r("NOX")
                            o.Mit_PB += r("PB")
                            o.Mit_ROG += r("ROG")
                            o.Mit_TOG += r("TOG")
                            o.Mit_CO2_BIO += r("CO2_BIO")
                            o.Mit_CO2_NBIO += r("CO2_NBIO")
                            o.Mit_CO += r("CO")
                            o.Mit_CO2 += r("CO2")
                            o.Mit_CH4 += r("CH4")
                            o.Mit_N2O += r("N2O")
                            o.Mit_CO2E += r("CO2E")
                            ' Every mitigated label in the winter entry becomes the winter letter.
                            ' The maximum step copies this letter when the winter value wins.
                            o.Mit_PM10_FUG_S = winterString
                            o.Mit_PM10_EX_S = winterString
                            o.Mit_PM10_S = winterString
                            o.Mit_PM25_FUG_S = winterString
                            o.Mit_PM25_EX_S = winterString
                            o.Mit_PM2_5_S = winterString
                            o.Mit_SO2_S = winterString
                            o.Mit_NOX_S = winterString
                            o.Mit_PB_S = winterString
                            o.Mit_ROG_S = winterString
                            o.Mit_TOG_S = winterString
                            o.Mit_CO2_BIO_S = winterString
                            o.Mit_CO2_NBIO_S = winterString
                            o.Mit_CO_S = winterString
                            o.Mit_CO2_S = winterString
                            o.Mit_CH4_S = winterString
                            o.Mit_N2O_S = winterString
                            o.Mit_CO2E_S = winterString
                        ElseIf r("Mitigation").Equals(unMitigatedString) Then
                            o.UnMit_PM10_FUG += r("PM10_FUG")
                            o.UnMit_PM10_EX += r("PM10_EX")
                            o.UnMit_PM10 += r("PM10")
                            o.UnMit_PM25_FUG += r("PM25_FUG")
                            o.UnMit_PM25_EX += r("PM25_EX")
                            o.UnMit_PM2_5 += r("PM2_5")
                            o.UnMit_SO2 += r("SO2")
                            o.UnMit_NOX += r("NOX")
                            o.UnMit_PB += r("PB")
                            o.UnMit_ROG += r("ROG")
                            o.UnMit_TOG += r("TOG")
                            o.UnMit_CO2_BIO += r("CO2_BIO")
                            o.UnMit_CO2_NBIO += r("CO2_NBIO")
                            o.UnMit_CO += r("CO")
                            o.UnMit_CO2 += r("CO2")
                            o.UnMit_CH4 += r("CH4")
                            o.UnMit_N2O += r("N2O")
                            o.UnMit_CO2E += r("CO2E")
                            o.UnMit_PM10_FUG_S = winterString
                            o.UnMit_PM10_EX_S = winterString
                            o.UnMit_PM10_S = winterString
                            o.UnMit_PM25_FUG_S = winterString
                            o.UnMit_PM25_EX_S = winterString
                            o.UnMit_PM2_5_S = winterString
                            o.UnMit_SO2_S = winterString
                            o.UnMit_NOX_S = winterString
                            o.UnMit_PB_S = winterString
                            o.UnMit_ROG_S = winterString
                            o.UnMit_TOG_S = winterString
                            o.UnMit_CO2_BIO_S = winterString
                            o.UnMit_CO2_NBIO_S = winterString
                            o.UnMit_CO_S = winterString
                            o.UnMit_CO2_S = winterString
                            o.UnMit_CH4_S = winterString
                            o.UnMit_N2O_S = winterString
                            o.UnMit_CO2E_S = winterString
                        End If
                    End If
                Next
            End If
        Next


        ' For each output entry, this finds the summer and winter entries that share its Year,
        ' Activity and Location. It then keeps the larger value per pollutant, and ties go to
        ' summer because the test is strict. For example, summer Mit_NOX 5 and winter 7 give 7
        ' "W", while 5 and 5 give 5 "S". An entry without a match in both lists is left unchanged.
        ' The three nested loops cost the product of the three list sizes.
        For Each s As Report.OperationReport In operationreportlist
            ' In this step w walks the summer list and x walks the winter list. In every
            ' comparison below, the branch that copies from x therefore picks winter and the Else
            ' branch picks summer.
            For Each w As Report.OperationReport In summerMaxGHG
                For Each x As Report.OperationReport In winterMaxGHG
                    ' Both sides are entry properties of the same type, so Equals compares them
                    ' directly. The CInt needed when reading DataRow values is not needed here.
                    If s.Year.Equals(w.Year) Then
                        If s.Year.Equals(x.Year) Then
                            If w.Year.Equals(x.Year) Then
                                'we have matching entries
                                'determine largest and set to s.
                                If s.Activity.Equals(w.Activity) AndAlso s.Activity.Equals(x.Activity) AndAlso w.Activity.Equals(x.Activity) Then
                                    ' Location is part of the pairing as well. The select derives
                                    ' it from the Activity text, so it never splits entries that
                                    ' already agree on Activity.
                                    If s.Location.Equals(w.Location) AndAlso s.Location.Equals(x.Location) AndAlso w.Location.Equals(x.Location) Then
                                        ' Each pollutant is decided on its own, so one entry can
                                        ' take NOX from winter and ROG from summer. For example,
                                        ' summer NOX 5, winter NOX 7, summer ROG 3 and winter ROG
                                        ' 2 give NOX 7 W and ROG 3 S.
                                        If x.Mit_PM10_FUG > w.Mit_PM10_FUG Then
                                            ' The output entry's own earlier value plays no part,
                                            ' because no row was ever added into it. This copy
                                            ' overwrites it completely for this pollutant.
                                            s.Mit_PM10_FUG = x.Mit_PM10_FUG
                                            ' The label is copied from the winning seasonal entry
                                            ' rather than written as a letter. It is whatever that
                                            ' entry holds after accumulation.
                                            s.Mit_PM10_FUG_S = x.Mit_PM10_FUG_S
                                        Else
                                            s.Mit_PM10_FUG = w.Mit_PM10_FUG
                                            s.Mit_PM10_FUG_S = w.Mit_PM10_FUG_S
                                        End If

                                        If x.Mit_PM10_EX > w.Mit_PM10_EX Then
                                            s.Mit_PM10_EX = x.Mit_PM10_EX
                                            s.Mit_PM10_EX_S = x.Mit_PM10_EX_S
                                        Else
                                            s.Mit_PM10_EX = w.Mit_PM10_EX
                                            s.Mit_PM10_EX_S = w.Mit_PM10_EX_S
                                        End If

                                        If x.Mit_PM10 > w.Mit_PM10 Then
                                            s.Mit_PM10 = x.Mit_PM10
                                            s.Mit_PM10_S = x.Mit_PM10_S
                                        Else
                                            s.Mit_PM10 = w.Mit_PM10
                                            s.Mit_PM10_S = w.Mit_PM10_S
                                        End If


                                        If x.Mit_PM25_FUG > w.Mit_PM25_FUG Then
                                            s.Mit_PM25_FUG = x.Mit_PM25_FUG
                                            s.Mit_PM25_FUG_S = x.Mit_PM25_FUG_S
                                        Else
                                            s.Mit_PM25_FUG = w.Mit_PM25_FUG
                                            s.Mit_PM25_FUG_S = w.Mit_PM25_FUG_S
                                        End If


                                        If x.Mit_PM25_EX > w.Mit_PM25_EX Then
                                            s.Mit_PM25_EX = x.Mit_PM25_EX
                                            s.Mit_PM25_EX_S = x.Mit_PM25_EX_S
                                        Else
                                            s.Mit_PM25_EX = w.Mit_PM25_EX
                                            s.Mit_PM25_EX_S = w.Mit_PM25_EX_S
                                        End If

                                        If x.Mit_PM2_5 > w.Mit_PM2_5 Then
                                            s.Mit_PM2_5 = x.Mit_PM2_5
                                            s.Mit_PM2_5_S = x.Mit_PM2_5_S
                                        Else
                                            s.Mit_PM2_5 = w.Mit_PM2_5
                                            s.Mit_PM2_5_S = w.Mit_PM2_5_S
                                        End If


                                        If x.Mit_SO2 > w.Mit_SO2 Then
                                            s.Mit_SO2 = x.Mit_SO2
                                            s.Mit_SO2_S = x.Mit_SO2_S
                                        Else
                                            s.Mit_SO2 = w.Mit_SO2
                                            s.Mit_SO2_S = w.Mit_SO2_S
                                        End If


                                        ' For example, an entry whose summer Mit_NOX summed to 2.5
                                        ' and whose winter Mit_NOX summed to 3.1 ends with Mit_NOX
                                        ' 3.1 and the winter letter.
                                        If x.Mit_NOX > w.Mit_NOX Then
                                            s.Mit_NOX = x.Mit_NOX
                                            s.Mit_NOX_S = x.Mit_NOX_S
                                        Else
                                            s.Mit_NOX = w.Mit_NOX
                                            s.Mit_NOX_S = w.Mit_NOX_S
                                        End If


                                        If x.Mit_PB > w.Mit_PB Then
                                            s.Mit_PB = x.Mit_PB
                                            s.Mit_PB_S = x.Mit_PB_S
                                        Else
                                            s.Mit_PB = w.Mit_PB
                                            s.Mit_PB_S = w.Mit_PB_S
                                        End If


                                        ' ROG is one of the six pollutants later written to the
                                        ' table. The value chosen here is what the zero check and
                                        ' the insert read.
                                        If x.Mit_ROG > w.Mit_ROG Then
                                            s.Mit_ROG = x.Mit_ROG
                                            s.Mit_ROG_S = x.Mit_ROG_S
                                        Else
                                            s.Mit_ROG = w.Mit_ROG
                                            s.Mit_ROG_S = w.Mit_ROG_S
                                        End If

                                        If x.Mit_TOG > w.Mit_TOG Then
                                            s.Mit_TOG = x.Mit_TOG
                                            s.Mit_TOG_S = x.Mit_TOG_S
                                        Else
                                            s.Mit_TOG = w.Mit_TOG
                                            s.Mit_TOG_S = w.Mit_TOG_S
                                        End If

                                        If x.Mit_CO2_BIO > w.Mit_CO2_BIO Then
                                            s.Mit_CO2_BIO = x.Mit_CO2_BIO
                                            s.Mit_CO2_BIO_S = x.Mit_CO2_BIO_S
                                        Else
                                            s.Mit_CO2_BIO = w.Mit_CO2_BIO
                                            s.Mit_CO2_BIO_S = w.Mit_CO2_BIO_S
                                        End If

                                        If x.Mit_CO2_NBIO > w.Mit_CO2_NBIO Then
                                            s.Mit_CO2_NBIO = x.Mit_CO2_NBIO
                                            s.Mit_CO2_NBIO_S = x.Mit_CO2_NBIO_S
                                        Else
                                            s.Mit_CO2_NBIO = w.Mit_CO2_NBIO
                                            s.Mit_CO2_NBIO_S = w.Mit_CO2_NBIO_S
                                        End If

                                        If x.Mit_CO > w.Mit_CO Then
                                            s.Mit_CO = x.Mit_CO
                                            s.Mit_CO_S = x.Mit_CO_S
                                        Else
                                            s.Mit_CO = w.Mit_CO
                                            s.Mit_CO_S = w.Mit_CO_S
                                        End If

                                        If x.Mit_CO2 > w.Mit_CO2 Then
                                            s.Mit_CO2 = x.Mit_CO2
                                            s.Mit_CO2_S = x.Mit_CO2_S
                                        Else
                                            s.Mit_CO2 = w.Mit_CO2
                                            s.Mit_CO2_S = w.Mit_CO2_S
                                        End If

                                        If x.Mit_CH4 > w.Mit_CH4 Then
                                            s.Mit_CH4 = x.Mit_CH4
                                            s.Mit_CH4_S = x.Mit_CH4_S
                                        Else
                                            s.Mit_CH4 = w.Mit_CH4
                                            s.Mit_CH4_S = w.Mit_CH4_S
                                        End If

                                        If x.Mit_N2O > w.Mit_N2O Then
                                            s.Mit_N2O = x.Mit_N2O
                                            s.Mit_N2O_S = x.Mit_N2O_S
                                        Else
                                            s.Mit_N2O = w.Mit_N2O
                                            s.Mit_N2O_S = w.Mit_N2O_S
                                        End If

                                        If x.Mit_CO2E > w.Mit_CO2E Then
                                            s.Mit_CO2E = x.Mit_CO2E
                                            s.Mit_CO2E_S = x.Mit_CO2E_S
                                        Else
                                            s.Mit_CO2E = w.Mit_CO2E
                                            s.Mit_CO2E_S = w.Mit_CO2E_S
                                        End If


                                        'now do unmitigated
                                        If x.UnMit_PM10_FUG > w.UnMit_PM10_FUG Then
                                            ' Mitigated and unmitigated values pick their season
                                            ' independently. The same pollutant can therefore show
                                            ' "S" in one column and "W" in the other.
                                            s.UnMit_PM10_FUG = x.UnMit_PM10_FUG
                                            s.UnMit_PM10_FUG_S = x.UnMit_PM10_FUG_S
                                        Else
                                            s.UnMit_PM10_FUG = w.UnMit_PM10_FUG
                                            s.UnMit_PM10_FUG_S = w.UnMit_PM10_FUG_S
                                        End If

                                        If x.UnMit_PM10_EX > w.UnMit_PM10_EX Then
                                            s.UnMit_PM10_EX = x.UnMit_PM10_EX
                                            s.UnMit_PM10_EX_S = x.UnMit_PM10_EX_S
                                        Else
                                            s.UnMit_PM10_EX = w.UnMit_PM10_EX
                                            s.UnMit_PM10_EX_S = w.UnMit_PM10_EX_S
                                        End If

                                        If x.UnMit_PM10 > w.UnMit_PM10 Then
                                            s.UnMit_PM10 = x.UnMit_PM10
                                            s.UnMit_PM10_S = x.UnMit_PM10_S
                                        Else
                                            s.UnMit_PM10 = w.UnMit_PM10
                                            s.UnMit_PM10_S = w.UnMit_PM10_S
                                        End If


                                        If x.UnMit_PM25_FUG > w.UnMit_PM25_FUG Then
                                            s.UnMit_PM25_FUG = x.UnMit_PM25_FUG
                                            s.UnMit_PM25_FUG_S = x.UnMit_PM25_FUG_S
                                        Else
                                            s.UnMit_PM25_FUG = w.UnMit_PM25_FUG
                                            s.UnMit_PM25_FUG_S = w.UnMit_PM25_FUG_S
                                        End If


                                        If x.UnMit_PM25_EX > w.UnMit_PM25_EX Then
                                            s.UnMit_PM25_EX = x.UnMit_PM25_EX
                                            s.UnMit_PM25_EX_S = x.UnMit_PM25_EX_S
                                        Else
                                            s.UnMit_PM25_EX = w.UnMit_PM25_EX
                                            s.UnMit_PM25_EX_S = w.UnMit_PM25_EX_S
                                        End If

                                        If x.UnMit_PM2_5 > w.UnMit_PM2_5 Then
                                            s.UnMit_PM2_5 = x.UnMit_PM2_5
                                            s.UnMit_PM2_5_S = x.UnMit_PM2_5_S
                                        Else
                                            s.UnMit_PM2_5 = w.UnMit_PM2_5
                                            s.UnMit_PM2_5_S = w.UnMit_PM2_5_S
                                        End If


                                        If x.UnMit_SO2 > w.UnMit_SO2 Then
                                            s.UnMit_SO2 = x.UnMit_SO2
                                            s.UnMit_SO2_S = x.UnMit_SO2_S
                                        Else
                                            s.UnMit_SO2 = w.UnMit_SO2
                                            s.UnMit_SO2_S = w.UnMit_SO2_S
                                        End If


                                        ' For example, summer UnMit_NOX 8 against winter 6 keeps 8
                                        ' with the summer letter, even if the mitigated NOX of the
                                        ' same entry came from winter.
                                        If x.UnMit_NOX > w.UnMit_NOX Then
                                            s.UnMit_NOX = x.UnMit_NOX
                                            s.UnMit_NOX_S = x.UnMit_NOX_S
                                        Else
                                            s.UnMit_NOX = w.UnMit_NOX
                                            s.UnMit_NOX_S = w.UnMit_NOX_S
                                        End If


                                        If x.UnMit_PB > w.UnMit_PB Then
                                            s.UnMit_PB = x.UnMit_PB
                                            s.UnMit_PB_S = x.UnMit_PB_S
                                        Else
                                            s.UnMit_PB = w.UnMit_PB
                                            s.UnMit_PB_S = w.UnMit_PB_S
                                        End If


                                        If x.UnMit_ROG > w.UnMit_ROG Then
                                            s.UnMit_ROG = x.UnMit_ROG
                                            s.UnMit_ROG_S = x.UnMit_ROG_S
                                        Else
                                            s.UnMit_ROG = w.UnMit_ROG
                                            s.UnMit_ROG_S = w.UnMit_ROG_S
                                        End If

                                        If x.UnMit_TOG > w.UnMit_TOG Then
                                            s.UnMit_TOG = x.UnMit_TOG
                                            s.UnMit_TOG_S = x.UnMit_TOG_S
                                        Else
                                            s.UnMit_TOG = w.UnMit_TOG
                                            s.UnMit_TOG_S = w.UnMit_TOG_S
                                        End If

                                        If x.UnMit_CO2_BIO > w.UnMit_CO2_BIO Then
                                            s.UnMit_CO2_BIO = x.UnMit_CO2_BIO
                                            s.UnMit_CO2_BIO_S = x.UnMit_CO2_BIO_S
                                        Else
                                            s.UnMit_CO2_BIO = w.UnMit_CO2_BIO
                                            s.UnMit_CO2_BIO_S = w.UnMit_CO2_BIO_S
                                        End If

                                        If x.UnMit_CO2_NBIO > w.UnMit_CO2_NBIO Then
                                            s.UnMit_CO2_NBIO = x.UnMit_CO2_NBIO
                                            s.UnMit_CO2_NBIO_S = x.UnMit_CO2_NBIO_S
                                        Else
                                            s.UnMit_CO2_NBIO = w.UnMit_CO2_NBIO
                                            s.UnMit_CO2_NBIO_S = w.UnMit_CO2_NBIO_S
                                        End If

                                        If x.UnMit_CO > w.UnMit_CO Then
                                            s.UnMit_CO = x.UnMit_CO
                                            s.UnMit_CO_S = x.UnMit_CO_S
                                        Else
                                            s.UnMit_CO = w.UnMit_CO
                                            s.UnMit_CO_S = w.UnMit_CO_S
                                        End If

                                        If x.UnMit_CO2 > w.UnMit_CO2 Then
                                            s.UnMit_CO2 = x.UnMit_CO2
                                            s.UnMit_CO2_S = x.UnMit_CO2_S
                                        Else
                                            s.UnMit_CO2 = w.UnMit_CO2
                                            s.UnMit_CO2_S = w.UnMit_CO2_S
                                        End If

                                        If x.UnMit_CH4 > w.UnMit_CH4 Then
                                            s.UnMit_CH4 = x.UnMit_CH4
                                            s.UnMit_CH4_S = x.UnMit_CH4_S
                                        Else
                                            s.UnMit_CH4 = w.UnMit_CH4
                                            s.UnMit_CH4_S = w.UnMit_CH4_S
                                        End If

                                        If x.UnMit_N2O > w.UnMit_N2O Then
                                            s.UnMit_N2O = x.UnMit_N2O
                                            s.UnMit_N2O_S = x.UnMit_N2O_S
                                        Else
                                            s.UnMit_N2O = w.UnMit_N2O
                                            s.UnMit_N2O_S = w.UnMit_N2O_S
                                        End If

                                        ' CO2E is the last pollutant compared. After this block
                                        ' every one of the thirty-six value and label pairs of a
                                        ' matched entry has been set.
                                        If x.UnMit_CO2E > w.UnMit_CO2E Then
                                            s.UnMit_CO2E = x.UnMit_CO2E
                                            s.UnMit_CO2E_S = x.UnMit_CO2E_S
                                        Else
                                            s.UnMit_CO2E = w.UnMit_CO2E
                                            s.UnMit_CO2E_S = w.UnMit_CO2E_S
                                        End If

                                    End If
                                End If
                            End If
                        End If
                    End If
                Next
            Next
        Next
        'Summer Values Load
        Dim summerTotal As Report.OperationReport

        ' summerTotal and winterTotal are never added to operationreportlist. They only feed the
        ' peak row built below.
        summerTotal = New Report.OperationReport("On-Site", "Summer Total", operationalYear)

        ' A Sum over no matching rows still returns one row, and every column in it is NULL,
        ' because Coalesce applies per row inside Sum. The Decimal assignments below cannot take
        ' DBNull, so at least one '22S' row must exist. The same holds for '22SM', '22W' and
        ' '22WM'.
        query = "select '22S' As Info "

        ' Each pollutant becomes one total over the whole section for this single code, with no
        ' grouping by activity or location. On-site and off-site rows are therefore added
        ' together.
        For Each g In ghgs

            query &= ", Sum(Coalesce(" & g & ",0)) As " & g & " "

        Next

        ' The totals read the same table as the per-activity select but have no lb/day filter.
        ' Every row with the code counts, whatever its units.
        query &= "from rptReportGenericEmissions "

        ' LIKE without a wildcard here matches the header exactly, the same as =.
        query &= "where (sectionheader like '2.2 Overall Operational') and (filteringinfo = '22S')"

        ' mydt now holds the single '22S' total row. The per-activity rows that were read above
        ' are no longer needed at this point.
        queries.RunQuery(query, mydt)

        ' The query is an aggregate with no GROUP BY, so this loop runs exactly once.
        For Each r As DataRow In mydt.Rows

            ' Only the values are set here. The season labels of the two totals are never read,
            ' because the peak step below writes the letter directly.
            summerTotal.UnMit_PM10_FUG = CDec(r("PM10_FUG"))
            ' Only the first assignment converts with CDec. This one and those after it convert
            ' the Object at run time against the property's type, which works while the column
            ' holds a number.
            summerTotal.UnMit_PM10_EX = r("PM10_EX")
            summerTotal.UnMit_PM10 = r("PM10")

            summerTotal.UnMit_PM25_FUG = r("PM25_FUG")
            summerTotal.UnMit_PM25_EX = r("PM25_EX")
            summerTotal.UnMit_PM2_5 = r("PM2_5")

            summerTotal.UnMit_SO2 = r("SO2")

            summerTotal.UnMit_NOX = r("NOX")

            summerTotal.UnMit_PB = r("PB")

            summerTotal.UnMit_ROG = r("ROG")

            summerTotal.UnMit_TOG = r("TOG")

            summerTotal.UnMit_CO2_BIO = r("CO2_BIO")

            summerTotal.UnMit_CO2_NBIO = r("CO2_NBIO")

            summerTotal.UnMit_CO = r("CO")

            summerTotal.UnMit_CO2 = r("CO2")

            summerTotal.UnMit_CH4 = r("CH4")

            summerTotal.UnMit_N2O = r("N2O")

            summerTotal.UnMit_CO2E = r("CO2E")

        Next

        ' The Info column is selected but never read. The code in the where clause alone decides
        ' which rows are totalled, and this mitigated summer total fills the Mit_ side of
        ' summerTotal.
        query = "select '22SM' As Info "

        For Each g In ghgs

            query &= ", Sum(Coalesce(" & g & ",0)) As " & g & " "

        Next

        query &= "from rptReportGenericEmissions "

        query &= "where (sectionheader like '2.2 Overall Operational') and (filteringinfo = '22SM')"

        ' Replaces the '22S' result in mydt, which has already been copied into summerTotal.
        queries.RunQuery(query, mydt)

        For Each r As DataRow In mydt.Rows

            ' Mitigated summer totals go into the Mit_ properties of the same object, so
            ' summerTotal ends up holding both halves for the comparison below.
            summerTotal.Mit_PM10_FUG = CDec(r("PM10_FUG"))
            summerTotal.Mit_PM10_EX = r("PM10_EX")
            summerTotal.Mit_PM10 = r("PM10")

            summerTotal.Mit_PM25_FUG = r("PM25_FUG")
            summerTotal.Mit_PM25_EX = r("PM25_EX")
            summerTotal.Mit_PM2_5 = r("PM2_5")

            summerTotal.Mit_SO2 = r("SO2")

            summerTotal.Mit_NOX = r("NOX")

            summerTotal.Mit_PB = r("PB")

            summerTotal.Mit_ROG = r("ROG")

            summerTotal.Mit_TOG = r("TOG")

            summerTotal.Mit_CO2_BIO = r("CO2_BIO")

            summerTotal.Mit_CO2_NBIO = r("CO2_NBIO")

            summerTotal.Mit_CO = r("CO")

            summerTotal.Mit_CO2 = r("CO2")

            summerTotal.Mit_CH4 = r("CH4")

            summerTotal.Mit_N2O = r("N2O")

            summerTotal.Mit_CO2E = r("CO2E")

        Next

        'winter Values Load
        Dim winterTotal As Report.OperationReport
        ' Created with the same On-Site text and operational year as the summer total. Only its
        ' values take part in the peak comparison.
        winterTotal = New Report.OperationReport("On-Site", "Winter Total", operationalYear)

        ' The unmitigated winter total. Together with the other three totals it gives one
        ' independent total per seasonal code.
        query = "select '22W' As Info "

        For Each g In ghgs

            query &= ", Sum(Coalesce(" & g & ",0)) As " & g & " "

        Next

        query &= "from rptReportGenericEmissions "

        query &= "where (sectionheader like '2.2 Overall Operational') and (filteringinfo = '22W')"

        ' Replaces the summer results in mydt, which have already been copied into summerTotal.
        queries.RunQuery(query, mydt)

        ' Runs once, like the summer loops, because the query is an ungrouped aggregate.
        For Each r As DataRow In mydt.Rows

            winterTotal.UnMit_PM10_FUG = CDec(r("PM10_FUG"))
            winterTotal.UnMit_PM10_EX = r("PM10_EX")
            winterTotal.UnMit_PM10 = r("PM10")

            winterTotal.UnMit_PM25_FUG = r("PM25_FUG")
            winterTotal.UnMit_PM25_EX = r("PM25_EX")
            winterTotal.UnMit_PM2_5 = r("PM2_5")

            winterTotal.UnMit_SO2 = r("SO2")

            winterTotal.UnMit_NOX = r("NOX")

            winterTotal.UnMit_PB = r("PB")

            winterTotal.UnMit_ROG = r("ROG")

            winterTotal.UnMit_TOG = r("TOG")

            winterTotal.UnMit_CO2_BIO = r("CO2_BIO")

            winterTotal.UnMit_CO2_NBIO = r("CO2_NBIO")

            winterTotal.UnMit_CO = r("CO")

            winterTotal.UnMit_CO2 = r("CO2")

            winterTotal.UnMit_CH4 = r("CH4")

            winterTotal.UnMit_N2O = r("N2O")

            winterTotal.UnMit_CO2E = r("CO2E")

        Next

        ' The mitigated winter total. It is the last of the four queries that reuse mydt before
        ' the peak comparison.
        query = "select '22WM' As Info "

        For Each g In ghgs

            query &= ", Sum(Coalesce(" & g & ",0)) As " & g & " "

        Next

        query &= "from rptReportGenericEmissions "

        query &= "where (sectionheader like '2.2 Overall Operational') and (filteringinfo = '22WM')"

        ' After this call every total needed by the peak row has been read, and mydt is free for
        ' the inserts that follow.
        queries.RunQuery(query, mydt)

        For Each r As DataRow In mydt.Rows

            winterTotal.Mit_PM10_FUG = CDec(r("PM10_FUG"))
            winterTotal.Mit_PM10_EX = r("PM10_EX")
            winterTotal.Mit_PM10 = r("PM10")

            winterTotal.Mit_PM25_FUG = r("PM25_FUG")
            winterTotal.Mit_PM25_EX = r("PM25_EX")
            winterTotal.Mit_PM2_5 = r("PM2_5")

            winterTotal.Mit_SO2 = r("SO2")

            winterTotal.Mit_NOX = r("NOX")

            winterTotal.Mit_PB = r("PB")

            winterTotal.Mit_ROG = r("ROG")

            winterTotal.Mit_TOG = r("TOG")

            winterTotal.Mit_CO2_BIO = r("CO2_BIO")

            winterTotal.Mit_CO2_NBIO = r("CO2_NBIO")

            winterTotal.Mit_CO = r("CO")

            winterTotal.Mit_CO2 = r("CO2")

            winterTotal.Mit_CH4 = r("CH4")

            winterTotal.Mit_N2O = r("N2O")

            winterTotal.Mit_CO2E = r("CO2E")

        Next

        'Peak Total
        operationreport = New Report.OperationReport("Peak Daily Total", " ", operationalYear)

        ' The operational peak compares season totals that cover all activities. It does not add
        ' up each activity's own peak. For example, summer NOX is 10 (A 6, B 4) and winter NOX is
        ' 9 (A 3, B 6). The total row shows 10 "S", although the activity rows above it show 6 and
        ' 6. Ties go to summer because the test is strict.
        If winterTotal.Mit_PM10_FUG > summerTotal.Mit_PM10_FUG Then
            operationreport.Mit_PM10_FUG = winterTotal.Mit_PM10_FUG
            ' Here the letter is written directly from winterString or summerString. The
            ' per-activity step instead copies labels from the seasonal entries.
            operationreport.Mit_PM10_FUG_S = winterString
        Else
            operationreport.Mit_PM10_FUG = summerTotal.Mit_PM10_FUG
            operationreport.Mit_PM10_FUG_S = summerString
        End If

        If winterTotal.Mit_PM10_EX > summerTotal.Mit_PM10_EX Then
            operationreport.Mit_PM10_EX = winterTotal.Mit_PM10_EX
            operationreport.Mit_PM10_EX_S = winterString
        Else
            operationreport.Mit_PM10_EX = summerTotal.Mit_PM10_EX
            operationreport.Mit_PM10_EX_S = summerString
        End If

        If winterTotal.Mit_PM10 > summerTotal.Mit_PM10 Then
            operationreport.Mit_PM10 = winterTotal.Mit_PM10
            operationreport.Mit_PM10_S = winterString
        Else
            operationreport.Mit_PM10 = summerTotal.Mit_PM10
            operationreport.Mit_PM10_S = summerString
        End If


        If winterTotal.Mit_PM25_FUG > summerTotal.Mit_PM25_FUG Then
            operationreport.Mit_PM25_FUG = winterTotal.Mit_PM25_FUG
            operationreport.Mit_PM25_FUG_S = winterString
        Else
            operationreport.Mit_PM25_FUG = summerTotal.Mit_PM25_FUG
            operationreport.Mit_PM25_FUG_S = summerString
        End If


        If winterTotal.Mit_PM25_EX > summerTotal.Mit_PM25_EX Then
            operationreport.Mit_PM25_EX = winterTotal.Mit_PM25_EX
            operationreport.Mit_PM25_EX_S = winterString
        Else
            operationreport.Mit_PM25_EX = summerTotal.Mit_PM25_EX
            operationreport.Mit_PM25_EX_S = summerString
        End If

        If winterTotal.Mit_PM2_5 > summerTotal.Mit_PM2_5 Then
            operationreport.Mit_PM2_5 = winterTotal.Mit_PM2_5
            operationreport.Mit_PM2_5_S = winterString
        Else
            operationreport.Mit_PM2_5 = summerTotal.Mit_PM2_5
            operationreport.Mit_PM2_5_S = summerString
        End If

        If winterTotal.Mit_SO2 > summerTotal.Mit_SO2 Then
            operationreport.Mit_SO2 = winterTotal.Mit_SO2
            operationreport.Mit_SO2_S = winterString
        Else
            operationreport.Mit_SO2 = summerTotal.Mit_SO2
            operationreport.Mit_SO2_S = summerString
        End If

        ' For example, a winter mitigated NOX total of 12.5 against a summer total of 12.4 gives
        ' 12.5 with the winter letter.
        If winterTotal.Mit_NOX > summerTotal.Mit_NOX Then
            operationreport.Mit_NOX = winterTotal.Mit_NOX
            operationreport.Mit_NOX_S = winterString
        Else
            operationreport.Mit_NOX = summerTotal.Mit_NOX
            operationreport.Mit_NOX_S = summerString
        End If


        If winterTotal.Mit_PB > summerTotal.Mit_PB Then
            operationreport.Mit_PB = winterTotal.Mit_PB
            operationreport.Mit_PB_S = winterString
        Else
            operationreport.Mit_PB = summerTotal.Mit_PB
            operationreport.Mit_PB_S = summerString
        End If

        If winterTotal.Mit_ROG > summerTotal.Mit_ROG Then
            operationreport.Mit_ROG = winterTotal.Mit_ROG
            operationreport.Mit_ROG_S = winterString
        Else
            operationreport.Mit_ROG = summerTotal.Mit_ROG
            operationreport.Mit_ROG_S = summerString
        End If


        If winterTotal.Mit_TOG > summerTotal.Mit_TOG Then
            operationreport.Mit_TOG = winterTotal.Mit_TOG
            operationreport.Mit_TOG_S = winterString
        Else
            operationreport.Mit_TOG = summerTotal.Mit_TOG
            operationreport.Mit_TOG_S = summerString
        End If


        If winterTotal.Mit_CO2_BIO > summerTotal.Mit_CO2_BIO Then
            operationreport.Mit_CO2_BIO = winterTotal.Mit_CO2_BIO
            operationreport.Mit_CO2_BIO_S = winterString
        Else
            operationreport.Mit_CO2_BIO = summerTotal.Mit_CO2_BIO
            operationreport.Mit_CO2_BIO_S = summerString
        End If

        If winterTotal.Mit_CO2_NBIO > summerTotal.Mit_CO2_NBIO Then
            operationreport.Mit_CO2_NBIO = winterTotal.Mit_CO2_NBIO
            operationreport.Mit_CO2_NBIO_S = winterString
        Else
            operationreport.Mit_CO2_NBIO = summerTotal.Mit_CO2_NBIO
            operationreport.Mit_CO2_NBIO_S = summerString
        End If

        If winterTotal.Mit_CO > summerTotal.Mit_CO Then
            operationreport.Mit_CO = winterTotal.Mit_CO
            operationreport.Mit_CO_S = winterString
        Else
            operationreport.Mit_CO = summerTotal.Mit_CO
            operationreport.Mit_CO_S = summerString
        End If

        If winterTotal.Mit_CO2 > summerTotal.Mit_CO2 Then
            operationreport.Mit_CO2 = winterTotal.Mit_CO2
            operationreport.Mit_CO2_S = winterString
        Else
            operationreport.Mit_CO2 = summerTotal.Mit_CO2
            operationreport.Mit_CO2_S = summerString
        End If

        If winterTotal.Mit_CH4 > summerTotal.Mit_CH4 Then
            operationreport.Mit_CH4 = winterTotal.Mit_CH4
            operationreport.Mit_CH4_S = winterString
        Else
            operationreport.Mit_CH4 = summerTotal.Mit_CH4
            operationreport.Mit_CH4_S = summerString
        End If

        If winterTotal.Mit_N2O > summerTotal.Mit_N2O Then
            operationreport.Mit_N2O = winterTotal.Mit_N2O
            operationreport.Mit_N2O_S = winterString
        Else
            operationreport.Mit_N2O = summerTotal.Mit_N2O
            operationreport.Mit_N2O_S = summerString
        End If

        If winterTotal.Mit_CO2E > summerTotal.Mit_CO2E Then
            operationreport.Mit_CO2E = winterTotal.Mit_CO2E
            operationreport.Mit_CO2E_S = winterString
        Else
            operationreport.Mit_CO2E = summerTotal.Mit_CO2E
            operationreport.Mit_CO2E_S = summerString
        End If


        'now do umitigated
        If winterTotal.UnMit_PM10_FUG > summerTotal.UnMit_PM10_FUG Then
            ' Unmitigated peaks come only from the '22S' and '22W' totals. The mitigated totals
            ' never influence these choices.
            operationreport.UnMit_PM10_FUG = winterTotal.UnMit_PM10_FUG
            operationreport.UnMit_PM10_FUG_S = winterString
        Else
            operationreport.UnMit_PM10_FUG = summerTotal.UnMit_PM10_FUG
            operationreport.UnMit_PM10_FUG_S = summerString
        End If

        If winterTotal.UnMit_PM10_EX > summerTotal.UnMit_PM10_EX Then
            operationreport.UnMit_PM10_EX = winterTotal.UnMit_PM10_EX
            operationreport.UnMit_PM10_EX_S = winterString
        Else
            operationreport.UnMit_PM10_EX = summerTotal.UnMit_PM10_EX
            operationreport.UnMit_PM10_EX_S = summerString
        End If

        If winterTotal.UnMit_PM10 > summerTotal.UnMit_PM10 Then
            operationreport.UnMit_PM10 = winterTotal.UnMit_PM10
            operationreport.UnMit_PM10_S = winterString
        Else
            operationreport.UnMit_PM10 = summerTotal.UnMit_PM10
            operationreport.UnMit_PM10_S = summerString
        End If


        If winterTotal.UnMit_PM25_FUG > summerTotal.UnMit_PM25_FUG Then
            operationreport.UnMit_PM25_FUG = winterTotal.UnMit_PM25_FUG
            operationreport.UnMit_PM25_FUG_S = winterString
        Else
            operationreport.UnMit_PM25_FUG = summerTotal.UnMit_PM25_FUG
            operationreport.UnMit_PM25_FUG_S = summerString
        End If


        If winterTotal.UnMit_PM25_EX > summerTotal.UnMit_PM25_EX Then
            operationreport.UnMit_PM25_EX = winterTotal.UnMit_PM25_EX
            operationreport.UnMit_PM25_EX_S = winterString
        Else
            operationreport.UnMit_PM25_EX = summerTotal.UnMit_PM25_EX
            operationreport.UnMit_PM25_EX_S = summerString
        End If

        If winterTotal.UnMit_PM2_5 > summerTotal.UnMit_PM2_5 Then
            operationreport.UnMit_PM2_5 = winterTotal.UnMit_PM2_5
            operationreport.UnMit_PM2_5_S = winterString
        Else
            operationreport.UnMit_PM2_5 = summerTotal.UnMit_PM2_5
            operationreport.UnMit_PM2_5_S = summerString
        End If

        If winterTotal.UnMit_SO2 > summerTotal.UnMit_SO2 Then
            operationreport.UnMit_SO2 = winterTotal.UnMit_SO2
            operationreport.UnMit_SO2_S = winterString
        Else
            operationreport.UnMit_SO2 = summerTotal.UnMit_SO2
            operationreport.UnMit_SO2_S = summerString
        End If

        ' For example, an unmitigated winter NOX total of 9 against a summer total of 10 gives 10
        ' S, whatever the mitigated NOX chose.
        If winterTotal.UnMit_NOX > summerTotal.UnMit_NOX Then
            operationreport.UnMit_NOX = winterTotal.UnMit_NOX
            operationreport.UnMit_NOX_S = winterString
        Else
            operationreport.UnMit_NOX = summerTotal.UnMit_NOX
            operationreport.UnMit_NOX_S = summerString
        End If


        If winterTotal.UnMit_PB > summerTotal.UnMit_PB Then
            operationreport.UnMit_PB = winterTotal.UnMit_PB
            operationreport.UnMit_PB_S = winterString
        Else
            operationreport.UnMit_PB = summerTotal.UnMit_PB
            operationreport.UnMit_PB_S = summerString
        End If

        If winterTotal.UnMit_ROG > summerTotal.UnMit_ROG Then
            operationreport.UnMit_ROG = winterTotal.UnMit_ROG
            operationreport.UnMit_ROG_S = winterString
        Else
            operationreport.UnMit_ROG = summerTotal.UnMit_ROG
            operationreport.UnMit_ROG_S = summerString
        End If


        If winterTotal.UnMit_TOG > summerTotal.UnMit_TOG Then
            operationreport.UnMit_TOG = winterTotal.UnMit_TOG
            operationreport.UnMit_TOG_S = winterString
        Else
            operationreport.UnMit_TOG = summerTotal.UnMit_TOG
            operationreport.UnMit_TOG_S = summerString
        End If


        If winterTotal.UnMit_CO2_BIO > summerTotal.UnMit_CO2_BIO Then
            operationreport.UnMit_CO2_BIO = winterTotal.UnMit_CO2_BIO
            operationreport.UnMit_CO2_BIO_S = winterString
        Else
            operationreport.UnMit_CO2_BIO = summerTotal.UnMit_CO2_BIO
            operationreport.UnMit_CO2_BIO_S = summerString
        End If

        If winterTotal.UnMit_CO2_NBIO > summerTotal.UnMit_CO2_NBIO Then
            operationreport.UnMit_CO2_NBIO = winterTotal.UnMit_CO2_NBIO
            operationreport.UnMit_CO2_NBIO_S = winterString
        Else
            operationreport.UnMit_CO2_NBIO = summerTotal.UnMit_CO2_NBIO
            operationreport.UnMit_CO2_NBIO_S = summerString
        End If

        If winterTotal.UnMit_CO > summerTotal.UnMit_CO Then
            operationreport.UnMit_CO = winterTotal.UnMit_CO
            operationreport.UnMit_CO_S = winterString
        Else
            operationreport.UnMit_CO = summerTotal.UnMit_CO
            operationreport.UnMit_CO_S = summerString
        End If

        If winterTotal.UnMit_CO2 > summerTotal.UnMit_CO2 Then
            operationreport.UnMit_CO2 = winterTotal.UnMit_CO2
            operationreport.UnMit_CO2_S = winterString
        Else
            operationreport.UnMit_CO2 = summerTotal.UnMit_CO2
            operationreport.UnMit_CO2_S = summerString
        End If

        If winterTotal.UnMit_CH4 > summerTotal.UnMit_CH4 Then
            operationreport.UnMit_CH4 = winterTotal.UnMit_CH4
            operationreport.UnMit_CH4_S = winterString
        Else
            operationreport.UnMit_CH4 = summerTotal.UnMit_CH4
            operationreport.UnMit_CH4_S = summerString
        End If

        If winterTotal.UnMit_N2O > summerTotal.UnMit_N2O Then
            operationreport.UnMit_N2O = winterTotal.UnMit_N2O
            operationreport.UnMit_N2O_S = winterString
        Else
            operationreport.UnMit_N2O = summerTotal.UnMit_N2O
            operationreport.UnMit_N2O_S = summerString
        End If

        ' CO2E is the last pollutant compared. After this block the peak row holds a value and a
        ' letter for every one of the thirty-six pollutant properties.
        If winterTotal.UnMit_CO2E > summerTotal.UnMit_CO2E Then
            operationreport.UnMit_CO2E = winterTotal.UnMit_CO2E
            operationreport.UnMit_CO2E_S = winterString
        Else
            operationreport.UnMit_CO2E = summerTotal.UnMit_CO2E
            operationreport.UnMit_CO2E_S = summerString
        End If

        ' The peak row is appended after the per-activity entries, so it is inserted last. It is
        ' still included in the zero check and insert loop below.
        operationreportlist.Add(operationreport)

        ' Runs over every activity entry and then the peak row. The zero substitution is applied
        ' to each entry just before its insert is built.
        For Each i As Report.OperationReport In operationreportlist
            ' When all six mitigated values that are written out are exactly zero, the row shows
            ' its unmitigated values and season labels in the mitigated columns. This check only
            ' looks at those six pollutants and only changes those six. The peak row at the end is
            ' included.
            If i.Mit_ROG = Decimal.Zero And i.Mit_NOX = Decimal.Zero And i.Mit_CO = Decimal.Zero And i.Mit_SO2 = Decimal.Zero And i.Mit_PM10 = Decimal.Zero And i.Mit_PM2_5 = Decimal.Zero Then
                ' For example, an entry with all six mitigated values at 0 and UnMit_ROG 4
                ' labelled W ends with Mit_ROG 4 labelled W. A single non-zero value among the
                ' six, such as Mit_CO 0.1, leaves all six mitigated values as they were.
                i.Mit_ROG = i.UnMit_ROG
                i.Mit_NOX = i.UnMit_NOX
                i.Mit_CO = i.UnMit_CO
                i.Mit_SO2 = i.UnMit_SO2
                i.Mit_PM10 = i.UnMit_PM10
                i.Mit_PM2_5 = i.UnMit_PM2_5
                ' Labels are copied together with the values, so a substituted column shows the
                ' season of the unmitigated value it now holds.
                i.Mit_ROG_S = i.UnMit_ROG_S
                i.Mit_NOX_S = i.UnMit_NOX_S
                i.Mit_CO_S = i.UnMit_CO_S
                i.Mit_SO2_S = i.UnMit_SO2_S
                i.Mit_PM10_S = i.UnMit_PM10_S
                i.Mit_PM2_5_S = i.UnMit_PM2_5_S
            End If

            ' Only ROG, NOX, CO, SO2, PM10 and PM2.5 are stored, with their season labels. The
            ' other pollutants are accumulated and compared above but are not written to this
            ' table.
            query = "Insert into rptPeakDailySub (SectionHeader,SectionDescription,RecordCategorization,RecordCategorizationVisible,RecordDetail,RecordDetailVisible,Year,UnMit_ROG,UnMit_ROG_Season,UnMit_NOX,UnMit_NOX_Season,UnMit_CO,UnMit_CO_Season,UnMit_SO2,UnMit_SO2_Season,UnMit_PM10,UnMit_PM10_Season,UnMit_PM2_5,UnMit_PM2_5_Season,Mit_ROG,Mit_ROG_Season,Mit_NOX,Mit_NOX_Season,Mit_CO,Mit_CO_Season,Mit_SO2,Mit_SO2_Season,Mit_PM10,Mit_PM10_Season,Mit_PM2_5,Mit_PM2_5_Season) Values "
            ' Location and Activity go into the SQL inside single quotes. The visibility columns
            ' are always written as 1.
            query = query & "('Peak Daily Operational Emissions','Peak Daily Operational Emissions','" & i.Location & "',1,'" & i.Activity & "',1," & i.Year.ToString & " "
            ' Each number is joined into the SQL as text by the & operator, and each label is
            ' wrapped in quotes. The pairs must follow the column list exactly: the six
            ' unmitigated pairs first, then the six mitigated ones.
            query = query & ", " & i.UnMit_ROG & ", '" & i.UnMit_ROG_S & "' "
            query = query & ", " & i.UnMit_NOX & ", '" & i.UnMit_NOX_S & "' "
            query = query & ", " & i.UnMit_CO & ", '" & i.UnMit_CO_S & "' "
            query = query & ", " & i.UnMit_SO2 & ", '" & i.UnMit_SO2_S & "' "
            query = query & ", " & i.UnMit_PM10 & ", '" & i.UnMit_PM10_S & "' "
            query = query & ", " & i.UnMit_PM2_5 & ", '" & i.UnMit_PM2_5_S & "' "
            ' Mitigated values start here, after all six unmitigated pairs, matching the order of
            ' the column list.
            query = query & ", " & i.Mit_ROG & ", '" & i.Mit_ROG_S & "' "
            query = query & ", " & i.Mit_NOX & ", '" & i.Mit_NOX_S & "' "
            query = query & ", " & i.Mit_CO & ", '" & i.Mit_CO_S & "' "
            query = query & ", " & i.Mit_SO2 & ", '" & i.Mit_SO2_S & "' "
            query = query & ", " & i.Mit_PM10 & ", '" & i.Mit_PM10_S & "' "
            ' The last pair closes the Values list with a parenthesis, so each entry becomes one
            ' single-row insert.
            query = query & ", " & i.Mit_PM2_5 & ", '" & i.Mit_PM2_5_S & "')"

            ' One insert runs per entry, so rptPeakDailySub receives one row per entry in the
            ' list, with the peak row last.
            queries.RunQuery(query, mydt)

        Next

        'Part 3
        'Clear the reporting substitution table.
        query = "delete from rptPeakDailyConstSub"

        ' Same as above for the construction table. The new rows are inserted only in the last
        ' loop.
        queries.RunQuery(query, mydt)


        ' Each source row comes back on its own, tagged with its phase, year, season and
        ' mitigation. All summing happens in the loops below.
        query = "select "

        ' Location is computed but nothing below reads it. The construction insert has no location
        ' column.
        query &= "(Case When descriptioncolumnheader like '%Off-Site%' Then 'Off-Site' Else 'On-Site' End) As Location, "
        ' Phase is the name from the joined phase row. A source row returned for two phases
        ' carries a different Phase in each copy and so counts toward both phases.
        query &= "tblConstructionPhase.PhaseName as Phase , "
        ' The year is the last five characters of the section header (start len-4, length 5). For
        ' example, a header 30 characters long gives characters 26 to 30. Those characters must
        ' convert to int, or the whole query fails.
        query &= "Cast(SubString(sectionheader,len(sectionheader)-4,5) as Int) As Year, "
        ' Only codes starting 30S or 30W are read, matching the where clause. Every row therefore
        ' gets "S" or "W".
        query &= "(Case When FilteringInfo like '30S%' Then "
        ' The season letters come from the same variables as the operational select, so the VB
        ' comparisons below match them exactly.
        query &= "'" & summerString & "' "
        query &= "When FilteringInfo like '30W%' Then "
        query &= "'" & winterString & "' "
        query &= "Else '' End) As Season, "
        ' Only codes ending in MY or MZ count as mitigated. A code ending in M followed by
        ' anything else is treated as unmitigated.
        query &= "(Case When FilteringInfo like '%MY' or FilteringInfo like '%MZ' Then "
        ' For example, a code '30WMZ' gives Season W and Mitigation Mitigated.
        query &= "'" & mitigatedString & "' "
        query &= "Else '" & unMitigatedString & "' End) as Mitigation "

        For Each g In ghgs

            ' A phase with zero or negative days contributes 0 for every pollutant. A row that
            ' matched no phase has NumDays NULL, so NULL > 0 is not true and that row also
            ' contributes 0.
            query &= ", Case When tblConstructionPhase.NumDays > 0 Then Coalesce(" & g & ",0) Else 0 End As " & g & " "

        Next

        ' Phase_Name repeats Phase. Total_Phase_Days is read back in the loop below as the third
        ' key passed to RptIdentity.
        query &= ",tblConstructionPhase.PhaseName As [Phase_Name] "
        query &= ",tblConstructionPhase.NumDays As [Total_Phase_Days] "

        query &= "from rptReportGenericEmissions "
        ' A phase matches any header that starts with "3." and contains its name anywhere after
        ' that. A header holding "Site Grading" therefore also matches a phase named "Grading",
        ' and the row is returned once per matching phase. Any % or _ in a phase name acts as a
        ' LIKE wildcard. A row that matches no phase still comes back, with a NULL phase and NULL
        ' day count.
        query &= "left join tblConstructionPhase On rptReportGenericEmissions.SectionHeader Like '3.%' + tblConstructionPhase.PhaseName + '%' "
        query &= "where  "
        ' No section header filter is applied. Every section whose code starts with 30S or 30W
        ' contributes, and the year must then be readable from each such header.
        query &= " (FilteringInfo like '30S%' or FilteringInfo like '30W%') "
        ' mydt now holds one row per source row and matching phase. The operational totals it held
        ' before are replaced.
        queries.RunQuery(query, mydt)


        'Part 3
        summerConstMaxGHG = New List(Of Report.ConstReport)
        ' All three construction lists are created anew on each call, as the operational lists
        ' are.
        winterConstMaxGHG = New List(Of Report.ConstReport)
        ghgreportlist = New List(Of Report.ConstReport)
        ' The summer, winter and output lists are built from the same rows with the same
        ' arguments. This lets the max step match their entries on Year and Phase.
        For Each r As DataRow In mydt.Rows
            ' Three values are passed, including the day count, but the accumulation and maximum
            ' steps below compare only Year and Phase.
            summerConstMaxGHG = RptIdentity(summerConstMaxGHG, r("Year"), r("Phase"), r("Total_Phase_Days"))
            winterConstMaxGHG = RptIdentity(winterConstMaxGHG, r("Year"), r("Phase"), r("Total_Phase_Days"))
            ghgreportlist = RptIdentity(ghgreportlist, r("Year"), r("Phase"), r("Total_Phase_Days"))
        Next

        ' This second pass runs only after every row has been offered to the three lists, as in
        ' the operational step.
        For Each r As DataRow In mydt.Rows
            ' Rows are split by season letter. Each accumulates only into the list for its own
            ' season, matching entries on Year and Phase as above.
            If r("Season").Equals(summerString) Then

                For Each o As Report.ConstReport In summerConstMaxGHG

                    ' Entries are matched on Year and Phase only, and Location is never compared.
                    ' On-site and off-site rows for the same phase and year are therefore added
                    ' into one entry. CInt is needed for the same reason as in the operational
                    ' loop.
                    If o.Year.Equals(CInt(r("Year"))) And o.Phase.Equals(r("Phase")) Then
                        If r("Mitigation").Equals(mitigatedString) Then
                            ' For example, a summer mitigated row with NOX 2 from one section and
                            ' another with NOX 3 from a second section, both for the same phase
                            ' and year, give Mit_NOX 5 in that phase's summer entry.
                            o.Mit_PM10_FUG += r("PM10_FUG")
                            o.Mit_PM10_EX += r("PM10_EX")
                            o.Mit_PM10 += r("PM10")
                            o.Mit_PM25_FUG += r("PM25_FUG")
                            o.Mit_PM25_EX += r("PM25_EX")
                            o.Mit_PM2_5 += r("PM2_5")
                            o.Mit_SO2 += r("SO2")
                            o.Mit_NOX += r("NOX")
                            o.Mit_PB += r("PB")
                            o.Mit_ROG += r("ROG")
                            o.Mit_TOG += r("TOG")
                            o.Mit_CO2_BIO += r("CO2_BIO")
                            o.Mit_CO2_NBIO += r("CO2_NBIO")
                            o.Mit_CO += r("CO")
                            o.Mit_CO2 += r("CO2")
                            o.Mit_CH4 += r("CH4")
                            o.Mit_N2O += r("N2O")
                            o.Mit_CO2E += r("CO2E")
                            o.Mit_PM10_FUG_S = summerString
                            o.Mit_PM10_EX_S = summerString
                            o.Mit_PM10_S = summerString
                            o.Mit_PM25_FUG_S = summerString
                            o.Mit_PM25_EX_S = summerString
                            o.Mit_PM2_5_S = summerString
                            o.Mit_SO2_S = summerString
                            o.Mit_NOX_S = summerString
                            o.Mit_PB_S = summerString
                            o.Mit_ROG_S = summerString
                            o.Mit_TOG_S = summerString
                            o.Mit_CO2_BIO_S = summerString
                            o.Mit_CO2_NBIO_S = summerString
                            o.Mit_CO_S = summerString
                            o.Mit_CO2_S = summerString
                            o.Mit_CH4_S = summerString
                            o.Mit_N2O_S = summerString
                            o.Mit_CO2E_S = summerString
                        ElseIf r("Mitigation").Equals(unMitigatedString) Then
                            o.UnMit_PM10_FUG += r("PM10_FUG")
                            o.UnMit_PM10_EX += r("PM10_EX")
                            o.UnMit_PM10 += r("PM10")
                            o.UnMit_PM25_FUG += r("PM25_FUG")
                            o.UnMit_PM25_EX += r("PM25_EX")
                            o.UnMit_PM2_5 += r("PM2_5")
                            o.UnMit_SO2 += r("SO2")
                            o.UnMit_NOX += r("NOX")
                            o.UnMit_PB += r("PB")
                            o.UnMit_ROG += r("ROG")
                            o.UnMit_TOG += r("TOG")
                            o.UnMit_CO2_BIO += r("CO2_BIO")
                            o.UnMit_CO2_NBIO += r("CO2_NBIO")
                            o.UnMit_CO += r("CO")
                            o.UnMit_CO2 += r("CO2")
                            o.UnMit_CH4 += r("CH4")
                            o.UnMit_N2O += r("N2O")
                            o.UnMit_CO2E += r("CO2E")
                            o.UnMit_PM10_FUG_S = summerString
                            o.UnMit_PM10_EX_S = summerString
                            o.UnMit_PM10_S = summerString
                            o.UnMit_PM25_FUG_S = summerString
                            o.UnMit_PM25_EX_S = summerString
                            o.UnMit_PM2_5_S = summerString
                            o.UnMit_SO2_S = summerString
                            o.UnMit_NOX_S = summerString
                            o.UnMit_PB_S = summerString
                            o.UnMit_ROG_S = summerString
                            o.UnMit_TOG_S = summerString
                            o.UnMit_CO2_BIO_S = summerString
                            o.UnMit_CO2_NBIO_S = summerString
                            o.UnMit_CO_S = summerString
                            o.UnMit_CO2_S = summerString
                            o.UnMit_CH4_S = summerString
                            o.UnMit_N2O_S = summerString
                            o.UnMit_CO2E_S = summerString
                        End If
                    End If
                Next
            ElseIf r("Season").Equals(winterString) Then
                ' Winter rows go only to the winter list, and their sums stay apart from summer
                ' until the maximum step.
                For Each o As Report.ConstReport In winterConstMaxGHG

                    ' Matched on Year and Phase only, with the same CInt on Year as the summer
                    ' branch.
                    If o.Year.Equals(CInt(r("Year"))) And o.Phase.Equals(r("Phase")) Then
                        If r("Mitigation").Equals(mitigatedString) Then
                            o.Mit_PM10_FUG += r("PM10_FUG")
                            o.Mit_PM10_EX += r("PM10_EX")
                            o.Mit_PM10 += r("PM10")
                            o.Mit_PM25_FUG += r("PM25_FUG")
                            o.Mit_PM25_EX += r("PM25_EX")
                            o.Mit_PM2_5 += r("PM2_5")
                            o.Mit_SO2 += r("SO2")
                            o.Mit_NOX += r("NOX")
                            o.Mit_PB += r("PB")
                            o.Mit_ROG += r("ROG")
                            o.Mit_TOG += r("TOG")
                            o.Mit_CO2_BIO += r("CO2_BIO")
                            o.Mit_CO2_NBIO += r("CO2_NBIO")
                            o.Mit_CO += r("CO")
                            o.Mit_CO2 += r("CO2")
                            o.Mit_CH4 += r("CH4")
                            o.Mit_N2O += r("N2O")
                            o.Mit_CO2E += r("CO2E")
                            o.Mit_PM10_FUG_S = winterString
                            o.Mit_PM10_EX_S = winterString
                            o.Mit_PM10_S = winterString
                            o.Mit_PM25_FUG_S = winterString
                            o.Mit_PM25_EX_S = winterString
                            o.Mit_PM2_5_S = winterString
                            o.Mit_SO2_S = winterString
                            o.Mit_NOX_S = winterString
                            o.Mit_PB_S = winterString
                            o.Mit_ROG_S = winterString
                            o.Mit_TOG_S = winterString
                            o.Mit_CO2_BIO_S = winterString
                            o.Mit_CO2_NBIO_S = winterString
                            o.Mit_CO_S = winterString
                            o.Mit_CO2_S = winterString
                            o.Mit_CH4_S = winterString
                            o.Mit_N2O_S = winterString
                            o.Mit_CO2E_S = winterString
                        ElseIf r("Mitigation").Equals(unMitigatedString) Then
                            o.UnMit_PM10_FUG += r("PM10_FUG")
                            o.UnMit_PM10_EX += r("PM10_EX")
                            o.UnMit_PM10 += r("PM10")
                            o.UnMit_PM25_FUG += r("PM25_FUG")
                            o.UnMit_PM25_EX += r("PM25_EX")
                            o.UnMit_PM2_5 += r("PM2_5")
                            o.UnMit_SO2 += r("SO2")
                            o.UnMit_NOX += r("NOX")
                            o.UnMit_PB += r("PB")
                            o.UnMit_ROG += r("ROG")
                            o.UnMit_TOG += r("TOG")
                            o.UnMit_CO2_BIO += r("CO2_BIO")
                            o.UnMit_CO2_NBIO += r("CO2_NBIO")
                            o.UnMit_CO += r("CO")
                            o.UnMit_CO2 += r("CO2")
                            o.UnMit_CH4 += r("CH4")
                            o.UnMit_N2O += r("N2O")
                            o.UnMit_CO2E += r("CO2E")
                            o.UnMit_PM10_FUG_S = winterString
                            o.UnMit_PM10_EX_S = winterString
                            o.UnMit_PM10_S = winterString
                            o.UnMit_PM25_FUG_S = winterString
                            o.UnMit_PM25_EX_S = winterString
                            o.UnMit_PM2_5_S = winterString
                            o.UnMit_SO2_S = winterString
                            o.UnMit_NOX_S = winterString
                            o.UnMit_PB_S = winterString
                            o.UnMit_ROG_S = winterString
                            o.UnMit_TOG_S = winterString
                            o.UnMit_CO2_BIO_S = winterString
                            o.UnMit_CO2_NBIO_S = winterString
                            o.UnMit_CO_S = winterString
                            o.UnMit_CO2_S = winterString
                            o.UnMit_CH4_S = winterString
                            o.UnMit_N2O_S = winterString
                            o.UnMit_CO2E_S = winterString
                        End If
                    End If
                Next
            End If
        Next

        ' This is the same summer-or-winter maximum as the operational step, keyed on Year and
        ' Phase, and ties go to summer. An entry without a match in both seasonal lists is left
        ' unchanged.
        For Each w As Report.ConstReport In ghgreportlist
            ' In this step w is the output entry, x the summer entry and y the winter entry. In
            ' the operational step w was the summer entry, so the letters mean different things
            ' when code is copied between the two steps.
            For Each x As Report.ConstReport In summerConstMaxGHG
                For Each y As Report.ConstReport In winterConstMaxGHG
                    ' Year is matched pairwise across all three entries, as in the operational
                    ' step, before Phase is compared.
                    If w.Year.Equals(x.Year) Then
                        If w.Year.Equals(y.Year) Then
                            If x.Year.Equals(y.Year) Then
                                'we have matching entries
                                'determine largest and set to w.
                                If w.Phase.Equals(x.Phase) AndAlso w.Phase.Equals(y.Phase) AndAlso x.Phase.Equals(y.Phase) Then
                                    ' For example, summer Mit_PM10_FUG 1.2 against winter 0.9
                                    ' gives w the value 1.2 with the summer entry's label.
                                    If y.Mit_PM10_FUG > x.Mit_PM10_FUG Then
                                        ' No row was ever added into the output entry, so its
                                        ' pollutant values come entirely from these copies.
                                        w.Mit_PM10_FUG = y.Mit_PM10_FUG
                                        w.Mit_PM10_FUG_S = y.Mit_PM10_FUG_S
                                    Else
                                        w.Mit_PM10_FUG = x.Mit_PM10_FUG
                                        w.Mit_PM10_FUG_S = x.Mit_PM10_FUG_S
                                    End If

                                    If y.Mit_PM10_EX > x.Mit_PM10_EX Then
                                        w.Mit_PM10_EX = y.Mit_PM10_EX
                                        w.Mit_PM10_EX_S = y.Mit_PM10_EX_S
                                    Else
                                        w.Mit_PM10_EX = x.Mit_PM10_EX
                                        w.Mit_PM10_EX_S = x.Mit_PM10_EX_S
                                    End If

                                    If y.Mit_PM10 > x.Mit_PM10 Then
                                        w.Mit_PM10 = y.Mit_PM10
                                        w.Mit_PM10_S = y.Mit_PM10_S
                                    Else
                                        w.Mit_PM10 = x.Mit_PM10
                                        w.Mit_PM10_S = x.Mit_PM10_S
                                    End If


                                    If y.Mit_PM25_FUG > x.Mit_PM25_FUG Then
                                        w.Mit_PM25_FUG = y.Mit_PM25_FUG
                                        w.Mit_PM25_FUG_S = y.Mit_PM25_FUG_S
                                    Else
                                        w.Mit_PM25_FUG = x.Mit_PM25_FUG
                                        w.Mit_PM25_FUG_S = x.Mit_PM25_FUG_S
                                    End If


                                    If y.Mit_PM25_EX > x.Mit_PM25_EX Then
                                        w.Mit_PM25_EX = y.Mit_PM25_EX
                                        w.Mit_PM25_EX_S = y.Mit_PM25_EX_S
                                    Else
                                        w.Mit_PM25_EX = x.Mit_PM25_EX
                                        w.Mit_PM25_EX_S = x.Mit_PM25_EX_S
                                    End If

                                    If y.Mit_PM2_5 > x.Mit_PM2_5 Then
                                        w.Mit_PM2_5 = y.Mit_PM2_5
                                        w.Mit_PM2_5_S = y.Mit_PM2_5_S
                                    Else
                                        w.Mit_PM2_5 = x.Mit_PM2_5
                                        w.Mit_PM2_5_S = x.Mit_PM2_5_S
                                    End If


                                    If y.Mit_SO2 > x.Mit_SO2 Then
                                        w.Mit_SO2 = y.Mit_SO2
                                        w.Mit_SO2_S = y.Mit_SO2_S
                                    Else
                                        w.Mit_SO2 = x.Mit_SO2
                                        w.Mit_SO2_S = x.Mit_SO2_S
                                    End If


                                    ' For example, a phase with summer Mit_NOX 14 and winter
                                    ' Mit_NOX 16 ends with 16 and the winter entry's label.
                                    If y.Mit_NOX > x.Mit_NOX Then
                                        w.Mit_NOX = y.Mit_NOX
                                        w.Mit_NOX_S = y.Mit_NOX_S
                                    Else
                                        w.Mit_NOX = x.Mit_NOX
                                        w.Mit_NOX_S = x.Mit_NOX_S
                                    End If


                                    If y.Mit_PB > x.Mit_PB Then
                                        w.Mit_PB = y.Mit_PB
                                        w.Mit_PB_S = y.Mit_PB_S
                                    Else
                                        w.Mit_PB = x.Mit_PB
                                        w.Mit_PB_S = x.Mit_PB_S
                                    End If


                                    If y.Mit_ROG > x.Mit_ROG Then
                                        w.Mit_ROG = y.Mit_ROG
                                        w.Mit_ROG_S = y.Mit_ROG_S
                                    Else
                                        w.Mit_ROG = x.Mit_ROG
                                        w.Mit_ROG_S = x.Mit_ROG_S
                                    End If

                                    If y.Mit_TOG > x.Mit_TOG Then
                                        w.Mit_TOG = y.Mit_TOG
                                        w.Mit_TOG_S = y.Mit_TOG_S
                                    Else
                                        w.Mit_TOG = x.Mit_TOG
                                        w.Mit_TOG_S = x.Mit_TOG_S
                                    End If

                                    If y.Mit_CO2_BIO > x.Mit_CO2_BIO Then
                                        w.Mit_CO2_BIO = y.Mit_CO2_BIO
                                        w.Mit_CO2_BIO_S = y.Mit_CO2_BIO_S
                                    Else
                                        w.Mit_CO2_BIO = x.Mit_CO2_BIO
                                        w.Mit_CO2_BIO_S = x.Mit_CO2_BIO_S
                                    End If

                                    If y.Mit_CO2_NBIO > x.Mit_CO2_NBIO Then
                                        w.Mit_CO2_NBIO = y.Mit_CO2_NBIO
                                        w.Mit_CO2_NBIO_S = y.Mit_CO2_NBIO_S
                                    Else
                                        w.Mit_CO2_NBIO = x.Mit_CO2_NBIO
                                        w.Mit_CO2_NBIO_S = x.Mit_CO2_NBIO_S
                                    End If

                                    If y.Mit_CO > x.Mit_CO Then
                                        w.Mit_CO = y.Mit_CO
                                        w.Mit_CO_S = y.Mit_CO_S
                                    Else
                                        w.Mit_CO = x.Mit_CO
                                        w.Mit_CO_S = x.Mit_CO_S
                                    End If

                                    If y.Mit_CO2 > x.Mit_CO2 Then
                                        w.Mit_CO2 = y.Mit_CO2
                                        w.Mit_CO2_S = y.Mit_CO2_S
                                    Else
                                        w.Mit_CO2 = x.Mit_CO2
                                        w.Mit_CO2_S = x.Mit_CO2_S
                                    End If

                                    If y.Mit_CH4 > x.Mit_CH4 Then
                                        w.Mit_CH4 = y.Mit_CH4
                                        w.Mit_CH4_S = y.Mit_CH4_S
                                    Else
                                        w.Mit_CH4 = x.Mit_CH4
                                        w.Mit_CH4_S = x.Mit_CH4_S
                                    End If

                                    If y.Mit_N2O > x.Mit_N2O Then
                                        w.Mit_N2O = y.Mit_N2O
                                        w.Mit_N2O_S = y.Mit_N2O_S
                                    Else
                                        w.Mit_N2O = x.Mit_N2O
                                        w.Mit_N2O_S = x.Mit_N2O_S
                                    End If

                                    If y.Mit_CO2E > x.Mit_CO2E Then
                                        w.Mit_CO2E = y.Mit_CO2E
                                        w.Mit_CO2E_S = y.Mit_CO2E_S
                                    Else
                                        w.Mit_CO2E = x.Mit_CO2E
                                        w.Mit_CO2E_S = x.Mit_CO2E_S
                                    End If


                                    'now do unmitigated
                                    If y.UnMit_PM10_FUG > x.UnMit_PM10_FUG Then
                                        ' Unmitigated values are compared in the same pass. For
                                        ' example, summer UnMit_PM10_FUG 2 against winter 1 gives
                                        ' 2 with the summer label, whatever the mitigated column
                                        ' chose.
                                        w.UnMit_PM10_FUG = y.UnMit_PM10_FUG
                                        w.UnMit_PM10_FUG_S = y.UnMit_PM10_FUG_S
                                    Else
                                        w.UnMit_PM10_FUG = x.UnMit_PM10_FUG
                                        w.UnMit_PM10_FUG_S = x.UnMit_PM10_FUG_S
                                    End If

                                    If y.UnMit_PM10_EX > x.UnMit_PM10_EX Then
                                        w.UnMit_PM10_EX = y.UnMit_PM10_EX
                                        w.UnMit_PM10_EX_S = y.UnMit_PM10_EX_S
                                    Else
                                        w.UnMit_PM10_EX = x.UnMit_PM10_EX
                                        w.UnMit_PM10_EX_S = x.UnMit_PM10_EX_S
                                    End If

                                    If y.UnMit_PM10 > x.UnMit_PM10 Then
                                        w.UnMit_PM10 = y.UnMit_PM10
                                        w.UnMit_PM10_S = y.UnMit_PM10_S
                                    Else
                                        w.UnMit_PM10 = x.UnMit_PM10
                                        w.UnMit_PM10_S = x.UnMit_PM10_S
                                    End If


                                    If y.UnMit_PM25_FUG > x.UnMit_PM25_FUG Then
                                        w.UnMit_PM25_FUG = y.UnMit_PM25_FUG
                                        w.UnMit_PM25_FUG_S = y.UnMit_PM25_FUG_S
                                    Else
                                        w.UnMit_PM25_FUG = x.UnMit_PM25_FUG
                                        w.UnMit_PM25_FUG_S = x.UnMit_PM25_FUG_S
                                    End If


                                    If y.UnMit_PM25_EX > x.UnMit_PM25_EX Then
                                        w.UnMit_PM25_EX = y.UnMit_PM25_EX
                                        w.UnMit_PM25_EX_S = y.UnMit_PM25_EX_S
                                    Else
                                        w.UnMit_PM25_EX = x.UnMit_PM25_EX
                                        w.UnMit_PM25_EX_S = x.UnMit_PM25_EX_S
                                    End If

                                    If y.UnMit_PM2_5 > x.UnMit_PM2_5 Then
                                        w.UnMit_PM2_5 = y.UnMit_PM2_5
                                        w.UnMit_PM2_5_S = y.UnMit_PM2_5_S
                                    Else
                                        w.UnMit_PM2_5 = x.UnMit_PM2_5
                                        w.UnMit_PM2_5_S = x.UnMit_PM2_5_S
                                    End If


                                    If y.UnMit_SO2 > x.UnMit_SO2 Then
                                        w.UnMit_SO2 = y.UnMit_SO2
                                        w.UnMit_SO2_S = y.UnMit_SO2_S
                                    Else
                                        w.UnMit_SO2 = x.UnMit_SO2
                                        w.UnMit_SO2_S = x.UnMit_SO2_S
                                    End If


                                    ' For example, summer UnMit_NOX 30 against winter 28 gives 30
                                    ' with the summer label.
                                    If y.UnMit_NOX > x.UnMit_NOX Then
                                        w.UnMit_NOX = y.UnMit_NOX
                                        w.UnMit_NOX_S = y.UnMit_NOX_S
                                    Else
                                        w.UnMit_NOX = x.UnMit_NOX
                                        w.UnMit_NOX_S = x.UnMit_NOX_S
                                    End If


                                    If y.UnMit_PB > x.UnMit_PB Then
                                        w.UnMit_PB = y.UnMit_PB
                                        w.UnMit_PB_S = y.UnMit_PB_S
                                    Else
                                        w.UnMit_PB = x.UnMit_PB
                                        w.UnMit_PB_S = x.UnMit_PB_S
                                    End If


                                    If y.UnMit_ROG > x.UnMit_ROG Then
                                        w.UnMit_ROG = y.UnMit_ROG
                                        w.UnMit_ROG_S = y.UnMit_ROG_S
                                    Else
                                        w.UnMit_ROG = x.UnMit_ROG
                                        w.UnMit_ROG_S = x.UnMit_ROG_S
                                    End If

                                    If y.UnMit_TOG > x.UnMit_TOG Then
                                        w.UnMit_TOG = y.UnMit_TOG
                                        w.UnMit_TOG_S = y.UnMit_TOG_S
                                    Else
                                        w.UnMit_TOG = x.UnMit_TOG
                                        w.UnMit_TOG_S = x.UnMit_TOG_S
                                    End If

                                    If y.UnMit_CO2_BIO > x.UnMit_CO2_BIO Then
                                        w.UnMit_CO2_BIO = y.UnMit_CO2_BIO
                                        w.UnMit_CO2_BIO_S = y.UnMit_CO2_BIO_S
                                    Else
                                        w.UnMit_CO2_BIO = x.UnMit_CO2_BIO
                                        w.UnMit_CO2_BIO_S = x.UnMit_CO2_BIO_S
                                    End If

                                    If y.UnMit_CO2_NBIO > x.UnMit_CO2_NBIO Then
                                        w.UnMit_CO2_NBIO = y.UnMit_CO2_NBIO
                                        w.UnMit_CO2_NBIO_S = y.UnMit_CO2_NBIO_S
                                    Else
                                        w.UnMit_CO2_NBIO = x.UnMit_CO2_NBIO
                                        w.UnMit_CO2_NBIO_S = x.UnMit_CO2_NBIO_S
                                    End If

                                    If y.UnMit_CO > x.UnMit_CO Then
                                        w.UnMit_CO = y.UnMit_CO
                                        w.UnMit_CO_S = y.UnMit_CO_S
                                    Else
                                        w.UnMit_CO = x.UnMit_CO
                                        w.UnMit_CO_S = x.UnMit_CO_S
                                    End If

                                    If y.UnMit_CO2 > x.UnMit_CO2 Then
                                        w.UnMit_CO2 = y.UnMit_CO2
                                        w.UnMit_CO2_S = y.UnMit_CO2_S
                                    Else
                                        w.UnMit_CO2 = x.UnMit_CO2
                                        w.UnMit_CO2_S = x.UnMit_CO2_S
                                    End If

                                    If y.UnMit_CH4 > x.UnMit_CH4 Then
                                        w.UnMit_CH4 = y.UnMit_CH4
                                        w.UnMit_CH4_S = y.UnMit_CH4_S
                                    Else
                                        w.UnMit_CH4 = x.UnMit_CH4
                                        w.UnMit_CH4_S = x.UnMit_CH4_S
                                    End If

                                    If y.UnMit_N2O > x.UnMit_N2O Then
                                        w.UnMit_N2O = y.UnMit_N2O
                                        w.UnMit_N2O_S = y.UnMit_N2O_S
                                    Else
                                        w.UnMit_N2O = x.UnMit_N2O
                                        w.UnMit_N2O_S = x.UnMit_N2O_S
                                    End If

                                    If y.UnMit_CO2E > x.UnMit_CO2E Then
                                        w.UnMit_CO2E = y.UnMit_CO2E
                                        w.UnMit_CO2E_S = y.UnMit_CO2E_S
                                    Else
                                        w.UnMit_CO2E = x.UnMit_CO2E
                                        w.UnMit_CO2E_S = x.UnMit_CO2E_S
                                    End If

                                End If
                            End If
                        End If
                    End If
                Next
            Next
        Next

        ' The peak row starts from a fresh object, and each pollutant is then raised to the
        ' largest value in the list.
        ghgreport = New Report.ConstReport("Peak Daily Total", 0, 0)
        ' The construction peak total is the largest single entry for each pollutant, not a sum.
        ' Phases that overlap in the same year are not added together here. Each pollutant can
        ' come from a different phase and year. For example, phase A with NOX 20 "S" and phase B
        ' with NOX 25 "W" give a total NOX of 25 labelled "W".
        For Each x As Report.ConstReport In ghgreportlist
            'This is a combine winter max or summer max
            If x.Mit_PM10_FUG >= ghgreport.Mit_PM10_FUG Then
                ' Because the test is >=, a later entry with an equal value replaces the current
                ' one, so ties go to the entry later in the list. For example, phase A NOX 20 S
                ' followed by phase B NOX 20 W gives 20 W.
                ghgreport.Mit_PM10_FUG = x.Mit_PM10_FUG
                ' The label comes from the winning entry. After the loop, each pollutant's label
                ' is the season of whichever phase entry supplied its maximum.
                ghgreport.Mit_PM10_FUG_S = x.Mit_PM10_FUG_S
            End If

            If x.Mit_PM10_EX >= ghgreport.Mit_PM10_EX Then
                ghgreport.Mit_PM10_EX = x.Mit_PM10_EX
                ghgreport.Mit_PM10_EX_S = x.Mit_PM10_EX_S
            End If

            If x.Mit_PM10 >= ghgreport.Mit_PM10 Then
                ghgreport.Mit_PM10 = x.Mit_PM10
                ghgreport.Mit_PM10_S = x.Mit_PM10_S
            End If

            If x.Mit_PM25_FUG >= ghgreport.Mit_PM25_FUG Then
                ghgreport.Mit_PM25_FUG = x.Mit_PM25_FUG
                ghgreport.Mit_PM25_FUG_S = x.Mit_PM25_FUG_S
            End If

            If x.Mit_PM25_EX >= ghgreport.Mit_PM25_EX Then
                ghgreport.Mit_PM25_EX = x.Mit_PM25_EX
                ghgreport.Mit_PM25_EX_S = x.Mit_PM25_EX_S
            End If

            If x.Mit_PM2_5 >= ghgreport.Mit_PM2_5 Then
                ghgreport.Mit_PM2_5 = x.Mit_PM2_5
                ghgreport.Mit_PM2_5_S = x.Mit_PM2_5_S
            End If

            If x.Mit_SO2 >= ghgreport.Mit_SO2 Then
                ghgreport.Mit_SO2 = x.Mit_SO2
                ghgreport.Mit_SO2_S = x.Mit_SO2_S
            End If

            If x.Mit_NOX >= ghgreport.Mit_NOX Then
                ghgreport.Mit_NOX = x.Mit_NOX
                ghgreport.Mit_NOX_S = x.Mit_NOX_S
            End If

            If x.Mit_PB >= ghgreport.Mit_PB Then
                ghgreport.Mit_PB = x.Mit_PB
                ghgreport.Mit_PB_S = x.Mit_PB_S
            End If

            If x.Mit_ROG >= ghgreport.Mit_ROG Then
                ghgreport.Mit_ROG = x.Mit_ROG
                ghgreport.Mit_ROG_S = x.Mit_ROG_S
            End If

            If x.Mit_TOG >= ghgreport.Mit_TOG Then
                ghgreport.Mit_TOG = x.Mit_TOG
                ghgreport.Mit_TOG_S = x.Mit_TOG_S
            End If

            If x.Mit_CO2_BIO >= ghgreport.Mit_CO2_BIO Then
                ghgreport.Mit_CO2_BIO = x.Mit_CO2_BIO
                ghgreport.Mit_CO2_BIO_S = x.Mit_CO2_BIO_S
            End If

            If x.Mit_CO2_NBIO >= ghgreport.Mit_CO2_NBIO Then
                ghgreport.Mit_CO2_NBIO = x.Mit_CO2_NBIO
                ghgreport.Mit_CO2_NBIO_S = x.Mit_CO2_NBIO_S
            End If

            If x.Mit_CO >= ghgreport.Mit_CO Then
                ghgreport.Mit_CO = x.Mit_CO
                ghgreport.Mit_CO_S = x.Mit_CO_S
            End If

            If x.Mit_CO2 >= ghgreport.Mit_CO2 Then
                ghgreport.Mit_CO2 = x.Mit_CO2
                ghgreport.Mit_CO2_S = x.Mit_CO2_S
            End If

            If x.Mit_CH4 >= ghgreport.Mit_CH4 Then
                ghgreport.Mit_CH4 = x.Mit_CH4
                ghgreport.Mit_CH4_S = x.Mit_CH4_S
            End If

            If x.Mit_N2O >= ghgreport.Mit_N2O Then
                ghgreport.Mit_N2O = x.Mit_N2O
                ghgreport.Mit_N2O_S = x.Mit_N2O_S
            End If

            If x.Mit_CO2E >= ghgreport.Mit_CO2E Then
                ghgreport.Mit_CO2E = x.Mit_CO2E
                ghgreport.Mit_CO2E_S = x.Mit_CO2E_S
            End If


            'unmit now
            If x.UnMit_PM10_FUG >= ghgreport.UnMit_PM10_FUG Then
                ' Unmitigated maxima are taken in the same walk over the list, so one pass sets
                ' both halves of the peak entry.
                ghgreport.UnMit_PM10_FUG = x.UnMit_PM10_FUG
                ghgreport.UnMit_PM10_FUG_S = x.UnMit_PM10_FUG_S
            End If

            If x.UnMit_PM10_EX >= ghgreport.UnMit_PM10_EX Then
                ghgreport.UnMit_PM10_EX = x.UnMit_PM10_EX
                ghgreport.UnMit_PM10_EX_S = x.UnMit_PM10_EX_S
            End If

            If x.UnMit_PM10 >= ghgreport.UnMit_PM10 Then
                ghgreport.UnMit_PM10 = x.UnMit_PM10
                ghgreport.UnMit_PM10_S = x.UnMit_PM10_S
            End If

            If x.UnMit_PM25_FUG >= ghgreport.UnMit_PM25_FUG Then
                ghgreport.UnMit_PM25_FUG = x.UnMit_PM25_FUG
                ghgreport.UnMit_PM25_FUG_S = x.UnMit_PM25_FUG_S
            End If

            If x.UnMit_PM25_EX >= ghgreport.UnMit_PM25_EX Then
                ghgreport.UnMit_PM25_EX = x.UnMit_PM25_EX
                ghgreport.UnMit_PM25_EX_S = x.UnMit_PM25_EX_S
            End If

            If x.UnMit_PM2_5 >= ghgreport.UnMit_PM2_5 Then
                ghgreport.UnMit_PM2_5 = x.UnMit_PM2_5
                ghgreport.UnMit_PM2_5_S = x.UnMit_PM2_5_S
            End If

            If x.UnMit_SO2 >= ghgreport.UnMit_SO2 Then
                ghgreport.UnMit_SO2 = x.UnMit_SO2
                ghgreport.UnMit_SO2_S = x.UnMit_SO2_S
            End If

            If x.UnMit_NOX >= ghgreport.UnMit_NOX Then
                ghgreport.UnMit_NOX = x.UnMit_NOX
                ghgreport.UnMit_NOX_S = x.UnMit_NOX_S
            End If

            If x.UnMit_PB >= ghgreport.UnMit_PB Then
                ghgreport.UnMit_PB = x.UnMit_PB
                ghgreport.UnMit_PB_S = x.UnMit_PB_S
            End If

            If x.UnMit_ROG >= ghgreport.UnMit_ROG Then
                ghgreport.UnMit_ROG = x.UnMit_ROG
                ghgreport.UnMit_ROG_S = x.UnMit_ROG_S
            End If

            If x.UnMit_TOG >= ghgreport.UnMit_TOG Then
                ghgreport.UnMit_TOG = x.UnMit_TOG
                ghgreport.UnMit_TOG_S = x.UnMit_TOG_S
            End If

            If x.UnMit_CO2_BIO >= ghgreport.UnMit_CO2_BIO Then
                ghgreport.UnMit_CO2_BIO = x.UnMit_CO2_BIO
                ghgreport.UnMit_CO2_BIO_S = x.UnMit_CO2_BIO_S
            End If

            If x.UnMit_CO2_NBIO >= ghgreport.UnMit_CO2_NBIO Then
                ghgreport.UnMit_CO2_NBIO = x.UnMit_CO2_NBIO
                ghgreport.UnMit_CO2_NBIO_S = x.UnMit_CO2_NBIO_S
            End If

            If x.UnMit_CO >= ghgreport.UnMit_CO Then
                ghgreport.UnMit_CO = x.UnMit_CO
                ghgreport.UnMit_CO_S = x.UnMit_CO_S
            End If

            If x.UnMit_CO2 >= ghgreport.UnMit_CO2 Then
                ghgreport.UnMit_CO2 = x.UnMit_CO2
                ghgreport.UnMit_CO2_S = x.UnMit_CO2_S
            End If

            If x.UnMit_CH4 >= ghgreport.UnMit_CH4 Then
                ghgreport.UnMit_CH4 = x.UnMit_CH4
                ghgreport.UnMit_CH4_S = x.UnMit_CH4_S
            End If

            If x.UnMit_N2O >= ghgreport.UnMit_N2O Then
                ghgreport.UnMit_N2O = x.UnMit_N2O
                ghgreport.UnMit_N2O_S = x.UnMit_N2O_S
            End If

            If x.UnMit_CO2E >= ghgreport.UnMit_CO2E Then
                ghgreport.UnMit_CO2E = x.UnMit_CO2E
                ghgreport.UnMit_CO2E_S = x.UnMit_CO2E_S
            End If

        Next
        ' The peak entry is appended last, after the max step, so it is never compared against
        ' itself.
        ghgreportlist.Add(ghgreport)


        ' Writes every phase entry and then the peak entry. Unlike the operational inserts, no
        ' unmitigated values are substituted here for all-zero mitigated ones.
        For Each x As Report.ConstReport In ghgreportlist
            ' The construction table has a Phase column and no location or visibility columns, so
            ' the value list is shorter than in the operational insert.
            query = "Insert into rptPeakDailyConstSub (SectionHeader,SectionDescription,Phase,Year,UnMit_ROG,UnMit_ROG_Season,UnMit_NOX,UnMit_NOX_Season,UnMit_CO,UnMit_CO_Season,UnMit_SO2,UnMit_SO2_Season,UnMit_PM10,UnMit_PM10_Season,UnMit_PM2_5,UnMit_PM2_5_Season,Mit_ROG,Mit_ROG_Season,Mit_NOX,Mit_NOX_Season,Mit_CO,Mit_CO_Season,Mit_SO2,Mit_SO2_Season,Mit_PM10,Mit_PM10_Season,Mit_PM2_5,Mit_PM2_5_Season) Values "
            ' Doubling apostrophes keeps a phase name that contains ' from ending the SQL string
            ' literal early.
            query = query & "('Peak Daily Construction Emissions','Peak Daily Construction Emissions','" & Replace(x.Phase.ToString, "'", "''") & "'," & x.Year.ToString & " "
            ' The number and label pairs follow the column list order: six unmitigated pairs, then
            ' six mitigated pairs, the same layout as the operational table.
            query = query & ", " & x.UnMit_ROG & ", '" & x.UnMit_ROG_S & "' "
            query = query & ", " & x.UnMit_NOX & ", '" & x.UnMit_NOX_S & "' "
            query = query & ", " & x.UnMit_CO & ", '" & x.UnMit_CO_S & "' "
            query = query & ", " & x.UnMit_SO2 & ", '" & x.UnMit_SO2_S & "' "
            query = query & ", " & x.UnMit_PM10 & ", '" & x.UnMit_PM10_S & "' "
            query = query & ", " & x.UnMit_PM2_5 & ", '" & x.UnMit_PM2_5_S & "' "
            ' Mitigated values start here, after all six unmitigated pairs.
            query = query & ", " & x.Mit_ROG & ", '" & x.Mit_ROG_S & "' "
            query = query & ", " & x.Mit_NOX & ", '" & x.Mit_NOX_S & "' "
            query = query & ", " & x.Mit_CO & ", '" & x.Mit_CO_S & "' "
            query = query & ", " & x.Mit_SO2 & ", '" & x.Mit_SO2_S & "' "
            query = query & ", " & x.Mit_PM10 & ", '" & x.Mit_PM10_S & "' "
            ' The last pair closes the Values list, so each entry becomes one single-row insert.
            query = query & ", " & x.Mit_PM2_5 & ", '" & x.Mit_PM2_5_S & "')"
            ' One insert runs per entry, so rptPeakDailyConstSub ends with one row per phase entry
            ' followed by the peak row.
            queries.RunQuery(query, mydt)
        Next
    End Sub


End Class
