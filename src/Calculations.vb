' Finds, for each emissions year, mitigation flag and season, the largest summed emission rate of
' each chemical across date intervals cut from the construction phases, and writes those maxima
' back as extra detail rows. GetMaximumDailyEmissions works in a fixed order. It clears and
' rebuilds the work tables clcDates and clcPhaseDateBreakdown, sums emissions per interval into
' clcSumEmissionsForMax, and then turns the top rate per chemical into one clcEmissionsDetail
' insert per group. Every summing query pairs TCP_Join with Add_Construction_Phase_Correction,
' because the CASE text refers to the tcp alias that only that join supplies.
Partial Public Class Calculations
    ''' <summary>
    ''' Results are written as clcEmissionsDetail rows with SubModuleID 99. Those rows fall outside
    ''' the 4 to 11 filter used by the summing step, so they do not feed into the sums.
    ''' </summary>
    Friend Sub GetMaximumDailyEmissions()
        Dim i As Long
        Dim sql As String
        Dim dt As New DataTable
        Dim chemlist() As String
        Dim colnames() As String
        Dim dates() As String
        Dim dr As DataRow

        Dim j As Long
        ' The chemical loop below reads chemlist from index 1 up to its upper bound, so element 0
        ' is never used.
        Globals.GetFullChemList(chemlist, colnames)

        ' All three work tables are emptied first so that rows from an earlier run cannot mix into
        ' this run's intervals or sums.
        sql = "delete from clcSumEmissionsForMax"
        queries.RunQuery(sql)
        sql = "delete from clcPhaseDateBreakdown"
        queries.RunQuery(sql)
        sql = "delete from clcDates"
        queries.RunQuery(sql)


        ' Each phase contributes four boundary dates: its start, the day before it, its end and
        ' the day after it. In the sorted list, one-day steps then mark phase edges, while larger
        ' gaps mark spans inside or between phases.
        sql = "insert into clcDates ([Date]) select PhaseStartDate from tblConstructionPhase where PhaseStartDate is not null"
        queries.RunQuery(sql)
        sql = "insert into clcDates ([Date]) select dateadd(dd,1,[PhaseEndDate]) from tblConstructionPhase where PhaseEndDate is not null"
        queries.RunQuery(sql)
        sql = "insert into clcDates ([Date]) select PhaseEndDate from tblConstructionPhase where PhaseEndDate is not null"
        queries.RunQuery(sql)
        sql = "insert into clcDates ([Date]) select dateadd(dd,-1,[PhaseStartDate]) from tblConstructionPhase where PhaseStartDate is not null"
        queries.RunQuery(sql)

        ' If no phase has any date, min comes back null and the interval breakdown is skipped.
        ' clcPhaseDateBreakdown then stays empty, and the later left joins give null StartDate and
        ' EndDate.
        sql = "select min(datepart(Year,[Date])) as minyear, max(datepart(Year,[Date])) as maxyear from clcDates"
        queries.RunQuery(sql, dt)

        If dt.Rows.Count <> 0 AndAlso Not IsDBNull(dt.Rows(0)("minyear")) Then
            Dim minyear As Long
            Dim maxyear As Long

            minyear = dt.Rows(0)("minyear")
            maxyear = dt.Rows(0)("maxyear")

            ' Adding 1 January and 31 December of every year in range splits any span that crosses
            ' a year end. Each interval then lies within one calendar year, as the year match in
            ' the later join requires.
            For i = minyear To maxyear
                sql = "insert into clcDates ([Date]) select cast(" & i & " as nvarchar)+'/01/01'"
                queries.RunQuery(sql)
                sql = "insert into clcDates ([Date]) select cast(" & i & " as nvarchar)+'/12/31'"
                queries.RunQuery(sql)
            Next

            sql = "select distinct [Date] from clcDates order by [Date]"
            queries.RunQuery(sql, dt)
            i = 0
            ' dates is filled from index 1 from the distinct, sorted reload, so i ends equal to
            ' the number of distinct dates.
            ReDim dates(dt.Rows.Count)

            For Each dr In dt.Rows
                i = i + 1
                dates(i) = CDate(dr("Date")).ToString("yyyy/MM/dd")
            Next

            ' The loop starts at 2 and stops at i-1 so that dates(j-1) and dates(j+1) both exist.
            ' Example: a lone phase from 2020/03/10 to 2020/03/20 gives 01/01, 03/09, 03/10,
            ' 03/20, 03/21 and 12/31. At j=3 there is a 10-day gap, so 03/10–03/20 is recorded for
            ' that phase. At j=2 and j=4 the step forward is one day but the step back is not, so
            ' nothing is added. At j=5 the span 03/21–12/31 is checked, but no phase covers it.
            For j = 2 To i - 1
                ' A date one day from both neighbours is an isolated day, for example when one
                ' phase starts the day after another ends. It is recorded as a one-day interval
                ' for every named phase whose range contains it.
                If DateDiff(DateInterval.Day, CDate(dates(j)), CDate(dates(j + 1))) = 1 And DateDiff(DateInterval.Day, CDate(dates(j - 1)), CDate(dates(j))) = 1 Then
                    sql = "insert into clcPhaseDateBreakdown (PhaseName,StartDate,EndDate) select distinct " & _
                        "PhaseName,'" & dates(j) & "','" & dates(j) & "' from tblConstructionPhase where " & _
                        "cast('" & dates(j) & "' as datetime) between PhaseStartDate and PhaseEndDate and " & _
                        "PhaseEndDate is not null and PhaseStartDate is not null and coalesce(PhaseName,'')<>''"
                    queries.RunQuery(sql)

                ElseIf DateDiff(DateInterval.Day, CDate(dates(j)), CDate(dates(j + 1))) <> 1 Then
                    ' When the next date is more than a day away, the span to it is recorded for
                    ' each named phase that covers both ends. A date with a one-day step forward
                    ' but not backward matches neither branch.
                    sql = "insert into clcPhaseDateBreakdown (PhaseName,StartDate,EndDate) select distinct " & _
                        "PhaseName,'" & dates(j) & "','" & dates(j + 1) & "' from tblConstructionPhase where " & _
                        "cast('" & dates(j) & "' as datetime) between PhaseStartDate and PhaseEndDate and " & _
                        "cast('" & dates(j + 1) & "' as datetime) between PhaseStartDate and PhaseEndDate and " & _
                        "PhaseEndDate is not null and PhaseStartDate is not null and coalesce(PhaseName,'')<>''"
                    queries.RunQuery(sql)
                End If
            Next
        End If

        ' Each chemical adds one row per year, season, mitigation flag and interval. PM10 and
        ' PM2_5 also add a separate row for their exhaust column.
        For i = 1 To UBound(chemlist)
            If chemlist(i) = "PM10" Then
                ' The PM10 rate is the base column plus PM10_EX and PM10_FUG. Each part is
                ' coalesced to 0 so that a null part does not null the sum. Detail rows that match
                ' no interval group under null dates; tcp is then null too, so the CASE condition
                ' is not true and the value is kept.
                sql = "insert into clcSumEmissionsForMax (" & _
                        "Chemical," & _
                        "EmissionsYear," & _
                        "Season," & _
                        "MitigationFlag," & _
                        "StartDate," & _
                        "EndDate," & _
                        "EmissionRate" & _
                    ") select '" & Replace(chemlist(i), "'", "''") & "'," & _
                        "ed.EmissionsYear," & _
                        "ed.Season," & _
                        "coalesce(ed.MitigationFlag,'')," & _
                        "db.StartDate," & _
                        "db.EndDate," & _
                        "sum(" & Add_Construction_Phase_Correction("coalesce([" & chemlist(i) & "],0)") & ") + " & _
                        "sum(" & Add_Construction_Phase_Correction("coalesce([PM10_EX],0)") & ") + " & _
                        "sum(" & Add_Construction_Phase_Correction("coalesce([PM10_FUG],0)") & ") as EmissionRate" & _
                    " from clcEmissionsDetail as ed " & _
                    "left join clcPhaseDateBreakdown as db on " & _
                        "datepart(Year,db.StartDate) = ed.EmissionsYear and datepart(Year,db.EndDate) = ed.EmissionsYear and " & _
                        "db.PhaseName=ed.PhaseName " & _
                        TCP_Join() & _
                    "where ed.SubModuleID between 4 and 11 and ed.Season in('W','S') " & _
                    "group by ed.EmissionsYear,ed.Season,coalesce(ed.MitigationFlag,''),db.StartDate,db.EndDate"
                queries.RunQuery(sql)
            ElseIf chemlist(i) = "PM2_5" Then
                ' PM2_5 follows the same pattern, with PM25_EX and PM25_FUG as the added parts.
                sql = "insert into clcSumEmissionsForMax (" & _
                        "Chemical," & _
                        "EmissionsYear," & _
                        "Season," & _
                        "MitigationFlag," & _
                        "StartDate," & _
                        "EndDate," & _
                        "EmissionRate" & _
                    ") select '" & Replace(chemlist(i), "'", "''") & "'," & _
                        "ed.EmissionsYear," & _
                        "ed.Season," & _
                        "coalesce(ed.MitigationFlag,'')," & _
                        "db.StartDate," & _
                        "db.EndDate," & _
                        "sum(" & Add_Construction_Phase_Correction("coalesce([" & chemlist(i) & "],0)") & ") + " & _
                        "sum(" & Add_Construction_Phase_Correction("coalesce([PM25_EX],0)") & ") + " & _
                        "sum(" & Add_Construction_Phase_Correction("coalesce([PM25_FUG],0)") & ") as EmissionRate" & _
                    " from clcEmissionsDetail as ed " & _
                    "left join clcPhaseDateBreakdown as db on " & _
                        "datepart(Year,db.StartDate) = ed.EmissionsYear and datepart(Year,db.EndDate) = ed.EmissionsYear and " & _
                        "db.PhaseName=ed.PhaseName " & _
                        TCP_Join() & _
                    "where ed.SubModuleID between 4 and 11 and ed.Season in('W','S') " & _
                    "group by ed.EmissionsYear,ed.Season,coalesce(ed.MitigationFlag,''),db.StartDate,db.EndDate"
                queries.RunQuery(sql)
            Else
                ' Other chemicals sum their own column without coalesce. SQL SUM skips nulls, so a
                ' group with only nulls gives a null rate.
                sql = "insert into clcSumEmissionsForMax (" & _
                        "Chemical," & _
                        "EmissionsYear," & _
                        "Season," & _
                        "MitigationFlag," & _
                        "StartDate," & _
                        "EndDate," & _
                        "EmissionRate" & _
                    ") select '" & Replace(chemlist(i), "'", "''") & "'," & _
                        "ed.EmissionsYear," & _
                        "ed.Season," & _
                        "coalesce(ed.MitigationFlag,'')," & _
                        "db.StartDate," & _
                        "db.EndDate," & _
                        "sum(" & Add_Construction_Phase_Correction("[" & chemlist(i) & "]") & ") as EmissionRate" & _
                    " from clcEmissionsDetail as ed " & _
                    "left join clcPhaseDateBreakdown as db on " & _
                        "datepart(Year,db.StartDate) = ed.EmissionsYear and datepart(Year,db.EndDate) = ed.EmissionsYear and " & _
                        "db.PhaseName=ed.PhaseName " & _
                        TCP_Join() & _
                    "where ed.SubModuleID between 4 and 11 and ed.Season in('W','S') " & _
                    "group by ed.EmissionsYear,ed.Season,coalesce(ed.MitigationFlag,''),db.StartDate,db.EndDate"
                queries.RunQuery(sql)
            End If
            ' The exhaust part is also stored as its own chemical, so its maximum is picked apart
            ' from the combined PM2_5 total.
            If chemlist(i) = "PM2_5" Then
                sql = "insert into clcSumEmissionsForMax (" & _
                        "Chemical," & _
                        "EmissionsYear," & _
                        "Season," & _
                        "MitigationFlag," & _
                        "StartDate," & _
                        "EndDate," & _
                        "EmissionRate" & _
                    ") select '" & Replace("PM25_EX", "'", "''") & "'," & _
                        "ed.EmissionsYear," & _
                        "ed.Season," & _
                        "coalesce(ed.MitigationFlag,'')," & _
                        "db.StartDate," & _
                        "db.EndDate," & _
                        "sum(" & Add_Construction_Phase_Correction("[PM25_EX]") & ") as EmissionRate" & _
                    " from clcEmissionsDetail as ed " & _
                    "left join clcPhaseDateBreakdown as db on " & _
                        "datepart(Year,db.StartDate) = ed.EmissionsYear and datepart(Year,db.EndDate) = ed.EmissionsYear and " & _
                        "db.PhaseName=ed.PhaseName " & _
                        TCP_Join() & _
                    "where ed.SubModuleID between 4 and 11 and ed.Season in('W','S') " & _
                    "group by ed.EmissionsYear,ed.Season,coalesce(ed.MitigationFlag,''),db.StartDate,db.EndDate"
                queries.RunQuery(sql)
            End If

            ' PM10_EX is stored in the same way, beside the combined PM10 row.
            If chemlist(i) = "PM10" Then
                sql = "insert into clcSumEmissionsForMax (" & _
                        "Chemical," & _
                        "EmissionsYear," & _
                        "Season," & _
                        "MitigationFlag," & _
                        "StartDate," & _
                        "EndDate," & _
                        "EmissionRate" & _
                    ") select '" & Replace("PM10_EX", "'", "''") & "'," & _
                        "ed.EmissionsYear," & _
                        "ed.Season," & _
                        "coalesce(ed.MitigationFlag,'')," & _
                        "db.StartDate," & _
                        "db.EndDate," & _
                        "sum(" & Add_Construction_Phase_Correction("[PM10_EX]") & ") as EmissionRate" & _
                    " from clcEmissionsDetail as ed " & _
                    "left join clcPhaseDateBreakdown as db on " & _
                        "datepart(Year,db.StartDate) = ed.EmissionsYear and datepart(Year,db.EndDate) = ed.EmissionsYear and " & _
                        "db.PhaseName=ed.PhaseName " & _
                        TCP_Join() & _
                    "where ed.SubModuleID between 4 and 11 and ed.Season in('W','S') " & _
                    "group by ed.EmissionsYear,ed.Season,coalesce(ed.MitigationFlag,''),db.StartDate,db.EndDate"
                queries.RunQuery(sql)
            End If
        Next

        ' This order groups rows by year, flag, season and chemical, and puts each chemical's
        ' highest EmissionRate first; the loop below relies on that.
        sql = "select Chemical,EmissionsYear,Season,MitigationFlag,StartDate,EndDate,EmissionRate from clcSumEmissionsForMax order by EmissionsYear,MitigationFlag,Season,Chemical,EmissionRate desc"
        queries.RunQuery(sql, dt)
        ' eveLast holds the year, flag and season key of the insert being built, and ylast holds
        ' that key plus the chemical. sqlsub1 collects the column list and sqlsub2 the matching
        ' select values.
        Dim ylast As String = ""
        Dim eveLast As String = ""
        Dim sqlsub1 As String = ""
        Dim sqlsub2 As String = ""

        For Each dr In dt.Rows
            ' A new key runs the previous statement and starts a new one with SubModuleID 99,
            ' LineID 0 and an empty PhaseName.
            If eveLast <> "" & dr("EmissionsYear") & dr("MitigationFlag") & dr("Season") Then
                If sqlsub1 <> "" Then
                    sqlsub1 = sqlsub1 & ") " & sqlsub2
                    queries.RunQuery(sqlsub1)
                End If
                sqlsub1 = "insert into clcEmissionsDetail (SubModuleID,LineID,PhaseName,Season,EmissionsYear,MitigationFlag"
                ' An empty MitigationFlag, which the summing step made from null by coalesce, is
                ' written back as null. Quotes in text values are doubled.
                sqlsub2 = "select 99,0,'','" & Replace("" & dr("Season"), "'", "''") & "'," & Val(DbValueToString(dr("EmissionsYear"))) & "," & IIf(dr("MitigationFlag") = "", "null", "'" & Replace("" & dr("MitigationFlag"), "'", "''") & "'")
                eveLast = "" & dr("EmissionsYear") & dr("MitigationFlag") & dr("Season")
            End If
            ' Only the first row per chemical within a key is used, which by the sort order is its
            ' highest rate across intervals. Later rows are skipped, so no column appears twice in
            ' one insert. Example: PM10 rates of 5.2 and 3.1 give [PM10] = 5.2.
            If ylast <> "" & dr("EmissionsYear") & dr("MitigationFlag") & dr("Season") & dr("Chemical") Then
                sqlsub1 = sqlsub1 & ",[" & dr("Chemical") & "]"
                sqlsub2 = sqlsub2 & "," & Val(DbValueToString(dr("EmissionRate")))
                ylast = "" & dr("EmissionsYear") & dr("MitigationFlag") & dr("Season") & dr("Chemical")
            End If
        Next

        ' The loop only runs a statement on a key change, so the last group's statement is run
        ' here; with no rows, nothing is inserted.
        If sqlsub1 <> "" Then
            sqlsub1 = sqlsub1 & ") " & sqlsub2
            queries.RunQuery(sqlsub1)
        End If

    End Sub


    ''' <summary>
    ''' Returns SQL that gives 0.0 instead of the expression when the joined phase ends before it
    ''' starts or has NumDays of zero or less. The text uses the alias tcp, so the query must
    ''' include TCP_Join.
    ''' </summary>
    Shared Function Add_Construction_Phase_Correction(ByVal EmissionValue As String)
        Return " Case When (tcp.PhaseEndDate < tcp.PhaseStartDate " & _
            "or tcp.NumDays <= 0) Then 0.0 Else " & EmissionValue & " End "
    End Function

    ''' <summary>
    ''' Joins tblConstructionPhase as tcp by the interval's phase name. It refers to the alias db,
    ''' so it must follow the clcPhaseDateBreakdown join.
    ''' </summary>
    Shared Function TCP_Join()
        Return "left join tblConstructionPhase As tcp on db.PhaseName = tcp.PhaseName "
    End Function
End Class
