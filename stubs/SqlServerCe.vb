' Stand-in for SQL Server Compact (System.Data.SqlServerCe), kept in an SQLite database file through
' Mono's Mono.Data.Sqlite. Each command's final text is translated from T-SQL to SQLite before it runs.
' Connection string: only "Data Source" is used (|DataDirectory| resolved, backslashes become "/" on Unix); every other keyword
' (Password, Persist Security Info, Max Database Size, ...) is ignored, so the file is not encrypted.
' Conventions (the installed database follows them):
' - datetime values are stored as TEXT 'yyyy-MM-dd HH:mm:ss', bit as INTEGER 0/1, numbers as numbers.
'   Values written by INSERT/UPDATE/ResultSet to a bit or datetime column are converted as SQL Server
'   Compact converts them ('True' -> 1, '' -> 1900-01-01, a number n -> 1900-01-01 + n days).
'   Every other quoted literal that reads as a date ('yyyy/M/d', 'M/d/yyyy [h:mm:ss tt]', 'yyyy-MM-dd ...')
'   is rewritten as 'yyyy-MM-dd HH:mm:ss', except a whole value written to a column that is not datetime.
' - CREATE TABLE keeps the declared types as written; each nvarchar/nchar/ntext/varchar/char/text column
'   gets " COLLATE NOCASE" appended to its definition. Every ORDER BY and GROUP BY term gets COLLATE NOCASE.
'   NOCASE itself is replaced on the stand-in's connections so that text also compares without trailing blanks;
'   the connections build no automatic indexes, which would miss such text in joins.
' - CREATE INDEX X ON T (...) makes the index "T__X"; INFORMATION_SCHEMA.INDEXES reports X for table T
'   and PK_T for the primary key (indexes of UNIQUE constraints keep SQLite's names).
' Errors from SQLite and from the conversions above surface as SqlCeException with their message.
' Not rebuilt: nvarchar(n) lengths are not enforced, and division by zero gives NULL (SQLite) instead of an error.
' T-SQL translated: + (tsql_add: concatenates two strings, adds otherwise), TOP n (LIMIT n),
' datediff/dateadd/datepart (units year, month, day, hour, minute, second), len, replicate, substring,
' log (natural log), CONVERT(char type, x, 101|111), CAST to datetime/bit/decimal(p,s)/char types/int/float,
' INFORMATION_SCHEMA.TABLES/COLUMNS/INDEXES, numbers glued to a keyword ("=0order").
' Fill types columns as SQL Server Compact does: by declared type, else by the CAST/function of the select
' item, else by the values (integers Int32, numbers Double, 'yyyy-MM-dd HH:mm:ss' text DateTime).
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    ''' <summary>
    ''' Only None and Updatable are defined here; the library also has Scrollable, Sensitive and
    ''' Insensitive.
    ''' </summary>
    Public Enum ResultSetOptions
        None = 0
        Updatable = 1
    End Enum

    Public Class SqlCeException
        Inherits DbException
        ''' <summary>
        ''' Holds only a message and an inner exception; SQL Server Compact's SqlCeException also
        ''' carries an Errors collection and a NativeError number, which cannot be read from this
        ''' one.
        ''' </summary>
        Public Sub New(message As String, Optional inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class SqlCeEngine
        Implements IDisposable
        Public Property LocalConnectionString As String

        Public Sub CreateDatabase()
            Dim f = SqlCeConnection.FileOf(LocalConnectionString)
            If IO.File.Exists(f) Then Throw New SqlCeException("The database file already exists. " & f)
            SqliteConnection.CreateFile(f)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class SqlCeConnection
        Inherits DbConnection
        Private cs As String = ""
        Friend Inner As SqliteConnection
        Private ReadOnly schema As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
        Private Shared registered As Boolean

        Friend Shared Function FileOf(connectionString As String) As String
            Dim b As New DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Dim f As Object = Nothing
            If Not b.TryGetValue("Data Source", f) Then b.TryGetValue("DataSource", f)
            f = CStr(f)
            ' |DataDirectory| is the application domain's DataDirectory, else the program's folder.
            f = f.Replace("|DataDirectory|", If(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), AppDomain.CurrentDomain.BaseDirectory))
            If IO.Path.DirectorySeparatorChar = "/"c Then f = f.Replace("\"c, "/"c)
            Return f
        End Function

        Public Overrides Property ConnectionString As String
            Get
                Return cs
            End Get
            Set(value As String)
                cs = value
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return FileOf(cs)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' A fixed "4.0" here; SQL Server Compact reports the full build number of the
                ' engine that opened the file.
                Return "4.0"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, Inner.State)
            End Get
        End Property

        Public Overrides Sub Open()
            If Not registered Then
                For Each t In GetType(SqlCeConnection).Assembly.GetTypes()
                    If t.IsSubclassOf(GetType(SqliteFunction)) Then SqliteFunction.RegisterFunction(t)
                Next
                registered = True
            End If
            Dim b As New DbConnectionStringBuilder
            b("Data Source") = FileOf(cs)
            b("FailIfMissing") = "True"
            Inner = New SqliteConnection(b.ConnectionString)
            Try
                Inner.Open()
            Catch ex As SqliteException
                Throw New SqlCeException(ex.Message, ex)
            End Try
            ' The automatic indexes SQLite builds for a join miss rows whose text differs from the
            ' looked-up value by trailing blanks only, so joins go without them.
            Using c As New SqliteCommand("PRAGMA automatic_index = OFF", Inner)
                c.ExecuteNonQuery()
            End Using
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
            Inner = Nothing
            schema.Clear()
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' The isolationLevel argument is ignored and the SQLite transaction keeps its own level,
        ''' whereas SQL Server Compact applies ReadCommitted, RepeatableRead or Serializable as
        ''' asked.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New SqlCeTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand With {.Connection = Me}
        End Function

        ' Declared column types of a table (name -> type), read once per table.
        Friend Function Columns(table As String) As Dictionary(Of String, String)
            Dim d As Dictionary(Of String, String) = Nothing
            If schema.TryGetValue(table, d) Then Return d
            d = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using c As New SqliteCommand("select name, type from pragma_table_info(@t)", Inner)
                c.Parameters.Add(New SqliteParameter("@t", table))
                Using r = c.ExecuteReader()
                    While r.Read()
                        d(r.GetString(0)) = r.GetString(1)
                    End While
                End Using
            End Using
            If d.Count > 0 Then schema(table) = d
            Return d
        End Function

        Friend Sub SchemaChanged()
            schema.Clear()
        End Sub
    End Class

    ''' <summary>
    ''' Dispose is not overridden, so disposing a transaction that was neither committed nor rolled
    ''' back leaves it open on the SQLite connection; SQL Server Compact rolls such a transaction
    ''' back.
    ''' </summary>
    Public Class SqlCeTransaction
        Inherits DbTransaction
        Private ReadOnly con As SqlCeConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(c As SqlCeConnection, t As SqliteTransaction)
            con = c
            Inner = t
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return con
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter
        ''' <summary>
        ''' SqlDbType, DbType, Size, Precision and Scale are independent of each other here and are
        ''' never read when a command runs, because Make binds only the name and value; in SQL
        ''' Server Compact setting SqlDbType also sets DbType, and the value is sent as the declared
        ''' type.
        ''' </summary>
        Public Property SqlDbType As SqlDbType = SqlDbType.NVarChar
        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object
        Public Overrides Property Size As Integer
        Public Overrides Property Precision As Byte
        Public Overrides Property Scale As Byte

        Public Sub New()
        End Sub

        Public Sub New(parameterName As String, value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                       isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String,
                       sourceVersion As DataRowVersion, value As Object)
            Me.ParameterName = parameterName
            SqlDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        ''' <summary>
        ''' Always resets to String; the library's ResetDbType goes back to the type inferred from
        ''' Value.
        ''' </summary>
        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection
        Private ReadOnly items As New List(Of SqlCeParameter)

        Public Overloads Function Add(p As SqlCeParameter) As SqlCeParameter
            items.Add(p)
            Return p
        End Function

        Public Overloads Function Add(name As String, value As Object) As SqlCeParameter
            Return Add(New SqlCeParameter(name, value))
        End Function

        Public Overrides Function Add(value As Object) As Integer
            items.Add(value)
            Return items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each v In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return items.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return items(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return items.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            items.Insert(index, value)
        End Sub

        Public Overrides Sub Remove(value As Object)
            items.Remove(value)
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            items(index) = value
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            items(IndexOf(parameterName)) = value
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return items
            End Get
        End Property
    End Class

    Public Class SqlCeCommand
        Inherits DbCommand
        Private ReadOnly pars As New SqlCeParameterCollection

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Public Shadows Property Connection As SqlCeConnection
        Public Shadows Property Transaction As SqlCeTransaction

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(value As DbConnection)
                Connection = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Transaction
            End Get
            Set(value As DbTransaction)
                Transaction = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return pars
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return pars
            End Get
        End Property

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter
        End Function

        ' The SQLite command for this command's translated text; hints gets the Fill type of each select item.
        Private Function Make(ByRef hints As Type()) As SqliteCommand
            Dim sql = If(CommandType = CommandType.TableDirect, "select * from [" & CommandText & "]", CommandText)
            Dim c As New SqliteCommand(Tsql.Translate(sql, Connection, hints), Connection.Inner)
            If Transaction IsNot Nothing Then c.Transaction = Transaction.Inner
            For Each p As SqlCeParameter In pars
                Dim v = p.Value
                ' Dates are bound as 'yyyy-MM-dd HH:mm:ss', so their fractional seconds are
                ' dropped; SQL Server Compact's datetime keeps them to about 3 ms.
                If TypeOf v Is Date Then v = Tsql.Iso(v)
                If TypeOf v Is Boolean Then v = If(v, 1, 0)
                c.Parameters.Add(New SqliteParameter(p.ParameterName, If(v, DBNull.Value)))
            Next
            Return c
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Try
                Using c = Make(Nothing)
                    Return c.ExecuteNonQuery()
                End Using
            Catch ex As Exception When TypeOf ex IsNot SqlCeException
                Throw New SqlCeException(ex.Message, ex)
            End Try
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using r = ExecuteReader()
                Return If(r.Read() AndAlso r.FieldCount > 0, r.GetValue(0), Nothing)
            End Using
        End Function

        ''' <summary>
        ''' The behavior argument is ignored, so CommandBehavior.CloseConnection does not close the
        ''' connection when the reader closes, unlike SQL Server Compact; the SQLite reader is
        ''' already closed on return, with every row read into the result.
        ''' </summary>
        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Dim hints As Type() = Nothing
            Try
                Using c = Make(hints), r = c.ExecuteReader()
                    Return New SqlCeDataReader(r, hints)
                End Using
            Catch ex As Exception When TypeOf ex IsNot SqlCeException
                Throw New SqlCeException(ex.Message, ex)
            End Try
        End Function

        ''' <summary>
        ''' options is not read: the result set offers only CreateRecord and Insert, whereas the
        ''' library's SqlCeResultSet is also a reader that can scroll, update and delete rows.
        ''' </summary>
        Public Function ExecuteResultSet(options As ResultSetOptions) As SqlCeResultSet
            Return New SqlCeResultSet(Me)
        End Function
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return MyBase.SelectCommand
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return MyBase.InsertCommand
            End Get
            Set(value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return MyBase.UpdateCommand
            End Get
            Set(value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return MyBase.DeleteCommand
            End Get
            Set(value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ' The rows of one result, read at once so that each column's type can be chosen from all its values.
    Friend Class SqlCeDataReader
        Inherits DbDataReader
        Private ReadOnly names As String(), types As Type(), rows As New List(Of Object()), affected As Integer
        Private pos As Integer = -1

        Friend Sub New(r As SqliteDataReader, hints As Type())
            Dim n = r.FieldCount
            ReDim names(n - 1), types(n - 1)
            Dim decl(n - 1) As Boolean
            For i = 0 To n - 1
                names(i) = r.GetName(i)
                decl(i) = r.GetDataTypeName(i) <> ""
                If decl(i) Then types(i) = r.GetFieldType(i)
            Next
            While r.Read()
                Dim v(n - 1) As Object
                For i = 0 To n - 1
                    v(i) = If(r.IsDBNull(i), DBNull.Value, r.GetValue(i))
                Next
                rows.Add(v)
            End While
            affected = r.RecordsAffected
            For i = 0 To n - 1
                If decl(i) Then Continue For
                If hints IsNot Nothing AndAlso i < hints.Length AndAlso hints(i) IsNot Nothing Then
                    types(i) = hints(i)
                Else
                    types(i) = Infer(i)
                End If
                For Each v In rows
                    If v(i) IsNot DBNull.Value AndAlso v(i).GetType() IsNot types(i) Then v(i) = Tsql.ConvertTo(v(i), types(i))
                Next
            Next
        End Sub

        ' A column without a declared type: Int32 (Int64 if too large), Double, DateTime or String.
        Private Function Infer(i As Integer) As Type
            Dim t As Type = Nothing
            For Each v In rows
                Dim x = v(i)
                If x Is DBNull.Value Then Continue For
                If TypeOf x Is String Then
                    If t Is GetType(Date) OrElse t Is Nothing Then t = If(Tsql.IsIso(x), GetType(Date), GetType(String)) Else t = GetType(String)
                ElseIf TypeOf x Is Double OrElse TypeOf x Is Single OrElse TypeOf x Is Decimal Then
                    t = If(t Is GetType(String) OrElse t Is GetType(Date), GetType(String), GetType(Double))
                ElseIf TypeOf x Is Long OrElse TypeOf x Is Integer Then
                    Dim lt = If(CLng(x) > Integer.MaxValue OrElse CLng(x) < Integer.MinValue, GetType(Long), GetType(Integer))
                    If t Is Nothing OrElse (t Is GetType(Integer) AndAlso lt Is GetType(Long)) Then t = lt
                    If t Is GetType(Date) Then t = GetType(String)
                Else
                    t = x.GetType()
                End If
            Next
            Return If(t, GetType(String))
        End Function

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return names.Length
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return rows.Count > 0
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                ' Always False, even after Close; the library's reader reports True once it is
                ' closed.
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return affected
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            pos += 1
            Return pos < rows.Count
        End Function

        Public Overrides Function NextResult() As Boolean
            Return False
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return names(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            ' A name that is not found gives -1 here, and Item(name) then fails while indexing the
            ' row array; the library's GetOrdinal throws IndexOutOfRangeException itself.
            Return Array.FindIndex(names, Function(x) String.Equals(x, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return types(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            ' The .NET type name (Int32, String, DateTime) is given here; SQL Server Compact gives
            ' the SQL type name of the column, such as nvarchar or int.
            Return types(ordinal).Name
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return rows(pos)(ordinal)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n = Math.Min(values.Length, names.Length)
            Array.Copy(rows(pos), values, n)
            Return n
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return GetValue(ordinal) Is DBNull.Value
        End Function

        ''' <summary>
        ''' This getter and the other typed getters convert with Convert.To…, so GetInt32 on a
        ''' Double or GetString on a number succeeds; the library's reader throws
        ''' InvalidCastException when the column's type is not the one asked for.
        ''' </summary>
        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            ' Not supported here, while the library's reader copies byte ranges into the buffer
            ' (and character ranges, with GetChars).
            Throw New NotSupportedException()
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Throw New NotSupportedException()
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return Convert.ToDateTime(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return CType(GetValue(ordinal), Guid)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function
    End Class

    Public Class SqlCeUpdatableRecord
        Friend ReadOnly Names As String(), Values As Object()

        Friend Sub New(names As String())
            Me.Names = names
            ReDim Values(names.Length - 1)
        End Sub

        Public Function GetOrdinal(name As String) As Integer
            Dim i = Array.FindIndex(Names, Function(x) String.Equals(x, name, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New IndexOutOfRangeException(name)
            Return i
        End Function

        Public Sub SetString(ordinal As Integer, value As String)
            Values(ordinal) = value
        End Sub
    End Class

    ' An updatable result set over a table (CommandType.TableDirect); Insert adds a record's values as a row.
    Public Class SqlCeResultSet
        Implements IDisposable
        Private ReadOnly cmd As SqlCeCommand

        Friend Sub New(command As SqlCeCommand)
            cmd = command
        End Sub

        Public Function CreateRecord() As SqlCeUpdatableRecord
            Return New SqlCeUpdatableRecord(cmd.Connection.Columns(cmd.CommandText).Keys.ToArray())
        End Function

        Public Sub Insert(record As SqlCeUpdatableRecord)
            Dim cols As New List(Of String), vals As New List(Of String)
            Using c As New SqlCeCommand With {.Connection = cmd.Connection, .Transaction = cmd.Transaction}
                For i = 0 To record.Names.Length - 1
                    If record.Values(i) Is Nothing Then Continue For
                    cols.Add("[" & record.Names(i) & "]")
                    vals.Add("@v" & i)
                    c.Parameters.Add("@v" & i, record.Values(i))
                Next
                c.CommandText = "insert into [" & cmd.CommandText & "] (" & String.Join(",", cols) & ") values (" & String.Join(",", vals) & ")"
                c.ExecuteNonQuery()
            End Using
        End Sub

        ' Each insert runs its own command, so no cursor stays open to release.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ' One token, or a "(" group / CASE block holding the tokens inside it.
    Friend Class Nd
        Public T As String
        Public K As List(Of Nd)
        Public Raw As Boolean ' a literal written as it is (to a column that is not datetime)

        Sub New(t As String, Optional k As List(Of Nd) = Nothing)
            Me.T = t
            Me.K = k
        End Sub

        Function W() As String
            Return If(K Is Nothing, T.ToLowerInvariant(), "")
        End Function

        Public Overrides Function ToString() As String
            If K Is Nothing Then Return T
            Return If(T = "(", "(" & Tsql.Render(K) & ")", "case " & Tsql.Render(K) & " end")
        End Function
    End Class

    ' T-SQL to SQLite translation, and the SQLite functions it calls.
    Friend Class Tsql
        Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture, US As New CultureInfo("en-US")
        Private Shared ReadOnly Keywords As New HashSet(Of String)(("select from where and or not as on join left right inner outer full cross " &
            "group by order having when then else is in like between distinct union all insert into values update set delete " &
            "asc desc top limit exists create table drop index constraint default primary key unique collate escape").Split(" "c))
        Private Shared ReadOnly DateLit As New Regex("^'(\d{4}[/-]\d{1,2}[/-]\d{1,2}|\d{1,2}/\d{1,2}/\d{4})( \d{1,2}:\d{2}(:\d{2}(\.\d+)?)?( ?[AP]M)?)?'$", RegexOptions.IgnoreCase)
        Private Shared ReadOnly IsoFormats As String() = {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyyMMdd"}
        Private Shared ReadOnly Schema As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"tables", "select name collate nocase as TABLE_NAME, 'TABLE' as TABLE_TYPE from sqlite_master where type='table' and name not like 'sqlite%'"},
            {"columns", "select m.name collate nocase as TABLE_NAME, p.name collate nocase as COLUMN_NAME, p.cid+1 as ORDINAL_POSITION, " &
                "lower(trim(case when instr(p.type,'(')>0 then substr(p.type,1,instr(p.type,'(')-1) else p.type end)) collate nocase as DATA_TYPE, " &
                "case when lower(p.type) like '%char%(%' then cast(substr(p.type,instr(p.type,'(')+1) as integer) when lower(p.type)='ntext' then 536870911 end as CHARACTER_MAXIMUM_LENGTH, " &
                "case when p.""notnull"" then 'NO' else 'YES' end as IS_NULLABLE, p.dflt_value as COLUMN_DEFAULT " &
                "from sqlite_master m join pragma_table_info(m.name) p where m.type='table' and m.name not like 'sqlite%'"},
            {"indexes", "select m.name collate nocase as TABLE_NAME, (case when l.origin='pk' then 'PK_'||m.name when substr(l.name,1,length(m.name)+2)=m.name||'__' " &
                "then substr(l.name,length(m.name)+3) else l.name end) collate nocase as INDEX_NAME, l.origin='pk' as PRIMARY_KEY, l.""unique"" as [UNIQUE], " &
                "i.name collate nocase as COLUMN_NAME, i.seqno+1 as ORDINAL_POSITION " &
                "from sqlite_master m join pragma_index_list(m.name) l join pragma_index_info(l.name) i where m.type='table'"}}

        ' Translates the T-SQL of one command (statements split at ";"); hints gets the Fill types of the first SELECT's items.
        Friend Shared Function Translate(sql As String, con As SqlCeConnection, ByRef hints As Type()) As String
            Dim i = 0
            Dim all = Build(Lex(sql), i, "")
            Dim outp As New List(Of String), st As New List(Of Nd)
            all.Add(New Nd(";"))
            For Each n In all
                If n.T <> ";" OrElse n.K IsNot Nothing Then
                    st.Add(n)
                ElseIf st.Count > 0 Then
                    outp.Add(Render(Statement(st, con, hints)))
                    st = New List(Of Nd)
                End If
            Next
            ' Every statement of the text is translated, and all of them are sent together; SQL
            ' Server Compact runs only one statement per command and rejects a batch.
            Return String.Join(";" & vbLf, outp) & ";"
        End Function

        Private Shared Function Lex(s As String) As List(Of String)
            Dim r As New List(Of String), i = 0, n = s.Length
            While i < n
                Dim c = s(i), j = i + 1
                If Char.IsWhiteSpace(c) Then
                    i = j
                    Continue While
                End If
                If c = "'"c OrElse c = "["c OrElse c = """"c Then
                    Dim q = If(c = "["c, "]"c, c)
                    Do
                        j = s.IndexOf(q, j)
                        If j < 0 Then j = n : Exit Do
                        j += 1
                        If j < n AndAlso s(j) = q Then j += 1 Else Exit Do
                    Loop
                    Dim t = s.Substring(i, j - i)
                    If c = "["c AndAlso t.Contains("]]") Then t = """" & t.Substring(1, t.Length - 2).Replace("]]", "]").Replace("""", """""") & """"
                    r.Add(t)
                    i = j
                    Continue While
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso j < n AndAlso Char.IsDigit(s(j))) Then
                    While j < n AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c)
                        j += 1
                    End While
                    If j < n AndAlso Char.ToLowerInvariant(s(j)) = "e"c Then
                        Dim k = j + 1
                        If k < n AndAlso (s(k) = "+"c OrElse s(k) = "-"c) Then k += 1
                        If k < n AndAlso Char.IsDigit(s(k)) Then
                            j = k
                            While j < n AndAlso Char.IsDigit(s(j))
                                j += 1
                            End While
                        End If
                    End If
                ElseIf Char.IsLetter(c) OrElse "_@#".IndexOf(c) >= 0 Then
                    While j < n AndAlso (Char.IsLetterOrDigit(s(j)) OrElse "_@#$".IndexOf(s(j)) >= 0)
                        j += 1
                    End While
                ElseIf j < n AndAlso "<>!|".IndexOf(c) >= 0 AndAlso "=<>|".IndexOf(s(j)) >= 0 Then
                    j += 1
                End If
                r.Add(s.Substring(i, j - i))
                i = j
            End While
            Return r
        End Function

        Private Shared Function Build(tk As List(Of String), ByRef i As Integer, closer As String) As List(Of Nd)
            Dim r As New List(Of Nd)
            While i < tk.Count
                Dim t = tk(i)
                i += 1
                If t = "(" Then
                    r.Add(New Nd("(", Build(tk, i, ")")))
                ElseIf t.ToLowerInvariant() = "case" Then
                    r.Add(New Nd("case", Build(tk, i, "end")))
                ElseIf t.ToLowerInvariant() = closer Then
                    Return r
                Else
                    r.Add(New Nd(t))
                End If
            End While
            Return r
        End Function

        Friend Shared Function Render(a As List(Of Nd)) As String
            Dim sb As New Text.StringBuilder
            For i = 0 To a.Count - 1
                If i > 0 AndAlso a(i).T <> "." AndAlso a(i - 1).T <> "." AndAlso a(i).T <> "," Then sb.Append(" "c)
                sb.Append(a(i).ToString())
            Next
            Return sb.ToString()
        End Function

        Private Shared Function Parse(sql As String) As List(Of Nd)
            Return Build(Lex(sql), 0, "")
        End Function

        ' Splits a list at its commas.
        Private Shared Function Split(a As List(Of Nd)) As List(Of List(Of Nd))
            Dim r As New List(Of List(Of Nd)) From {New List(Of Nd)}
            For Each n In a
                If n.T = "," AndAlso n.K Is Nothing Then r.Add(New List(Of Nd)) Else r.Last.Add(n)
            Next
            Return r
        End Function

        Private Shared Function Join(parts As List(Of List(Of Nd))) As List(Of Nd)
            Dim r As New List(Of Nd)
            For Each p In parts
                If r.Count > 0 Then r.Add(New Nd(","))
                r.AddRange(p)
            Next
            Return r
        End Function

        Private Shared Function Fn(name As String, args As List(Of Nd)) As List(Of Nd)
            Return New List(Of Nd) From {New Nd(name), New Nd("(", args)}
        End Function

        Private Shared Function Name(n As Nd) As String
            Return n.T.Trim("["c, "]"c, """"c)
        End Function

        Private Shared Function Statement(a As List(Of Nd), con As SqlCeConnection, ByRef hints As Type()) As List(Of Nd)
            Dim w0 = a(0).W()
            If w0 = "create" OrElse w0 = "drop" OrElse w0 = "alter" Then con.SchemaChanged()
            If w0 = "create" AndAlso a.Count > 3 AndAlso a(1).W() = "table" AndAlso a(3).K IsNot Nothing Then
                Dim defs = Split(a(3).K)
                For Each d In defs
                    If d.Count > 1 AndAlso Not Keywords.Contains(d(0).W()) AndAlso
                        Regex.IsMatch(d(1).W(), "^(n?varchar|n?char|n?text)$") Then d.AddRange({New Nd("COLLATE"), New Nd("NOCASE")})
                Next
                a(3).K = Join(defs)
            End If
            Dim ix = a.FindIndex(Function(n) n.W() = "index")
            If w0 = "create" AndAlso ix > 0 AndAlso ix + 3 < a.Count AndAlso a(ix + 2).W() = "on" Then
                a(ix + 1) = New Nd("[" & Name(a(ix + 3)) & "__" & Name(a(ix + 1)) & "]")
            End If
            If w0 = "insert" OrElse w0 = "update" Then Coerce(a, con)
            a = Level(a)
            If w0 = "select" AndAlso hints Is Nothing Then hints = SelectTypes(a)
            Return a
        End Function

        ' Wraps values written to bit, datetime and number columns in tsql_bit / tsql_date / tsql_num.
        Private Shared Sub Coerce(a As List(Of Nd), con As SqlCeConnection)
            Dim ti = If(a(0).W() = "update", 1, If(a.Count > 1 AndAlso a(1).W() = "into", 2, 1))
            If ti >= a.Count Then Return
            Dim cols = con.Columns(Name(a(ti)))
            If cols.Count = 0 Then Return
            Dim wrap = Function(col As String, v As List(Of Nd)) As List(Of Nd)
                           Dim t As String = Nothing
                           If v.Count = 0 OrElse Not cols.TryGetValue(col, t) Then Return v
                           t = t.ToLowerInvariant()
                           Dim f = If(t.StartsWith("bit"), "tsql_bit", If(t.Contains("date") OrElse t.Contains("time"), "tsql_date", If({"int", "float", "real", "decimal", "numeric", "money"}.Any(Function(n) t.StartsWith(n)), "tsql_num", "")))
                           If f = "" AndAlso v.Count = 1 Then v(0).Raw = True
                           If f = "" Then Return v
                           Dim al = v.FindIndex(Function(x) x.W() = "as")
                           If al < 0 Then Return Fn(f, v)
                           Dim r = Fn(f, v.GetRange(0, al))
                           r.AddRange(v.GetRange(al, v.Count - al))
                           Return r
                       End Function
            If a(0).W() = "update" Then
                Dim s = a.FindIndex(Function(n) n.W() = "set"), e = a.FindIndex(Function(n) n.W() = "where")
                If s < 0 Then Return
                If e < 0 Then e = a.Count
                Dim sets = Split(a.GetRange(s + 1, e - s - 1))
                For Each p In sets
                    If p.Count > 2 AndAlso p(1).T = "=" Then
                        Dim v = wrap(Name(p(0)), p.GetRange(2, p.Count - 2))
                        p.RemoveRange(2, p.Count - 2)
                        p.AddRange(v)
                    End If
                Next
                a.RemoveRange(s + 1, e - s - 1)
                a.InsertRange(s + 1, Join(sets))
                Return
            End If
            Dim names As List(Of String), k = ti + 1
            If k < a.Count AndAlso a(k).T = "(" AndAlso a(k).K IsNot Nothing Then
                names = Split(a(k).K).Select(Function(p) If(p.Count = 1, Name(p(0)), "")).ToList()
                k += 1
            Else
                names = cols.Keys.ToList()
            End If
            If k >= a.Count Then Return
            Dim fix = Function(vals As List(Of Nd)) As List(Of Nd)
                          Dim parts = Split(vals)
                          For j = 0 To Math.Min(parts.Count, names.Count) - 1
                              parts(j) = wrap(names(j), parts(j))
                          Next
                          Return Join(parts)
                      End Function
            If a(k).W() = "values" Then
                For j = k + 1 To a.Count - 1
                    If a(j).K IsNot Nothing Then a(j).K = fix(a(j).K)
                Next
            ElseIf a(k).W() = "select" Then
                Dim s = k + 1
                If s < a.Count AndAlso a(s).W() = "distinct" Then s += 1
                If s < a.Count AndAlso a(s).W() = "top" Then s += 2
                Dim e = a.FindIndex(s, Function(n) n.W() = "from")
                If e < 0 Then e = a.Count
                Dim items = a.GetRange(s, e - s)
                If items.Exists(Function(n) n.T = "*") Then Return
                a.RemoveRange(s, e - s)
                a.InsertRange(s, fix(items))
            End If
        End Sub

        ' Fill types of the select items that SQLite gives no declared type, from their outer function.
        Private Shared Function SelectTypes(a As List(Of Nd)) As Type()
            Dim e = a.FindIndex(Function(n) n.W() = "from")
            Dim items = Split(a.GetRange(1, If(e < 0, a.Count, e) - 1))
            If items.Exists(Function(it) it.Count > 0 AndAlso it.Last.T = "*") Then Return Nothing
            Dim r(items.Count - 1) As Type
            For i = 0 To items.Count - 1
                Dim it = items(i)
                If it.Count > 0 AndAlso (it(0).W() = "distinct" OrElse it(0).W() = "all") Then it.RemoveAt(0)
                If it.Count < 2 OrElse it(1).K Is Nothing OrElse it(1).T <> "(" OrElse (it.Count > 2 AndAlso it(2).W() <> "as" AndAlso it.Count <> 3) Then Continue For
                Select Case it(0).W()
                    Case "tsql_date", "tsql_dateadd" : r(i) = GetType(Date)
                    Case "tsql_bit" : r(i) = GetType(Boolean)
                    Case "tsql_str", "tsql_convert", "tsql_substring", "tsql_replicate" : r(i) = GetType(String)
                    Case "tsql_datediff", "tsql_datepart", "length", "count" : r(i) = GetType(Integer)
                    Case "round" : r(i) = GetType(Decimal)
                    Case "cast"
                        Dim t = it(1).K.Last.W()
                        r(i) = If(t = "integer", GetType(Integer), If(t = "real", GetType(Double), Nothing))
                End Select
            Next
            Return r
        End Function

        ' Translates the expressions of one list and, recursively, of the groups in it.
        Private Shared Function Level(a As List(Of Nd)) As List(Of Nd)
            Dim r As New List(Of Nd)
            Dim i = 0
            While i < a.Count
                Dim n = a(i)
                If n.W() = "information_schema" AndAlso i + 2 < a.Count AndAlso a(i + 1).T = "." AndAlso Schema.ContainsKey(Name(a(i + 2))) Then
                    r.Add(New Nd("(", Parse(Schema(Name(a(i + 2))))))
                    i += 3
                    Continue While
                End If
                If n.T = "(" AndAlso n.K IsNot Nothing Then
                    If r.Count > 0 AndAlso r.Last.K Is Nothing AndAlso Char.IsLetter(r.Last.T(0)) AndAlso Not Keywords.Contains(r.Last.W()) Then Func(r.Last, n)
                    n.K = Level(n.K)
                ElseIf n.K IsNot Nothing Then
                    n.K = Level(n.K)
                ElseIf Not n.Raw AndAlso DateLit.IsMatch(n.T) Then
                    n = New Nd("'" & Iso(Date.Parse(n.T.Trim("'"c), US)) & "'")
                End If
                r.Add(n)
                i += 1
            End While
            ' ORDER BY and GROUP BY compare text without case.
            i = 0
            While i < r.Count - 1
                i += 1
                If (r(i - 1).W() = "order" OrElse r(i - 1).W() = "group") AndAlso r(i).W() = "by" Then
                    Dim s = i + 1, e = s
                    While e < r.Count AndAlso Not {"having", "limit", "union", "order", "except", "intersect"}.Contains(r(e).W())
                        e += 1
                    End While
                    Dim terms = Split(r.GetRange(s, e - s))
                    For Each t In terms
                        If t.Count = 0 Then Continue For
                        Dim at = If(t.Last.W() = "asc" OrElse t.Last.W() = "desc", t.Count - 1, t.Count)
                        t.InsertRange(at, {New Nd("COLLATE"), New Nd("NOCASE")})
                    Next
                    r.RemoveRange(s, e - s)
                    r.InsertRange(s, Join(terms))
                End If
            End While
            ' SELECT [DISTINCT] TOP n / TOP (n)  ->  ... LIMIT n
            Dim tp = r.FindIndex(Function(x) x.W() = "top")
            If tp > 0 AndAlso tp + 1 < r.Count AndAlso (r(tp - 1).W() = "select" OrElse r(tp - 1).W() = "distinct") Then
                Dim lim = r(tp + 1)
                r.RemoveRange(tp, 2)
                r.Add(New Nd("LIMIT"))
                r.Add(lim)
            End If
            Plus(r)
            Return r
        End Function

        ' Rewrites a function call (name token and its group) into what SQLite runs.
        Private Shared Sub Func(nm As Nd, g As Nd)
            Dim args = Split(g.K)
            Select Case nm.W()
                Case "datediff", "dateadd", "datepart"
                    nm.T = "tsql_" & nm.W()
                    If args(0).Count = 1 AndAlso Char.IsLetter(args(0)(0).T(0)) Then args(0)(0) = New Nd("'" & args(0)(0).T & "'")
                    g.K = Join(args)
                Case "replicate", "substring"
                    nm.T = "tsql_" & nm.W()
                Case "len"
                    nm.T = "length"
                    g.K = Fn("rtrim", g.K)
                Case "log"
                    If args.Count = 1 Then nm.T = "ln"
                Case "convert"
                    If args.Count < 2 Then Return
                    If Regex.IsMatch(args(0)(0).W(), "char|text") Then
                        nm.T = "tsql_convert"
                        Dim len = If(args(0).Count > 1 AndAlso args(0)(1).K IsNot Nothing, args(0)(1).K, New List(Of Nd) From {New Nd("null")})
                        g.K = Join(New List(Of List(Of Nd)) From {args(1), If(args.Count > 2, args(2), New List(Of Nd) From {New Nd("0")}), len})
                    Else
                        nm.T = "cast"
                        g.K = New List(Of Nd)(args(1))
                        g.K.Add(New Nd("as"))
                        g.K.AddRange(args(0))
                        Func(nm, g)
                    End If
                Case "cast"
                    Dim a = g.K.FindLastIndex(Function(x) x.W() = "as")
                    If a < 1 OrElse a + 1 >= g.K.Count Then Return
                    Dim ex = g.K.GetRange(0, a), ty = g.K(a + 1).W().Trim("["c, "]"c)
                    Dim sz = If(a + 2 < g.K.Count AndAlso g.K(a + 2).K IsNot Nothing, Split(g.K(a + 2).K), Nothing)
                    If Regex.IsMatch(ty, "char|text") Then
                        nm.T = "tsql_str"
                        If ex.Count = 2 AndAlso ex(0).W() = "cast" AndAlso ex(1).K IsNot Nothing Then
                            Func(ex(0), ex(1))
                            If ex(0).T = "round" Then
                                ex = ex(1).K
                                nm.T = "tsql_str"
                            End If
                        End If
                        g.K = ex
                    ElseIf ty.Contains("date") Then
                        nm.T = "tsql_date"
                        g.K = ex
                    ElseIf ty = "bit" Then
                        nm.T = "tsql_bit"
                        g.K = ex
                    ElseIf ty = "decimal" OrElse ty = "numeric" Then
                        nm.T = "round"
                        ex.Add(New Nd(","))
                        ex.AddRange(If(sz IsNot Nothing AndAlso sz.Count > 1, sz(1), New List(Of Nd) From {New Nd("0")}))
                        g.K = ex
                    ElseIf ty.Contains("int") Then
                        g.K(a + 1) = New Nd("integer")
                    ElseIf ty = "float" OrElse ty = "real" Then
                        g.K(a + 1) = New Nd("real")
                    End If
            End Select
        End Sub

        ' Rewrites each binary + into tsql_add(left, right); + and - are left-associative, * / % bind tighter.
        Private Shared Sub Plus(r As List(Of Nd))
            Dim i = 0
            While i < r.Count
                Dim e = Operand(r, i)
                If e < 0 Then
                    i += 1
                    Continue While
                End If
                Dim st = i, cur = e, found = False
                Dim acc = r.GetRange(st, e - st)
                While cur < r.Count AndAlso (r(cur).T = "+" OrElse r(cur).T = "-") AndAlso r(cur).K Is Nothing
                    Dim e2 = Operand(r, cur + 1)
                    If e2 < 0 Then Exit While
                    Dim rhs = r.GetRange(cur + 1, e2 - cur - 1)
                    If r(cur).T = "+" Then
                        acc.Add(New Nd(","))
                        acc.AddRange(rhs)
                        acc = Fn("tsql_add", acc)
                        found = True
                    Else
                        acc.Add(r(cur))
                        acc.AddRange(rhs)
                    End If
                    cur = e2
                End While
                If found Then
                    r.RemoveRange(st, cur - st)
                    r.InsertRange(st, acc)
                    i = st + acc.Count
                Else
                    i = cur
                End If
            End While
        End Sub

        Private Shared Function Operand(r As List(Of Nd), i As Integer) As Integer
            Dim j = Unary(r, i)
            j = Atom(r, j)
            While j > 0 AndAlso j < r.Count AndAlso r(j).K Is Nothing AndAlso (r(j).T = "*" OrElse r(j).T = "/" OrElse r(j).T = "%")
                Dim k = Atom(r, Unary(r, j + 1))
                If k < 0 Then Exit While
                j = k
            End While
            Return j
        End Function

        Private Shared Function Unary(r As List(Of Nd), i As Integer) As Integer
            While i < r.Count AndAlso r(i).K Is Nothing AndAlso (r(i).T = "-" OrElse r(i).T = "+" OrElse r(i).T = "~")
                i += 1
            End While
            Return i
        End Function

        Private Shared Function Atom(r As List(Of Nd), j As Integer) As Integer
            If j >= r.Count Then Return -1
            Dim n = r(j)
            If n.K IsNot Nothing Then Return j + 1
            Dim c = n.T(0)
            If Not (Char.IsLetterOrDigit(c) OrElse "'[""@#_.".IndexOf(c) >= 0) OrElse n.T = "." OrElse Keywords.Contains(n.W()) Then Return -1
            j += 1
            If Char.IsLetter(c) AndAlso j < r.Count AndAlso r(j).T = "(" AndAlso r(j).K IsNot Nothing Then Return j + 1
            While j + 1 < r.Count AndAlso r(j).T = "." AndAlso r(j + 1).K Is Nothing
                j += 2
            End While
            Return j
        End Function

        ' ---- values, as the SQLite functions below see and return them ----

        Friend Shared Function Iso(d As Date) As String
            Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
        End Function

        Friend Shared Function IsIso(s As String) As Boolean
            Dim d As Date
            Return s.Length >= 19 AndAlso Date.TryParseExact(s, IsoFormats, Inv, DateTimeStyles.None, d)
        End Function

        ' A value as a date, converted as SQL Server converts it to datetime; Nothing for NULL.
        Friend Shared Function ToDate(v As Object) As Date?
            If v Is Nothing OrElse v Is DBNull.Value Then Return Nothing
            If TypeOf v Is Date Then Return v
            If TypeOf v Is String Then
                Dim s = CStr(v).Trim(), d As Date
                If s = "" Then Return New Date(1900, 1, 1)
                If Date.TryParseExact(s, IsoFormats, Inv, DateTimeStyles.None, d) OrElse Date.TryParse(s, US, DateTimeStyles.None, d) Then Return d
                Throw New FormatException("Conversion failed when converting date and/or time from character string: " & s)
            End If
            Return New Date(1900, 1, 1).AddDays(Convert.ToDouble(v))
        End Function

        ' A value as a number (Long or Double), converted as SQL Server converts text.
        Friend Shared Function Num(v As Object) As Object
            If TypeOf v Is String Then
                Dim l As Long, d As Double
                If Long.TryParse(CStr(v).Trim(), NumberStyles.Integer, Inv, l) Then Return l
                If Double.TryParse(CStr(v).Trim(), NumberStyles.Float, Inv, d) Then Return d
                Throw New FormatException("Error converting data type nvarchar to numeric: " & CStr(v))
            End If
            If TypeOf v Is Long OrElse TypeOf v Is Double Then Return v
            Return Convert.ToDouble(v)
        End Function

        ' Text as SQL Server gives cast(x as nvarchar): floats with 6 significant digits, else scientific e+006.
        Friend Shared Function Str(v As Object, Optional scale As Object = Nothing) As String
            If TypeOf v Is String AndAlso scale Is Nothing Then Return v
            v = Num(v)
            If scale IsNot Nothing Then Return Math.Round(CDbl(v), CInt(scale), MidpointRounding.AwayFromZero).ToString("F" & CInt(scale), Inv)
            ' A decimal or money column holds its values as SQLite numbers, so they are formatted
            ' here like integers or floats: a stored 2.00 gives "2" and 1.50 gives "1.5", whereas
            ' SQL Server keeps the column's scale ("2.00", "1.50").
            If TypeOf v Is Long Then Return CLng(v).ToString(Inv)
            Dim d = CDbl(v)
            If d = 0 Then Return "0"
            Dim e = d.ToString("E5", Inv), p = CInt(e.Substring(e.IndexOf("E"c) + 1))
            If p < -4 OrElse p >= 6 Then
                Return e.Substring(0, e.IndexOf("E"c)).TrimEnd("0"c).TrimEnd("."c) & "e" & If(p < 0, "-", "+") & Math.Abs(p).ToString("000")
            End If
            Dim f = Math.Round(d, Math.Max(0, 5 - p)).ToString("F" & Math.Max(0, 5 - p), Inv)
            Return If(f.Contains("."), f.TrimEnd("0"c).TrimEnd("."c), f)
        End Function

        ' A value read from SQLite as the Fill column type.
        Friend Shared Function ConvertTo(v As Object, t As Type) As Object
            If t Is GetType(Date) Then Return ToDate(v).Value
            If t Is GetType(Boolean) Then Return CDbl(Num(v)) <> 0
            If t Is GetType(String) Then Return Convert.ToString(v, Inv)
            Return Convert.ChangeType(v, t, Inv)
        End Function

        Private Shared Function Unit(u As Object) As Char
            Select Case CStr(u).ToLowerInvariant()
                Case "year", "yy", "yyyy" : Return "y"c
                Case "month", "mm", "m" : Return "m"c
                Case "day", "dd", "d", "dayofyear", "dy", "y" : Return "d"c
                Case "hour", "hh" : Return "h"c
                Case "minute", "mi", "n" : Return "n"c
                Case "second", "ss", "s" : Return "s"c
            End Select
            ' Week, quarter, weekday and millisecond, which SQL Server accepts, reach this throw.
            Throw New ArgumentException("Unsupported date part " & CStr(u))
        End Function

        Friend Shared Function Add(a As Object, b As Object) As Object
            If a Is DBNull.Value OrElse b Is DBNull.Value Then Return Nothing
            ' Two text values are joined even when both are stored dates; SQL Server adds two
            ' datetime values instead of joining them.
            If TypeOf a Is String AndAlso TypeOf b Is String Then Return CStr(a) & CStr(b)
            ' A stored date plus a number moves by whole days only, because DateAdd cuts off the
            ' fraction. A date at midnight plus 1.5 lands at midnight of the next day here, while
            ' SQL Server adds the fraction too and lands at noon.
            If TypeOf a Is String AndAlso IsIso(a) Then Return DateAdd("d", b, a)
            If TypeOf b Is String AndAlso IsIso(b) Then Return DateAdd("d", a, b)
            a = Num(a)
            b = Num(b)
            If TypeOf a Is Long AndAlso TypeOf b Is Long Then Return CLng(a) + CLng(b)
            Return CDbl(a) + CDbl(b)
        End Function

        Friend Shared Function DateDiff(u As Object, a As Object, b As Object) As Object
            Dim x = ToDate(a), y = ToDate(b)
            If x Is Nothing OrElse y Is Nothing Then Return Nothing
            Dim d1 = x.Value, d2 = y.Value
            Select Case Unit(u)
                Case "y"c : Return CLng(d2.Year - d1.Year)
                Case "m"c : Return CLng((d2.Year - d1.Year) * 12 + d2.Month - d1.Month)
                Case "d"c : Return CLng((d2.Date - d1.Date).TotalDays)
                Case "h"c : Return CLng(Math.Floor((d2 - d1.Date).TotalHours) - Math.Floor((d1 - d1.Date).TotalHours))
                Case "n"c : Return CLng(Math.Floor((d2 - d1.Date).TotalMinutes) - Math.Floor((d1 - d1.Date).TotalMinutes))
                Case Else : Return CLng(Math.Floor((d2 - d1.Date).TotalSeconds) - Math.Floor((d1 - d1.Date).TotalSeconds))
            End Select
        End Function

        Friend Shared Function DateAdd(u As Object, n As Object, v As Object) As Object
            Dim x = ToDate(v)
            If x Is Nothing OrElse n Is DBNull.Value Then Return Nothing
            Dim k = CInt(Math.Truncate(CDbl(Num(n)))), d = x.Value
            Select Case Unit(u)
                Case "y"c : d = d.AddYears(k)
                Case "m"c : d = d.AddMonths(k)
                Case "d"c : d = d.AddDays(k)
                Case "h"c : d = d.AddHours(k)
                Case "n"c : d = d.AddMinutes(k)
                Case Else : d = d.AddSeconds(k)
            End Select
            Return Iso(d)
        End Function

        Friend Shared Function DatePart(u As Object, v As Object) As Object
            Dim x = ToDate(v)
            If x Is Nothing Then Return Nothing
            Dim d = x.Value
            Select Case Unit(u)
                Case "y"c : Return CLng(d.Year)
                Case "m"c : Return CLng(d.Month)
                Case "d"c : Return CLng(If({"dayofyear", "dy", "y"}.Contains(CStr(u).ToLowerInvariant()), d.DayOfYear, d.Day))
                Case "h"c : Return CLng(d.Hour)
                Case "n"c : Return CLng(d.Minute)
                Case Else : Return CLng(d.Second)
            End Select
        End Function

        ' CONVERT(char type, v, style): dates of the given style (101 MM/dd/yyyy, 111 yyyy/MM/dd), else cast text.
        Friend Shared Function ConvertText(v As Object, style As Object, len As Object) As Object
            If v Is DBNull.Value Then Return Nothing
            Dim s As String
            If TypeOf v Is String AndAlso IsIso(v) AndAlso style IsNot DBNull.Value AndAlso (CInt(style) = 101 OrElse CInt(style) = 111) Then
                s = ToDate(v).Value.ToString(If(CInt(style) = 101, "MM/dd/yyyy", "yyyy/MM/dd"), Inv)
            Else
                ' Any other style, and a date with no style, keeps the stored 'yyyy-MM-dd
                ' HH:mm:ss' text. The same holds for cast of a date to a char type through Str.
                ' SQL Server formats a datetime by its style, with 'mon dd yyyy hh:miAM' as the
                ' default.
                s = Str(v)
            End If
            Return If(len Is DBNull.Value OrElse s.Length <= CInt(len), s, s.Substring(0, CInt(len)))
        End Function

        Friend Shared Function Substring(v As Object, start As Object, len As Object) As Object
            If v Is DBNull.Value OrElse start Is DBNull.Value OrElse len Is DBNull.Value Then Return Nothing
            Dim s = Str(v), b = CLng(Num(start)), n = CLng(Num(len))
            If b < 1 Then
                n += b - 1
                b = 1
            End If
            ' A negative length gives "" here; SQL Server raises an invalid length error for it.
            If n <= 0 OrElse b > s.Length Then Return ""
            Return s.Substring(CInt(b - 1), CInt(Math.Min(n, s.Length - b + 1)))
        End Function

        ' Text written to a number column: '' is 0, as SQL Server Compact converts it.
        Friend Shared Function ToNumber(v As Object) As Object
            If v Is DBNull.Value Then Return Nothing
            If TypeOf v Is String AndAlso CStr(v).Trim() = "" Then Return 0L
            Return If(TypeOf v Is String, Num(v), v)
        End Function

        Friend Shared Function Bit(v As Object) As Object
            If v Is DBNull.Value Then Return Nothing
            If TypeOf v Is String Then
                Dim s = CStr(v).Trim().ToLowerInvariant()
                If s = "true" Then Return 1L
                If s = "false" Then Return 0L
            End If
            Return If(CDbl(Num(v)) <> 0, 1L, 0L)
        End Function
    End Class

    ' Text compares as SQL Server compares it: case-insensitively and without trailing blanks
    ' ('22S ' = '22s'). Replaces SQLite's NOCASE collation on the stand-in's connections.
    <SqliteFunction(Name:="NOCASE", FuncType:=FunctionType.Collation)>
    Friend Class CollateNoCase
        Inherits SqliteFunction
        Public Overrides Function Compare(a As String, b As String) As Integer
            ' Order follows character codes after upper-casing, so 'AB' sorts before 'A_' here,
            ' while SQL Server's linguistic collations put punctuation such as '_' ahead of
            ' letters.
            Return String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase)
        End Function
    End Class

    <SqliteFunction(Name:="tsql_add", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnAdd
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return Tsql.Add(a(0), a(1))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_datediff", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class FnDateDiff
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return Tsql.DateDiff(a(0), a(1), a(2))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_dateadd", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class FnDateAdd
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return Tsql.DateAdd(a(0), a(1), a(2))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_datepart", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnDatePart
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return Tsql.DatePart(a(0), a(1))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_convert", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class FnConvert
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return Tsql.ConvertText(a(0), a(1), a(2))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_str", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class FnStr
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            If a(0) Is DBNull.Value Then Return Nothing
            Return Tsql.Str(a(0), If(a.Length > 1, a(1), Nothing))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_date", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnDate
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Dim d = Tsql.ToDate(a(0))
            Return If(d Is Nothing, Nothing, Tsql.Iso(d.Value))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_num", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnNum
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return Tsql.ToNumber(a(0))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_bit", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnBit
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return Tsql.Bit(a(0))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_replicate", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnReplicate
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            If a(0) Is DBNull.Value OrElse a(1) Is DBNull.Value Then Return Nothing
            ' A negative count makes Enumerable.Repeat throw here, whereas SQL Server's REPLICATE
            ' returns NULL for it.
            Return String.Concat(Enumerable.Repeat(Tsql.Str(a(0)), CInt(Tsql.Num(a(1)))))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_substring", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class FnSubstring
        Inherits SqliteFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return Tsql.Substring(a(0), a(1), a(2))
        End Function
    End Class

End Namespace
