' Recomputes peak daily construction emissions and writes them back into the report table. One
' routine first reads the generic emission rows that belong to a construction phase and builds a
' GenericEmission object from each row. It passes the whole list to
' Reporting.Get_Peak_Daily_From_List. It then issues one UPDATE per returned item, setting only
' the pollutant columns currently selected in tblPollutants. The rows are matched on their
' descriptive key columns.
Imports System.Convert
Imports System.Math

Partial Public Class Calculations
#Region "Worksheet Peak Daily Corrections"
    Public Sub SW_Construction_Peak_Daily_Correction_Totals()
        Dim dt As New DataTable
        Dim sqlText As String
        Dim dr As DataRow
        Dim index As Long
        Dim originalList As New List(Of Report.GenericEmission)
        Dim emission As Report.GenericEmission
        Dim phaseNames As List(Of String)
        Dim fullList As List(Of Report.GenericEmission)
        Dim dtUpdateRows As New DataTable
        Dim updateSql As String

        '********************************************************
        'get initial list of data for construction emissions
        '********************************************************
        sqlText = "select * "
        sqlText += "from rptReportGenericEmissions as rge "
        ' A row pairs with a phase when its section header starts with "3.", contains the phase
        ' name, and has " - " after it. For example, "3.2 Grading - Year 1" matches the phase
        ' "Grading". A header that contains more than one phase name can produce one row per
        ' match.
        sqlText += "left join tblConstructionPhase tcp on rge.sectionheader like '3.%' + tcp.PhaseName + ' - %' "
        ' Rows with no matching phase come back from the left join with a null PhaseName, so this
        ' filter keeps only phase-linked rows.
        sqlText += "where PhaseName is not null "
        queries.RunQuery(sqlText, dt)

        '********************************************************
        ' get peak daily numbers for construction report
        '********************************************************
        index = 0
        originalList = New List(Of Report.GenericEmission)
        For Each dr In dt.Rows
            index += 1
            ' The phase name, day count and start and end dates come from tblConstructionPhase.
            ' The remaining text fields come from the report row itself.
            emission = New Report.GenericEmission(CType(dr("SectionHeader"), String), CType(dr("RowDescription"), String), CType(dr("DescriptionColumnHeader"), String),
                                                  CType(dr("DescriptionColumnSubHeader"), String), CType(dr("RowUsage"), String),
                                                  CType(dr("UsageColumnHeader"), String), CType(dr("ColumnVisibility"), String), CType(dr("FilteringInfo"), String),
                                                  CType(dr("UnitsReg"), String), CType(dr("UnitsGHG"), String), CType(dr("UnitsUsage"), String),
                                                  CType(dr("PhaseName"), String), CType(dr("NumDays"), Integer),
                                                  CType(dr("PhaseStartDate"), DateTime), CType(dr("PhaseEndDate"), DateTime))
            ' Each pollutant value goes through Get_Row_Dec, not a direct cast, so that every
            ' column is converted the same way.
            emission.PM10_FUG = Get_Row_Dec(dr("PM10_FUG"))
            emission.PM10_EX = Get_Row_Dec(dr("PM10_EX"))
            emission.PM10 = Get_Row_Dec(dr("PM10"))
            emission.PM25_FUG = Get_Row_Dec(dr("PM25_FUG"))
            emission.PM25_EX = Get_Row_Dec(dr("PM25_EX"))
            emission.PM2_5 = Get_Row_Dec(dr("PM2_5"))
            emission.SO2 = Get_Row_Dec(dr("SO2"))
            emission.NOX = Get_Row_Dec(dr("NOX"))
            emission.PB = Get_Row_Dec(dr("PB"))
            emission.ROG = Get_Row_Dec(dr("ROG"))
            emission.TOG = Get_Row_Dec(dr("TOG"))
            emission.CO2_BIO = Get_Row_Dec(dr("CO2_BIO"))
            emission.CO2_NBIO = Get_Row_Dec(dr("CO2_NBIO"))
            emission.CO = Get_Row_Dec(dr("CO"))
            emission.CO2 = Get_Row_Dec(dr("CO2"))
            emission.CH4 = Get_Row_Dec(dr("CH4"))
            emission.N2O = Get_Row_Dec(dr("N2O"))
            emission.CO2E = Get_Row_Dec(dr("CO2E"))
            originalList.Add(emission)
        Next

        ' The update loop below works only from this returned list, not from originalList.
        fullList = Reporting.Get_Peak_Daily_From_List(originalList)

        '********************************************************
        ' Update the table with the peak daily results
        '********************************************************
        'get list of pollutant names, so we know which columns to update in table '
        sqlText = "select PollutantName from tblPollutants where PollutantSelection=1 "
        queries.RunQuery(sqlText, dt)
        phaseNames = New List(Of String)
        For Each dr In dt.Rows
            phaseNames.Add(CType(dr("PollutantName"), String))
        Next
        For Each calc As Report.GenericEmission In fullList
            updateSql = "UPDATE rptReportGenericEmissions SET "
            ' Every included column except CO2E ends with ", ". The list therefore stays
            ' comma-separated whatever subset is selected.
            updateSql &= IIf(phaseNames.Contains("PM10_FUG"), "PM10_FUG = " & Get_Row_Val(calc.PM10_FUG) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("PM10_EX"), "PM10_EX = " & Get_Row_Val(calc.PM10_EX) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("PM10"), "PM10 = " & Get_Row_Val(calc.PM10) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("PM25_FUG"), "PM25_FUG = " & Get_Row_Val(calc.PM25_FUG) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("PM25_EX"), "PM25_EX = " & Get_Row_Val(calc.PM25_EX) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("PM2_5"), "PM2_5 = " & Get_Row_Val(calc.PM2_5) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("SO2"), "SO2 = " & Get_Row_Val(calc.SO2) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("NOX"), "NOX = " & Get_Row_Val(calc.NOX) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("PB"), "PB = " & Get_Row_Val(calc.PB) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("ROG"), "ROG = " & Get_Row_Val(calc.ROG) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("TOG"), "TOG = " & Get_Row_Val(calc.TOG) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("CO2_BIO"), "CO2_BIO = " & Get_Row_Val(calc.CO2_BIO) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("CO2_NBIO"), "CO2_NBIO = " & Get_Row_Val(calc.CO2_NBIO) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("CO"), "CO = " & Get_Row_Val(calc.CO) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("CO2"), "CO2 = " & Get_Row_Val(calc.CO2) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("CH4"), "CH4 = " & Get_Row_Val(calc.CH4) & ", ", "")
            updateSql &= IIf(phaseNames.Contains("N2O"), "N2O = " & Get_Row_Val(calc.N2O) & ", ", "")
            ' CO2E comes last and is followed by a space instead of a comma. When it is selected,
            ' the clause already ends cleanly.
            updateSql &= IIf(phaseNames.Contains("CO2E"), "CO2E = " & Get_Row_Val(calc.CO2E) & " ", "")
            ' If CO2E is not selected, the last included column leaves a trailing ", " behind. For
            ' example, selecting PM10 and NOX gives "... NOX = v, ", which is cut here to "... NOX
            ' = v" before WHERE.
            If updateSql.EndsWith(", ") Then
                updateSql = updateSql.Substring(0, updateSql.Length - 2)
            End If
            updateSql += " WHERE "
            ' Single quotes are doubled so that values such as "Contractor's yard" stay inside the
            ' SQL string literal.
            updateSql += "SectionHeader = '" + Replace(calc.SectionHeader, "'", "''") + "' AND "
            updateSql += "RowDescription = '" + Replace(calc.RowDescription, "'", "''") + "' AND "
            updateSql += "DescriptionColumnHeader = '" + Replace(calc.DescriptionColumnHeader, "'", "''") + "' AND "
            ' The update matches on SectionHeader, RowDescription, DescriptionColumnHeader,
            ' FilteringInfo and UnitsReg. Every stored row that agrees on all five receives the
            ' same values.
            updateSql += "FilteringInfo = '" + Replace(calc.FilteringInfo, "'", "''") + "' AND "
            updateSql += "UnitsReg = '" + Replace(calc.UnitsReg, "'", "''") + "' "
            queries.RunQuery(updateSql, dtUpdateRows)
        Next
    End Sub
#End Region
End Class
