' Builds the SQL column expressions and matching column list for chemical totals in reports, turns
' a chemical list into a string of on/off flags, and defines a holder for per-species report
' values. GetChemTotalsString reads the selected pollutants from tblPollutants and keeps only
' those also in the active list from queries.GetActiveChemicalNames. For each kept pollutant it
' adds one formatted sum expression, or two for PM2_5 and PM10, and fills a ByRef column list in
' the same order. ConvertChemsToFieldVisibility and ReportSpecies both use the same fixed set of
' 18 chemical names.
Imports System.Data.SqlTypes
Imports System.Windows.Forms
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Reporting
    ''' <summary>
    ''' Returns the select expressions and fills insertChemStringWithDisplayFormat with bracketed
    ''' names. Both strings are comma-led, or empty when nothing matches. The names line up by
    ''' position with the expressions: [PM25_EX] follows [PM2_5] and [PM10_EX] follows [PM10],
    ''' because those two pollutants each add two expressions.
    ''' </summary>
    Friend Function GetChemTotalsString(ByRef insertChemStringWithDisplayFormat As String, ByVal displayFormat As String) As String
        'get the list of active chemical names that summed for this run
        Dim chemlist() As String
        Dim chemliststring As String
        Dim udtModuleInfo As New udtSubModuleInfo
        Dim resultString As String
        Dim dt2 As New System.Data.DataTable

        queries.GetActiveChemicalNames(udtModuleInfo, chemlist)
        ' For an array {"", "CO", "NOX"} the join gives "],[CO],[NOX", and Mid from 2 gives
        ' ",[CO],[NOX]". That is the comma-led, bracketed form the InStr test below searches.
        chemliststring = Mid(Join(chemlist, "],["), 2) & "]"

        ' Output order follows the row order of this query, not the order of the active list.
        Dim strSQLQuery = "select PollutantName from tblPollutants where PollutantSelection=1"
        queries.RunQuery(strSQLQuery, dt2)
        Dim row As DataRow
        strSQLQuery = ""
        insertChemStringWithDisplayFormat = ""
        For Each row In dt2.Rows
            ' The trailing comma lets the last name match ",[name],". The brackets stop partial
            ' hits, such as CO matching inside [CO2].
            If InStr(1, chemliststring & ",", ",[" & row.Item("pollutantname") & "],") <> 0 Then

                ' When max(submoduleid) is not 99, the total adds the fugitive, exhaust and PM2_5
                ' columns. For 99 it sums PM2_5 alone. The second column is exhaust only.
                If row.Item("PollutantName") = "PM2_5" Then
                    'make exhaust PM2_5 columns
                    strSQLQuery = strSQLQuery & ",case when max(submoduleid) <> 99 then " & queries.FormatForSQLQuery("sum(coalesce([PM25_FUG],0)+coalesce([PM25_EX],0)+coalesce([PM2_5],0))", displayFormat) & " else " & queries.FormatForSQLQuery("sum(coalesce([PM2_5],0))", displayFormat) & " end"
                    strSQLQuery = strSQLQuery & "," & queries.FormatForSQLQuery("sum(coalesce([PM25_EX],0))", displayFormat)

                ElseIf row.Item("PollutantName") = "PM10" Then
                    'make exhaust PM10 columns
                    strSQLQuery = strSQLQuery & ",case when max(submoduleid) <> 99 then " & queries.FormatForSQLQuery("sum(coalesce([PM10_FUG],0)+coalesce([PM10_EX],0)+coalesce([PM10],0))", displayFormat) & " else " & queries.FormatForSQLQuery("sum(coalesce([PM10],0))", displayFormat) & " end"
                    strSQLQuery = strSQLQuery & "," & queries.FormatForSQLQuery("sum(coalesce([PM10_EX],0))", displayFormat)

                ElseIf row.Item("PollutantName") = "CO2E" And (gSeason.StartsWith("A") OrElse gSeason.StartsWith("X")) Then
                    strSQLQuery = strSQLQuery & "," & queries.FormatForSQLQuery("sum(coalesce([CO2_BIO],0)+coalesce([CO2_NBIO],0)+coalesce([CO2],0)+coalesce([CH4],0)*25.+coalesce([N2O],0)*298.)*0.90718474", displayFormat)

                ElseIf row.Item("PollutantName") = "CO2E" And (gSeason.StartsWith("S") Or gSeason.StartsWith("W")) Then
                    strSQLQuery = strSQLQuery & "," & queries.FormatForSQLQuery("sum(coalesce([CO2_BIO],0)+coalesce([CO2_NBIO],0)+coalesce([CO2],0)+coalesce([CH4],0)*25.+coalesce([N2O],0)*298.)", displayFormat)

                ElseIf row.Item("PollutantName") = "CH4" And (gSeason.StartsWith("A") OrElse gSeason.StartsWith("X")) Then
                    strSQLQuery = strSQLQuery & "," & queries.FormatForSQLQuery("sum(coalesce([CH4],0))*0.90718474", displayFormat)

                ElseIf row.Item("PollutantName") = "CO2_BIO" And (gSeason.StartsWith("A") OrElse gSeason.StartsWith("X")) Then
                    strSQLQuery = strSQLQuery & "," & queries.FormatForSQLQuery("sum(coalesce([CO2_BIO],0))*0.90718474", displayFormat)

                ElseIf row.Item("PollutantName") = "CO2_NBIO" And (gSeason.StartsWith("A") OrElse gSeason.StartsWith("X")) Then
                    strSQLQuery = strSQLQuery & "," & queries.FormatForSQLQuery("sum(coalesce([CO2_NBIO],0))*0.90718474", displayFormat)

                ElseIf row.Item("PollutantName") = "CO2" And (gSeason.StartsWith("A") OrElse gSeason.StartsWith("X")) Then
                    strSQLQuery = strSQLQuery & "," & queries.FormatForSQLQuery("sum(coalesce([CO2_BIO],0)+coalesce([CO2_NBIO],0))*0.90718474", displayFormat)

                ElseIf row.Item("PollutantName") = "CO2" And (gSeason.StartsWith("S") Or gSeason.StartsWith("W")) Then
                    strSQLQuery = strSQLQuery & "," & queries.FormatForSQLQuery("sum(coalesce([CO2_BIO],0)+coalesce([CO2_NBIO],0))", displayFormat)

                ElseIf row.Item("PollutantName") = "N2O" And (gSeason.StartsWith("A") OrElse gSeason.StartsWith("X")) Then
                    strSQLQuery = strSQLQuery & "," & queries.FormatForSQLQuery("sum(coalesce([N2O],0))*0.90718474", displayFormat)

                Else
                    strSQLQuery = strSQLQuery & "," & queries.FormatForSQLQuery("sum([" & row.Item("pollutantname") & "])", displayFormat)
                End If
                insertChemStringWithDisplayFormat = insertChemStringWithDisplayFormat & (",[" & row.Item("pollutantname") & "]")
                If row.Item("pollutantname") = "PM2_5" Then
                    insertChemStringWithDisplayFormat = insertChemStringWithDisplayFormat & ",[PM25_EX]"
                End If
                If row.Item("pollutantname") = "PM10" Then
                    insertChemStringWithDisplayFormat = insertChemStringWithDisplayFormat & ",[PM10_EX]"
                End If
            End If
        Next
        resultString = strSQLQuery
        Return resultString
    End Function

    ''' <summary>
    ''' Produces one character per fixed chemical name, in fixed order: "1" if the name appears in
    ''' chemliststring (case-insensitive), else "0". For example, "NOX,co" gives
    ''' "'000000010100000000'", since NOX is the 8th name and CO the 10th.
    ''' </summary>
    Friend Function ConvertChemsToFieldVisibility(ByVal chemliststring As String) As String
        Dim results As String
        Dim targetlistofChems() As String
        Dim specieschecked As String
        Dim i, j As Long
        Dim chemlist As String = "PM10_FUG,PM10_EX,PM10,PM25_FUG,PM25_EX,PM2_5,SO2,NOX,PB,CO,ROG,TOG,CO2_BIO,CO2_NBIO,CO2,CH4,N2O,CO2E"

        ' Only the exact upper-case "ALL" selects every name, which gives eighteen 1s.
        If chemliststring = "ALL" Then chemliststring = chemlist
        ' The leading comma leaves element 0 empty, so both loops start at 1. An empty input
        ' splits to two empty elements, matches no name and yields all zeros.
        targetlistofChems = Split("," & chemliststring, ",")
        Dim chemlistArray() As String
        chemlistArray = Split("," & chemlist, ",")
        specieschecked = ""

        For i = 1 To UBound(chemlistArray)
            For j = 1 To UBound(targetlistofChems)
                If LCase(chemlistArray(i)) = LCase(targetlistofChems(j)) Then
                    specieschecked = specieschecked & "1"
                    Exit For
                End If
            Next
            ' If the inner loop ends without Exit For, j is left at UBound + 1, which marks a name
            ' with no match.
            If j > UBound(targetlistofChems) Then
                ' Chemical not found add 0
                specieschecked = specieschecked & "0"
            End If
        Next
        ' The flag string is returned wrapped in single quotes.
        results = "'" + specieschecked + "'"
        Return results
    End Function
End Class

Namespace Report
''' <summary>
''' Holds mitigated (Mit_) and unmitigated (UnMit_) values for the same 18 names as
''' ConvertChemsToFieldVisibility, each as a Decimal and as an _S String. Nothing here keeps the
''' Decimal and String versions in step.
''' </summary>
Public Class ReportSpecies

    Public Property Mit_PM10_FUG As Decimal
    Public Property Mit_PM10_EX As Decimal
    Public Property Mit_PM10 As Decimal
    Public Property Mit_PM25_FUG As Decimal
    Public Property Mit_PM25_EX As Decimal
    Public Property Mit_PM2_5 As Decimal
    Public Property Mit_SO2 As Decimal
    Public Property Mit_NOX As Decimal
    Public Property Mit_PB As Decimal
    Public Property Mit_ROG As Decimal
    Public Property Mit_TOG As Decimal
    Public Property Mit_CO2_BIO As Decimal
    Public Property Mit_CO2_NBIO As Decimal
    Public Property Mit_CO As Decimal
    Public Property Mit_CO2 As Decimal
    Public Property Mit_CH4 As Decimal
    Public Property Mit_N2O As Decimal
    Public Property Mit_CO2E As Decimal
    Public Property UnMit_PM10_FUG As Decimal
    Public Property UnMit_PM10_EX As Decimal
    Public Property UnMit_PM10 As Decimal
    Public Property UnMit_PM25_FUG As Decimal
    Public Property UnMit_PM25_EX As Decimal
    Public Property UnMit_PM2_5 As Decimal
    Public Property UnMit_SO2 As Decimal
    Public Property UnMit_NOX As Decimal
    Public Property UnMit_PB As Decimal
    Public Property UnMit_ROG As Decimal
    Public Property UnMit_TOG As Decimal
    Public Property UnMit_CO2_BIO As Decimal
    Public Property UnMit_CO2_NBIO As Decimal
    Public Property UnMit_CO As Decimal
    Public Property UnMit_CO2 As Decimal
    Public Property UnMit_CH4 As Decimal
    Public Property UnMit_N2O As Decimal
    Public Property UnMit_CO2E As Decimal

    Public Property Mit_PM10_FUG_S As String
    Public Property Mit_PM10_EX_S As String
    Public Property Mit_PM10_S As String
    Public Property Mit_PM25_FUG_S As String
    Public Property Mit_PM25_EX_S As String
    Public Property Mit_PM2_5_S As String
    Public Property Mit_SO2_S As String
    Public Property Mit_NOX_S As String
    Public Property Mit_PB_S As String
    Public Property Mit_ROG_S As String
    Public Property Mit_TOG_S As String
    Public Property Mit_CO2_BIO_S As String
    Public Property Mit_CO2_NBIO_S As String
    Public Property Mit_CO_S As String
    Public Property Mit_CO2_S As String
    Public Property Mit_CH4_S As String
    Public Property Mit_N2O_S As String
    Public Property Mit_CO2E_S As String
    Public Property UnMit_PM10_FUG_S As String
    Public Property UnMit_PM10_EX_S As String
    Public Property UnMit_PM10_S As String
    Public Property UnMit_PM25_FUG_S As String
    Public Property UnMit_PM25_EX_S As String
    Public Property UnMit_PM2_5_S As String
    Public Property UnMit_SO2_S As String
    Public Property UnMit_NOX_S As String
    Public Property UnMit_PB_S As String
    Public Property UnMit_ROG_S As String
    Public Property UnMit_TOG_S As String
    Public Property UnMit_CO2_BIO_S As String
    Public Property UnMit_CO2_NBIO_S As String
    Public Property UnMit_CO_S As String
    Public Property UnMit_CO2_S As String
    Public Property UnMit_CH4_S As String
    Public Property UnMit_N2O_S As String
    Public Property UnMit_CO2E_S As String

End Class
End Namespace
