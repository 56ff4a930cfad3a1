' Builds SQL text and runs it against a SQL Server Compact connection, either to reset
' emission-factor and coating tables or to build the queries behind grid displays. RunQuery is the
' one place where SQL runs: it adds a trailing semicolon, then either fills a DataTable or runs a
' non-query. Clear, ExecuteInsert, GetNewLineID and ForceOver all call it through the shared
' queries instance. The force-over routines first empty a user ("tbl") table and a default ("def")
' table and then refill both from an INSERT…SELECT, so the clears must run before the inserts.
' BulkInsert and the two grid query builders work on their own, driven by a DataTable or by
' sysSubModuleFields metadata.
Imports System.Data.SqlServerCe
Imports Breeze.Common.Logging

Partial Public Class SqlQueries

    ''' <summary>
    ''' Run a SQL query
    ''' </summary>
    ''' <param name="querystring">SQL defining the query</param>
    ''' <param name="retTable">Optional DataTable to hold any data returned by the query.</param>
    ''' <remarks>Do not run a query that returns a resultset with this procedure.
    ''' If you run a query that returns a resultset with a data table that was not declared
    ''' as optional and passed by reference it will throw an error.</remarks>
    Friend Sub RunQuery(ByRef querystring As String, Optional ByRef retTable As DataTable = Nothing)
        Using query As New SqlCeCommand
            Dim adapter As New SqlCeDataAdapter
            ' VB's = treats Nothing as equal to "", so a null string also returns here, and
            ' nothing runs. Because querystring is ByRef, the appended semicolon also changes the
            ' caller's variable: "DELETE FROM x" comes back as "DELETE FROM x;".
            If querystring = "" Then
                Exit Sub
            End If
            query.Connection = conn
            If querystring(querystring.Length - 1) <> ";" Then
                querystring = querystring + ";"
            End If
            query.CommandText = querystring
            query.CommandType = CommandType.Text
            adapter.SelectCommand = query
            Try
                ' Reset drops the table's existing rows and columns, so its schema comes only from
                ' this query. Clear and ExecuteInsert always pass a table, so their DELETE and
                ' INSERT text runs through Fill, which adds no rows for such statements.
                If retTable IsNot Nothing Then
                    retTable.Reset()
                    adapter.Fill(retTable)

                Else
                    query.ExecuteNonQuery()
                End If
            Catch ex As Exception
                ' The exception is logged here and then thrown again, so callers still receive it.
                Logger.Log(Breeze.Common.Logging.LoggerType.Error, "Error in RunQuery.", ex)
                Throw ex
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' This force-over procedure only handles stationary GENERATORS and PUMPS.
    ''' </summary>
    Public Shared Sub ForceOverStationaryGeneratorsPumps()

        ' The user table and the default table are both emptied before either insert. The default
        ' copy is then written first and the user copy second, both from the same source join.
        Clear("tblStationaryGeneratorsPumpsEF")
        'Clear user

        Clear("defStationaryGeneratorsPumpsEF")
        'Clear def

        'replace user with default data.

        ExecuteInsert(StationaryForceOver_Query("StationaryGeneratorsPumps", "GeneratorsPumpsEquipmentDescription", True))
        ' With Def left False, the rows go into tblStationaryGeneratorsPumpsEF, and its column
        ' names have no "Default" prefix.
        ExecuteInsert(StationaryForceOver_Query("StationaryGeneratorsPumps", "GeneratorsPumpsEquipmentDescription"))

    End Sub

    ''' <summary>
    ''' This force-over procedure only handles stationary BOILER.
    ''' </summary>
    Public Shared Sub ForceOverStationaryBoilers()

        'Set stationary Boiler Table to default Boiler Table
        Clear("tblStationaryBoilersEF")
        'Clear user


        Clear("defStationaryBoilersEF")
        'Clear def


        ExecuteInsert(StationaryForceOver_Query("StationaryBoilers", "BoilerEquipmentDescription", True))
        ' Same two-step refill as the generator/pump routine, but aimed at the StationaryBoilers
        ' table stem.
        ExecuteInsert(StationaryForceOver_Query("StationaryBoilers", "BoilerEquipmentDescription"))

    End Sub

    ''' <summary>
    ''' Copies the 'Architectural Coating' construction phase into the coating table, in either its
    ''' user form or its default form. Every matching phase row is inserted with LineID 1. A missing
    ''' start date becomes 1900-01-01 and a missing end date becomes 3000-01-01, so the range stays
    ''' open at both ends.
    ''' </summary>
    Public Shared Sub ArchitecturalCoatingForceOver_Queries(Optional Def As Boolean = False)

        Dim T, SurroundOpen As String
        Dim query1 As String

        T = ""
        SurroundOpen = "tbl"
        If Def = True Then
            T = "Default"
            SurroundOpen = "def"
        End If


        ' With Def True this yields INSERT INTO [defArchitecturalCoating] (LineID,
        ' DefaultPhaseName, DefaultArchitecturalCoatingStartDate,
        ' DefaultArchitecturalCoatingEndDate).
        query1 = "INSERT INTO [" + SurroundOpen + "ArchitecturalCoating] (LineID, " + T + "PhaseName, " + T + "ArchitecturalCoatingStartDate, " + T + "ArchitecturalCoatingEndDate) "
        query1 += "SELECT 1, 'Architectural Coating', coalesce(PhaseStartDate,'1900-01-01'),  coalesce(PhaseEndDate,'3000-01-01') FROM tblConstructionPhase "
        query1 += "WHERE PhaseName = 'Architectural Coating'"

        ExecuteInsert(query1)

    End Sub

    ''' <summary>
    ''' T is the table stem and DescF is the description column. Example: T="StationaryBoilers",
    ''' DescF="BoilerEquipmentDescription", Def=True gives "Insert Into defStationaryBoilersEF
    ''' (LineID, DefaultBoilerEquipmentDescriptionEF, DefaultCH4_EF, …) Select j.LineID,
    ''' j.BoilerEquipmentDescription As DefaultBoilerEquipmentDescriptionEF, …".
    ''' </summary>
    Public Shared Function StationaryForceOver_Query(ByVal T As String, ByVal DescF As String, Optional ByVal Def As Boolean = False) As String

        Dim query As New System.Text.StringBuilder

        Dim T1, SurroundOpen As String
        T1 = ""
        SurroundOpen = "tbl"
        If Def = True Then
            T1 = "Default"
            SurroundOpen = "def"
        End If

        ' Def changes only the target table and the column prefix. The source is always the
        ' tbl…Use table joined to lkp…, so the user copy and the default copy hold identical
        ' values.
        query.Append("Insert Into  ")
        query.Append(SurroundOpen + T + "EF ")
        query.Append("(LineID, ")
        query.Append(T1 + DescF + "EF, ")
        query.Append(T1 + "CH4_EF, ")
        query.Append(T1 + "CH4_EF_Conversion, ")
        query.Append(T1 + "CH4_EF_UOM, ")
        query.Append(T1 + "CO_EF, ")
        query.Append(T1 + "CO_EF_Conversion, ")
        query.Append(T1 + "CO_EF_UOM, ")
        query.Append(T1 + "CO2_EF, ")
        query.Append(T1 + "CO2_EF_Conversion, ")
        query.Append(T1 + "CO2_EF_UOM, ")
        query.Append(T1 + "NOX_EF, ")
        query.Append(T1 + "NOX_EF_Conversion, ")
        query.Append(T1 + "NOX_EF_UOM, ")
        query.Append(T1 + "PM10_EF, ")
        query.Append(T1 + "PM10_EF_Conversion, ")
        query.Append(T1 + "PM10_EF_UOM, ")
        query.Append(T1 + "PM2_5_EF, ")
        query.Append(T1 + "PM2_5_EF_Conversion, ")
        query.Append(T1 + "PM2_5_EF_UOM, ")
        query.Append(T1 + "ROG_EF, ")
        query.Append(T1 + "ROG_EF_Conversion, ")
        query.Append(T1 + "ROG_EF_UOM, ")
        query.Append(T1 + "SO2_EF, ")
        query.Append(T1 + "SO2_EF_Conversion, ")
        query.Append(T1 + "SO2_EF_UOM, ")
        query.Append(T1 + "TOG_EF, ")
        query.Append(T1 + "TOG_EF_Conversion, ")
        ' INSERT…SELECT maps columns by position, not by the As aliases. That makes 29 columns
        ' here: LineID, the description, and nine pollutants with three columns each. The SELECT
        ' list below must keep exactly this order.
        query.Append(T1 + "TOG_EF_UOM)  ")

        query.Append("Select ")
        query.Append("j.LineID, ")
        query.Append("j." + DescF + " As " + T1 + DescF + "EF, ")
        query.Append("j.CH4_EF As " + T1 + "CH4_EF, ")
        query.Append("j.CH4_EF_Conversion As " + T1 + "CH4_EF_Conversion, ")
        query.Append("j.CH4_EF_UOM As " + T1 + "CH4_EF_UOM, ")
        query.Append("j.CO_EF As " + T1 + "CO_EF, ")
        query.Append("j.CO_EF_Conversion As " + T1 + "CO_EF_Conversion, ")
        query.Append("j.CO_EF_UOM As " + T1 + "CO_EF_UOM, ")
        query.Append("j.CO2_EF As " + T1 + "CO2_EF, ")
        query.Append("j.CO2_EF_Conversion As " + T1 + "CO2_EF_Conversion, ")
        query.Append("j.CO2_EF_UOM As " + T1 + "CO2_EF_UOM, ")
        query.Append("j.NOX_EF As " + T1 + "NOX_EF, ")
        query.Append("j.NOX_EF_Conversion As " + T1 + "NOX_EF_Conversion, ")
        query.Append("j.NOX_EF_UOM As " + T1 + "NOX_EF_UOM, ")
        query.Append("j.PM10_EF As " + T1 + "PM10_EF, ")
        query.Append("j.PM10_EF_Conversion As " + T1 + "PM10_EF_Conversion, ")
        query.Append("j.PM10_EF_UOM As " + T1 + "PM10_EF_UOM, ")
        query.Append("j.PM2_5_EF As " + T1 + "PM2_5_EF, ")
        query.Append("j.PM2_5_EF_Conversion As " + T1 + "PM2_5_EF_Conversion, ")
        query.Append("j.PM2_5_EF_UOM As " + T1 + "PM2_5_EF_UOM, ")
        query.Append("j.ROG_EF As " + T1 + "ROG_EF, ")
        query.Append("j.ROG_EF_Conversion As " + T1 + "ROG_EF_Conversion, ")
        query.Append("j.ROG_EF_UOM As " + T1 + "ROG_EF_UOM, ")
        query.Append("j.SO2_EF As " + T1 + "SO2_EF, ")
        query.Append("j.SO2_EF_Conversion As " + T1 + "SO2_EF_Conversion, ")
        query.Append("j.SO2_EF_UOM As " + T1 + "SO2_EF_UOM, ")
        query.Append("j.TOG_EF As " + T1 + "TOG_EF, ")
        query.Append("j.TOG_EF_Conversion As " + T1 + "TOG_EF_Conversion, ")
        query.Append("j.TOG_EF_UOM As " + T1 + "TOG_EF_UOM ")

        query.Append("from ")
        ' The left join keeps every Use row, even when no lookup row has a matching
        ' EquipmentDescription. Such rows get null factor columns.
        query.Append("(select * from tbl" + T + "Use ")
        query.Append("left join lkp" + T + " ")
        query.Append("on tbl" + T + "Use." + DescF + " = lkp" + T + ".EquipmentDescription) as j ")


        Return query.ToString

    End Function

    ''' <summary>
    ''' Returns one more than the table's highest LineID. Coalesce turns an empty table's null
    ''' maximum into 0. Example: max 7 returns 8, and an empty table returns 1.
    ''' </summary>
    Public Shared Function GetNewLineID(ByVal TableName As String) As Integer
        Dim newid As Integer = 0

        Dim dt As DataTable
        Dim query As String

        query = "select Coalesce(max(lineid),0) As [MAXID] from " & TableName
        dt = New System.Data.DataTable
        Call queries.RunQuery(query, dt)


        ' The aggregate yields a single row, so the loop sets newid once. If no row came back, 0
        ' is returned.
        For i As Integer = 0 To dt.Rows.Count - 1

            newid = dt.Rows(i).Item("MAXID")
            newid = newid + 1


        Next

        Return newid

    End Function

    ''' <summary>
    ''' Deletes every row of the named table, since there is no WHERE clause.
    ''' </summary>
    Public Shared Sub Clear(ByVal TableName As String)
        Dim newid As Integer = 0

        Dim dt As DataTable
        Dim query As String

        query = "Delete from " & TableName
        dt = New System.Data.DataTable

        Call queries.RunQuery(query, dt)

    End Sub

    ''' <summary>
    ''' Passes the text unchanged to RunQuery. Any error is logged there and then propagates to the
    ''' caller.
    ''' </summary>
    Public Shared Sub ExecuteInsert(ByVal InsString As String)
        Dim newid As Integer = 0
        Dim query As String
        Dim dt As DataTable

        query = InsString
        dt = New System.Data.DataTable

        Call queries.RunQuery(query, dt)

    End Sub

    ''' <summary>
    ''' Copies each distinct source value combination that has no exact match in the destination,
    ''' giving each copy a new LineID. fromFields and toFields are paired by position, so toFields
    ''' needs at least as many names as fromFields. A failed insert is logged and skipped, and the
    ''' remaining rows are still processed.
    ''' </summary>
    Public Shared Sub ForceOver(ByVal fromTable As String, ByVal fromFields As List(Of String), ByVal toTable As String, ByVal toFields As List(Of String), Optional ByVal allowDelete As Boolean = True)
        Dim dtfrom As New DataTable
        Dim dtto As New DataTable
        Dim dt As DataTable
        Dim newid As Integer
        Dim query As String
        Dim fieldstring As String
        Dim dr, drto As DataRow
        Dim readyToInsert As Boolean
        Dim fieldsNotEqual As Boolean
        Dim idx As Integer
        Dim delim As String

        dt = New DataTable
        ' DISTINCT means repeated source combinations are inserted at most once. The destination
        ' snapshot is not refreshed during the loop.
        fieldstring = "SELECT DISTINCT " & CreateCS(fromFields, "[", "]") & " FROM " & fromTable
        Call queries.RunQuery(fieldstring, dtfrom)

        fieldstring = "SELECT DISTINCT " & CreateCS(toFields, "[", "]") & " FROM " & toTable
        Call queries.RunQuery(fieldstring, dtto)

        ' New LineIDs start after the destination's current maximum and rise by one per attempted
        ' insert.
        newid = GetNewLineID(toTable)

        For Each dr In dtfrom.Rows
            readyToInsert = False
            For Each drto In dtto.Rows
                fieldsNotEqual = False
                For idx = 0 To fromFields.Count - 1
                    ' Destination rows are read by the toFields name at the same position as
                    ' each fromFields name. Equals is type-sensitive,
                    ' so an Int32 and an Int64 holding the same number count as different.
                    If Not dr.Item(fromFields.Item(idx)).Equals(drto.Item(toFields.Item(idx))) Then
                        fieldsNotEqual = True
                    End If
                Next
                ' readyToInsert becomes True when any destination row matches on every paired
                ' field, and such a source row is then skipped. Example: source ("A","x") against
                ' destination ("A","y") does not match, so it is inserted.
                If Not fieldsNotEqual Then
                    readyToInsert = True
                End If
            Next
            If Not readyToInsert Then
                ' Every value is written as a quoted string with single quotes doubled. VB's &
                ' turns DBNull into "", so a null is written as ''. Example: newid 5, toFields
                ' [A],[B], values O'Brien and 3 gives INSERT INTO T2 ([LineID],[A], [B]) VALUES
                ' (5, 'O''Brien', '3').
                query = "INSERT INTO " & toTable & " ([LineID]," & CreateCS(toFields, "[", "]") & ") VALUES (" & newid.ToString & ", "
                For idx = 0 To fromFields.Count - 1
                    delim = ", "
                    If idx = fromFields.Count - 1 Then delim = ")"
                    query += "'" & Replace(dr.Item(fromFields.Item(idx)) & "", "'", "''") & "'" & delim
                Next
                Try
                    Call queries.RunQuery(query, dt)
                Catch ex As Exception
                    Logger.Log(Breeze.Common.Logging.LoggerType.Error, "Error in ForceOver.", ex)
                End Try

                ' The increment sits outside the Try, so a failed insert still uses up its LineID.
                newid += 1

            End If
        Next
    End Sub

    ''' <summary>
    ''' Wraps each name in SurroundOpen/SurroundClose and joins the names with ", ". Example:
    ''' ["a","b"] with "[" and "]" gives "[a], [b]". An empty list returns "".
    ''' </summary>
    Public Shared Function CreateCS(ByVal Flist As List(Of String), Optional ByVal SurroundOpen As String = "", Optional ByVal SurroundClose As String = "") As String

        Dim stb As New System.Text.StringBuilder
        Dim fnames As String
        Dim Delim As String

        Delim = ", "

        stb.Append("")

        For Each fnames In Flist
            stb.Append(SurroundOpen + fnames + SurroundClose + Delim)
        Next

        ' The last ", " is removed only when the text is longer than two characters. A single
        ' empty name with no surround therefore returns ", " unchanged.
        If stb.Length > 2 Then stb.Remove(stb.Length - 2, 2)

        Return stb.ToString


    End Function

    ''' <summary>
    ''' Copy a table into another table, row-by-row, column-by-column.
    ''' </summary>
    ''' <param name="sourcetable">DataTable</param>
    ''' <param name="destinationtablename">String</param>
    ''' <param name="sourcefieldlist">String</param>
    ''' <param name="destfieldlist">String</param>
    Friend Sub BulkInsert(ByVal sourcetable As DataTable,
                          ByVal destinationtablename As String,
                          ByVal sourcefieldlist As String,
                          ByVal destfieldlist As String)

        ' TableDirect opens the destination table by name as an updatable result set. One record
        ' is reused for every source row: its fields are overwritten and then inserted.
        Using dbcommand As New SqlCeCommand
            Dim cmd As SqlCeCommand
            Dim rec As SqlCeUpdatableRecord
            Dim resultset As SqlCeResultSet
            Dim row As DataRow
            Dim destFieldOrd As Integer()
            Dim sourceFieldOrd As Integer()
            Dim i As Long
            Dim destfields As String()
            Dim sourcefields As String()
            cmd = dbcommand

            cmd.Connection = conn
            cmd.CommandType = CommandType.TableDirect
            cmd.CommandText = destinationtablename

            resultset = cmd.ExecuteResultSet(ResultSetOptions.Updatable)
            Try
            ' The result set is created before the Try, so the Finally disposes it even when
            ' reading ordinals or inserting fails.
            rec = resultset.CreateRecord

            sourcefields = Split(sourcefieldlist, ",")
            destfields = Split(destfieldlist, ",")
            'Sanity check (not a guarantee)
            'Even if the count matches, the order of the parameters must match.

            ReDim sourceFieldOrd(UBound(sourcefields))
            ReDim destFieldOrd(UBound(destfields))

            ' A count mismatch only shows a message. The loops below still run over the
            ' destination list's bounds.
            If UBound(destfields) <> UBound(sourcefields) Then MsgBox("error 8d0197bf46074529912c235752084962")

            ' Names are split on "," only, so a space after a comma stays part of the next name.
            For i = 0 To UBound(destfields)
                ' Ordinals are looked up once, before the row loop. Each name must exist as given,
                ' in the destination table and in the source DataTable respectively.
                destFieldOrd(i) = rec.GetOrdinal(destfields(i))
                sourceFieldOrd(i) = sourcetable.Columns(sourcefields(i)).Ordinal
            Next

            For Each row In sourcetable.Rows
                For i = 0 To UBound(destfields)
                    ' Every value is converted with DbValueToString and written with SetString,
                    ' whatever the destination column's type.
                    rec.SetString(destFieldOrd(i), DbValueToString(row.Item(sourceFieldOrd(i))))
                Next
                resultset.Insert(rec)
            Next
            Finally
                resultset.Dispose()
            End Try
        End Using


    End Sub

    ''' <summary>
    ''' Create custom fill heads for DataGridView
    ''' </summary>
    ''' <param name="SubModule">A SubModule.</param>
    ''' <returns>SQL query string.</returns>
    Friend Function GetGridFillQueryString(ByVal SubModule As udtSubModuleInfo) As String
        ' Builds the SELECT that fills a submodule's grid from its sysSubModuleFields rows,
        ' ordered by IsCalculatedField and then GridFieldOrder. DataType 'I' maps to format 'I'
        ' and 'B' to 'BN'; other types keep their DisplayFormatType.
        Dim activeChemList() As String
        Dim chemlist As String
        Dim sql As String
        Dim dt As DataTable
        Dim whereSQL As String
        dt = New DataTable
        Dim PhaseFilter, SeasonFilter As String

        sql = "select DataFieldName,GridColumnHeader,case when DataType ='I' then 'I' when DataType='B' then 'BN' else DisplayFormatType end as DisplayFormatType,DefaultMethodName,IsCalculatedField,SubModuleName from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where sysSubModuleFields.SubModuleID=" & SubModule.SubModuleID & " order by IsCalculatedField,GridFieldOrder;"
        RunQuery(sql, dt)

        Call GetActiveChemicalNames(SubModule, activeChemList)
        chemlist = Join(activeChemList, ",") & ","

        sql = ""

        For Each dr As DataRow In dt.Rows
            If DbValueToString(dr.Item("DefaultMethodName")) <> "" Then
                ' A field with a DefaultMethodName also gets its def-table twin. Example:
                ' DataTableName "tblLandUse" and field "Acres" add defLandUse.[DefaultAcres] as
                ' [DefaultAcres]. Every piece starts with a comma, which is trimmed later.
                sql = sql & "," & FormatForSQLQuery(Replace(SubModule.DataTableName, "tbl", "def", 1) & ".[Default" & dr.Item("DataFieldName") & "]", CStr(dr.Item("DisplayFormatType"))) & " as " & "[Default" & dr.Item("DataFieldName") & "]"
            End If
            ' Calculated fields add no column. Only non-calculated fields get the user-table
            ' column below.
            If DbValueToBoolean(dr.Item("IsCalculatedField")) Then
                If InStr(1, chemlist, "," & dr.Item("DataFieldName") & ",") = 0 Then
                End If
            Else
                sql = sql & "," & FormatForSQLQuery(SubModule.DataTableName & ".[" & dr.Item("DataFieldName") & "]", CStr(dr.Item("DisplayFormatType"))) & " as " & "[" & dr.Item("DataFieldName") & "]"
            End If
        Next

        PhaseFilter = GetPhaseFilter(SubModule, gPhaseName, False)
        SeasonFilter = GetSeasonFilter(SubModule, gSeason, False)

        ' Each filter piece starts with "and ", and the WHERE step later removes the first one
        ' with Mid(whereSQL, 5). An empty filter adds nothing.
        whereSQL = IIf(PhaseFilter = "", "", "and " & SubModule.DataTableName & ".PhaseName=" & PhaseFilter) & IIf(SeasonFilter = "", "", "and " & SubModule.DataTableName & ".Season=" & SeasonFilter)


        ' Optional phase and land-use columns go in front of the field list, and Mid(…, 2) drops
        ' the leading comma. Example: ",tblX.[A] as [A]" becomes "tblX.[A] as [A]".
        sql = "select " & Mid(IIf(SubModule.RequiresPhase And SubModule.DataTableName <> "tblConstructionPhase", ",tblConstructionPhase.PhaseNumber,tblConstructionPhase.PhaseType", "") & IIf(SubModule.RequiresPhase, ",lkpPhaseType.DisplayOrder as PhaseDisplayOrder", "") & IIf(SubModule.RequiresLandUse And SubModule.DataTableName <> "tblLandUse", ",lkpLandUseTypes.LandUseSubType ", "") & sql, 2) & " from "
        If SubModule.HasDefaultTable Then
            If SubModule.HasLineID = False Then
                ' With no LineID, joining on 1=1 pairs every user row with every default row.
                sql = sql & SubModule.DataTableName & " left join " & Replace(SubModule.DataTableName, "tbl", "def", 1) & " on 1=1 "
            Else
                ' Three opening parentheses are always closed: each optional join either adds its
                ' own ")" or puts ") " in its place. The land-use column name comes from the table
                ' name, so tblFoo joins on tblFoo.FooLandUseSubType.
                sql = sql & "(((" & SubModule.DataTableName & " left join " & Replace(SubModule.DataTableName, "tbl", "def", 1) & " on " & SubModule.DataTableName & ".LineID=" & Replace(SubModule.DataTableName, "tbl", "def", 1) & ".LineID) " & IIf(SubModule.RequiresPhase And SubModule.DataTableName <> "tblConstructionPhase", "left join tblConstructionPhase on " & SubModule.DataTableName & ".PhaseName=tblConstructionPhase.PhaseName) ", ") ") & IIf(SubModule.RequiresPhase, "left join lkpPhaseType on lkpPhaseType.ConstructionPhaseType=tblConstructionPhase.PhaseType) ", ") ") & IIf(SubModule.RequiresLandUse And SubModule.DataTableName <> "tblLandUse", "left join lkpLandUseTypes on " & SubModule.DataTableName & "." & Replace(SubModule.DataTableName, "tbl", "") & "LandUseSubType=lkpLandUseTypes.LandUseSubType ", "")
            End If
        Else
            sql = sql & SubModule.DataTableName & " "
        End If
        ' LineID in SortFields is qualified with the data table name, because the joined def table
        ' also has a LineID. Example: "PhaseName,LineID" becomes "PhaseName,tblX.LineID".
        sql = sql & IIf(whereSQL = "", "", "where " & Mid(whereSQL, 5)) & " " & IIf(SubModule.SortFields <> "", "order by " & Replace(SubModule.SortFields, "LineID", SubModule.DataTableName & ".LineID"), "")


        GetGridFillQueryString = sql

    End Function

    ''' <summary>
    ''' Describes the grid columns as a union of rows. HasDefaultValue acts as a code: 2 for a field
    ''' with a default method, 1 for its hidden Default twin, 3 for PhaseNumber, 4 for PhaseType, 5
    ''' for PhaseDisplayOrder, 6 for LandUseType, and 0 otherwise.
    ''' </summary>
    Friend Function GetGridDisplayParametersQueryString(ByVal SubModule As udtSubModuleInfo) As String
        Dim activeChemList() As String
        Dim chemlist As String
        Dim sql As String

        Call GetActiveChemicalNames(SubModule, activeChemList)
        chemlist = Join(activeChemList, ",")
        sql = "select DataFieldName,GridColumnHeader,DropDownTypeName,DefaultMethodName,GridFieldOrder,GridFieldWidth,UserCanOverride,IsVisible,IsCalculatedField,case when DataType='B' then 1 else 0 end as IsCheckBox,case when DataType='X' then 1 else 0 end as IsDateField,case when DataType in('N','I') then 1 else 0 end as IsNumberField,case when coalesce(DefaultMethodName,'')<>'' then 2 else 0 end as HasDefaultValue from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where sysSubModuleFields.SubModuleID=" & SubModule.SubModuleID & " "

        ' 'Default'+DataFieldName produces the same names as the [Default…] aliases in
        ' GetGridFillQueryString. Those twin columns are hidden and given width 0.
        sql = sql & "union all select 'Default'+DataFieldName as DataFieldName,GridColumnHeader,'' as DropDownTypeName,'' as DefaultMethodName,GridFieldOrder,0 as GridFieldWidth,0 as UserCanOverride,0 as IsVisible,IsCalculatedField,case when DataType='B' then 1 else 0 end as IsCheckBox,0 as IsDateField,case when DataType in('N','I') then 1 else 0 end as IsNumberField,case when coalesce(DefaultMethodName,'')<>'' then 1 else 0 end as HasDefaultValue from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where sysSubModuleFields.SubModuleID=" & SubModule.SubModuleID & " and coalesce(DefaultMethodName,'')<>'' "


        If SubModule.RequiresPhase And SubModule.DataTableName <> "tblConstructionPhase" Then
            ' These rows carry no SubModuleID condition, so they come from the PhaseNumber and
            ' PhaseType field definitions of every submodule.
            sql = sql & "union all select DataFieldName as DataFieldName,GridColumnHeader,'' as DropDownTypeName,'' as DefaultMethodName,0 as GridFieldOrder,0 as GridFieldWidth,0 as UserCanOverride,0 as IsVisible,IsCalculatedField,0 as IsCheckBox,0 as IsDateField,case when DataType in('N','I') then 1 else 0 end as IsNumberField, case when DataFieldName='PhaseNumber' then 3 else 4 end as HasDefaultValue from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where DataFieldName in('PhaseNumber','PhaseType') "
        End If
        If SubModule.RequiresPhase Then
            sql = sql & "union all select 'PhaseDisplayOrder' as DataFieldName,GridColumnHeader,'' as DropDownTypeName,'' as DefaultMethodName,0 as GridFieldOrder,0 as GridFieldWidth,0 as UserCanOverride,0 as IsVisible,IsCalculatedField,0 as IsCheckBox,0 as IsDateField,1 as IsNumberField, 5 as HasDefaultValue from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where DataFieldName in('PhaseNumber') "
        End If
        If SubModule.RequiresLandUse And SubModule.DataTableName <> "tblLandUse" Then
            sql = sql & "union all select DataFieldName as DataFieldName,GridColumnHeader,'' as DropDownTypeName,'' as DefaultMethodName,0 as GridFieldOrder,0 as GridFieldWidth,0 as UserCanOverride,0 as IsVisible,IsCalculatedField,0 as IsCheckBox,0 as IsDateField,0 as IsNumberField, 6 as HasDefaultValue from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where DataFieldName in('LandUseType') "
        End If


        ' The outer query removes calculated fields. The added helper rows have GridFieldOrder 0,
        ' so they sort ahead of the real fields, with HasDefaultValue as the final tiebreak.
        sql = "select * from (" & sql & ") as q where IsCalculatedField=0 order by IsCalculatedField,GridFieldOrder,HasDefaultValue"

        GetGridDisplayParametersQueryString = sql
    End Function

End Class
