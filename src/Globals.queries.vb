' Builds the SQL text that saves a submodule's on-screen data back to its tables. Grid rows, form
' fields and remarks become statements, and line deletions become delete statements. Field lists
' come from sysSubModuleFields, and the grid and form builders each run two passes: one for the
' data table's columns and one for fields with a default method, named with a 'Default' prefix.
' Arrays filled here use slots from 1 up, leaving element 0 unused. The phase and season filter
' helpers supply the quoted values that the remarks where clause and key columns use.
Imports System.Data
Imports System.Data.SqlServerCe


Partial Public Class SqlQueries
    ''' <summary>
    ''' Returns True when both passes finish. querystrings is sized to twice the grid's Rows.Count N
    ''' (new row included), so pass 1 writes slots 1..N and pass 2 writes slots N+1..2N. For
    ''' example, three data rows plus the new row give N=4, so slots 1-3 and 5-7 are filled and 0, 4
    ''' and 8 stay empty. On Cancel at a warning it returns False with querystrings cut to one empty
    ''' slot.
    ''' </summary>
    Friend Function GetGridReadToTableQueryStrings(ByRef SubModule As Globals.udtSubModuleInfo, ByRef querystrings() As String, ByRef lineidstokeep() As Long) As Boolean
        ' Read in the grid, field by field, and create a matching query
        Dim LineIDColumn As Integer
        Dim WarningSupppressed As Boolean
        Dim ErrStr As String
        Dim DataFieldNames() As String
        Dim DataTypes() As String
        Dim HeaderNames() As String

        ' Picks which of the submodule's grids to read. Seasonal submodules use grid 1 for season
        ' "A", 2 for "S" and 3 for any other season; non-seasonal ones use grid 1.
        Dim IsDefaultTable As Long = IIf(SubModule.RequiresSeason, IIf(gSeason = "A", 1, IIf(gSeason = "S", 2, 3)), 1)

        GetGridReadToTableQueryStrings = False

        Dim row1 As DataRow
        Dim fillquery As String
        Dim tempfieldtable As New DataTable
        Dim ColumnMap() As Integer
        Dim GridRow As DataGridViewRow
        Dim RowNumber As Long
        Dim ValidLineIDs As Long

        ReDim querystrings(SubModule.DataGrid(IsDefaultTable).Rows.Count * 2)
        ReDim lineidstokeep(SubModule.DataGrid(IsDefaultTable).Rows.Count)

        For pass As Long = 1 To 2
            If pass = 1 Then
                fillquery = "select DataFieldName,GridColumnHeader,DataType from sysSubModuleFields left join sysSubModule on" & _
                        " sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where sysSubModuleFields.SubModuleID=" & SubModule.SubModuleID & " and " & _
                        "IsCalculatedField=0 order by GridFieldOrder;"
            Else
                ' Pass 2 prefixes 'Default' to every field name except LineID. It also keeps
                ' LineID even without a default method, so the grid's LineID column can still be
                ' found and each default row keyed to its line.
                fillquery = "select case when DataFieldName='LineID' then '' else 'Default' end + DataFieldName as DataFieldName,GridColumnHeader,DataType from sysSubModuleFields left join sysSubModule on" & _
                      " sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where sysSubModuleFields.SubModuleID=" & SubModule.SubModuleID & " and " & _
                      "IsCalculatedField=0 and (coalesce(DefaultMethodName,'')<>'' or datafieldname='LineID') order by GridFieldOrder;"
            End If
            RunQuery(fillquery, tempfieldtable)

            ' Create the fields for the inserts
            RowNumber = 1
            ReDim HeaderNames(tempfieldtable.Rows.Count)
            ReDim DataFieldNames(tempfieldtable.Rows.Count)
            ReDim DataTypes(tempfieldtable.Rows.Count)
            ReDim ColumnMap(tempfieldtable.Rows.Count)

            ' Matches each field to the grid column whose Tag equals the field name. ColumnMap
            ' holds 1-based column numbers, so 0 means no column matched, and that shows an error
            ' message while reading continues.
            For Each row1 In tempfieldtable.Rows
                DataFieldNames(RowNumber) = row1.Item("DataFieldName")
                DataTypes(RowNumber) = row1.Item("DataType")

                For columnnumber = 1 To SubModule.DataGrid(IsDefaultTable).Columns.Count
                    If SubModule.DataGrid(IsDefaultTable).Columns(columnnumber - 1).Tag = DataFieldNames(RowNumber) Then
                        ColumnMap(RowNumber) = columnnumber
                        HeaderNames(RowNumber) = SubModule.DataGrid(IsDefaultTable).Columns(columnnumber - 1).HeaderText
                        If SubModule.DataGrid(IsDefaultTable).Columns(columnnumber - 1).Tag = "LineID" Then
                            LineIDColumn = columnnumber
                        End If
                        Exit For
                    End If
                Next columnnumber
                If ColumnMap(RowNumber) = 0 Then
                    MsgBox("error e2877d6b1350494784851131afe74eb2")
                End If

                RowNumber = RowNumber + 1
            Next row1
            ' LineIDColumn is not reset between passes, so a column found in pass 1 stays set
            ' during pass 2.
            If LineIDColumn = 0 Then
                MsgBox("error a66de38ae8314b759f371bc354a611f0")
            End If

            Dim QueryStringCount As Long = 1
            ValidLineIDs = 0
            For Each GridRow In SubModule.DataGrid(IsDefaultTable).Rows
                If Not GridRow.IsNewRow Then
                    ErrStr = ""
                    ' The slot offset places pass 2's strings after all of pass 1's.
                    ' QueryStringCount counts only non-new rows, so it is also the row number
                    ' shown in the warning.
                    querystrings(QueryStringCount + SubModule.DataGrid(IsDefaultTable).Rows.Count * (pass - 1)) = GetFillTableRowFromGridQueryString(pass = 2, SubModule, GridRow, HeaderNames, DataFieldNames, DataTypes, ColumnMap, ErrStr)
                    ' A row the helper reports as all blank yields no statement. In pass 1 its
                    ' LineID cell is set to 0, which keeps it out of lineidstokeep and means pass
                    ' 2 reads LineID 0 for it too.
                    If ErrStr = "All (Blank Line)" Then
                        querystrings(QueryStringCount + SubModule.DataGrid(IsDefaultTable).Rows.Count * (pass - 1)) = ""
                        If pass = 1 Then
                            GridRow.Cells(LineIDColumn - 1).Value = 0
                        End If
                    ElseIf Not WarningSupppressed And Not ErrStr = "" And pass = 1 Then
                        Dim answer As Integer = MsgBox("Warning: Invalid data in grid, row " & QueryStringCount & ", field(s) " & ErrStr & ".  Continuing will assume these values are blank or truncated.  Hit Cancel to abort, Yes to continue, and No to continue with suppressed warnings.", MsgBoxStyle.YesNoCancel)
                        If answer = MsgBoxResult.Cancel Then
                            ReDim querystrings(0)
                            GoTo ExitErrorOut
                        ElseIf answer = MsgBoxResult.No Then
                            WarningSupppressed = True
                        End If
                    End If
                    If pass = 1 Then
                        ' Only rows with a nonzero LineID are kept, stored as the absolute value;
                        ' for example, a cell holding -12 adds 12.
                        If Val(DbValueToString(GridRow.Cells(LineIDColumn - 1).Value)) <> 0 Then
                            ValidLineIDs = ValidLineIDs + 1
                            lineidstokeep(ValidLineIDs) = Math.Abs(Val(DbValueToString(GridRow.Cells(LineIDColumn - 1).Value)))
                        End If
                    End If
                    QueryStringCount = QueryStringCount + 1
                End If
            Next
            If pass = 1 Then
                ' Trims lineidstokeep to the number of IDs found, so UBound gives the count; with
                ' none found, only element 0 remains.
                ReDim Preserve lineidstokeep(ValidLineIDs)
            End If
        Next pass

        GetGridReadToTableQueryStrings = True
ExitErrorOut:
    End Function


    ''' <summary>
    ''' Builds two statements for a submodule whose values live in named form controls rather than a
    ''' grid: querystrings(1) from all non-calculated fields and querystrings(2) from fields with a
    ''' default method. Returns False if the user cancels the pass 1 warning.
    ''' </summary>
    Friend Function GetFormCellsToTableQueryString(SubModule As Globals.udtSubModuleInfo, ByRef querystrings() As String) As Boolean
        ' Read in the form fields, field by field, and create a matching query
        Dim datatable1 As New DataTable

        ReDim querystrings(2)

        Dim DataFieldNames(), DataTypes(), Values(), HeaderNames() As String
        Dim row1 As DataRow
        Dim fillquery As String
        Dim tempfieldtable As New DataTable
        Dim rownumber As Long
        Dim ErrStr As String
        Dim pass As Integer

        GetFormCellsToTableQueryString = False

        For pass = 1 To 2
            If pass = 1 Then
                fillquery = "select " & _
                    "DataFieldName,GridColumnHeader,DataType,case when DataType='B' then 1 else 0 end as IsCheckBox,case when coalesce(DropDownTypeName,'')='' then 0 else 1 end as IsDropDown " & _
                "from sysSubModuleFields left join sysSubModule on " & _
                    "sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where " & _
                    "sysSubModuleFields.SubModuleID=" & SubModule.SubModuleID & " and IsCalculatedField=0" & _
                 " order by GridFieldOrder;"
            Else
                ' In pass 2 IsDropDown is forced to 0, so default fields are read as checkbox, "Z"
                ' or text controls only.
                fillquery = "select " & _
                    "'Default'+DataFieldName as DataFieldName,GridColumnHeader,DataType,case when DataType='B' then 1 else 0 end as IsCheckBox,0 as IsDropDown " & _
                  "from sysSubModuleFields left join sysSubModule on " & _
                    "sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where " & _
                    "sysSubModuleFields.SubModuleID=" & SubModule.SubModuleID & " and IsCalculatedField=0 and coalesce(DefaultMethodName,'')<>''" & _
                  " order by GridFieldOrder;"
            End If
                RunQuery(fillquery, tempfieldtable)

                ' Create the fields for the inserts
                rownumber = 1
                ReDim HeaderNames(tempfieldtable.Rows.Count)
                ReDim DataFieldNames(tempfieldtable.Rows.Count)
                ReDim DataTypes(tempfieldtable.Rows.Count)
                ReDim Values(tempfieldtable.Rows.Count)

                For Each row1 In tempfieldtable.Rows
                    DataFieldNames(rownumber) = row1.Item("DataFieldName")
                    DataTypes(rownumber) = row1.Item("DataType")
                    HeaderNames(rownumber) = row1.Item("GridColumnHeader")
                    ' The control kind passed to GetControlValueByName is chosen in this order:
                    ' "B" for DataType 'B', then "DD" for a field with a drop-down type, then "Z"
                    ' for DataType "Z", else "T".
                    Values(rownumber) = frmMain.GetControlValueByName(row1.Item("DataFieldName"), IIf(DbValueToBoolean(row1.Item("ischeckbox")), "B", IIf(DbValueToBoolean(row1.Item("isdropdown")), "DD", IIf(CStr(row1.Item("DataType")).Equals("Z"), "Z", "T"))))
                    rownumber = rownumber + 1
                Next row1
                ErrStr = ""
                querystrings(pass) = GetFillTableRowFromFormQueryString(pass = 2, SubModule, HeaderNames, DataFieldNames, DataTypes, Values, ErrStr)
                ' Only pass 1 prompts. Cancel makes the function return False, while errors found
                ' in pass 2 are not reported.
                If Not ErrStr = "" And pass = 1 Then
                    Dim answer As Integer = MsgBox("Warning: Invalid data in field(s) " & ErrStr & ".  Continuing will assume these values are blank or truncated.  Hit Cancel to abort, OK to continue.", MsgBoxStyle.OkCancel)
                    If answer = MsgBoxResult.Cancel Then
                        fillquery = ""
                        GoTo ExitErrorOut
                    End If
                End If
        Next ' pass

        GetFormCellsToTableQueryString = True
