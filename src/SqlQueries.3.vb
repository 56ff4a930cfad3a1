' Builds SQL text to create tables and indexes and to write one record from a data row, a grid row
' or a set of form values, and reads column metadata into parallel arrays. The field arrays are
' used from index 1, with index 0 left empty, so arrays sized one larger than the field count (as
' the metadata readers at the end produce) fit every loop here. Each value passes through
' DbValueToString and then FormatForDBEntry before being joined into the statement, and type
' problems collect in a ByRef error-list string. The table builder checks for and drops an
' existing table itself, the form builder reads the table first, and every builder returns text
' for the caller to run.
Partial Public Class SqlQueries
    ''' <summary>
    ''' Returns a CREATE TABLE statement for the given field definitions, and drops any existing
    ''' table of that name first. strPrimaryKeys holds three constraint fragments: slot 0 the
    ''' primary key, slot 1 one shared UNIQUE constraint, and slot 2 separate single-column UNIQUE
    ''' constraints.
    ''' </summary>
    Friend Function GetCreateTableQueryString(tablename As String, fielddefs() As udtFieldDef) As Object
#Region "CreateTables"
        Dim SqlStr As String
        Dim datatable1 As New System.Data.DataTable

        Dim NumUniqueIndexes As Long
        Dim strPrimaryKeys(2) As String


        ' With the array used from index 1, an upper bound of 0 means no fields, so no statement
        ' is built.
        If UBound(fielddefs) = 0 Then
            Return ""
        End If

        SqlStr = "SELECT TABLE_NAME FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_NAME = '" & Replace(tablename, "'", "''") & "'"
        RunQuery(SqlStr, datatable1)
        ' The old table is dropped here, before the statement is built, so that running the
        ' returned CREATE does not fail on an existing name.
        If datatable1.Rows.Count <> 0 Then
            SqlStr = "DROP TABLE [" & tablename & "];"
            RunQuery(SqlStr)
        End If

        SqlStr = "CREATE TABLE [" & tablename & "] "
        NumUniqueIndexes = 0

        For i As Long = 1 To UBound(fielddefs)
            ' The first column opens the parenthesis and later ones add a comma. For example, a
            ' non-null int field Qty with default 0 gives "[Qty] int NOT NULL CONSTRAINT
            ' [DF_T_Qty] DEFAULT 0".
            SqlStr = SqlStr & IIf(i = 1, "(", ", ") & "[" & fielddefs(i).fieldname & "] " & fielddefs(i).fielddatatype & " " & IIf(fielddefs(i).allownull, "", "NOT ") & "NULL" & IIf(fielddefs(i).defaultvalue <> "", " CONSTRAINT [DF_" & tablename & "_" & fielddefs(i).fieldname & "] DEFAULT " & fielddefs(i).defaultvalue, "")

            If fielddefs(i).primarykey Then
                ' The constraint prefix and "(" are added only while the fragment is still empty,
                ' so several key fields become one composite key such as "PRIMARY KEY ([A], [B]".
                strPrimaryKeys(0) = strPrimaryKeys(0) & IIf(strPrimaryKeys(0) = "", ", CONSTRAINT [PK_" & tablename & "] PRIMARY KEY ", "") & IIf(strPrimaryKeys(0) = "", "(", ", ") & "[" & fielddefs(i).fieldname & "]"
            End If

            If fielddefs(i).uniquefield = 2 Then
                ' Fields marked 2 all share one UNIQUE constraint over their combined columns.
                strPrimaryKeys(1) = strPrimaryKeys(1) & IIf(strPrimaryKeys(1) = "", ", CONSTRAINT [UQ_" & tablename & "] UNIQUE ", "") & IIf(strPrimaryKeys(1) = "", "(", ", ") & "[" & fielddefs(i).fieldname & "]"
            ElseIf fielddefs(i).uniquefield = 1 Then
                ' Fields marked 1 each get their own constraint, numbered UQ1_, UQ2_ and so on to
                ' keep the names distinct.
                NumUniqueIndexes = NumUniqueIndexes + 1
                strPrimaryKeys(2) = strPrimaryKeys(2) & ", CONSTRAINT [UQ" & NumUniqueIndexes & "_" & tablename & "] UNIQUE " & "([" & fielddefs(i).fieldname & "])"
            End If
        Next
        ' The composite constraints are left open in the loop and closed here, only if any field
        ' used them.
        If strPrimaryKeys(0) <> "" Then
            strPrimaryKeys(0) = strPrimaryKeys(0) & ")"
        End If
        If strPrimaryKeys(1) <> "" Then
            strPrimaryKeys(1) = strPrimaryKeys(1) & ")"
        End If
        ' For fields Id (key) and Code (marked 1) on table T, the result ends "..., CONSTRAINT
        ' [PK_T] PRIMARY KEY ([Id]), CONSTRAINT [UQ1_T] UNIQUE ([Code]));".
        SqlStr = SqlStr & strPrimaryKeys(0) & strPrimaryKeys(1) & strPrimaryKeys(2) & ");"

