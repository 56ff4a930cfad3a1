' Stands in for System.Data.OleDb with the ACE OLE DB provider (Excel workbooks), which Mono lacks.
' Reads and writes real .xls (BIFF8) workbooks through NPOI. Declared in the program's root namespace,
' where these names take precedence over ExcelFileHandling.vb's Imports System.Data.OleDb; only the
' members that file calls. A sheet is a table: its first row holds the column names.
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel

Namespace CalEEMod

    ''' <summary>
    ''' This stub defines only the Tables schema, while the library's OleDbSchemaGuid declares many
    ''' more.
    ''' </summary>
    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

    ''' <summary>
    ''' This stub carries only Message, while the library's OleDbError also exposes NativeError,
    ''' Source and SQLState.
    ''' </summary>
    Public Class OleDbError
        Friend Sub New(ByVal message As String)
            Me.Message = message
        End Sub
        Public ReadOnly Property Message As String
        Public Overrides Function ToString() As String
            Return Message
        End Function
    End Class

    Public Class OleDbException
        Inherits Exception
        Friend Sub New(ByVal message As String, Optional ByVal inner As Exception = Nothing)
            MyBase.New(message, inner)
            Errors = {New OleDbError(message)}
        End Sub
        Public ReadOnly Property Errors As OleDbError()
    End Class

    Public Class OleDbConnection
        Implements IDisposable

        Private wb As HSSFWorkbook
        Private dirty As Boolean
        Private path As String
        ' Column types given by CREATE TABLE, keyed "sheet|column" (lower case).
        Friend ReadOnly Types As New Dictionary(Of String, String)

        Public Property ConnectionString As String

        ''' <summary>
        ''' The library's Open throws InvalidOperationException when the connection is already open.
        ''' This stub does not throw and loads the workbook again.
        ''' </summary>
        Public Sub Open()
            Dim b As New Common.DbConnectionStringBuilder
            b.ConnectionString = ConnectionString
            path = b("Data Source")
            Dim folder As String = System.IO.Path.GetDirectoryName(System.IO.Path.GetFullPath(path))
            If Not Directory.Exists(folder) Then Throw New OleDbException("'" & path & "' is not a valid path.")
            If File.Exists(path) Then
                Try
                    Using fs As New FileStream(path, FileMode.Open, FileAccess.Read)
                        wb = New HSSFWorkbook(fs)
                    End Using
                Catch ex As Exception
                    Throw New OleDbException("External table is not in the expected format.", ex)
                End Try
            Else
                wb = New HSSFWorkbook
            End If
        End Sub

        ' Writes the workbook when a command changed it.
        Public Sub Close()
            If wb IsNot Nothing AndAlso dirty Then
                Try
                    Using fs As New FileStream(path, FileMode.Create)
                        wb.Write(fs)
                    End Using
                Catch ex As Exception
                    Throw New OleDbException("Cannot write '" & path & "': " & ex.Message, ex)
                End Try
            End If
            wb = Nothing
            dirty = False
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        ' Lists each sheet as "name$" (type TABLE). Restrictions: catalog, schema, name, type.
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions As Object()) As DataTable
            ' This stub ignores the schema argument and returns only TABLE_NAME and TABLE_TYPE.
            ' For the Tables schema, the library also returns catalog, schema, GUID, description
            ' and date columns.
            Dim t As New DataTable("Tables")
            t.Columns.Add("TABLE_NAME")
            t.Columns.Add("TABLE_TYPE")
            For i As Integer = 0 To Workbook.NumberOfSheets - 1
                Dim name As String = Workbook.GetSheetName(i) & "$"
                If (restrictions Is Nothing OrElse restrictions.Length < 3 OrElse restrictions(2) Is Nothing OrElse String.Equals(restrictions(2), name, StringComparison.OrdinalIgnoreCase)) AndAlso
                   (restrictions Is Nothing OrElse restrictions.Length < 4 OrElse restrictions(3) Is Nothing OrElse restrictions(3) = "TABLE") Then
                    t.Rows.Add(name, "TABLE")
                End If
            Next
            Return t
        End Function

        Friend ReadOnly Property Workbook As HSSFWorkbook
            Get
                If wb Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
                Return wb
            End Get
        End Property

        Friend Function Sheet(ByVal name As String) As ISheet
            Dim s As ISheet = Workbook.GetSheet(name)
            If s Is Nothing Then Throw New OleDbException("Could not find the object '" & name & "$'. Make sure the object exists and that you spell its name correctly.")
            Return s
        End Function

        ' CREATE TABLE [name] ([col] type, ...): a new sheet whose first row holds the column names.
        Friend Function CreateTable(ByVal m As Match) As Integer
            Dim name As String = m.Groups(1).Value
            If Workbook.GetSheet(name) IsNot Nothing Then Throw New OleDbException("Table '" & name & "' already exists.")
            Dim row As IRow = Workbook.CreateSheet(name).CreateRow(0)
            Dim c As Integer = 0
            For Each col As Match In Regex.Matches(m.Groups(2).Value, "\[([^\]]*)\]\s*(\w*)")
                row.CreateCell(c).SetCellValue(col.Groups(1).Value)
                Types(LCase(name & "|" & col.Groups(1).Value)) = LCase(col.Groups(2).Value)
                c += 1
            Next
            dirty = True
            Return 0
        End Function

        ' INSERT INTO [name$] ([col], ...) values (v, ...): appends a row. A value is null, a number or
        ' a quoted text, and it is stored as the column's CREATE TABLE type when that is known.
        Friend Function Insert(ByVal m As Match) As Integer
            Dim name As String = m.Groups(1).Value
            Dim sh As ISheet = Sheet(name)
            Dim header As IRow = sh.GetRow(sh.FirstRowNum)
            Dim cols As MatchCollection = Regex.Matches(m.Groups(2).Value, "\[([^\]]*)\]")
            Dim vals As MatchCollection = Regex.Matches(m.Groups(3).Value, "\s*('(?:[^']|'')*'|[^,]*?)\s*(,|$)")
            If vals.Count - 1 <> cols.Count Then Throw New OleDbException("Number of query values and destination fields are not the same.")
            Dim row As IRow = sh.CreateRow(sh.LastRowNum + 1)
            For i As Integer = 0 To cols.Count - 1
                Dim col As String = cols(i).Groups(1).Value, v As String = vals(i).Groups(1).Value
                Dim pos As Integer = -1
                For Each h As ICell In header
                    If String.Equals(h.ToString(), col, StringComparison.OrdinalIgnoreCase) Then pos = h.ColumnIndex
                Next
                If pos < 0 Then Throw New OleDbException("The INSERT INTO statement contains the following unknown field name: '" & col & "'.")
                If LCase(v) = "null" Then Continue For
                Dim quoted As Boolean = v.StartsWith("'")
                If quoted Then v = Replace(Mid(v, 2, Len(v) - 2), "''", "'")
                Dim type As String = ""
                Types.TryGetValue(LCase(name & "|" & col), type)
                Dim cell As ICell = row.CreateCell(pos)
                Try
                    If type Like "*date*" Or type Like "*time*" Then
                        cell.SetCellValue(DateTime.Parse(v, CultureInfo.InvariantCulture))
                        cell.CellStyle = DateStyle(Workbook)
                    ElseIf type Like "*char*" Or type Like "*text*" Or type = "memo" Or (quoted And type = "") Then
                        cell.SetCellValue(v)
                    Else
                        cell.SetCellValue(Double.Parse(v, NumberStyles.Float, CultureInfo.InvariantCulture))
                    End If
                Catch ex As FormatException
                    Throw New OleDbException("Data type mismatch in criteria expression.", ex)
                End Try
            Next
            dirty = True
            Return 1
        End Function

        Private Shared Function DateStyle(ByVal w As HSSFWorkbook) As ICellStyle
            For i As Integer = 0 To w.NumCellStyles - 1
                If w.GetCellStyleAt(i).DataFormat = 14 Then Return w.GetCellStyleAt(i)
            Next
            Dim st As ICellStyle = w.CreateCellStyle()
            st.DataFormat = 14 ' built-in m/d/yy
            Return st
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property Connection As OleDbConnection
        Public Property CommandText As String

        ''' <summary>
        ''' This stub recognises only CREATE TABLE and INSERT INTO, and any other statement, such as
        ''' UPDATE or DROP TABLE, raises a syntax error. The library would pass such statements to
        ''' the provider.
        ''' </summary>
        Public Function ExecuteNonQuery() As Integer
            Dim m As Match = Regex.Match(CommandText, "^\s*CREATE\s+TABLE\s+\[([^\]]+)\]\s*\((.*)\)\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m.Success Then Return Connection.CreateTable(m)
            m = Regex.Match(CommandText, "^\s*INSERT\s+INTO\s+\[([^\]]+?)\$?\]\s*\((.*?)\)\s*values\s*\((.*)\)\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m.Success Then Return Connection.Insert(m)
            Throw New OleDbException("Syntax error in statement: " & CommandText)
        End Function

        ''' <summary>
        ''' The body is empty in this stub, while the library's OleDbCommand releases its resources
        ''' on Dispose.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly sql As String, conn As OleDbConnection

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            sql = selectCommandText
            conn = selectConnection
        End Sub

        ' SELECT * FROM [name$]: the first row gives the column names (Fn when blank). A column whose
        ' values are all numbers is Double, all dates DateTime, all booleans Boolean, otherwise String.
        ' Rows without any value are left out.
        Public Function Fill(ByVal table As DataTable) As Integer
            ' This stub accepts only SELECT * FROM a whole sheet, while the library runs any query
            ' text the provider understands.
            Dim m As Match = Regex.Match(sql, "^\s*SELECT\s+\*\s+FROM\s+\[([^\]]+?)\$?\]\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New OleDbException("Syntax error in statement: " & sql)
            Dim sh As ISheet = conn.Sheet(m.Groups(1).Value)
            Dim header As IRow = sh.GetRow(sh.FirstRowNum)
            If header Is Nothing Then Return 0
            Dim n As Integer = Math.Max(CInt(header.LastCellNum), 0)
            Dim rows As New List(Of Object())
            For r As Integer = sh.FirstRowNum + 1 To sh.LastRowNum
                Dim vals(n - 1) As Object, any As Boolean = False
                For c As Integer = 0 To n - 1
                    vals(c) = CellValue(sh.GetRow(r)?.GetCell(c))
                    any = any Or vals(c) IsNot Nothing
                Next
                If any Then rows.Add(vals)
            Next
            Dim ords(n - 1) As Integer
            For c As Integer = 0 To n - 1
                Dim name As String = If(header.GetCell(c)?.ToString(), "")
                If name = "" Then name = "F" & (c + 1)
                Dim k As Integer = c
                Dim types = rows.Where(Function(v) v(k) IsNot Nothing).Select(Function(v) v(k).GetType()).Distinct().ToList()
                If Not table.Columns.Contains(name) Then table.Columns.Add(name, If(types.Count = 1, types(0), GetType(String)))
                ords(c) = table.Columns(name).Ordinal
            Next
            For Each vals As Object() In rows
                Dim dr As DataRow = table.NewRow()
                For c As Integer = 0 To n - 1
                    If vals(c) IsNot Nothing Then dr(ords(c)) = If(table.Columns(ords(c)).DataType Is GetType(String), Convert.ToString(vals(c), CultureInfo.CurrentCulture), vals(c))
                Next
                table.Rows.Add(dr)
            Next
            Return rows.Count
        End Function

        Private Shared Function CellValue(ByVal c As ICell) As Object
            If c Is Nothing Then Return Nothing
            Dim t As CellType = c.CellType
            If t = CellType.Formula Then t = c.CachedFormulaResultType
            Select Case t
                Case CellType.Numeric
                    If DateUtil.IsCellDateFormatted(c) Then Return DateUtil.GetJavaDate(c.NumericCellValue)
                    Return c.NumericCellValue
                Case CellType.String
                    Return If(c.StringCellValue = "", Nothing, c.StringCellValue)
                Case CellType.Boolean
                    Return c.BooleanCellValue
            End Select
            Return Nothing
        End Function
    End Class

End Namespace