ExitErrorOut:
    End Function

    ''' <summary>
    ''' Builds one statement for the tblRemarks row keyed by submodule, phase and season. It
    ''' produces a DELETE when every remark value is blank, an UPDATE when a matching row already
    ''' exists, and otherwise an INSERT. Returns False with an empty querystring if the user cancels
    ''' the invalid-data warning.
    ''' </summary>
    Friend Function GetRemarksToTableQueryString(SubModule As Globals.udtSubModuleInfo, ByRef querystring As String) As Boolean
        Dim tempDataTable As New DataTable
        Dim IsBlank As Boolean
        Dim ErrString As String
        Dim WildQuery As String
        Dim msg As String
        Dim tempTable As New DataTable

        GetRemarksToTableQueryString = False

        Dim RemarkTableName As String = "tblRemarks"
        Dim FieldNames() As String
        Dim DataTypes() As String
        ' The loop below reads these arrays from index 1, so element 0 is skipped.
        GetInternalDataTypesForTable(RemarkTableName, FieldNames, DataTypes)

        Dim inserts As String
        Dim fields As String
        Dim keys As String

        Dim RowNumber As Integer
        Dim FieldValue As String
        Dim ControlName As String
        Dim controlvalue As String

        Dim PhaseFilter As String = GetPhaseFilter(SubModule, gPhaseName, False)
        Dim SeasonFilter As String = GetSeasonFilter(SubModule, gSeason, False)

        ' Phase and season conditions are added only when their filters are nonempty. For example,
        ' SubModuleID 7 with season "S" and no phase filtering gives "where SubModuleID=7  and
        ' Season='S'".
        Dim where As String = "where SubModuleID=" & SubModule.SubModuleID & " " & _
        IIf(PhaseFilter = "" Or Not SubModule.FiltersByPhase, "", "and PhaseName=" & PhaseFilter) & " " & _
        IIf(SeasonFilter = "", "", "and Season=" & SeasonFilter)

        querystring = "select * from " & RemarkTableName & " " & where
        queries.RunQuery(querystring, tempTable)
        ' Whether a row already exists decides between UPDATE and INSERT further down.
        Dim addremark As Boolean = tempTable.Rows.Count > 0
        IsBlank = True

        For RowNumber = 1 To UBound(FieldNames)
            ' The key columns take their values from the submodule, phase and season rather than
            ' from controls. They enter only the INSERT column list, never the UPDATE SET list,
            ' and a key with no filter is written as an empty string.
            If FieldNames(RowNumber) = "SubModuleID" Then
                WildQuery = WildQuery & "," & SubModule.SubModuleID
                keys = keys & ",[" & FieldNames(RowNumber) & "]"
            ElseIf FieldNames(RowNumber) = "PhaseName" Then
                WildQuery = WildQuery & "," & IIf(PhaseFilter = "" Or Not SubModule.FiltersByPhase, "''", PhaseFilter)
                keys = keys & ",[" & FieldNames(RowNumber) & "]"
            ElseIf FieldNames(RowNumber) = "Season" Then
                WildQuery = WildQuery & "," & IIf(SeasonFilter = "", "''", SeasonFilter)
                keys = keys & ",[" & FieldNames(RowNumber) & "]"
            Else
                ' The control name is the data table name without "tbl", then the GetSeason text,
                ' then the field name. Fields whose names contain "Remark" get an "R" prefix on
                ' the control kind.
                ControlName = String.Format("{0}{1}{2}", Replace(SubModule.DataTableName, "tbl", ""), GetSeason(SubModule.RequiresSeason), FieldNames(RowNumber))
                controlvalue = IIf(InStr(1, FieldNames(RowNumber), "Remark") <> 0, "R", "") & DataTypes(RowNumber)
                FieldValue = frmMain.GetControlValueByName(ControlName, controlvalue)

                fields = FormatForDBEntry(FieldValue, DataTypes(RowNumber), FieldNames(RowNumber), ErrString, False)
                If Not ErrString = "" Then
                    msg = msg & ErrString & ":(" & FieldValue & ") "
                End If
                ' VB evaluates And before Or, so a value counts as nonblank when it is none of
                ' empty, '', null or 0, or when it parses to a nonzero number.
                If Not LCase(fields) = "" And Not LCase(fields) = "''" And Not LCase(fields) = "null" And Not LCase(fields) = "0" Or Val(fields) <> 0 Then
                    IsBlank = False
                End If
                ' Empty formatted values are written as NULL so the VALUES and SET lists still
                ' hold an entry for every column.
                WildQuery = WildQuery & "," & IIf(fields = "", "NULL", fields)
                keys = keys & ",[" & FieldNames(RowNumber) & "]"
                inserts = inserts & ",[" & FieldNames(RowNumber) & "]=" & IIf(fields = "", "NULL", fields)
            End If
        Next
        ' The blank check comes first, so an all-blank form deletes the row without showing any
        ' warning.
        If IsBlank Then
            querystring = "delete from " & RemarkTableName & " " & where
        ElseIf Not msg = "" Then
            Dim answer As Integer = MsgBox("Warning: Invalid data, field(s) " & msg & ".  Continuing will assume these values are blank or truncated.  Hit Cancel to abort, OK to continue.", MsgBoxStyle.OkCancel)
            If answer = MsgBoxResult.Cancel Then
                querystring = ""
                GoTo ExitErrorOut
            End If
        End If
        ' Mid(...,2) drops the leading comma that each appended item starts with.
        If Not IsBlank And Not inserts = "" Then
            If addremark Then
                querystring = "UPDATE " & RemarkTableName & " SET " & Mid(inserts, 2) & " " & where
            Else
                querystring = "INSERT INTO " & RemarkTableName & " (" & Mid(keys, 2) & ") VALUES (" & Mid(WildQuery, 2) & ")"
            End If
        End If

        GetRemarksToTableQueryString = True