#End Region

        Return SqlStr
    End Function

    ''' <summary>
    ''' Returns an INSERT for one DataRow, or an empty string when every formatted value is NULL, ''
    ''' or 0. In that case the error list is set to "All (Blank Line)" so the caller can tell a
    ''' blank line from a type error.
    ''' </summary>
    Public Function GetFillTableRowFromRowQueryString(ByRef row As DataRow, tablename As String, fieldnames() As String, fielddatatype() As String, LineID As Long, ByRef EncounteredDataTypeErrorFieldList As String, Optional ByRef row2 As DataRow = Nothing) As String
        Dim toreturn As String = ""
        EncounteredDataTypeErrorFieldList = ""
        Dim i As Integer
        Dim SqlFieldList As String = ""
        Dim SqlStr As String = ""
        Dim ret As String
        Dim allfieldsemptystring As Boolean = True
        For i = 1 To UBound(fielddatatype)
            ret = FormatForDBEntry(DbValueToString(row(fieldnames(i))), fielddatatype(i), fieldnames(i), EncounteredDataTypeErrorFieldList, False)
            ' A field counts as filled unless its formatted value is null, an empty quoted string
            ' or 0, compared without regard to case.
            If LCase(ret) <> "null" And LCase(ret) <> "''" And LCase(ret) <> "0" Then allfieldsemptystring = False
            ' Rows for this one table are never treated as blank, even when all values are empty.
            If tablename = "tblConstDustMitigation" Then allfieldsemptystring = False
            SqlFieldList = SqlFieldList & "," & ret
            SqlStr = SqlStr & ",[" & fieldnames(i) & "]"

        Next
        ' LineID is added as an extra column only when a positive value is given; 0 leaves it out
        ' of the insert.
        If LineID > 0 Then
            SqlFieldList = SqlFieldList & "," & LineID
            SqlStr = SqlStr & ",LineID"
        End If
        If allfieldsemptystring Then
            EncounteredDataTypeErrorFieldList = "All (Blank Line)"
        Else
            toreturn = "INSERT INTO [" & tablename & "] (" & Mid(SqlStr, 2) & ") VALUES (" & Mid(SqlFieldList, 2) & ")"

        End If
        Return toreturn
    End Function
    Friend Function GetCreateIndexes(row As DataRow) As String
        Dim indexname As String = row("IndexName")
        Dim indexedtablename As String = row("IndexedTableName")
        Dim indexedfield1 As String = row("IndexedField1")
        Dim indexedfield2 As String = IIf(row("IndexedField2") Is DBNull.Value, String.Empty, row("IndexedField2"))
        Dim indexedfield3 As String = IIf(row("IndexedField3") Is DBNull.Value, String.Empty, row("IndexedField3"))
        Dim indexedfield4 As String = IIf(row("IndexedField4") Is DBNull.Value, String.Empty, row("IndexedField4"))
        Dim ret As String
        If Not String.IsNullOrEmpty(indexedfield1) And String.IsNullOrEmpty(indexedfield2) And String.IsNullOrEmpty(indexedfield3) And String.IsNullOrEmpty(indexedfield4) Then
            ret = String.Format("CREATE INDEX {0} ON {1} ({2})", indexname, indexedtablename, row("IndexedField1"))
        ElseIf Not String.IsNullOrEmpty(indexedfield1) And Not String.IsNullOrEmpty(indexedfield2) And String.IsNullOrEmpty(indexedfield3) And String.IsNullOrEmpty(indexedfield4) Then
            ret = String.Format("CREATE INDEX {0} ON {1} ({2}, {3})", indexname, indexedtablename, row("IndexedField1"), row("IndexedField2"))
        ElseIf Not String.IsNullOrEmpty(indexedfield1) And Not String.IsNullOrEmpty(indexedfield2) And Not String.IsNullOrEmpty(indexedfield3) And String.IsNullOrEmpty(indexedfield4) Then
            ret = String.Format("CREATE INDEX {0} ON {1} ({2}, {3}, {4})", indexname, indexedtablename, row("IndexedField1"), row("IndexedField2"), row("IndexedField3"))
        Else
            ret = String.Format("CREATE INDEX {0} ON {1} ({2}, {3}, {4}, {5})", indexname, indexedtablename, row("IndexedField1"), row("IndexedField2"), row("IndexedField3"), row("IndexedField4"))
        End If
        Return ret
    End Function
    ''' <summary>
    ''' Returns an INSERT or UPDATE for one grid row, or an empty string when the row is blank or
    ''' there is nothing to write. The LineID cell decides which statement is built, and the cell is
    ''' updated in place when a new or restored number is used.
    ''' </summary>
    Friend Function GetFillTableRowFromGridQueryString(DoingDefaults As Boolean, SubModule As udtSubModuleInfo, ByRef row As DataGridViewRow, gridfieldnames() As String, fieldnames() As String, fielddatatype() As String, fieldindex() As Integer, ByRef EncounteredDataTypeErrorFieldList As String) As String
        EncounteredDataTypeErrorFieldList = ""
        Dim SqlStr As String = ""
        ' With defaults requested but no default table, there is nothing to write.
        If DoingDefaults And Not SubModule.HasDefaultTable Then
            Return ""
        End If

        ' The default table name swaps "tbl" for "def", for example "tblItems" becomes "defItems";
        ' every occurrence is replaced.
        Dim tablename As String = IIf(DoingDefaults, Replace(SubModule.DataTableName, "tbl", "def"), SubModule.DataTableName)
        Dim i As Integer
        Dim tmp As String
        Dim SqlFieldList As String = ""
        Dim allfieldsemptystring As Boolean = True
        Dim LineIDExists As Boolean = False
        Dim LineID As Long
        Dim WhereClause As String = ""
        Dim SqlFieldUpdate As String = ""
        For i = 1 To UBound(fielddatatype)
            If fieldnames(i) = "LineID" Then
                ' A negative LineID is made positive, written back to the cell and inserted, for
                ' example -12 becomes 12; no WHERE clause is set, so this path always inserts.
                If Val(DbValueToString(row.Cells(fieldindex(i) - 1).Value)) < 0 Then 'In this case we override LineID with positive number to avoid conflicts
                    LineID = -Val(DbValueToString(row.Cells(fieldindex(i) - 1).Value))
                    SqlFieldList = SqlFieldList & "," & LineID
                    row.Cells(fieldindex(i) - 1).Value = LineID
                    SqlStr = SqlStr & ",LineID"
                ElseIf Val(DbValueToString(row.Cells(fieldindex(i) - 1).Value)) = 0 Then    'In this case, we create new number
                    ' A zero LineID asks IncrementTableID for a new number; the cell stores it
                    ' negated when a default table exists. In defaults mode the row is treated as
                    ' blank and the loop ends.
                    If Not DoingDefaults Then
                        LineID = IncrementTableID(SubModule, 0)
                        SqlFieldList = SqlFieldList & "," & LineID
                        row.Cells(fieldindex(i) - 1).Value = IIf(SubModule.HasDefaultTable, -LineID, LineID)
                        SqlStr = SqlStr & ",LineID"
                    Else
                        allfieldsemptystring = True
                        Exit For
                    End If
                Else    'In this case, we use the number that's already there
                    ' A positive LineID means the record exists, so the result becomes an UPDATE
                    ' limited to that LineID.
                    LineID = Val(DbValueToString(row.Cells(fieldindex(i) - 1).Value))
                    SqlFieldList = SqlFieldList & "," & LineID
                    LineIDExists = True
                    WhereClause = "where LineID=" & LineID
                    SqlStr = SqlStr & ",LineID"

                End If
            Else
                tmp = ""
                Dim ret As String
                ' tmp collects this field's type error alone, so the message can add the raw cell
                ' value, like "Qty:(abc) ".
                ret = FormatForDBEntry(DbValueToString(row.Cells(fieldindex(i) - 1).Value), fielddatatype(i), gridfieldnames(i), tmp, False)
                If tmp <> "" Then
                    EncounteredDataTypeErrorFieldList = EncounteredDataTypeErrorFieldList & tmp & ":(" & row.Cells(fieldindex(i) - 1).Value & ") "
                End If
                ' And binds tighter than Or, so a value counts as filled when it is none of "",
                ' '', null and 0, or when it reads as a nonzero number. PhaseNumber never makes a
                ' row non-blank.
                If fieldnames(i) <> "PhaseNumber" AndAlso (LCase(ret) <> "" And LCase(ret) <> "''" And LCase(ret) <> "null" And LCase(ret) <> "0" Or Val(ret) <> 0) Then allfieldsemptystring = False
                SqlFieldList = SqlFieldList & "," & IIf(ret = "", "NULL", ret)
                SqlStr = SqlStr & ",[" & fieldnames(i) & "]"
                SqlFieldUpdate = SqlFieldUpdate & ",[" & fieldnames(i) & "]=" & IIf(ret = "", "NULL", ret)
            End If
        Next
        If allfieldsemptystring Then
            EncounteredDataTypeErrorFieldList = "All (Blank Line)"
            Return ""
        End If
        ' When the loop ends early or only LineID is present, no field assignments exist and
        ' nothing is returned.
        If SqlFieldUpdate = "" Then Return ""
        If LineIDExists Then
            Return "UPDATE [" & tablename & "] SET " & Mid(SqlFieldUpdate, 2) & " " & WhereClause
        Else
            Return "INSERT INTO [" & tablename & "] (" & Mid(SqlStr, 2) & ") VALUES (" & Mid(SqlFieldList, 2) & ")"
        End If
    End Function
    ''' <summary>
    ''' Returns the statement that stores one set of form values in the module's table or its
    ''' default table. Because the table is read first, the result is an UPDATE when any rows exist,
    ''' an INSERT when none do, and a DELETE of all rows when every value is blank.
    ''' </summary>
    Friend Function GetFillTableRowFromFormQueryString(DoingDefaults As Boolean, SubModule As udtSubModuleInfo, displayfieldnames() As String, fieldnames() As String, fielddatatype() As String, fieldvalues() As String, ByRef EncounteredDataTypeErrorFieldList As String) As String
        Dim DefaultTable As New DataTable
        Dim recordexists As Boolean
        EncounteredDataTypeErrorFieldList = ""
        Dim SqlStr As String = ""
        If DoingDefaults And Not SubModule.HasDefaultTable Then
            Return SqlStr
        End If

        Dim tablename As String = IIf(DoingDefaults, Replace(SubModule.DataTableName, "tbl", "def"), SubModule.DataTableName)
        Dim sqlstr2 As String
        sqlstr2 = "select * from " & tablename
        queries.RunQuery(sqlstr2, DefaultTable)
        ' Only whether any row exists is used here; the rows themselves are not read.
        recordexists = DefaultTable.Rows.Count > 0
        Dim i As Integer
        Dim tmp As String
        Dim SqlFieldList As String = ""
        Dim allfieldsemptystring As Boolean = True
        Dim WhereClause As String = ""

        Dim SqlFieldUpdate As String = ""
        For i = 1 To UBound(fielddatatype)
            tmp = ""
            Dim ret As String
            ret = FormatForDBEntry(DbValueToString(fieldvalues(i)), fielddatatype(i), displayfieldnames(i), tmp, False)
            If tmp <> "" Then
                EncounteredDataTypeErrorFieldList = EncounteredDataTypeErrorFieldList & tmp & ":(" & fieldvalues(i) & ") "
            End If
            ' Same blank test as the grid builder, with no field excluded.
            If LCase(ret) <> "" And LCase(ret) <> "''" And LCase(ret) <> "null" And LCase(ret) <> "0" Or Val(ret) <> 0 Then allfieldsemptystring = False
            SqlFieldList = SqlFieldList & "," & IIf(ret = "", "NULL", ret)
            SqlStr = SqlStr & ",[" & fieldnames(i) & "]"
            SqlFieldUpdate = SqlFieldUpdate & ",[" & fieldnames(i) & "]=" & IIf(ret = "", "NULL", ret)
        Next
        ' All-blank values clear the whole table rather than storing an empty record.
        If allfieldsemptystring Then
            Return "delete from " & tablename
        End If
        If SqlFieldUpdate = "" Then Return ""
        If recordexists Then
            ' WhereClause stays empty in this method, so the update is not filtered to any one
            ' row.
            Return "UPDATE " & tablename & " SET " & Mid(SqlFieldUpdate, 2) & " " & WhereClause
        Else
            Return "INSERT INTO " & tablename & " (" & Mid(SqlStr, 2) & ") VALUES (" & Mid(SqlFieldList, 2) & ")"
        End If
    End Function
    ''' <summary>
    ''' Fills fieldnames and fielddatatype from INFORMATION_SCHEMA for the table, from index 1 in
    ''' the order the query returns. Each type becomes a code: character types give "T" plus the
    ''' maximum length (nvarchar(50) gives "T50"), date types give "X", bit gives "B" and anything
    ''' else gives "N".
    ''' </summary>
    Friend Sub GetInternalDataTypesForTable(tablename As String, ByRef fieldnames() As String, ByRef fielddatatype() As String)
        Dim datatable As New DataTable
        Dim sqlstring As String

        sqlstring = "select column_name,data_type,character_maximum_length from information_schema.columns where table_name='" & Replace(tablename, "'", "''") & "'"
        queries.RunQuery(sqlstring, datatable)
        ' ReDim to the row count makes the upper bound equal the column count, so slot 0 stays
        ' empty and the loops above can run from 1.
        ReDim fieldnames(datatable.Rows.Count)
        ReDim fielddatatype(datatable.Rows.Count)
        Dim i As Long
        i = 0
        Dim dr As Object
        For Each dr In datatable.Rows
            i = i + 1
            fieldnames(i) = dr("column_name")
            ' The char test comes first, and any name containing "date", such as datetime, matches
            ' the second test.
            If dr("data_type") Like "*char*" Then
                fielddatatype(i) = "T" & dr("character_maximum_length")
            ElseIf dr("data_type") Like "*date*" Then
                fielddatatype(i) = "X"
            ElseIf dr("data_type") = "bit" Then
                fielddatatype(i) = "B"
            Else
                fielddatatype(i) = "N"
            End If
        Next
    End Sub
    ''' <summary>
    ''' Fills controlnames from index 1 with the names of default-value controls for the table's
    ''' fields that have a default method, in grid order.
    ''' </summary>
    Friend Sub GetListOfDefaultControlNames(tablename As String, ByRef controlnames() As String)
        Dim datatable As New DataTable
        Dim sqlstring As String

        ' The prefix is chk for datatype B, otherwise cbx when a dropdown type is set, otherwise
        ' txt; field Active with datatype B gives "chkDefaultActive".
        sqlstring = "select case when coalesce(datatype,'')='B' then 'chk' when coalesce(dropdowntypename,'')<>'' then 'cbx' else 'txt' end + 'Default' + datafieldname as ControlName from sysSubModuleFields inner join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where datatablename='" & Replace(tablename, "'", "''") & "' and coalesce(defaultmethodname,'')<>'' order by gridfieldorder"
        queries.RunQuery(sqlstring, datatable)
        ReDim controlnames(datatable.Rows.Count)
        Dim i As Long
        i = 0
        For Each dr As DataRow In datatable.Rows
            i = i + 1
            controlnames(i) = dr("controlname")
        Next

    End Sub
    ''' <summary>
    ''' Fills fieldnames and fielddatatype from index 1 with each field's display format from the
    ''' submodule field table, in grid order, so the arrays line up with the grid columns.
    ''' </summary>
    Friend Sub GetDisplayDataTypesForTable(tablename As String, ByRef fieldnames() As String, ByRef fielddatatype() As String)
        Dim datatable As New DataTable
        Dim sqlstring As String

        sqlstring = "select datafieldname,displayformattype from sysSubModuleFields inner join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where datatablename='" & Replace(tablename, "'", "''") & "' order by gridfieldorder"
        queries.RunQuery(sqlstring, datatable)
        ReDim fieldnames(datatable.Rows.Count)
        ReDim fielddatatype(datatable.Rows.Count)
        Dim i As Long
        i = 0
        For Each dr In datatable.Rows
            i = i + 1
            fieldnames(i) = dr("datafieldname")
            fielddatatype(i) = dr("displayformattype")
        Next
    End Sub
End Class
