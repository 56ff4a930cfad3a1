' Moves data between files and the database: it picks files through standard dialogs, parses tab-
' or comma-delimited text with quoted fields, loads that text into tables through generated SQL,
' writes tables back out as comma-delimited text, and builds a whole database from a spreadsheet
' design document. ReadFlatFile calls ProcessLine once per line and gives FillTableFromFlatFile a
' grid whose row 0 and column 0 are unused, which matches the 1-based arrays used throughout.
' CreateDBFromDesignDocument drives the rest. It creates tables from definition sheets in a fixed
' order, then loads each sheet through FillDBTableFromDataTable or, for an empty sheet, through a
' flat file the user picks. Errors are shown in message boxes and logged, and the caller gets back
' only a False result.
Imports Breeze.Common.Logging

Public Class FileHandler

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Configures the shared dialog, shows it, and returns the chosen paths through returnfiles. It
    ''' returns True only when the first returned name is non-empty. With a filter other than "*",
    ''' each name whose last three characters are not the filter gets "." &amp; filter appended.
    ''' </summary>
    Friend Function PickFileOpen(ByRef DialogObject As OpenFileDialog, ByRef returnfiles() As String, Optional ByVal defaultpath As String = "", Optional ByVal caption As String = "Select File", Optional ByVal filter As String = "*", Optional ByVal multiselect As Boolean = False) As Boolean
        Dim i As Long
        Dim retval As Boolean = False

        DialogObject.Multiselect = multiselect
        ' Builds the filter string. For example, filter "csv" gives "Files Like (*.csv)|*.csv",
        ' and the default "*" gives "All Files (*.*)|*.*".
        DialogObject.Filter = IIf(filter = "*", "All Files", "Files Like") & " (*." & filter & ")|*." & filter
        DialogObject.InitialDirectory = defaultpath
        DialogObject.Title = caption
        DialogObject.FilterIndex = 1
        ' Name validation is turned off, so a typed name is returned as entered and the extension
        ' step below can complete it.
        DialogObject.ValidateNames = False
        If DialogObject.ShowDialog() = DialogResult.OK Then
            returnfiles = DialogObject.FileNames
            For i = 0 To UBound(returnfiles)
                ' Example with filter "txt": "a.txt" ends in "txt" and is kept as it is, while
                ' "report" becomes "report.txt". LCase applies only to the file name side of the
                ' comparison.
                If Not LCase(Right(returnfiles(i), 3)) = filter And Not filter = "*" Then
                    returnfiles(i) = returnfiles(i) & "." & filter
                End If
            Next
        Else
            ' Cancelling leaves a single empty slot. The check below then sees an empty name,
            ' shows the message and returns False.
            ReDim returnfiles(0)
        End If
        If DbValueToString(returnfiles(0)) <> "" Then
            retval = True
        Else
            MsgBox("No File Selected")
        End If
        Return retval
    End Function

    ''' <summary>
    ''' Does the same as PickFileOpen for a save dialog, with the same filter building and extension
    ''' completion. It does not set Multiselect.
    ''' </summary>
    Friend Function PickFileSave(ByRef DialogObject As SaveFileDialog, ByRef returnfiles() As String, Optional ByVal defaultpath As String = "", Optional ByVal caption As String = "Select File", Optional ByVal filter As String = "*", Optional ByVal multiselect As Boolean = False) As Boolean
        Dim i As Long
        Dim retval As Boolean = False

        DialogObject.Filter = IIf(filter = "*", "All Files", "Files Like") & " (*." & filter & ")|*." & filter
        DialogObject.InitialDirectory = defaultpath
        DialogObject.Title = caption
        DialogObject.FilterIndex = 1
        DialogObject.ValidateNames = False
        If DialogObject.ShowDialog() = DialogResult.OK Then
            returnfiles = DialogObject.FileNames
            For i = 0 To UBound(returnfiles)
                If Not LCase(Right(returnfiles(i), 3)) = filter And Not filter = "*" Then
                    returnfiles(i) = returnfiles(i) & "." & filter
                End If
            Next
        Else
            ReDim returnfiles(0)
        End If
        If DbValueToString(returnfiles(0)) <> "" Then
            retval = True
        Else
            MsgBox("No File Selected")
        End If
        Return retval
    End Function

    ''' <summary>
    ''' Replaces the whole contents of a table with the rows of a flat file. Without an override,
    ''' file columns are matched by name to the submodule's data table and typed from that table.
    ''' With an override, every file column is inserted into the named table as text of type T500.
    ''' All SQL statements are built and value errors are confirmed with the user before anything is
    ''' written.
    ''' </summary>
    Friend Function FillTableFromFlatFile(ByVal SubModule As udtSubModuleInfo, ByVal FileName As String, Optional ByVal TableNameOverride As String = "") As Boolean
        Dim FieldNames() As String
        Dim FileData(,) As String
        Dim TableFields() As String, TableDataTypes() As String
        Dim ErrorFields As String
        Dim ColumnToField() As String, FieldToColumn() As String
        Dim retval As Boolean = False
        Dim ColumnDataTypes() As String
        Dim i As Long
        Dim LineIDField As String
        Dim queryList() As String
        Dim j As Long, fld As Long
        Dim fieldlist As String
        Dim answer As Integer
        Dim tablename As String

        Try
            If TableNameOverride = "" Then
                tablename = SubModule.DataTableName
                ' LineID is generated only when the submodule has one and the file does not supply
                ' its own LineID column; the matching loop below clears it in that case.
                If SubModule.HasLineID Then
                    LineIDField = ",LineID"
                Else
                    LineIDField = ""
                End If
                ' Fills TableFields and TableDataTypes as 1-based arrays that hold the table's
                ' column names and internal type codes.
                queries.GetInternalDataTypesForTable(tablename, TableFields, TableDataTypes)
            Else
                tablename = TableNameOverride
                LineIDField = ""
            End If

            ' FileData(row, col) and FieldNames(col) both start at index 1. Row 0 of FileData is
            ' never filled from the file.
            If ReadFlatFile(FileName, FileData, FieldNames) Then
                fieldlist = ""
                If TableNameOverride = "" Then
                    j = 0
                    ' FieldToColumn maps a table field number to a file column number,
                    ' ColumnToField does the reverse, and 0 means unmatched.
                    ReDim FieldToColumn(UBound(TableFields))
                    ReDim ColumnToField(UBound(FieldNames))
                    ReDim ColumnDataTypes(UBound(FieldNames))
                    For fld = 1 To UBound(TableFields)
                        For i = 1 To UBound(FieldNames)
                            ' Names are compared case-insensitively. For example, a file column
                            ' "name" matches the table field "Name".
                            If UCase(FieldNames(i)) = UCase(TableFields(fld)) Then
                                ' A second file column that matches an already mapped field aborts
                                ' the import before any SQL runs.
                                If FieldToColumn(fld) <> 0 Then
                                    MsgBox("Error: More than one value column assigned to same field in database")
                                    Return retval
                                End If
                                FieldToColumn(fld) = i
                                ColumnToField(i) = fld
                                ColumnDataTypes(i) = TableDataTypes(fld)
                                If UCase(LineIDField) = UCase("," & FieldNames(i)) Then
                                    LineIDField = ""
                                End If
                                Exit For
                            End If
                        Next
                        ' The insert column list follows table field order, not file column order.
                        ' The value loop below walks FieldToColumn in the same order, so each
                        ' value lines up with its column.
                        If FieldToColumn(fld) <> 0 Then
                            fieldlist = fieldlist & "," & QuoteIdentifier(TableFields(fld))
                        End If
                    Next
                    ' Every file column must map to a table field. One unknown header aborts the
                    ' whole import.
                    For i = 1 To UBound(FieldNames)
                        If ColumnToField(i) = 0 Then
                            MsgBox("Error: Field " & FieldNames(i) & " not found in the table.")
                            Return retval
                        End If
                    Next
                Else
                    ' Override mode maps column i to field i one to one and treats every value as
                    ' T500 text.
                    ReDim FieldToColumn(UBound(FieldNames))
                    ReDim ColumnDataTypes(UBound(FieldNames))
                    For i = 1 To UBound(FieldNames)
                        FieldToColumn(i) = i
                        ColumnDataTypes(i) = "T500"
                    Next
                    For i = 1 To UBound(FieldNames)
                        fieldlist = fieldlist & "," & QuoteIdentifier(FieldNames(i))
                    Next
                End If

                ' Mid(...,2) drops the leading comma. For example, LineIDField ",LineID" with
                ' fieldlist ",[A],[B]" gives "insert into [t] (LineID,[A],[B]) select ".
                fieldlist = "insert into " & QuoteIdentifier(tablename) & " (" & Mid(LineIDField & fieldlist, 2) & ") select "
                ErrorFields = ""
                ' Slot 0 is reserved for the delete statement and slots 1 to UBound(FileData) hold
                ' one insert per data row.
                ReDim queryList(UBound(FileData))
                If LineIDField <> "" Then
                    ' IncrementTableID is called with the row count plus one before the LineIDs
                    ' 1..n are assigned below.
                    queries.IncrementTableID(SubModule, UBound(FileData) + 1)
                End If
                For i = 1 To UBound(FileData)
                    If LineIDField = "" Then
                        queryList(i) = ""
                    Else
                        ' The generated LineID is simply the row number in the file, so row 1 gets
                        ' LineID 1.
                        queryList(i) = "," & i
                    End If
                    For j = 1 To UBound(FieldToColumn)
                        If FieldToColumn(j) <> 0 Then
                            ' FormatForDBEntry turns the raw text into a SQL literal for the
                            ' column's type code and adds the field name to ErrorFields when the
                            ' value does not fit.
                            queryList(i) &= "," & queries.FormatForDBEntry(FileData(i, FieldToColumn(j)), ColumnDataTypes(FieldToColumn(j)), FieldNames(FieldToColumn(j)), ErrorFields, False)
                        End If
                    Next
                    queryList(i) = fieldlist & Mid(queryList(i), 2)
                Next

                ' Mid(ErrorFields,3) drops the two-character separator that leads the accumulated
                ' list. Answering anything but Yes returns False before the table is touched.
                If ErrorFields <> "" Then
                    answer = vbNo
                    answer = MsgBox("Warning: The following fields had at least one record where an inappropriate data type was found in the flat file: " & Mid(ErrorFields, 3) & ".  Continuing with the import will assume these entries are blank.  Do you wish to continue?", MsgBoxStyle.YesNo)
                    If answer <> vbYes Then
                        Return retval
                    End If
                End If

                ' The delete sits at index 0 so that the loop below clears the table before
                ' running the inserts in file order.
                queryList(0) = "delete from " & QuoteIdentifier(tablename)
                For i = 0 To UBound(FileData)
                    queries.RunQuery(queryList(i), Nothing)
                Next
                retval = True
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message)
            Logger.Log(LoggerType.Error, "Error in FillTableFromFlatFile in clsFileHandling.vb." & ex.Message, ex)
        End Try
        Return retval
    End Function

    ''' <summary>
    ''' Wraps a name in square brackets and doubles any closing bracket inside it. For example,
    ''' "a]b" becomes "[a]]b]", and Nothing becomes "[]".
    ''' </summary>
    Private Shared Function QuoteIdentifier(ByVal name As String) As String
        Return "[" & Replace(If(name, ""), "]", "]]") & "]"
    End Function

    ''' <summary>
    ''' Reads a whole delimited file. The first line becomes retFieldNames(1..n), and each later
    ''' line i fills row i of retArray, starting at column 1. The column count is fixed by the
    ''' header, so a line with more fields than the header stops the read with False. A line with
    ''' fewer fields leaves its remaining cells Nothing.
    ''' </summary>
    Friend Function ReadFlatFile(ByVal FileName As String, ByRef retArray(,) As String, ByRef retFieldNames() As String) As Boolean
        Dim lineFields() As String
        Dim i As Long
        Dim lines() As String
        Dim retval As Boolean = False
        Dim col As Integer, col2 As Integer

        Try
            lines = System.IO.File.ReadAllLines(FileName)
            For i = 0 To UBound(lines)
                If ProcessLine(lines(i), lineFields) Then
                    If i = 0 Then
                        ReDim retFieldNames(UBound(lineFields) + 1)
                        ' The row bound equals the line count minus one, less one more when the
                        ' last line is empty. For example, a header plus 3 data lines gives rows
                        ' 0..3, where row 0 is the header slot that stays unused.
                        ReDim retArray(UBound(lines) + IIf(lines(UBound(lines)) = "", -1, 0), UBound(lineFields) + 1)
                        For col = 0 To UBound(lineFields)
                            retFieldNames(col + 1) = lineFields(col)
                        Next
                    Else
                        ' UBound(retArray,2) is the header field count, and lineFields is 0-based.
                        ' A line is too wide when it has more fields than the header.
                        If UBound(retArray, 2) < UBound(lineFields) Then
                            MsgBox("Too many fields " & FileName & " at line " & (i + 1))
                            Return retval
                        End If
                        ' Lines past the row bound, such as a trailing empty line, are skipped and
                        ' not written.
                        If i <= UBound(retArray) Then
                            For col2 = 0 To UBound(lineFields)
                                retArray(i, col2 + 1) = lineFields(col2)
                            Next
                        End If
                    End If
                Else
                    MsgBox("Error reading " & FileName & " at line " & (i + 1))
                    Return retval
                End If
            Next
            retval = True
        Catch ex As Exception
            MsgBox("Error: " & ex.Message)
            Logger.Log(LoggerType.Error, "Error in ReadFlatFile in clsFileHandling.vb. " & ex.Message, ex)
        End Try
        Return retval
    End Function

    ''' <summary>
    ''' Splits one line into fields. Tab is the delimiter if the line contains any tab, otherwise
    ''' comma is used. A field that starts with a double quote is rebuilt by rejoining split pieces
    ''' with the delimiter until a piece ends with a quote. Inside it, doubled quotes become single
    ''' quotes and the surrounding quotes are removed. retArray is trimmed to the number of fields
    ''' actually produced.
    ''' </summary>
    Friend Function ProcessLine(ByVal linestring As String, ByRef retArray() As String) As Boolean
        Dim i As Long, outIndex As Long
        Dim retval As Boolean = False
        Dim parts() As String
        Dim delim As String = vbTab

        Try
            parts = Split(linestring, vbTab)
            ' A single piece means the line held no tab, so it is split again on commas.
            If UBound(parts) = 0 Then
                delim = ","
                parts = Split(linestring, delim)
            End If
            ReDim retArray(UBound(parts))
            i = 0
            outIndex = -1
            While i <= UBound(parts)
                If Left(parts(i), 1) = """" Then
                    outIndex = outIndex + 1
                    While i <= UBound(parts)
                        ' Everything but a piece's last character has "" replaced by ", and the
                        ' last character is appended on its own so that a closing quote stays
                        ' visible to the check below.
                        retArray(outIndex) &= Replace(Left(parts(i), Math.Max(Len(parts(i)) - 1, 0)), """""", """") & Right(parts(i), 1)
                        i = i + 1
                        ' Trace of a,"b,c",d: the pieces are a, "b, c", d. The second and third
                        ' pieces join to "b,c", the trailing quote is cut here, and Mid removes
                        ' the opening one, giving the fields a | b,c | d.
                        If Right(retArray(outIndex), 1) = """" Then
                            retArray(outIndex) = Left(retArray(outIndex), Len(retArray(outIndex)) - 1)
                            Exit While
                        End If
                        If i <= UBound(parts) Then
                            retArray(outIndex) &= delim
                        End If
                    End While
                    ' Removes the opening quote that the first piece carried in.
                    retArray(outIndex) = Mid(retArray(outIndex), 2)
                Else
                    outIndex = outIndex + 1
                    retArray(outIndex) = parts(i)
                    i = i + 1
                End If
            End While
            ' Quoted fields consume several pieces, so outIndex can end below UBound(parts) and
            ' the array is shrunk to fit.
            ReDim Preserve retArray(outIndex)
            retval = True
        Catch ex As Exception
            MsgBox("Error:" & ex.Message)
            Logger.Log(LoggerType.Error, "Error in ProcessLine." & ex.Message, ex)
        End Try
        Return retval
    End Function

    ''' <summary>
    ''' Writes a header line and one comma-separated line per DataRow. FieldNames and fielddatatype
    ''' are 1-based, so column ordinal k uses index k+1.
    ''' </summary>
    Friend Function ExportFlatFileFromTable(ByVal FileName As String, ByVal FieldNames() As String, ByVal fielddatatype() As String, ByVal table As DataTable) As Boolean
        Dim col As DataColumn
        Dim retval As Boolean
        Dim value As String
        Dim i As Long
        Dim lines() As String
        Dim writer As New System.IO.StreamWriter(FileName)
        retval = False
        Dim row As DataRow

        Try
            ReDim lines(table.Rows.Count)
            For i = 1 To UBound(FieldNames)
                ' A header name that contains a double quote is wrapped in quotes with its inner
                ' quotes doubled.
                If FieldNames(i).Contains("""") Then
                    FieldNames(i) = """" & Replace(FieldNames(i), """", """""") & """"
                End If
            Next
            ' Element 0 is joined too. When it is empty, the joined text starts with a comma,
            ' which Mid drops.
            lines(0) = Mid(Join(FieldNames, ","), 2)
            writer.WriteLine(lines(0))
            i = 0
            For Each row In table.Rows
                i = i + 1
                For Each col In table.Columns
                    ' Each value is formatted as a SQL literal and then converted to file form.
                    value = queries.FormatForDBEntry(DbValueToString(row(col.Ordinal)), fielddatatype(col.Ordinal + 1), FieldNames(col.Ordinal + 1), "", False)
                    If Left(value, 1) = "'" Then
                        ' A quoted SQL string becomes a quoted CSV field. For example, 'O''Brien'
                        ' becomes "O'Brien", and a value containing a double quote has that quote
                        ' doubled.
                        value = """" & Replace(Replace(Mid(value, 2, Len(value) - 2), "''", "'"), """", """""") & """"
                    End If
                    lines(i) &= IIf(col.Ordinal = 0, "", ",") & value
                Next
                writer.WriteLine(lines(i))
            Next
            writer.Close()
            retval = True
        Catch ex As Exception
            MsgBox("Error: " & ex.Message)
            Logger.Log(LoggerType.Error, "Error in ExportFlatFileFromTable.", ex)
        Finally
            writer.Close()
        End Try
        Return retval
    End Function

    ''' <summary>
    ''' Builds the database from a spreadsheet the user picks. The first pass over fixed sheet names
    ''' creates the schema: the tables from SystemTableDefinition, the submodule list, each
    ''' submodule's data table, then its defaults table, then the indexes. The second pass loads
    ''' every sheet except SystemTableDefinition into the table of the same name. After that it
    ''' computes default grouping orders, adds a calculated field per chemical to chemical
    ''' submodules, reinitialises globals, and finally creates the sysSuccessfullyCreated marker.
    ''' </summary>
    Friend Function CreateDBFromDesignDocument() As Boolean
        Dim chemnames() As String, chemheaders() As String
        Dim fielddefs() As udtFieldDef
        Dim files() As String
        Dim n As Long, o As Long, p As Long
        Dim skipEMFAC As Boolean
        Dim submodules() As udtSubModuleInfo
        Dim tablenames() As String
        Dim tables() As DataTable
        Dim retval As Boolean, creatingdefaults As Boolean
        Dim currenttable As String
        Dim resultTable As New DataTable
        Dim detailTable As New DataTable
        Dim query As String
        Dim answer As Integer
        Dim row As DataRow, detailrow As DataRow
        Dim submodule As udtSubModuleInfo
        Dim z As Long
        Dim tablesinorder(5) As String
        creatingdefaults = False
        retval = False
        Dim idx As Integer

        Try
            If Not PickFileOpen(My.Forms.frmMain.OpenFileDialog, files) Then
                Return retval
            End If

            ' Returns one DataTable per sheet. tablenames and tables are 1-based and parallel.
            xl.GetExcelTables(files(0), "", tablenames, tables)

            ' sysSubModule has to come before sysSubModuleFields, because field rows find their
            ' table through submodules(SubModuleID). sysSubModuleFields appears twice: the first
            ' visit builds the data tables and the second builds the defaults tables.
            tablesinorder(1) = "SystemTableDefinition"
            tablesinorder(2) = "sysSubModule"
            tablesinorder(3) = "sysSubModuleFields"
            tablesinorder(4) = "sysSubModuleFields"
            tablesinorder(5) = "sysIndexes"

            For idx = 1 To UBound(tablesinorder)
                For n = 1 To UBound(tablenames)
                    If (Not skipEMFAC Or InStr(1, tablenames(n), "EMFAC") = 0) AndAlso tablenames(n) = tablesinorder(idx) Then
                        Select Case tablesinorder(idx)
                            Case "SystemTableDefinition"
                                currenttable = ""
                                o = 0
                                ' Rows must be grouped by TableName. Each change of name creates
                                ' the table collected so far, and the last table is created after
                                ' the loop.
                                For Each row In tables(n).Rows
                                    o = o + 1
                                    If currenttable <> row("TableName") Then
                                        If currenttable <> "" Then
                                            query = queries.GetCreateTableQueryString(currenttable, fielddefs)
                                            queries.RunQuery(query, Nothing)
                                        End If
                                        p = 0
                                        ReDim fielddefs(p)
                                        currenttable = row("TableName")
                                    End If
                                    p = p + 1
                                    ReDim Preserve fielddefs(p)
                                    fielddefs(p).fieldname = Trim(DbValueToString(row("FieldName")))
                                    fielddefs(p).fielddatatype = Trim(DbValueToString(row("DataType")))
                                    fielddefs(p).allownull = Val(DbValueToString(row("AllowNulls"))) <> 0
                                    ' ForceUnique is kept as a number and not as a Boolean flag.
                                    fielddefs(p).uniquefield = CLng(Val(DbValueToString(row("ForceUnique"))))
                                    fielddefs(p).primarykey = Val(DbValueToString(row("PrimaryKey"))) <> 0
                                Next
                                If currenttable <> "" Then
                                    query = queries.GetCreateTableQueryString(currenttable, fielddefs)
                                    queries.RunQuery(query, Nothing)
                                End If

                            Case "sysIndexes"
                                For Each row In tables(n).Rows
                                    query = queries.GetCreateIndexes(row)
                                    queries.RunQuery(query, Nothing)
                                Next

                            Case "sysSubModule"
                                ' submodules is indexed by SubModuleID and grows when an ID
                                ' exceeds the row count. For example, IDs 1, 2 and 9 in three rows
                                ' extend it to 9. Unused slots keep empty names.
                                ReDim submodules(tables(n).Rows.Count)
                                For Each row In tables(n).Rows
                                    o = CLng(Val(DbValueToString(row("SubModuleID"))))
                                    If o > UBound(submodules) Then
                                        ReDim Preserve submodules(o)
                                    End If
                                    submodules(o).DataTableName = Trim(DbValueToString(row("DataTableName")))
                                    submodules(o).SubModuleID = o
                                Next

                            Case "sysSubModuleFields"
                                currenttable = ""
                                o = 0
                                For Each row In tables(n).Rows
                                    o = o + 1
                                    ' Calculated fields get no database column.
                                    If Not DbValueToBoolean(row("IsCalculatedField")) Then
                                        If currenttable <> submodules(CInt(Val(DbValueToString(row("SubModuleID"))))).DataTableName Then
                                            If currenttable <> "" Then
                                                ' On the defaults pass each "tbl" in the name
                                                ' becomes "def". For example, tblRoads becomes
                                                ' defRoads.
                                                query = queries.GetCreateTableQueryString(IIf(creatingdefaults, Replace(currenttable, "tbl", "def"), currenttable), fielddefs)
                                                queries.RunQuery(query, Nothing)
                                            End If
                                            p = 0
                                            ReDim fielddefs(p)
                                            currenttable = submodules(CInt(Val(DbValueToString(row("SubModuleID"))))).DataTableName
                                        End If
                                        ' On the defaults pass, only fields that have a
                                        ' DefaultMethodName, plus LineID, get a column.
                                        If Not creatingdefaults Or Not Trim(DbValueToString(row("DefaultMethodName"))) = "" Or Trim(DbValueToString(row("DataFieldName"))) = "LineID" Then
                                            p = p + 1
                                            ReDim Preserve fielddefs(p)
                                            ' Default columns are prefixed "Default". For example,
                                            ' Speed becomes DefaultSpeed, while LineID keeps its
                                            ' name.
                                            fielddefs(p).fieldname = IIf(creatingdefaults And Not DbValueToString(row("DataFieldName")) = "LineID", "Default", "") & Trim(DbValueToString(row("DataFieldName")))
                                            fielddefs(p).fielddatatype = Trim(DbValueToString(row("DataType")))
                                            ' LineID becomes the primary key with uniquefield -1.
                                            ' Every other column allows nulls unless it is changed
                                            ' to bit below.
                                            If fielddefs(p).fieldname = "LineID" Then
                                                fielddefs(p).primarykey = True
                                                fielddefs(p).uniquefield = -1
                                            Else
                                                fielddefs(p).allownull = True
                                            End If
                                            If Left(fielddefs(p).fielddatatype, 1) = "T" Then
                                                fielddefs(p).fielddatatype = "nvarchar(" & Mid(fielddefs(p).fielddatatype, 2) & ")"
                                            ElseIf fielddefs(p).fielddatatype = "I" Then
                                                fielddefs(p).fielddatatype = "int"
                                            ElseIf fielddefs(p).fielddatatype = "B" Then
                                                fielddefs(p).fielddatatype = "bit"
                                                fielddefs(p).allownull = False
                                                fielddefs(p).defaultvalue = "0"
                                            ElseIf fielddefs(p).fielddatatype = "N" Then
                                                fielddefs(p).fielddatatype = "float"
                                            ElseIf fielddefs(p).fielddatatype = "X" Or fielddefs(p).fielddatatype = "Z" Then
                                                fielddefs(p).fielddatatype = "datetime"
                                            End If
                                        End If
                                    End If
                                Next
                                If currenttable <> "" Then
                                    query = queries.GetCreateTableQueryString(IIf(creatingdefaults, Replace(currenttable, "tbl", "def"), currenttable), fielddefs)
                                    queries.RunQuery(query, Nothing)
                                End If
                                ' Switches the second visit of sysSubModuleFields into building
                                ' defaults tables.
                                creatingdefaults = True
                        End Select
                        ' Only the first sheet with the wanted name is used for each step.
                        Exit For
                    End If
                Next
            Next

            ' Each loaded sheet is tied to the submodule whose DataTableName equals the sheet
            ' name. Otherwise it gets a blank submodule with ID 0.
            For n = 1 To UBound(tablenames)
                If (Not skipEMFAC Or InStr(1, tablenames(n), "EMFAC") = 0) AndAlso tablenames(n) <> "SystemTableDefinition" Then
                    submodule = New udtSubModuleInfo
                    For z = 1 To UBound(submodules)
                        If submodules(z).DataTableName = tablenames(n) Then
                            submodule = submodules(z)
                            Exit For
                        End If
                    Next
                    ' Only an empty sheet with no submodule prompts for a flat file. Every other
                    ' sheet, including an empty submodule sheet, goes through
                    ' FillDBTableFromDataTable.
                    If tables(n).Rows.Count = 0 And submodule.SubModuleID = 0 Then
                        answer = MsgBox("The table " & tablenames(n) & " appears empty - load from another source?", MsgBoxStyle.YesNo)
                        If answer = vbYes Then
                            If PickFileOpen(My.Forms.frmMain.OpenFileDialog, files) Then
                                ' The sheet name is passed as the override, so the file's columns
                                ' are inserted as text into that table without LineIDs.
                                If Not FillTableFromFlatFile(submodule, files(0), tablenames(n)) Then
                                    Return retval
                                End If
                            End If
                        End If
                    ElseIf Not FillDBTableFromDataTable(submodule, tablenames(n), tables(n)) Then
                        Return retval
                    End If
                End If
            Next

            ' Groups fields by DefaultValueGrouping and takes the minimum GridFieldOrder of each
            ' group. Fields whose method starts with "Constant=" count as 999, and their key is
            ' prefixed with the SubModuleID so that constants group only within one submodule.
            query = "select min(case when substring(DefaultMethodName,1,9)='Constant=' then 999 else gridfieldorder end) as minfieldorder, case when substring(DefaultMethodName,1,9)='Constant=' then cast(SubModuleID as nvarchar)+DefaultValueGrouping else DefaultValueGrouping end as dvg from sysSubModuleFields as smf inner join sysDropDownType as sddt on sddt.DropDownTypeName = smf.DropDownTypeName or sddt.DropDownTypeName = case when substring(smf.DefaultMethodName,1,9)='Constant=' then 'Constant' else smf.DefaultMethodName end where coalesce(DefaultValueGrouping,'')<>'' group by case when substring(DefaultMethodName,1,9)='Constant=' then cast(SubModuleID as nvarchar)+DefaultValueGrouping else DefaultValueGrouping end"
            queries.RunQuery(query, resultTable)
            ' Every field first gets its own GridFieldOrder, so ungrouped fields keep their
            ' position.
            query = "update syssubmodulefields set defaultgroupingorder=gridfieldorder"
            queries.RunQuery(query, Nothing)
            For Each row In resultTable.Rows
                query = "select SubModuleID,GridFieldOrder from sysSubModuleFields as smf inner join sysDropDownType as sddt on sddt.DropDownTypeName = smf.DropDownTypeName or sddt.DropDownTypeName = case when substring(smf.DefaultMethodName,1,9)='Constant=' then 'Constant' else smf.DefaultMethodName end where coalesce(DefaultValueGrouping,'')<>'' and case when substring(DefaultMethodName,1,9)='Constant=' then cast(SubModuleID as nvarchar)+DefaultValueGrouping else DefaultValueGrouping end='" & Replace(CStr(row("dvg")), "'", "''") & "'"
                queries.RunQuery(query, detailTable)
                For Each detailrow In detailTable.Rows
                    ' Each member of a group gets the group minimum. For example, grouped fields
                    ' at orders 4 and 7 both get 4.
                    query = "update syssubmodulefields set defaultgroupingorder=" & row("minfieldorder") & " where SubModuleID=" & detailrow("SubModuleID") & " and GridFieldOrder=" & detailrow("GridFieldOrder")
                    queries.RunQuery(query, Nothing)
                Next
            Next

            query = "select SubModuleID from sysSubModule where HasChemicalCalculations=1"
            queries.RunQuery(query, resultTable)
            GetFullChemList(chemnames, chemheaders)
            For Each row In resultTable.Rows
                For o = 1 To UBound(chemnames)
                    ' Adds one visible, calculated float field per chemical, using chemnames and
                    ' chemheaders in parallel. GridFieldOrder is the chemical's 1-based position
                    ' and the width is 50.
                    query = "insert into sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,UserCanOverride,DefaultMethodName,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) select " & row("submoduleid") & ",'" & Replace(chemnames(o), "'", "''") & "','" & Replace(chemheaders(o), "'", "''") & "'," & o & ",50,'N','S4',NULL,0,NULL,0,0,NULL,1,1"
                    queries.RunQuery(query, Nothing)
                Next
            Next

            InitializeGlobals()
            queries.FillPollutantTable()

            ' The marker table gets one Success column and one row holding 1. Any exception
            ' earlier in the Try skips this step.
            ReDim fielddefs(1)
            fielddefs(1).fieldname = "Success"
            fielddefs(1).fielddatatype = "int"
            query = queries.GetCreateTableQueryString("sysSuccessfullyCreated", fielddefs)
            queries.RunQuery(query, Nothing)
            query = "insert into sysSuccessfullyCreated (success) select 1"
            queries.RunQuery(query, Nothing)

            retval = True
            MsgBox("Import Complete")
        Catch ex As Exception
            MsgBox(ex.ToString())
            ' o and n still hold the row counter and sheet index from the last step that set them.
            MsgBox("Error: " & ex.Message & " while parsing row " & o & " in table " & If(tablenames IsNot Nothing AndAlso n <= UBound(tablenames), tablenames(n), ""))
            Logger.Log(LoggerType.Error, "Error in CreateDBFromDesignDocument.", ex)
        End Try
        Return retval
    End Function

    ''' <summary>
    ''' Loads a DataTable into a database table with one insert per row, typing each value by the
    ''' table's internal types. It returns False when the user cancels, and rows already inserted at
    ''' that point stay in the table.
    ''' </summary>
    Friend Function FillDBTableFromDataTable(ByRef SubModule As udtSubModuleInfo, ByVal tablename As String, ByVal data As DataTable) As Boolean
        Dim invalidfields As String
        Dim datatypes() As String, fieldnames() As String
        Dim retval As Boolean
        Dim count As Long
        Dim col As DataColumn
        Dim hasLineID As Boolean
        Dim i As Long
        Dim addrow As Boolean
        Dim query As String
        Dim answer As Integer
        Dim row As DataRow
        Dim suppresswarnings As Boolean

        ' tblPaving is never loaded here, and it counts as loaded so that an import goes on.
        If tablename = "tblPaving" Then
            retval = True
        Else
            retval = False
            Try
                suppresswarnings = False
                ' fieldnames and datatypes come back 1-based and are compacted in place to the
                ' fields the sheet actually has. Writing at count never passes the current i.
                queries.GetInternalDataTypesForTable(tablename, fieldnames, datatypes)
                count = 0
                hasLineID = False
                For i = 1 To UBound(fieldnames)
                    ' LineID is never taken from the sheet. It is generated only when this table
                    ' is the submodule's own data table.
                    If fieldnames(i) = "LineID" Then
                        If SubModule.DataTableName = tablename Then
                            hasLineID = True
                        End If
                    ElseIf data.Columns.Contains(fieldnames(i)) Then
                        count = count + 1
                        fieldnames(count) = fieldnames(i)
                        datatypes(count) = datatypes(i)
                    End If
                Next
                ReDim Preserve fieldnames(count)
                ReDim Preserve datatypes(count)

                ' Each sheet column that matches no table field raises a warning. OK skips that
                ' column and Cancel aborts before any insert.
                For Each col In data.Columns
                    For count = 1 To UBound(fieldnames)
                        If Trim(col.ColumnName) = Trim(fieldnames(count)) Then
                            Exit For
                        End If
                    Next
                    If count > UBound(fieldnames) Then
                        answer = vbOK
                        answer = MsgBox("Warning: Could not find a place for column " & col.ColumnName & " in table " & tablename & ".  Hit Cancel to abort.", MsgBoxStyle.OkCancel)
                        If answer = vbCancel Then
                            Return retval
                        End If
                    End If
                Next

                ' IncrementTableID is called before the inserts with the sheet's row count plus
                ' one, and again afterwards with the number of rows actually inserted plus one.
                If hasLineID Then
                    queries.IncrementTableID(SubModule, data.Rows.Count + 1)
                End If

                count = 0
                For Each row In data.Rows
                    addrow = False
                    ' tblRemarks rows are filtered by the submodule's SubModuleID when that ID is
                    ' non-zero. Every other table, or submodule ID 0, keeps all rows.
                    If Not tablename = "tblRemarks" Or SubModule.SubModuleID = 0 Then
                        addrow = True
                    ElseIf tablename = "tblRemarks" And Not SubModule.SubModuleID = 0 And row("SubModuleID") = SubModule.SubModuleID Then
                        addrow = True
                    End If
                    If addrow Then
                        count = count + 1
                        answer = vbYes
                        ' The running count is passed as the LineID, so the first inserted row
                        ' gets 1. Without a LineID, 0 is passed. invalidfields lists the fields
                        ' whose values did not fit.
                        query = queries.GetFillTableRowFromRowQueryString(row, tablename, fieldnames, datatypes, IIf(hasLineID, count, 0), invalidfields, Nothing)
                        ' Yes keeps warning, No continues and silences later warnings, and Cancel
                        ' stops. After Yes or No, the row is still inserted.
                        If Not suppresswarnings And Not invalidfields = "" Then
                            answer = MsgBox("Warning: Invalid data in table " & tablename & ", row " & count & ", field(s) " & invalidfields & ".  Hit Cancel to abort, Yes to continue, and No to continue with suppressed warnings.", MsgBoxStyle.YesNoCancel)
                            If answer = vbCancel Then
                                Return retval
                            End If
                            If answer = vbNo Then
                                suppresswarnings = True
                            End If
                        End If
                        queries.RunQuery(query, Nothing)
                    End If
                Next

                If hasLineID Then
                    queries.IncrementTableID(SubModule, count + 1)
                End If

                ' The case-insensitive match on tblLandUse triggers SyncDataForLanduseTables once
                ' the rows are loaded.
                If String.Compare(tablename, "tblLandUse", True) = 0 Then
                    queries.SyncDataForLanduseTables()
                End If

                retval = True
            Catch ex As Exception
                MsgBox("Error: " & ex.ToString() & " while parsing row " & count & " in table " & tablename)
                Logger.Log(LoggerType.Error, "Error in FillDBTableFromDataTable.", ex)
            End Try
        End If
        Return retval
    End Function

End Class