ExitErrorOut:
    End Function
    ''' <summary>
    ''' Fills slots 1 to 3 with deletes in this order: the default table (the name with "tbl"
    ''' replaced by "def"), this submodule's emissions detail rows, then the data table itself.
    ''' Slots not set stay Nothing, and an empty lineidlist leaves all of them unset. lineidlist
    ''' goes verbatim into IN(...), so it must already be a comma-separated list of IDs.
    ''' </summary>
    Friend Sub GetDeleteLinesQueryStrings(SubModule As Globals.udtSubModuleInfo, lineidlist As String, ByRef querystrings() As String)
        Dim tempfieldtable As New DataTable

        ReDim querystrings(3)
        If Not lineidlist = "" Then
            If SubModule.HasDefaultTable Then
                querystrings(1) = "delete from " & Replace(SubModule.DataTableName, "tbl", "def") & " where LineID in(" & lineidlist & ");"
            End If
            If SubModule.HasChemicalCalculations Then
                querystrings(2) = "delete from " & "clcEmissionsDetail" & " where SubModuleID=" & SubModule.SubModuleID & " and LineID in(" & lineidlist & ");"
            End If
            querystrings(3) = "delete from " & SubModule.DataTableName & " where LineID in(" & lineidlist & ");"
        End If
    End Sub
    ''' <summary>
    ''' Returns the names of pollutants with PollutantSelection=1 in slots 1 onward; SubModuleID 0
    ''' also loads the list. Otherwise the array holds only element 0, so UBound is 0.
    ''' </summary>
    Friend Sub GetActiveChemicalNames(SubModule As Globals.udtSubModuleInfo, ByRef ActiveChemList() As String)
        ' Go through list of important chemicals, and get the ones that are active
        Dim ChemCount As Long
        Dim tempDataTable As New DataTable

        ReDim ActiveChemList(0)

        If SubModule.HasChemicalCalculations Or (SubModule.SubModuleID = 0) Then
            Dim querystring As String = "select PollutantName from tblPollutants where PollutantSelection=1 "

            RunQuery(querystring, tempDataTable)
            ReDim ActiveChemList(tempDataTable.Rows.Count)

            ChemCount = 0
            For Each r As DataRow In tempDataTable.Rows
                ChemCount = ChemCount + 1
                ActiveChemList(ChemCount) = DbValueToString(r.Item("PollutantName"))
            Next r
        End If
    End Sub
    ''' <summary>
    ''' With ReturnAsNumber the result is the phase number as text, or "0" when the submodule
    ''' doesn't filter by phase. Otherwise it is the quoted name with embedded quotes doubled (A'B
    ''' becomes 'A''B'), or "" when not filtering.
    ''' </summary>
    Friend Function GetPhaseFilter(SubModule As Globals.udtSubModuleInfo, PhaseName As String, ReturnAsNumber As Boolean) As String
        Dim FilterString As String
        If ReturnAsNumber Then
            FilterString = "0"
        Else
            FilterString = ""
        End If
        If SubModule.FiltersByPhase Then
            If ReturnAsNumber Then
                FilterString = GetPhaseNumberFromPhaseName(PhaseName)
            Else
                FilterString = "'" & Replace(PhaseName, "'", "''") & "'"
            End If
        End If
        Return FilterString
    End Function
    ''' <summary>
    ''' Works like GetPhaseFilter. ReturnAsID gives the season unquoted, or two quote characters
    ''' when no season is required; otherwise it gives the quoted season such as 'S', or "".
    ''' </summary>
    Friend Function GetSeasonFilter(SubModule As Globals.udtSubModuleInfo, Season As String, ReturnAsID As Boolean) As String
        Dim FilterString As String
        If ReturnAsID Then
            FilterString = "''"
        Else
            FilterString = ""
        End If
        If SubModule.RequiresSeason Then
            If ReturnAsID Then
                FilterString = Season
            Else
                FilterString = "'" & Replace(Season, "'", "''") & "'"
            End If
        End If
        Return FilterString
    End Function
    Friend Function GetPhaseNumberFromPhaseName(PhaseName As String) As Long
        Dim phasetable As New DataTable
        Dim getquery As String
        Dim DefaultTableRow As Long

        ' The data table of the first submodule marked RequiresPhase serves as the lookup table
        ' for phase numbers.
        For DefaultTableRow = 1 To UBound(gSubModule)
            If gSubModule(DefaultTableRow).RequiresPhase Then Exit For
        Next
        getquery = "select PhaseNumber from " & gSubModule(DefaultTableRow).DataTableName & " where PhaseName='" & Replace(PhaseName, "'", "''") & "'"

        RunQuery(getquery, phasetable)
        ' A phase name with no matching row gives 0.
        If phasetable.Rows.Count > 0 Then
            Return phasetable.Rows(0).Item("PhaseNumber")
        Else
            Return 0
        End If
    End Function

End Class
