' Copies data between the application's database tables and an Excel workbook over OLE DB,
' treating each worksheet as a table. For export, PutAllTablesIntoExcel builds one select query
' per submodule plus one for tblRemarks and runs each through queries.RunQuery; CreateExcelFile
' then writes the results with CREATE TABLE and INSERT statements. For import, GetExcelTables
' reads the worksheets into DataTables, and FillTableFromExcel and FillAllTablesFromExcel pass
' them on to filehandling.FillDBTableFromDataTable. The name and table arrays are 1-based and
' parallel, and element 0 is left empty. Errors are shown with MsgBox and logged, and the
' functions then return False.
Option Strict Off

Imports System.Data.OleDb
Imports Breeze.Common.Logging

Public Class ExcelFileHandling

    ''' <summary>
    ''' tablenames and tables must be parallel 1-based arrays. The result is True only when every
    ''' table has been created and filled; declining to overwrite leaves it False.
    ''' </summary>
    Friend Function CreateExcelFile(ByVal filename As String, ByVal tablenames() As String, ByVal tables() As DataTable) As Boolean
        CreateExcelFile = False

        Dim row As DataRow

        Dim column As DataColumn

        Dim internaltypes() As String
        Dim displaytypes() As String
        Dim displayformat As String
        Dim columnnames As String
        Dim applicativehostids() As Long
        Dim lngindex As Long
        Dim lngindex2 As Long
        Dim lngColNum As Long

        ' THE CREATE COMMAND SECTION

        Try
            Using cmdlocal As New OleDbCommand
                ' Dir returns "" when the file is missing. An existing workbook is deleted only
                ' after the user answers Yes; otherwise Exit Try skips the whole export.
                If Dir(filename, FileAttribute.Normal) <> "" Then
                    If MsgBox("Overwrite existing workbook (" & filename & ")?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        Kill(filename)
                    Else
                        Exit Try
                    End If
                End If

                ' The path is stored as AppDomain data and is also substituted for the
                ' |ExcelFileLocation| placeholder, so the one connection-string setting works for
                ' any workbook.
                System.AppDomain.CurrentDomain.SetData("ExcelFileLocation", filename)
                Using cnnlocal As New OleDbConnection
                    cnnlocal.ConnectionString = Replace(My.Settings.ExcelFileConnectionString, "|ExcelFileLocation|", filename)
                    cnnlocal.Open()

                    cmdlocal.Connection = cnnlocal

                    For lngindex = 1 To UBound(tablenames)
                        ' Fills internaltypes (field names) and displaytypes (format codes) for
                        ' this table; columns are matched to them by name below.
                        queries.GetInternalDataTypesForTable(tablenames(lngindex), internaltypes, displaytypes)

                        ' First get the create command
                        cmdlocal.CommandText = ""

                        lngColNum = 0
                        ' Maps each 1-based column position to its index in internaltypes, with 0
                        ' meaning no match. Sizing to Columns.Count gives slots 0..Count, so slot
                        ' 0 stays unused.
                        ReDim applicativehostids(tables(lngindex).Columns.Count)
                        For Each column In tables(lngindex).Columns
                            lngColNum = lngColNum + 1
                            For lngindex2 = 1 To UBound(internaltypes)
                                If internaltypes(lngindex2) = column.ColumnName Then
                                    applicativehostids(lngColNum) = lngindex2
                                    Exit For
                                End If
                            Next lngindex2
                            ' After Exit For, lngindex2 still holds the matched index. For
                            ' example, if column Acres matches internaltypes(3) and
                            ' displaytypes(3) starts with "N", the fragment is ", [Acres] float".
                            ' Unmatched columns and all other codes become nvarchar.
                            If applicativehostids(lngColNum) = 0 Then
                                cmdlocal.CommandText = cmdlocal.CommandText & ", [" & column.ColumnName & "] nvarchar"
                            Else
                                Select Case Left(displaytypes(lngindex2), 1)
                                    Case "D", "S", "N", "B", "I"
                                        cmdlocal.CommandText = cmdlocal.CommandText & ", [" & column.ColumnName & "] float"
                                    Case Else
                                        cmdlocal.CommandText = cmdlocal.CommandText & ", [" & column.ColumnName & "] nvarchar"
                                End Select
                            End If
                        Next column

                        ' Each fragment begins with ", ", and Mid(..., 3) drops the first one. For
                        ' example, ", [A] float, [B] nvarchar" becomes "CREATE TABLE [T] ([A]
                        ' float, [B] nvarchar)".
                        cmdlocal.CommandText = "CREATE TABLE [" & tablenames(lngindex) & "] (" & Mid(cmdlocal.CommandText, 3) & ")"
                        cmdlocal.ExecuteNonQuery()

                        ' Now do all inserts
                        For Each row In tables(lngindex).Rows
                            cmdlocal.CommandText = ""
                            columnnames = ""
                            lngColNum = 0

                            For Each column In tables(lngindex).Columns
                                lngColNum = lngColNum + 1
                                columnnames = columnnames & ", [" & column.ColumnName & "] "

                                ' Each cell is turned into SQL literal text by
                                ' queries.FormatForDBEntry. It uses the display and internal type
                                ' found through the column-to-type mapping built for the CREATE
                                ' statement.
                                cmdlocal.CommandText = cmdlocal.CommandText & ", " & queries.FormatForDBEntry(DbValueToString(row(column.Ordinal)), displaytypes(applicativehostids(lngColNum)), internaltypes(applicativehostids(lngColNum)), displayformat, False)
                            Next column

                            ' The worksheet is addressed as [name$], the same form GetExcelTables
                            ' uses when it selects from a sheet. Column names and values are
                            ' collected in column order so that the two lists line up.
                            cmdlocal.CommandText = "INSERT INTO [" & tablenames(lngindex) & "$] (" & Mid(columnnames, 3) & ") values (" & Mid(cmdlocal.CommandText, 3) & ")"
                            cmdlocal.ExecuteNonQuery()
                        Next row

                    Next lngindex

                    CreateExcelFile = True
                End Using
            End Using

        Catch e As OleDbException
            ' An OleDbException can carry several provider errors, and each one is shown before
            ' the exception is logged once.
            For Each errLoop As OleDbError In e.Errors
                MsgBox(errLoop.Message)
            Next
            Logger.Log(LoggerType.ErrorType, "Error in CreateExcelFile.", e)
        Catch e As InvalidOperationException
            MsgBox(e.Message)
            Logger.Log(LoggerType.ErrorType, "Error in CreateExcelFile.", e)
        End Try

    End Function

    ''' <summary>
    ''' An empty specifictable reads every worksheet. On success, tablenames and tables are resized
    ''' to exactly the number of sheets read, so their UBound is 0 when nothing matched, and the
    ''' result is still True.
    ''' </summary>
    Function GetExcelTables(ByRef filename As String, ByVal specifictable As String, ByRef tablenames() As String, ByRef tables() As DataTable) As Boolean
        Dim lngTableIndex As Long

        ' THE CREATE COMMAND SECTION
        Dim tableschema As New DataTable

        GetExcelTables = False

        Try
            ' A missing file is reported and the result stays False.
            If Dir(filename, FileAttribute.Normal) = "" Then
                MsgBox(filename & " doesn't exist.")
                Exit Try
            End If

            Using cmdlocal As New OleDbCommand
                System.AppDomain.CurrentDomain.SetData("ExcelFileLocation", filename)
                Using cnnlocal As New OleDbConnection
                    cnnlocal.ConnectionString = Replace(My.Settings.ExcelFileConnectionString, "|ExcelFileLocation|", filename)
                    cnnlocal.Open()

                    cmdlocal.Connection = cnnlocal

                    ' The restriction array limits the schema to entries of type TABLE, and each
                    ' row's TABLE_NAME names a worksheet or a named range.
                    tableschema = cnnlocal.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
                    ' The arrays are first sized to the schema row count as an upper bound, then
                    ' trimmed with ReDim Preserve once the sheets have been counted.
                    ReDim tablenames(tableschema.Rows.Count)
                    ReDim tables(tableschema.Rows.Count)

                    lngTableIndex = 0

                    Dim anrows As Object
                    For Each anrows In tableschema.Rows
                        ' The schema name minus its last character is compared with specifictable,
                        ' so "tblRemarks$" matches "tblRemarks".
                        If specifictable = "" Or specifictable = Left(anrows("TABLE_NAME"), Len(anrows("TABLE_NAME")) - 1) Then
                            ' A name is kept only when its first "$" is its last character.
                            ' "tblRemarks$" is kept (position 11 of 11), but "Sheet1$Print_Area"
                            ' is skipped because its "$" is at 7 of 17.
                            If InStr(1, anrows("table_name"), "$") = Len(anrows("table_name")) Then
                                lngTableIndex = lngTableIndex + 1
                                tablenames(lngTableIndex) = Left(anrows("TABLE_NAME"), Len(anrows("TABLE_NAME")) - 1)

                                ' The whole worksheet is read into a new DataTable through a
                                ' SELECT * on [name$].
                                Dim adp As New OleDbDataAdapter("SELECT * FROM [" & tablenames(lngTableIndex) & "$]", cnnlocal)
                                Dim lngColCount As Integer
                                lngColCount = tableschema.Columns.Count ' Total number of columns
                                tables(lngTableIndex) = New DataTable
                                adp.Fill(tables(lngTableIndex))
                            End If
                        End If
                    Next anrows
                    ReDim Preserve tablenames(lngTableIndex)
                    ReDim Preserve tables(lngTableIndex)

                    GetExcelTables = True
                End Using
            End Using

        Catch e As OleDbException
            For Each errLoop As OleDbError In e.Errors
                MsgBox(errLoop.Message)
            Next
            Logger.Log(LoggerType.ErrorType, "Error in CreateExcelTables.", e)
        Catch e As InvalidOperationException
            MsgBox(e.Message)
            Logger.Log(LoggerType.ErrorType, "Error in CreateExcelTables.", e)
        End Try

    End Function

    ''' <summary>
    ''' Reads only the sheet named by the submodule's DataTableName and loads it into the database.
    ''' A failed fill stops the function and returns False.
    ''' </summary>
    Friend Function FillTableFromExcel(ByVal SubModule As Globals.udtSubModuleInfo, ByVal filename As String) As Boolean
        Dim strtablenames() As String
        Dim tables() As DataTable

        FillTableFromExcel = False

        If GetExcelTables(filename, SubModule.DataTableName, strtablenames, tables) Then
            ' A UBound of 0 means no worksheet of that name was found in the workbook.
            If UBound(tables) > 0 Then
                For intIndex As Integer = 1 To UBound(tables)
                    ' Reaching tblPaving ends the loop before that sheet is loaded.
                    If strtablenames(intIndex) = "tblPaving" Then
                        Exit For
                    End If
                    If Not filehandling.FillDBTableFromDataTable(SubModule, strtablenames(intIndex), tables(intIndex)) Then Exit Function
                    If SubModule.HasRemarks And strtablenames(intIndex) = "tblRemarks" Then
                        If Not filehandling.FillDBTableFromDataTable(SubModule, strtablenames(intIndex), tables(intIndex)) Then Exit Function
                    End If
                Next intIndex
            Else
                MsgBox("Table " & SubModule.DataTableName & " could not be found in the file: " & filename)
                Exit Function
            End If
            FillTableFromExcel = True
        End If

    End Function

    ''' <summary>
    ''' Runs one pass per submodule plus one extra pass for tblRemarks. The result is False only
    ''' when a FillDBTableFromDataTable call fails; a missing sheet only produces a warning.
    ''' </summary>
    Friend Function FillAllTablesFromExcel(ByVal filename As String) As Boolean
        Dim strtablenames() As String
        Dim tablename As String
        Dim tables() As DataTable
        Dim lngindex2 As Long
        Dim lngSubModuleIndex As Long
        Dim UDTDummy As Globals.udtSubModuleInfo

        FillAllTablesFromExcel = False

        If GetExcelTables(filename, "", strtablenames, tables) Then
            For lngSubModuleIndex = 1 To UBound(gSubModule) + 1
                ' The extra pass (index UBound + 1) has no submodule entry, so it uses tblRemarks
                ' and passes the unset UDTDummy.
                If lngSubModuleIndex = UBound(gSubModule) + 1 Then
                    tablename = "tblRemarks"
                Else
                    tablename = gSubModule(lngSubModuleIndex).DataTableName
                End If
                If tablename <> "tblPaving" Then
                    ' This is a linear search by name. If nothing matches, the loop ends with
                    ' lngindex2 = UBound + 1; for example, with 3 sheets lngindex2 becomes 4,
                    ' which the test below treats as not found.
                    For lngindex2 = 1 To UBound(tables)
                        If tablename = strtablenames(lngindex2) Then Exit For
                    Next lngindex2

                    If lngindex2 <= UBound(tables) Then
                        If lngSubModuleIndex = UBound(gSubModule) + 1 Then
                            If Not filehandling.FillDBTableFromDataTable(UDTDummy, strtablenames(lngindex2), tables(lngindex2)) Then Exit Function
                        Else
                            If Not filehandling.FillDBTableFromDataTable(gSubModule(lngSubModuleIndex), strtablenames(lngindex2), tables(lngindex2)) Then Exit Function
                        End If
                    Else
                        MsgBox("Warning: Table " & tablename & " could not be found in the file: " & filename)
                    End If
                End If
            Next lngSubModuleIndex
        End If

        FillAllTablesFromExcel = True

    End Function

    ''' <summary>
    ''' Builds one DataTable per submodule plus tblRemarks in the last slot, then hands them all to
    ''' CreateExcelFile. Returns its result, or False after an error.
    ''' </summary>
    Friend Function PutAllTablesIntoExcel(ByVal filename As String) As Boolean
        Dim lngindex As Long
        Dim lngIndex2 As Long
        Dim tablename As String
        Dim internaltypes() As String
        Dim displaytypes() As String
        Dim datatable As New DataTable
        Dim retval As Boolean

        retval = False
        Dim sqlstring As String
        Dim drRow As DataRow
        Dim arrModelTableNames() As String
        Dim modeldatatables() As DataTable

        Try
            ' The arrays get one slot past gSubModule so that the remarks table fits at
            ' UBound(gSubModule) + 1.
            ReDim arrModelTableNames(UBound(gSubModule) + 1)
            ReDim modeldatatables(UBound(gSubModule) + 1)

            For lngindex = 1 To UBound(gSubModule) + 1
                If arrModelTableNames(lngindex) = "tblPaving" Then
                    Exit For
                ElseIf lngindex = UBound(gSubModule) + 1 Then
                    ' this is the remaks table
                    arrModelTableNames(lngindex) = "tblRemarks"
                    queries.GetInternalDataTypesForTable(arrModelTableNames(lngindex), internaltypes, displaytypes)
                    sqlstring = ""
                    For lngIndex2 = 1 To UBound(internaltypes)
                        ' Remarks fields whose display type is "N" are formatted as "I" in the
                        ' select list.
                        If displaytypes(lngIndex2) = "N" Then
                            displaytypes(lngIndex2) = "I" ' set it to be an integer instead
                        End If
                        sqlstring = sqlstring & "," & queries.FormatForSQLQuery(arrModelTableNames(lngindex) & ".[" & internaltypes(lngIndex2) & "]", displaytypes(lngIndex2)) & " as [" & internaltypes(lngIndex2) & "]"
                    Next

                    ' Every remarks field is aliased to its own name, and the rows are sorted by
                    ' SubModuleID, PhaseName and Season.
                    sqlstring = "select " & Mid(sqlstring, 2) & " from " & arrModelTableNames(lngindex) & " order by SubModuleID,PhaseName,Season"
                    modeldatatables(lngindex) = New DataTable
                    queries.RunQuery(sqlstring, modeldatatables(lngindex))
                Else
                    arrModelTableNames(lngindex) = gSubModule(lngindex).DataTableName

                    ' lngindex is used as the SubModuleID. The field list is the non-calculated
                    ' fields that are visible or in the always-exported list, in grid order, so
                    ' the sheet columns follow the grid.
                    sqlstring = "select DataFieldName,DisplayFormatType from sysSubModuleFields where SubModuleID=" & lngindex & " and IsCalculatedField=0 and (IsVisible=1 or DataFieldName in('PhaseNumber','PhaseName','Season','PollutantName','ArchitecturalCoatingStartDate','ArchitecturalCoatingEndDate','BuildingSpaceSquareFeet','RecSwimmingAreaAllowEdit','GreenSpaceAllowEdit')) " &
                        "order by GridFieldOrder"
                    queries.RunQuery(sqlstring, datatable)

                    sqlstring = ""
                    For Each drRow In datatable.Rows
                        sqlstring = sqlstring & "," & queries.FormatForSQLQuery(gSubModule(lngindex).DataTableName & ".[" & drRow("DataFieldName") & "]", drRow("DisplayFormatType")) & " as [" & drRow("DataFieldName") & "]"
                    Next

                    ' Submodules that require a phase are joined to tblConstructionPhase on
                    ' PhaseName (unless the table is tblConstructionPhase itself) and then to
                    ' lkpPhaseType, whose DisplayOrder can be used for sorting.
                    If gSubModule(lngindex).RequiresPhase And gSubModule(lngindex).DataTableName <> "tblConstructionPhase" Then
                        tablename = gSubModule(lngindex).DataTableName & " left join tblConstructionPhase on tblConstructionPhase.PhaseName=" & gSubModule(lngindex).DataTableName & ".PhaseName"
                    Else
                        tablename = gSubModule(lngindex).DataTableName
                    End If
                    If gSubModule(lngindex).RequiresPhase Then
                        tablename = tablename & " left join lkpPhaseType on lkpPhaseType.ConstructionPhaseType=tblConstructionPhase.PhaseType"
                    End If
                    ' SortFields are rewritten to fit the join: LineID is qualified with the table
                    ' name and PhaseDisplayOrder maps to lkpPhaseType.DisplayOrder. For example,
                    ' "PhaseDisplayOrder,LineID" on tblX becomes "order by
                    ' lkpPhaseType.DisplayOrder,tblX.LineID".
                    sqlstring = "select " & Mid(sqlstring, 2) & " from " & tablename & " " &
                        IIf(gSubModule(lngindex).SortFields <> "", "order by " & Replace(Replace(gSubModule(lngindex).SortFields, "LineID", gSubModule(lngindex).DataTableName & ".LineID"), "PhaseDisplayOrder", "lkpPhaseType.DisplayOrder"), "")

                    modeldatatables(lngindex) = New DataTable
                    queries.RunQuery(sqlstring, modeldatatables(lngindex))
                End If
            Next

            retval = CreateExcelFile(filename, arrModelTableNames, modeldatatables)
        Catch x As Exception
            ' Inside the loop, lngindex is within the array bounds, so the message names the table
            ' being queried. After the loop, lngindex is UBound + 1 of the array, so the failure
            ' is reported as happening while writing the file.
            MsgBox("Error: " & x.Message & If(lngindex <= UBound(arrModelTableNames), " while processing table " & arrModelTableNames(lngindex), " while writing " & filename) & ".")
            Logger.Log(LoggerType.ErrorType, "Error in PutAllTablesIntoExcel.", x)
        End Try

        Return retval

    End Function

End Class
