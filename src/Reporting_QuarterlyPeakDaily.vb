' Fills and reads the rpt reporting tables for construction peak-day and quarterly ROG/NOX
' figures. LoadQuarterlyReportTables rebuilds rptConstPeakDaily from seasonal section 3 rows of
' rptReportGenericEmissions. It then splits the span from construction start to the last seasonal
' window into three-month quarters and writes per-quarter tonnages to rptConstMaxROGNOX.
' GetQuarterlyTotal queries that same daily table, so its results depend on the load having run.
' Get_Peak_Daily_From_List works only on an in-memory emission list; ClearAllReportTables empties
' every rpt table, and AddMissingOperationalToGenericEmissions copies unmitigated operational rows
' that have no mitigated counterpart.
Partial Public Class Reporting

    Friend Sub ClearAllReportTables()
        Dim TableName As String
        Dim dt As New DataTable

        ' Finds every table whose name matches the SQL pattern 'rpt%' and deletes all of its rows;
        ' the tables themselves stay, so later inserts reuse their definitions.
        TableName = "select table_name from information_schema.tables where table_name like 'rpt%'"
        queries.RunQuery(TableName, dt)
        For Each dr As DataRow In dt.Rows
            TableName = "delete from " & dr("table_name")
            queries.RunQuery(TableName)
        Next
    End Sub


    ''' <summary>
    ''' Returns four peak-day emissions for each distinct year found in the list's section headers,
    ''' in the order mitigated summer, mitigated winter, unmitigated summer, unmitigated winter
    ''' (codes 21SM, 21WM, 21S, 21W). An empty list yields an empty result.
    ''' </summary>
    Public Shared Function Get_Peak_Daily_From_List(ListIn As List(Of Report.GenericEmission)) As List(Of Report.GenericEmission)
        Dim ListOut As New List(Of Report.GenericEmission)
        Dim UniqueYearList As New List(Of Integer)
        ' Collects each year once, in first-seen order, which fixes the order of years in the
        ' output; the String year is converted to Integer when compared and added.
        For Each Emission As Report.GenericEmission In ListIn
            Dim year As String = Get_Year_From_Section_Header(Emission.SectionHeader)
            Dim bAlreadyInList As Boolean = False
            For i As Integer = 0 To UniqueYearList.Count - 1
                If UniqueYearList(i) = year Then
                    bAlreadyInList = True
                End If
            Next
            If bAlreadyInList = False Then
                UniqueYearList.Add(year)
            End If
        Next

        For Each year As Integer In UniqueYearList
            Dim HeaderMaxOn As New Report.GenericEmission("2.1 Overall Construction (Maximum Daily Emission)", year.ToString, "Mitigated Construction", "Year", "", "", "1111111111111110000", "21SM", "lb/day", "lb/day", "")
            Dim HeaderMaxOff As New Report.GenericEmission("2.1 Overall Construction (Maximum Daily Emission)", year.ToString, "Mitigated Construction", "Year", "", "", "1111111111111110000", "21WM", "lb/day", "lb/day", "")
            Dim TotalOn As New Report.GenericEmission("2.1 Overall Construction (Maximum Daily Emission)", year.ToString, "Unmitigated Construction", "Year", "", "", "1111111111111110000", "21S", "lb/day", "lb/day", "")
            Dim TotalOff As New Report.GenericEmission("2.1 Overall Construction (Maximum Daily Emission)", year.ToString, "Unmitigated Construction", "Year", "", "", "1111111111111110000", "21W", "lb/day", "lb/day", "")
            Dim d0 As New Date(year, 1, 1)
            Dim d2 As New Date(year + 1, 1, 1)
            Dim d As Date = d0
            ' Steps through every calendar day of the year, 365 or 366 passes, summing the
            ' emissions active that day into fresh per-day totals.
            Do While d < d2
                Dim totsonpds As New Report.Species
                Dim totsonpdm As New Report.Species
                Dim totsoffpds As New Report.Species
                Dim totsoffpdm As New Report.Species
                For Each Emission As Report.GenericEmission In ListIn
                    ' An emission counts on a day only if the day lies within its inclusive
                    ' StartDate to EndDate range and its section header ends with this same year.
                    If d >= Emission.StartDate And d <= Emission.EndDate And Get_Year_From_Section_Header(Emission.SectionHeader) = year Then
                        ' Mitigated patterns are tested first and need M directly after the year,
                        ' while unmitigated ones need a space after it; for 2021, '30S...2021M...'
                        ' goes to the mitigated summer sum, and a value ending at 2021 or followed
                        ' by another letter matches nothing and is ignored.
                        If Emission.FilteringInfo.Trim Like "30S*" & year & "M*" Then
                            totsonpdm.AddEmissions(Emission)
                        ElseIf Emission.FilteringInfo.Trim Like "30W*" & year & "M*" Then
                            totsoffpdm.AddEmissions(Emission)
                        ElseIf Emission.FilteringInfo.Trim Like "30S*" & year & " *" Then
                            totsonpds.AddEmissions(Emission)
                        ElseIf Emission.FilteringInfo.Trim Like "30W*" & year & " *" Then
                            totsoffpds.AddEmissions(Emission)
                        End If
                    End If
                Next
                ' Each day's four sums go to the matching header's CompareAndSetToLargerEmission,
                ' so each header is compared with every day's sum in turn.
                HeaderMaxOn.CompareAndSetToLargerEmission(totsonpdm)
                TotalOn.CompareAndSetToLargerEmission(totsonpds)
                HeaderMaxOff.CompareAndSetToLargerEmission(totsoffpdm)
                TotalOff.CompareAndSetToLargerEmission(totsoffpds)
                d = d.AddDays(1)
            Loop
            ListOut.Add(HeaderMaxOn)
            ListOut.Add(HeaderMaxOff)
            ListOut.Add(TotalOn)
            ListOut.Add(TotalOff)
        Next

        Return ListOut
    End Function
    ''' <summary>
    ''' Converts the last four characters of the trimmed header to an Integer, so '... 2021' gives
    ''' 2021; a header shorter than four characters or ending in non-digits raises an exception.
    ''' </summary>
    Public Shared Function Get_Year_From_Section_Header(ByVal SectionHeader As String) As Integer
        Return SectionHeader.Trim.Substring(SectionHeader.Trim.Length - 4, 4)
    End Function

    ''' <summary>
    ''' Rebuilds rptConstPeakDaily, then computes per-quarter ROG and NOX figures from it and the
    ''' construction phases, inserting one row per active quarter into rptConstMaxROGNOX.
    ''' </summary>
    Friend Sub LoadQuarterlyReportTables()
        Dim dt As New DataTable
        Dim dt2 As New DataTable
        Dim dt3 As New DataTable

        Dim TableName As String
        Dim dr As DataRow

        Dim dr2 As DataRow
        Dim dsLast As Date
        Dim d As Date

        Dim constart As Date = queries.GetConstructionStartDate
        dsLast = constart
        Dim ds0 As Date
        Dim ds As Date

        Dim mit As String = "Mitigated"
        Dim unmit As String = "Unmitigated"
        Dim QuartersSO As New List(Of Report.QuarterInfo)

        Dim Quarters As New List(Of Report.QuarterInfo)

        'First gather the daily data
        TableName = "delete from rptConstPeakDaily"
        queries.RunQuery(TableName)

        TableName = "Insert into rptConstPeakDaily (Year,Season,OpenDate1,CloseDate1,OpenDate2,CloseDate2,Mitigation,Location,SectionHeader,RowDescription,ROG,NOX) "
        ' The year is cast from the trailing characters of the section header, the same characters
        ' appended to the month/day strings below.
        TableName += "select  "
        'StartingYear
        TableName += "Cast(SubString(sectionheader,len(sectionheader)-4,5) as Int) As Year, "
        'Season
        TableName += "(Case When FilteringInfo like '30S%' Then 'S' When FilteringInfo like '30W%' Then 'W' Else '' End) As Season, "

        'OpenDate1
        TableName += "Cast((Case When FilteringInfo like '30S%' Then  "
        ' Summer rows get the same April 1 to September 30 window twice, while winter rows get
        ' January 1 to March 31 and October 1 to December 31. The 1900 fallback cannot occur here
        ' because the where clause admits only 30S and 30W rows.
        TableName += "'04/01/' +  SubString(sectionheader,len(sectionheader)-4,5) "
        TableName += "When FilteringInfo like '30W%' Then "
        TableName += "'01/01/' + SubString(sectionheader,len(sectionheader)-4,5) "
        TableName += "Else  "
        TableName += "'01/01/1900'  "
        TableName += "End) as DateTime) As OpenDate1, "

        'CloseDate1
        TableName += "Cast((Case When FilteringInfo like '30S%' Then  "
        TableName += "'09/30/' +  SubString(sectionheader,len(sectionheader)-4,5) "
        TableName += "When FilteringInfo like '30W%' Then "
        TableName += "'03/31/' + SubString(sectionheader,len(sectionheader)-4,5) "
        TableName += "Else  "
        TableName += "'01/01/1900'  "
        TableName += "End) as DateTime) As CloseDate1, "

        'OpenDate2
        TableName += "Cast((Case When FilteringInfo like '30S%' Then  "
        TableName += "'04/01/' +  SubString(sectionheader,len(sectionheader)-4,5) "
        TableName += "When FilteringInfo like '30W%' Then "
        TableName += "'10/01/' + SubString(sectionheader,len(sectionheader)-4,5) "
        TableName += "Else  "
        TableName += "'01/01/1900'  "
        TableName += "End) as DateTime) As OpenDate2, "

        'CloseDate2
        TableName += "Cast((Case When FilteringInfo like '30S%' Then  "
        TableName += "'09/30/' +  SubString(sectionheader,len(sectionheader)-4,5) "
        TableName += "When FilteringInfo like '30W%' Then "
        TableName += "'12/31/' + SubString(sectionheader,len(sectionheader)-4,5) "
        TableName += "Else  "
        TableName += "'01/01/1900'  "
        TableName += "End) as DateTime) As CloseDate2, "

        'Get the Mitigation flag
        TableName += "(Case When FilteringInfo like '%MY' or FilteringInfo like '%MZ' Then '" + mit + "' Else '" + unmit + "' End) as Mitigation, "

        'Location
        TableName += "(Case When descriptioncolumnheader like '%Off-Site%' Then 'Off-Site' Else 'On-Site' End) As Location,  "

        'SectionHeader
        TableName += "sectionheader, "

        'RowDescription
        TableName += "RowDescription, "

        'ROG and NOX
        TableName += "Coalesce(ROG,0) As ROG, "
        TableName += "Coalesce(NOX,0) As NOX "

        TableName += "from rptReportGenericEmissions "
        ' Only section 3 rows with 30S or 30W filters are loaded; those whose FilteringInfo ends
        ' in MY or MZ were labelled Mitigated above and all others Unmitigated, matching the
        ' strings compared later.
        TableName += "where (sectionheader like '3.%') "
        TableName += "and (FilteringInfo like '30S%' or FilteringInfo like '30W%') "

        queries.RunQuery(TableName, dt)

        ' next find the last data 
        TableName = "select max(CloseDate2) as EndYear from rptConstPeakDaily"
        ' dsLast defaults to the construction start, so with no daily rows the quarter loop below
        ' never runs and nothing is written.
        queries.RunQuery(TableName, dt)
        For Each dr In dt.Rows
            If Not IsDBNull(dr("EndYear")) Then
                dsLast = dr("EndYear")
            End If
        Next

        'setup the dates for quarters
        ' we enter the quarter based on the first day of the quarter but we look for all days in the quarter
        'ds is set to the start of the quarter
        ds0 = constart
        ds = constart
        Dim QuarterIndex As Integer
        Const maxquarterstoadd As Integer = 1000
        QuarterIndex = 1
        ' Quarter k runs from construction start plus 3(k-1) months to the day before start plus
        ' 3k months, clipped to dsLast; with a start of 2021-02-15 the first quarter is 2021-02-15
        ' to 2021-05-14 and the second starts 2021-05-15. The cap allows at most 999 quarters.
        Do While ds < dsLast And QuarterIndex < maxquarterstoadd
            'set the starting date (DS0) to the beginning of the quarter
            ds0 = constart.AddMonths((QuarterIndex - 1) * 3).AddDays(0)
            'set the ending date of the quarter - note here that we subtract a day from the quarter
            ds = constart.AddMonths((QuarterIndex) * 3).AddDays(-1)

            If ds > dsLast Then
                ds = dsLast
            End If

            ' Two separate objects share each quarter's dates: Quarters collects unmitigated
            ' results and QuartersSO mitigated ones, and both lists stay index-aligned for the
            ' output loop.
            Dim Quarter2 As New Report.QuarterInfo(ds0, ds)
            Dim Quarter As New Report.QuarterInfo(ds0, ds)
            Quarters.Add(Quarter2)
            QuartersSO.Add(Quarter)

            QuarterIndex += 1
        Loop

        'load a table with Construction Phases in it
        TableName = "Select * from tblConstructionPhase"
        queries.RunQuery(TableName, dt2)

        TableName = "Select * from rptConstPeakDaily"
        queries.RunQuery(TableName, dt3)
        For QTR As Integer = 0 To Quarters.Count - 1
            'get the quarter and the quartersum
            Dim Quarter As Report.QuarterInfo = Quarters(QTR)
            Dim QuarterMax As Report.QuarterInfo = QuartersSO(QTR)
            QuarterMax.MAX_NOX = 0
            QuarterMax.MAX_ROG = 0
            QuarterMax.MAX_ROG_And_NOX = 0


            Quarter.MAX_NOX = 0
            Quarter.MAX_ROG = 0
            Quarter.MAX_ROG_And_NOX = 0

            ' A quarter whose start equals its end, such as a final quarter clipped to one day,
            ' skips the day loop and keeps zero maxima, so no row is written for it.
            d = QuarterMax.StartDate
            'looks like the loop did not run due to the StartDate<>EndDate
            If QuarterMax.StartDate < QuarterMax.EndDate Then
                Dim TotalUnmitROG As Decimal = 0
                Dim TotalUnmitNOX As Decimal = 0
                Dim TotalMitROG As Decimal = 0
                Dim TotalMitNOX As Decimal = 0
                Do While d <= QuarterMax.EndDate
                    Dim QuarterUnmitROG As Decimal = 0
                    Dim QuarterUnmitNOX As Decimal = 0
                    Dim QuarterUnmitROG_NOX As Decimal = 0
                    Dim QuarterMitROG As Decimal = 0
                    Dim QuarterMitNOX As Decimal = 0
                    Dim QuarterMitROG_NOX As Decimal = 0

                    ' select each row in our day table 
                    For Each dr In dt3.Rows
                        'select each constructionphase
                        For Each dr2 In dt2.Rows
                            ' make sure that this day is in the seasonal window of the row
                            ' and make sure that the specific construction phase day is covered

                            'phasestartdate<=d<=phaseenddate
                            If dr("SectionHeader").Contains(dr2("PhaseName")) AndAlso
                                ((CDate(dr("OpenDate1")) <= d And CDate(dr("CloseDate1")) >= d) Or
                                (CDate(dr("OpenDate2")) <= d And CDate(dr("CloseDate2")) >= d)) _
                                AndAlso (CDate(dr2("PhaseStartDate")) <= d And CDate(dr2("PhaseEndDate")) >= d) Then
                                ' Reaching here means the row's section header contains the phase
                                ' name and the day falls both in one of the row's seasonal windows
                                ' and within the phase dates; a row matching several phases is
                                ' added once per phase.
                                If dr("Mitigation").Equals(mit) Then
                                    QuarterMitROG += CDec(dr("ROG"))
                                    QuarterMitNOX += CDec(dr("NOX"))
                                    ' The quarter variables hold the plain lb/day sum for this one
                                    ' day, used for the peak, while the totals accumulate across
                                    ' the quarter scaled by working days per week: ROG of 10
                                    ' lb/day in a 5-day phase adds 10 × 5 / 7 ≈ 7.14 lb per
                                    ' calendar day.
                                    TotalMitROG += (CDec(dr("ROG")) * CDec(dr2("NumDaysWeek"))) / 7.0
                                    TotalMitNOX += (CDec(dr("NOX")) * CDec(dr2("NumDaysWeek"))) / 7.0
                                ElseIf dr("Mitigation").Equals(unmit) Then
                                    QuarterUnmitROG += CDec(dr("ROG"))
                                    QuarterUnmitNOX += CDec(dr("NOX"))
                                    TotalUnmitROG += (CDec(dr("ROG")) * CDec(dr2("NumDaysWeek"))) / 7.0
                                    TotalUnmitNOX += (CDec(dr("NOX")) * CDec(dr2("NumDaysWeek"))) / 7.0
                                End If
                            End If

                        Next
                    Next
                    d = d.AddDays(1)

                    'Getting the max for the day
                    QuarterMitROG_NOX = QuarterMitROG + QuarterMitNOX
                    QuarterUnmitROG_NOX = QuarterUnmitROG + QuarterUnmitNOX
                    Dim settoged As Boolean = False
                    'better to use compareandset - too late in development
                    If QuarterMitNOX > QuarterMax.MAX_NOX Then
                        QuarterMax.MAX_NOX = QuarterMitNOX
                        settoged = True
                    End If
                    If QuarterMitROG > QuarterMax.MAX_ROG Then
                        QuarterMax.MAX_ROG = QuarterMitROG
                        settoged = True
                    End If
                    ' The combined peak is the largest single-day sum of ROG and NOX, which can be
                    ' lower than MAX_ROG plus MAX_NOX when the two peak on different days.
                    If QuarterMitROG_NOX > QuarterMax.MAX_ROG_And_NOX Then
                        QuarterMax.MAX_ROG_And_NOX = QuarterMitROG_NOX
                    End If
                    If QuarterUnmitNOX > Quarter.MAX_NOX Then
                        Quarter.MAX_NOX = QuarterUnmitNOX
                        settoged = True
                    End If
                    If QuarterUnmitROG > Quarter.MAX_ROG Then
                        Quarter.MAX_ROG = QuarterUnmitROG
                        settoged = True
                    End If
                    If QuarterUnmitROG_NOX > Quarter.MAX_ROG_And_NOX Then
                        Quarter.MAX_ROG_And_NOX = QuarterUnmitROG_NOX
                    End If

                    'Totals are the grand total for the quarter
                    Quarter.TOTAL_NOX = TotalUnmitNOX
                    Quarter.TOTAL_ROG = TotalUnmitROG
                    Quarter.TOTAL_ROG_And_NOX = TotalUnmitNOX + TotalUnmitROG

                    ' Totals are reassigned every day, so after the last day both objects hold the
                    ' whole quarter's accumulated values.
                    QuarterMax.TOTAL_NOX = TotalMitNOX
                    QuarterMax.TOTAL_ROG = TotalMitROG
                    QuarterMax.TOTAL_ROG_And_NOX = TotalMitNOX + TotalMitROG

                Loop
            End If

        Next


        For QTR As Integer = 0 To Quarters.Count - 1
            'get the quarter and the quartersum
            Dim Quarter As Report.QuarterInfo = Quarters(QTR)
            Dim QuarterMax As Report.QuarterInfo = QuartersSO(QTR)
            Const LBSPERTON As Double = 2000
            Dim QuarterFactor As Decimal = 64.2857142857143D

            Dim MitFlag As Boolean = True
            ' Quarter numbers are 1-based and dates are written with the current culture's default
            ' Date format.
            TableName = "Insert Into rptConstMaxROGNOX (Quarter, StartDate, EndDate, UnMit_ROG, UnMit_NOX, UnMit_ROG_NOX, Mit_ROG, Mit_NOX, Mit_ROG_NOX) VALUES ("
            TableName += "" & QTR + 1 & ", '" & QuarterMax.StartDate.ToString & "', '" & QuarterMax.EndDate.ToString & "', "
            If MitFlag Then
                'Do the normal
                TableName += "" & Quarter.TOTAL_ROG / LBSPERTON & ", " & Quarter.TOTAL_NOX / LBSPERTON & ", " & Quarter.TOTAL_ROG_And_NOX / LBSPERTON & ", "
                ' Pound totals become tons by dividing by 2000, so 4000 lb of accumulated NOX is
                ' written as 2.
                TableName += "" & QuarterMax.TOTAL_ROG / LBSPERTON & ", " & QuarterMax.TOTAL_NOX / LBSPERTON & ", " & QuarterMax.TOTAL_ROG_And_NOX / LBSPERTON & ")"

            Else
                TableName += "" & Quarter.MAX_ROG * QuarterFactor / LBSPERTON & ", " & Quarter.MAX_NOX * QuarterFactor / LBSPERTON & ", " & Quarter.MAX_ROG_And_NOX * QuarterFactor / LBSPERTON & ", "
                TableName += "" & QuarterMax.MAX_ROG * QuarterFactor / LBSPERTON & ", " & QuarterMax.MAX_NOX * QuarterFactor / LBSPERTON & ", " & QuarterMax.MAX_ROG_And_NOX * QuarterFactor / LBSPERTON & ")"
            End If

            ' The insert runs only when some daily maximum is positive, so quarters without any
            ' matching activity produce no row.
            If Quarter.MAX_ROG + Quarter.MAX_NOX + Quarter.MAX_ROG_And_NOX + QuarterMax.MAX_ROG + QuarterMax.MAX_NOX + QuarterMax.MAX_ROG_And_NOX > 0.0 Then
                queries.RunQuery(TableName, dt)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Sums the column named by Chem over rptConstPeakDaily rows of the requested mitigation whose
    ''' seasonal windows contain the date, returning 0 when nothing matches; Chem is placed in the
    ''' SQL as-is, so it must be a column of that table such as ROG or NOX.
    ''' </summary>
    Public Function GetQuarterlyTotal(Dt As DateTime, Mitigated As Boolean, Chem As String) As Decimal
        Dim TableName, mit As String
        Dim dtTotal As New DataTable
        Dim TotalLBDay As Decimal = 0
        mit = "Mitigated"
        If Not Mitigated Then
            mit = "Unmitigated"
        End If

        ' ok so we need to check for the days that fit in the other window
        Dim sdate As String = Dt.ToString("d")

        TableName = "select Coalesce(Sum(" & Chem & "),0) As Total_lb_day from rptConstPeakDaily "
        TableName += "where mitigation = '" & mit & "' and "
        ' Open dates are compared with a strict less-than, so a window's first day is excluded:
        ' April 1 matches no summer row, while April 2 does.
        TableName += "((OpenDate1 < '" & sdate & "' and CloseDate1 >='" & sdate & "') or "
        TableName += "(OpenDate2 < '" & sdate & "' and CloseDate2 >='" & sdate & "'))"
        queries.RunQuery(TableName, dtTotal)
        For Each dr As DataRow In dtTotal.Rows
            If Not IsDBNull(dr("Total_lb_day")) Then
                TotalLBDay = dr("Total_lb_day")
            End If
        Next

        Return TotalLBDay
    End Function

    ''' <summary>
    ''' For each of the 22S, 22W and 22A filters and each given row description, checks whether a
    ''' mitigated row (filter plus M) exists under 2.2 Overall Operational and, if not, copies one
    ''' unmitigated row as its mitigated counterpart. If no unmitigated row exists either, the
    ''' insert copies nothing.
    ''' </summary>
    Friend Sub AddMissingOperationalToGenericEmissions(ByVal OperationalList As List(Of String))
        Dim dt As New DataTable
        Dim TableName As String = ""

        Dim filteringlist As List(Of String)
        Dim dr As DataRow

        Dim FilterString As String
        Dim RowDescription As String

        Dim OffroadCount As Integer

        filteringlist = New List(Of String) From {"22S", "22W", "22A"}
        For Each FilterString In filteringlist
            For Each RowDescription In OperationalList
                TableName = "select Coalesce(Count(*),0) As OffroadCount  from rptReportGenericEmissions "
                TableName += "where sectionheader = '2.2 Overall Operational' "
                TableName += "and RowDescription = '" & Replace(RowDescription, "'", "''") & "' "
                TableName += "and filteringinfo = '" & FilterString & "M' "
                queries.RunQuery(TableName, dt)
                ' Reset before reading, so a description with no result row counts as missing.
                OffroadCount = 0
                For Each dr In dt.Rows
                    OffroadCount = dr("OffroadCount")
                Next
                If OffroadCount = 0 Then

                    ' The copy keeps all emission values and changes only DescriptionColumnHeader
                    ' and FilteringInfo; top(1) limits it to one row even when several unmitigated
                    ' rows share the description.
                    TableName = "insert into rptReportGenericEmissions (SectionHeader,RowDescription,DescriptionColumnHeader,DescriptionColumnSubHeader,RowUsage,UsageColumnHeader,ColumnVisibility,FilteringInfo,UnitsReg,UnitsGHG,UnitsUsage,PM10_FUG,PM10_EX,PM10,PM25_FUG,PM25_EX,PM2_5,SO2,NOX,PB,ROG,TOG,CO2_BIO,CO2_NBIO,CO,CO2,CH4,N2O,CO2E,SummaryType) "
                    TableName += "select top(1) SectionHeader,RowDescription,'Mitigated Operational' As DescriptionColumnHeader,DescriptionColumnSubHeader,RowUsage,UsageColumnHeader,ColumnVisibility,'" & FilterString & "M' As FilteringInfo,UnitsReg,UnitsGHG,UnitsUsage,PM10_FUG,PM10_EX,PM10,PM25_FUG,PM25_EX,PM2_5,SO2,NOX,PB,ROG,TOG,CO2_BIO,CO2_NBIO,CO,CO2,CH4,N2O,CO2E,SummaryType  "
                    TableName += "from rptReportGenericEmissions "
                    TableName += "where sectionheader = '2.2 Overall Operational' "
                    TableName += "and RowDescription = '" & Replace(RowDescription, "'", "''") & "' "
                    TableName += "and filteringinfo = '" & FilterString & "' "
                    TableName += "order by RowDescription"
                    queries.RunQuery(TableName, dt)
                End If

            Next
        Next

    End Sub

End Class
