Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Public Class SqlQueries

    ''' <summary>
    ''' Builds the SELECT for a drop-down from its sysDropDownType row, or returns an empty string
    ''' if no row matches. Every path names its columns ValueField and TextField. The ByRef field
    ''' names are set only when a row is found. lookupvalues is read at indexes 1 to 7, so it needs
    ''' an upper bound of at least 7.
    ''' </summary>
    Friend Function GetDropDownQueryString(ByVal DropDownTypeName As String, ByVal DoingDefaultValue As Boolean, ByVal lookupvalues() As String, ByRef retTextField As String, ByRef retValueField As String) As String

        Dim sSQLWork As String
        Dim sSQL As String
        Dim FilterWork As String
        Dim sValueField As String
        Dim sTextField As String
        Dim iIndex As Integer

        Dim rsTemp As New DataTable
        ' A "Constant=" prefix skips the lookup table: the rest of the name is used as both
        ' columns, selected from a one-row derived table.
        If VB.Left(DropDownTypeName, 9) = "Constant=" Then
            sSQL = "select " & Mid(DropDownTypeName, 10) & " as ValueField, " & Mid(DropDownTypeName, 10) & " as TextField from (select 0 as junk) as q"
        Else
            sSQL = "select * from sysDropDownType where dropdowntypename='" & VB.Replace(DropDownTypeName, "'", "''") & "'"
            RunQuery(sSQL, rsTemp)
            If rsTemp.Rows.Count > 0 Then
                sValueField = DbValueToString(rsTemp.Rows(0).Item("FieldNameForValue"))
                sValueField = VB.Replace(sValueField, "SpecialCaseGetNumDays", WeekdaySensitiveNumDaysCalcString)
                sValueField = VB.Replace(sValueField, "SpecialCaseGetEndDate", WeekdaySensitiveEndDateCalcString)
                sTextField = DbValueToString(rsTemp.Rows(0).Item("FieldNameForText"))
                If sTextField = "" Then sTextField = sValueField
                If sValueField = "" Then sValueField = sTextField
                ' An " as " alias marks an expression: the text before the last " as " is kept, so
                ' "qty*2 as Total" becomes "qty*2". A bare name such as Price is bracketed to
                ' "[Price]".
                iIndex = InStrRev(LCase(sValueField), " as ")
                If iIndex > 0 Then
                    sValueField = FormatForSQLQuery(VB.Left(sValueField, iIndex - 1), rsTemp.Rows(0).Item("DDDisplayFormat"))
                Else
                    sValueField = "[" & sValueField & "]"
                End If
                iIndex = InStrRev(LCase(sTextField), " as ")
                If iIndex > 0 Then
                    sTextField = VB.Left(sTextField, iIndex - 1)
                Else
                    sTextField = "[" & sTextField & "]"
                End If
                FilterWork = ""
                ' A filter equal to exactly "ForceInnerJoin" is ignored, and that token is
                ' stripped from any longer filter. Each added condition starts with "and " so the
                ' leading one can be cut later.
                If DbValueToString(rsTemp.Rows(0).Item("LookupFilter")) <> "" And DbValueToString(rsTemp.Rows(0).Item("LookupFilter")) <> "ForceInnerJoin" Then
                    FilterWork = FilterWork & "and " & VB.Replace(DbValueToString(rsTemp.Rows(0).Item("LookupFilter")), "ForceInnerJoin", "") & " "
                End If
                ' Each DataFieldName slot swaps its column for the matching lookup value in the
                ' value, text and filter expressions. It first tries the bracketed form, then the
                ' bare name. A lookup value that contains "[" is a column reference, so its slot
                ' is left unchanged.
                For iIndex = 1 To 7
                    If DbValueToString(rsTemp.Rows(0).Item("DataFieldName" & iIndex)) <> "" Then
                        If InStr(1, lookupvalues(iIndex), "[") = 0 Then
                            sSQLWork = VB.Replace(sValueField, "[" & rsTemp.Rows(0).Item("DataFieldName" & iIndex) & "]", lookupvalues(iIndex))
                            If sSQLWork = sValueField Then
                                sSQLWork = VB.Replace(sValueField, DbValueToString(rsTemp.Rows(0).Item("DataFieldName" & iIndex)), lookupvalues(iIndex))
                            End If
                            sValueField = sSQLWork
                            sSQLWork = VB.Replace(sTextField, "[" & rsTemp.Rows(0).Item("DataFieldName" & iIndex) & "]", lookupvalues(iIndex))
                            If sSQLWork = sTextField Then
                                sSQLWork = VB.Replace(sTextField, DbValueToString(rsTemp.Rows(0).Item("DataFieldName" & iIndex)), lookupvalues(iIndex))
                            End If
                            sTextField = sSQLWork
                            sSQLWork = VB.Replace(FilterWork, "[" & rsTemp.Rows(0).Item("DataFieldName" & iIndex) & "]", lookupvalues(iIndex))
                            If sSQLWork = FilterWork Then
                                sSQLWork = VB.Replace(FilterWork, DbValueToString(rsTemp.Rows(0).Item("DataFieldName" & iIndex)), lookupvalues(iIndex))
                            End If
                            FilterWork = sSQLWork
                        End If
                    End If
                Next iIndex
                ' Each IndexFieldName slot adds an equality test against the lookup value at the
                ' same index, which is appended as given.
                For iIndex = 1 To 7
                    If DbValueToString(rsTemp.Rows(0).Item("IndexFieldName" & iIndex)) <> "" Then
                        FilterWork = FilterWork & "and [" & rsTemp.Rows(0).Item("IndexFieldName" & iIndex) & "]=" & lookupvalues(iIndex) & " "
                    End If
                Next iIndex
                If FilterWork <> "" Then
                    ' Mid from position 5 drops the first "and ", so "and a=1 and [x]=5 " becomes
                    ' "where a=1 and [x]=5 ".
                    FilterWork = "where " & VB.Mid(FilterWork, 5)
                End If
                ' With no bracket left, every column in the value field was replaced by a literal,
                ' so the query needs no source table and selects from the one-row derived table.
                If InStr(1, sValueField, "[") = 0 Then
                    sSQL = "select " & sValueField & " as ValueField, " & FormatForSQLQuery(sTextField, rsTemp.Rows(0).Item("DDDisplayFormat")) & " as TextField from (select 0 as junk) as q"
                Else
                    sSQLWork = VB.IIf(InStr(1, sValueField, "sum(") <> 0 Or InStr(1, sValueField, "[") = 0, "", "," & sValueField & " ") _
                             & VB.IIf(InStr(1, sTextField, "sum(") <> 0 Or InStr(1, sTextField, "[") = 0, "", "," & FormatForSQLQuery(sTextField, rsTemp.Rows(0).Item("DDDisplayFormat")) & " ") _
                             & VB.IIf(DbValueToString(rsTemp.Rows(0).Item("SortFields")) = "" Or DoingDefaultValue, "", "," & rsTemp.Rows(0).Item("SortFields") & " ")
                    If sSQLWork <> "" Then
                        sSQLWork = "group by " & VB.Mid(sSQLWork, 2)
                    End If
                    ' ORDER BY uses the same rule as the sort part of the group-by, so the two
                    ' stay consistent.
                    sSQL = "select " & sValueField & " as ValueField, " _
                         & FormatForSQLQuery(sTextField, rsTemp.Rows(0).Item("DDDisplayFormat")) & " as TextField " _
                         & "from " & rsTemp.Rows(0).Item("SourceTableName") & " " & FilterWork & sSQLWork & VB.IIf(DbValueToString(rsTemp.Rows(0).Item("SortFields")) = "" Or DoingDefaultValue, "", "order by " & rsTemp.Rows(0).Item("SortFields"))
                End If
                retTextField = "TextField"
                retValueField = "ValueField"
            Else
                sSQL = ""
            End If
        End If
        GetDropDownQueryString = sSQL

    End Function

    ''' <summary>
    ''' With no declared return type, the function returns Object under Option Strict Off. The phase
    ''' condition is added only when the filter is non-empty and the submodule filters by phase. The
    ''' season condition needs only a non-empty filter.
    ''' </summary>
    Friend Function GetRemarkQueryString(ByVal SubModule As udtSubModuleInfo)


        Dim rs As New DataTable
        Dim PhaseFilter As String
        Dim SeasonFilter As String
        PhaseFilter = GetPhaseFilter(SubModule, gPhaseName, False)
        SeasonFilter = GetSeasonFilter(SubModule, gSeason, False)

        GetRemarkQueryString = "select Remarks from tblRemarks where SubModuleID=" & SubModule.SubModuleID & " " & VB.IIf(PhaseFilter = "" Or Not SubModule.FiltersByPhase, "", "and PhaseName=" & PhaseFilter & " ") & VB.IIf(SeasonFilter = "", "", "and Season=" & SeasonFilter)

    End Function

    ''' <summary>
    ''' Hands out the stored nextid and saves nextid+1, so nextid 41 returns 41 and stores 42. A
    ''' non-zero ResetID is stored and returned as is, so the next plain call returns ResetID again.
    ''' A missing submodule row returns 0 with no update.
    ''' </summary>
    Friend Function IncrementTableID(ByVal SubModule As udtSubModuleInfo, Optional ByVal ResetID As Long = 0) As Long

        Dim RecordCount As Long
        Dim rs As New DataTable
        Dim rsTemp As New DataTable

        RunQuery("select nextid from sysSubModule where SubModuleID=" & SubModule.SubModuleID, rsTemp)
        If rsTemp.Rows.Count = 0 Then
            RecordCount = 0
        Else
            With rsTemp.Rows(0)
                If ResetID = 0 Then
                    RecordCount = Val(DbValueToString(.Item("nextid")))
                    RunQuery("update sysSubModule set nextid=" & RecordCount + 1 & " where SubModuleID=" & SubModule.SubModuleID, Nothing)
                Else
                    RecordCount = ResetID
                    RunQuery("update sysSubModule set nextid=" & RecordCount & " where SubModuleID=" & SubModule.SubModuleID, Nothing)
                End If
            End With
        End If

        IncrementTableID = RecordCount

    End Function

    ''' <summary>
    ''' Wraps a column or expression in SQL that formats it by the first letter of the display
    ''' format type. Unknown letters return the expression unchanged.
    ''' </summary>
    Friend Function FormatForSQLQuery(ByVal FieldName As String, ByVal DisplayFormatType As String) As String

        Dim iRound As Integer
        Dim sValue As String
        Dim sExp As String


        Select Case VB.Left(DisplayFormatType, 1)
            Case "S"
                ' The exponent is floor(log10|x|), forced to 0 for zero, because log of zero is
                ' undefined.
                sExp = "case when " & FieldName & "=0 then 0 else floor(log(abs(" & FieldName & "))/log(10)) end"
                ' The mantissa is x/10^exp, rounded to the number of places given by the format's
                ' last character. For 12345 with "S2" the exponent is 4 and the mantissa is 1.23.
                sValue = "cast(cast(" & FieldName & "/power(cast(10 as float)," & sExp & ") as decimal(18," & Val(VB.Right(DisplayFormatType, 1)) & ")) as nvarchar)"
                ' The exponent is padded with two zeros and its last two characters are kept, so 4
                ' becomes "004" and then "04". The example gives "1.23E+04".
                sValue = sValue & " + 'E' + case when " & sExp & "<0 then '-' else '+' end + substring((replicate('0',2) + cast(abs(" & sExp & ") as nvarchar)),len((replicate('0',2)+cast(abs(" & sExp & ") as nvarchar)))-1, len((replicate('0',2) + cast(abs(" & sExp & ") as nvarchar))))"
                sValue = "case when " & FieldName & " is null then null else " & sValue & " end"
            Case "D"
                ' Digits after "D" set the decimal places, so "D3" rounds to three places before
                ' casting back to float.
                iRound = CInt(DisplayFormatType.Trim.Replace("D", ""))
                sValue = "cast(cast(" & FieldName & " as decimal(18," & iRound & ")) as float)"
            Case "I"
                sValue = "coalesce(" & FieldName & ",0)"
            Case "B"
                If VB.Right(DisplayFormatType, 1) = "N" Then
                    sValue = "cast(case when coalesce(" & FieldName & ",0)=0 then 0 else 1 end as bit)"
                Else
                    sValue = "case when coalesce(" & FieldName & ",0)=0 then 'N' else 'Y' end"
                End If
            Case "N"
                ' Reuses the scientific expression with the same digits and casts it to float,
                ' which rounds to that many significant digits while staying numeric.
                sValue = "cast(" & FormatForSQLQuery(FieldName, "S" & Mid(DisplayFormatType, 2)) & " as float)"
            Case "X"
                ' A trailing "S" picks CONVERT style 111, and anything else picks style 101. Null
                ' dates become an empty string.
                sExp = VB.IIf(VB.Right(DisplayFormatType, 1) = "S", "111", "101")
                sValue = "case when " & FieldName & " is null then '' else CONVERT(nvarchar(10)," & FieldName & "," & sExp & ") end"
            Case Else
                sValue = FieldName
        End Select

        FormatForSQLQuery = sValue

    End Function

    ''' <summary>
    ''' Turns user text into a SQL literal for the display format type. Values that can't be
    ''' converted are named in the comma-separated EncounteredDataTypeErrorFieldList, and a fallback
    ''' literal is still returned.
    ''' </summary>
    Friend Function FormatForDBEntry(ByVal fieldvalue As String, ByVal DisplayFormatType As String, ByVal FieldName As String, ByRef EncounteredDataTypeErrorFieldList As String, Optional ByVal directvalue As Boolean = False) As String

        Dim temp1 As String
        ' A blank value becomes null except for types B and T. B blanks map to 0 below, and T
        ' blanks become an empty quoted string.
        If Trim(fieldvalue) = "" And VB.Left(DisplayFormatType, 1) <> "B" And VB.Left(DisplayFormatType, 1) <> "T" Then
            FormatForDBEntry = "null"
            Exit Function
        End If
        Select Case VB.Left(DisplayFormatType, 1)
            Case "S", "D", "I", "N"
                If IsNumeric(fieldvalue) Then
                    ' Commas are removed before Val, and the result uses the invariant culture, so
                    ' "1,234.5" is written as 1234.5 whatever the machine's locale.
                    FormatForDBEntry = Val(VB.Replace(fieldvalue, ",", "")).ToString(System.Globalization.CultureInfo.InvariantCulture)
                Else
                    FormatForDBEntry = "null"
                    EncounteredDataTypeErrorFieldList = EncounteredDataTypeErrorFieldList & VB.IIf(EncounteredDataTypeErrorFieldList = "", "", ", ") & FieldName
                End If
            Case "B"
                temp1 = UCase(Trim(fieldvalue))
                Select Case temp1
                    ' Recognised true words give 1. Unrecognised text gives 0 and is also reported
                    ' as an error.
                    Case "TRUE", "YES", "T", "Y", "1", "-1"
                        FormatForDBEntry = "1"
                    Case "FALSE", "NO", "F", "N", "0", ""
                        FormatForDBEntry = "0"
                    Case Else
                        FormatForDBEntry = "0"
                        EncounteredDataTypeErrorFieldList = EncounteredDataTypeErrorFieldList & VB.IIf(EncounteredDataTypeErrorFieldList = "", "", ", ") & FieldName
                End Select
            Case "X", "Z"
                If IsDate(fieldvalue) Then
                    ' Dates are written in yyyy/MM/dd form with the invariant culture, so the
                    ' literal does not depend on the machine's locale.
                    FormatForDBEntry = "'" & CDate(fieldvalue).ToString("yyyy/MM/dd", System.Globalization.CultureInfo.InvariantCulture) & "'"
                Else
                    FormatForDBEntry = "null"
                    EncounteredDataTypeErrorFieldList = EncounteredDataTypeErrorFieldList & VB.IIf(EncounteredDataTypeErrorFieldList = "", "", ", ") & FieldName
                End If
            Case Else
                ' The digits after the first letter set the maximum length: "T10" keeps the first
                ' 10 trimmed characters. Single quotes are doubled after truncation, and a longer
                ' input is reported with "(too long)".
                FormatForDBEntry = "'" & VB.Replace(VB.Left(Trim(fieldvalue), Val(Mid(DisplayFormatType, 2))), "'", "''") & "'"
                If Len(Trim(fieldvalue)) > Val(Mid(DisplayFormatType, 2)) Then
                    EncounteredDataTypeErrorFieldList = EncounteredDataTypeErrorFieldList & VB.IIf(EncounteredDataTypeErrorFieldList = "", "", ", ") & FieldName & " (too long)"
                End If

        End Select

    End Function


End Class
