' Rewrites construction-phase emission rows of the report table in place, and splits each
' construction phase into day counts per calendar year. SW_Construction_Peak_Daily_Correction lets
' one SELECT compute the corrected pollutant values, then writes them back one UPDATE per row,
' using Get_Row_Val to turn missing values into SQL NULL. BreakOutPhaseYears rebuilds
' clcPhaseYearBreakdown from tblConstructionPhase and asks GetDaysinRange for annual, summer and
' winter counts for each year. GetDaysinRange fills the shared WeekdaySensitiveNumDaysCalcString
' template through GetWeekdaySensitiveNumDaysWithData, and the database evaluates the counts.
Imports System.Data
Imports System.Data.SqlServerCe
Imports System.Math

Partial Public Class Calculations

    ''' <summary>
    ''' Any report row whose SectionHeader names a construction phase gets every pollutant column
    ''' replaced by the expression Add_Construction_Phase_Correction builds for it against that
    ''' phase's dates. The SELECT does all the arithmetic, and the loop below only copies the
    ''' results back.
    ''' </summary>
    Public Sub SW_Construction_Peak_Daily_Correction()
        Dim dtSW As New DataTable
        Dim strsql As String
        Dim dtData As New DataTable

        strsql = "select "
        strsql += "rge.SectionHeader, "
        strsql += "rge.RowDescription, "
        strsql += "rge.DescriptionColumnHeader, "
        strsql += "rge.DescriptionColumnSubHeader, "
        strsql += "rge.FilteringInfo, "
        strsql += "rge.UnitsReg, "
        strsql += "tcp.PhaseStartDate, "
        strsql += "tcp.PhaseEndDate, "
        strsql += "tcp.NumDays, "    'not needed for sofware calc - just for debugging
        strsql += "tcp.NumDaysWeek, " 'not needed for sofware calc - just for debugging

        ' Each wrapped column keeps its original name as its alias, because the update loop reads
        ' the results back by those exact names.
        strsql &= Add_Construction_Phase_Correction("rge.PM10_FUG") & " As PM10_FUG, "
        strsql &= Add_Construction_Phase_Correction("rge.PM10_EX") & " As PM10_EX, "
        strsql &= Add_Construction_Phase_Correction("rge.PM10") & " As PM10, "
        strsql &= Add_Construction_Phase_Correction("rge.PM25_FUG") & " As PM25_FUG, "
        strsql &= Add_Construction_Phase_Correction("rge.PM25_EX") & " As PM25_EX, "
        strsql &= Add_Construction_Phase_Correction("rge.PM2_5") & " As PM2_5, "
        strsql &= Add_Construction_Phase_Correction("rge.SO2") & " As SO2, "
        strsql &= Add_Construction_Phase_Correction("rge.NOX") & " As NOX, "
        strsql &= Add_Construction_Phase_Correction("rge.PB") & " As PB , "
        strsql &= Add_Construction_Phase_Correction("rge.ROG") & " As ROG, "
        strsql &= Add_Construction_Phase_Correction("rge.TOG") & " As TOG, "
        strsql &= Add_Construction_Phase_Correction("rge.CO2_BIO") & " As CO2_BIO,"
        strsql &= Add_Construction_Phase_Correction("rge.CO2_NBIO") & " CO2_NBIO,	"
        strsql &= Add_Construction_Phase_Correction("rge.CO") & " As CO, "
        strsql &= Add_Construction_Phase_Correction("rge.CO2") & " As CO2, "
        strsql &= Add_Construction_Phase_Correction("rge.CH4") & " As CH4, "
        strsql &= Add_Construction_Phase_Correction("rge.N2O") & " As N2O, "
        strsql &= Add_Construction_Phase_Correction("rge.CO2E") & " As CO2E "
        strsql += "from rptReportGenericEmissions as rge "
        ' The LIKE pattern ties a row to a phase whose name appears in its header after a '3.'
        ' prefix and before ' - '. For example, phase Grading gives '3.%Grading - %', which
        ' matches a header such as '3.4 Grading - 2021'.
        strsql += "left join tblConstructionPhase tcp on rge.sectionheader like '3.%' + tcp.PhaseName + ' - %' "
        ' Requiring a PhaseName drops rows that matched no phase, so only phase sections are
        ' rewritten. A header matching two phases yields two result rows and two updates, and the
        ' later update's values stay.
        strsql += "where PhaseName is not null "

        queries.RunQuery(strsql, dtSW)

        Dim x As Long = 0

        Dim strUpdsql As String
        For Each row As DataRow In dtSW.Rows
            x += 1
            ' Each UPDATE overwrites all 18 pollutant columns with literal values spliced into the
            ' SQL text. A null result becomes the keyword NULL through Get_Row_Val.
            strUpdsql = "UPDATE rptReportGenericEmissions SET "
            strUpdsql &= "PM10_FUG = " & Get_Row_Val(row("PM10_FUG")) & ", "
            strUpdsql &= "PM10_EX = " & Get_Row_Val(row("PM10_EX")) & ", "
            strUpdsql &= "PM10 = " & Get_Row_Val(row("PM10")) & ", "
            strUpdsql &= "PM25_FUG = " & Get_Row_Val(row("PM25_FUG")) & ", "
            strUpdsql &= "PM25_EX = " & Get_Row_Val(row("PM25_EX")) & ", "
            strUpdsql &= "PM2_5 = " & Get_Row_Val(row("PM2_5")) & ", "
            strUpdsql &= "SO2 = " & Get_Row_Val(row("SO2")) & ", "
            strUpdsql &= "NOX = " & Get_Row_Val(row("NOX")) & ", "
            strUpdsql &= "PB = " & Get_Row_Val(row("PB")) & ", "
            strUpdsql &= "ROG = " & Get_Row_Val(row("ROG")) & ", "
            strUpdsql &= "TOG = " & Get_Row_Val(row("TOG")) & ", "
            strUpdsql &= "CO2_BIO = " & Get_Row_Val(row("CO2_BIO")) & ", "
            strUpdsql &= "CO2_NBIO = " & Get_Row_Val(row("CO2_NBIO")) & ", "
            strUpdsql &= "CO = " & Get_Row_Val(row("CO")) & ", "
            strUpdsql &= "CO2 = " & Get_Row_Val(row("CO2")) & ", "
            strUpdsql &= "CH4 = " & Get_Row_Val(row("CH4")) & ", "
            strUpdsql &= "N2O = " & Get_Row_Val(row("N2O")) & ", "
            strUpdsql &= "CO2E = " & Get_Row_Val(row("CO2E")) & " "
            ' The target row is found by five text columns, with single quotes doubled so that
            ' values containing a quote stay valid literals. If these five values match several
            ' rows, they all receive the same values.
            strUpdsql += "WHERE "
            strUpdsql &= "SectionHeader = '" & Replace(row("SectionHeader").ToString(), "'", "''") & "' AND "
            strUpdsql &= "RowDescription = '" & Replace(row("RowDescription").ToString(), "'", "''") & "' AND "
            strUpdsql &= "DescriptionColumnHeader = '" & Replace(row("DescriptionColumnHeader").ToString(), "'", "''") & "' AND "
            strUpdsql &= "FilteringInfo = '" & Replace(row("FilteringInfo").ToString(), "'", "''") & "' AND "
            strUpdsql &= "UnitsReg = '" & Replace(row("UnitsReg").ToString(), "'", "''") & "' "
            queries.RunQuery(strUpdsql, dtData)
        Next

    End Sub

    ''' <summary>
    ''' Returns the string "NULL" for Nothing or DBNull, so a missing value drops into SQL text as
    ''' the null keyword. Any other value comes back unchanged and is later concatenated in its
    ''' default string form.
    ''' </summary>
    Public Function Get_Row_Val(ByVal RowVal As Object) As Object
        If IsNothing(RowVal) Or IsDBNull(RowVal) Then Return "NULL"
        Return RowVal
    End Function
    ''' <summary>
    ''' Uses the same null test but yields 0, and otherwise relies on implicit conversion to
    ''' Decimal, which throws for non-numeric values.
    ''' </summary>
    Public Function Get_Row_Dec(ByVal RowVal As Object) As Decimal
        If IsNothing(RowVal) Or IsDBNull(RowVal) Then Return 0
        Return RowVal
    End Function

    ''' <summary>
    ''' Rebuilds the per-year breakdown of every construction phase, one row per phase per calendar
    ''' year, with counts coming from GetDaysinRange.
    ''' </summary>
    Friend Sub BreakOutPhaseYears()
        Dim dtPhase As New DataTable
        ' The table is emptied first, so each call replaces the previous breakdown instead of
        ' appending to it.
        Dim strsql As String = "delete from clcPhaseYearBreakdown"
        queries.RunQuery(strsql)
        strsql = "select PhaseName,PhaseStartDate,PhaseEndDate,NumDaysWeek from tblConstructionPhase order by PhaseNumber"
        queries.RunQuery(strsql, dtPhase)
        For Each row As DataRow In dtPhase.Rows
            ' Phases missing a start date, end date or days per week get no breakdown rows.
            If DbValueToString(row("PhaseStartDate")) <> "" And
                DbValueToString(row("PhaseEndDate")) <> "" And
                DbValueToString(row("NumDaysWeek")) <> "" Then
                Dim PhaseStartYr As Long = 0
                Dim PhaseEndYr As Long = 0
                PhaseStartYr = Year(CDate(DbValueToString(row("PhaseStartDate"))))
                PhaseEndYr = Year(CDate(DbValueToString(row("PhaseEndDate"))))
                'For the start year
                For Yr As Long = PhaseStartYr To PhaseEndYr
                    ' StartDate is the later of Jan 1 and the phase start, since a negative
                    ' DateDiff means the phase began in an earlier year. In the example, the 2020
                    ' row gets 2020/11/15 and the 2021 row gets 2021/01/01. NumDays and
                    ' NumberOfDaysAnnual get the same whole-year count, and summer is Apr 1 to Sep
                    ' 30. Winter is the two remaining pieces, written as "a+b" so the database
                    ' adds them when inserting.
                    strsql = "insert into clcPhaseYearBreakdown (PhaseName,EmissionsYear,StartDate,NumDays,NumberOfDaysAnnual,NumberOfDaysSummer,NumberOfDaysWinter) " &
                                                    "select '" & Replace(CStr(row("PhaseName")), "'", "''") & "'," & CStr(Yr) & "," &
                                                    "'" & IIf(DateDiff("d", CStr(Yr) & "/01/01", CDate(row("PhaseStartDate")).ToString("yyyy/MM/dd")) < 0, CStr(Yr) & "/01/01", CDate(row("PhaseStartDate")).ToString("yyyy/MM/dd")) & "'" &
                                                    "," & GetDaysinRange(CDate(row("PhaseStartDate")).ToString("yyyy/MM/dd"),
                                                                         CDate(row("PhaseEndDate")).ToString("yyyy/MM/dd"),
                                                                         CStr(Yr) & "/01/01",
                                                                         CStr(Yr) & "/12/31",
                                                                         CLng(row("NumDaysWeek"))) & "," &
                                                    GetDaysinRange(CDate(row("PhaseStartDate")).ToString("yyyy/MM/dd"),
                                                                   CDate(row("PhaseEndDate")).ToString("yyyy/MM/dd"),
                                                                   CStr(Yr) & "/01/01",
                                                                   CStr(Yr) & "/12/31",
                                                                   CLng(row("NumDaysWeek"))) & "," &
                                                    GetDaysinRange(CDate(row("PhaseStartDate")).ToString("yyyy/MM/dd"),
                                                                   CDate(row("PhaseEndDate")).ToString("yyyy/MM/dd"),
                                                                   CStr(Yr) & "/04/01",
                                                                   CStr(Yr) & "/09/30",
                                                                   CLng(row("NumDaysWeek"))) & "," &
                                                    GetDaysinRange(CDate(row("PhaseStartDate")).ToString("yyyy/MM/dd"),
                                                                   CDate(row("PhaseEndDate")).ToString("yyyy/MM/dd"),
                                                                   CStr(Yr) & "/01/01",
                                                                   CStr(Yr) & "/03/31",
                                                                   CLng(row("NumDaysWeek"))) & "+" &
                                                    GetDaysinRange(CDate(row("PhaseStartDate")).ToString("yyyy/MM/dd"),
                                                                   CDate(row("PhaseEndDate")).ToString("yyyy/MM/dd"),
                                                                   CStr(Yr) & "/10/01",
                                                                   CStr(Yr) & "/12/31",
                                                                   CLng(row("NumDaysWeek")))
                    queries.RunQuery(strsql)
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Substitutes quoted dates and the days-per-week number into the template's placeholders. The
    ''' result is SQL expression text, not a count, so the dates must already be yyyy/MM/dd strings
    ''' the database can read.
    ''' </summary>
    Private Function GetWeekdaySensitiveNumDaysWithData(ByVal startDate As String, ByVal endDate As String, ByVal numdaysPerWeek As Long) As String
        Dim strCalcResult As String
        strCalcResult = WeekdaySensitiveNumDaysCalcString
        strCalcResult = Replace(strCalcResult, "[PhaseStartDate]", "'" & startDate & "'")
        strCalcResult = Replace(strCalcResult, "[PhaseEndDate]", "'" & endDate & "'")
        strCalcResult = Replace(strCalcResult, "[NumDaysWeek]", CStr(numdaysPerWeek))
        Return strCalcResult
    End Function
    ''' <summary>
    ''' Counts the phase's working days inside the range by subtraction: all phase days minus those
    ''' before the range start and those after the range end. The three counts come from one query.
    ''' </summary>
    Friend Function GetDaysinRange(ByVal startdate As String, ByVal enddate As String, ByVal rangestartdate As String, ByVal rangeenddate As String, ByVal numdaysweek As Long) As Long
        Dim strQuery As String
        Dim strCalcResult As String
        Dim PhaseDaysOutOfRangeStart As Long
        Dim PhaseDaysOutOfRangeEnd As Long
        Dim PhaseDays As Long
        Dim PhaseDaysInYear As Long

        Dim dtResults As New DataTable
        strQuery = "select"
        ' calcresult1 covers phase start through the day before the range starts, which are the
        ' phase days falling before the range.
        strCalcResult = GetWeekdaySensitiveNumDaysWithData(startdate, DateAdd("d", -1, rangestartdate).ToString("yyyy/MM/dd"), numdaysweek)
        strQuery += " " & strCalcResult & " as calcresult1"
        strCalcResult = WeekdaySensitiveNumDaysCalcString
        strCalcResult = Replace(strCalcResult, "[PhaseStartDate]", "'" & DateAdd("d", 1, rangeenddate).ToString("yyyy/MM/dd") & "'")
        strCalcResult = Replace(strCalcResult, "[PhaseEndDate]", "'" & enddate & "'")
        strCalcResult = Replace(strCalcResult, "[NumDaysWeek]", CStr(numdaysweek))
        ' calcresult2 covers the day after the range ends through phase end, which are the phase
        ' days falling after the range.
        strCalcResult = GetWeekdaySensitiveNumDaysWithData(DateAdd("d", 1, rangeenddate).ToString("yyyy/MM/dd"), enddate, numdaysweek)
        strQuery += "," & strCalcResult & " as calcresult2"
        strCalcResult = WeekdaySensitiveNumDaysCalcString
        strCalcResult = Replace(strCalcResult, "[PhaseStartDate]", "'" & startdate & "'")
        strCalcResult = Replace(strCalcResult, "[PhaseEndDate]", "'" & enddate & "'")
        strCalcResult = Replace(strCalcResult, "[NumDaysWeek]", CStr(numdaysweek))
        ' calcresult3 covers the whole phase, start to end.
        strQuery += "," & strCalcResult & " as calcresult3"
        ' The one-row derived table gives this expression-only SELECT exactly one row, which
        ' Rows(0) reads below.
        strQuery += " from (select 0 as junk) as q"
        queries.RunQuery(strQuery, dtResults)
        PhaseDaysOutOfRangeStart = dtResults.Rows(0)("calcresult1")
        PhaseDaysOutOfRangeEnd = dtResults.Rows(0)("calcresult2")
        PhaseDaysInYear = dtResults.Rows(0)("calcresult3")

        ' When the phase starts on or after the range start, the calcresult1 interval runs
        ' backwards, and a negative count there means no days fall outside. The same holds at the
        ' end.
        If PhaseDaysOutOfRangeStart < 0 Then PhaseDaysOutOfRangeStart = 0
        If PhaseDaysOutOfRangeEnd < 0 Then PhaseDaysOutOfRangeEnd = 0
        ' Outside days exceeding the total means the phase misses the range entirely, so the
        ' result is 0. Otherwise, for example, a total of 88 with 47 days before and 0 after gives
        ' 41.
        If PhaseDaysOutOfRangeStart + PhaseDaysOutOfRangeEnd > PhaseDaysInYear Then
            PhaseDays = 0
        Else
            PhaseDays = PhaseDaysInYear - PhaseDaysOutOfRangeStart - PhaseDaysOutOfRangeEnd
        End If
        Return PhaseDays
    End Function
End Class
