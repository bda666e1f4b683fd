' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not have. Only the members
' the program calls. The work is handed on to SQLite through Mono.Data.Sqlite: the data file is an
' SQLite file, and the Jet SQL the program sends is taken as Jet took it (table names that begin
' with a digit, "delete *from", Val(), "?" parameters bound by position, repeated join columns named
' <alias>.<column>). A connection string with Extended Properties 'text;...' reads the delimited
' files of the Data Source folder as tables, as Jet's text driver did.
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As Guid = New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

    Public Class OleDbConnection
        Inherits DbConnection

        Private strConnection As String = ""
        Private strDataSource As String = ""
        Private textFolder As String
        Private textDelimiter As String = ","
        Private textHeader As Boolean = True
        Friend Sqlite As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(JetVal))
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return strConnection
            End Get
            Set(value As String)
                strConnection = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return strDataSource
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Gives SQLite's version and works while the connection is closed;
                ' System.Data.OleDb gives the provider's version and throws
                ' InvalidOperationException on a closed connection.
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Friend ReadOnly Property IsText As Boolean
            Get
                Return textFolder IsNot Nothing
            End Get
        End Property

        Public Overrides Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim b As New DbConnectionStringBuilder
            b.ConnectionString = strConnection
            Dim value As Object = Nothing
            strDataSource = If(b.TryGetValue("Data Source", value), CStr(value).Trim, "")
            Dim props As String = If(b.TryGetValue("Extended Properties", value), CStr(value), "")
            Dim path As String = strDataSource.Replace("\", "/")
            Dim c As SqliteConnection
            If Regex.IsMatch(props, "^\s*text\b", RegexOptions.IgnoreCase) Then
                If Not Directory.Exists(path) Then Throw New OleDbException("'" & strDataSource & "' is not a valid path.")
                Dim m As Match = Regex.Match(props, "FMT\s*=\s*Delimited\((.)\)", RegexOptions.IgnoreCase)
                textDelimiter = If(m.Success, m.Groups(1).Value, If(Regex.IsMatch(props, "FMT\s*=\s*TabDelimited", RegexOptions.IgnoreCase), vbTab, ","))
                textHeader = Not Regex.IsMatch(props, "HDR\s*=\s*NO", RegexOptions.IgnoreCase)
                textFolder = path
                c = New SqliteConnection("Data Source=:memory:")
            Else
                If Not File.Exists(path) Then Throw New OleDbException("Could not find file '" & strDataSource & "'.")
                textFolder = Nothing
                c = New SqliteConnection("Data Source=" & path & ";Version=3")
            End If
            c.Open()
            Sqlite = c
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If Sqlite Is Nothing Then Return
            Sqlite.Close()
            Sqlite = Nothing
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Public Shadows Function CreateCommand() As OleDbCommand
            Dim cmd As New OleDbCommand
            cmd.Connection = Me
            Return cmd
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            ' Hands back SQLite's own transaction, not an OleDbTransaction, and ToSqlite never
            ' applies a command's Transaction; System.Data.OleDb throws when a command runs on a
            ' connection with a pending transaction and its Transaction is not set.
            Return Sqlite.BeginTransaction(isolationLevel)
        End Function

        ''' <summary>Only OleDbSchemaGuid.Tables; restriction 4 is the TABLE_TYPE ("TABLE", "VIEW").</summary>
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions As Object()) As DataTable
            If Sqlite Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
            If schema <> OleDbSchemaGuid.Tables Then Throw New ArgumentException("Only OleDbSchemaGuid.Tables is available.")
            Dim dt As New DataTable("Tables")
            ' Only four columns, and the catalog and schema restrictions are ignored;
            ' System.Data.OleDb's Tables rowset also carries TABLE_GUID, DESCRIPTION,
            ' TABLE_PROPID, DATE_CREATED and DATE_MODIFIED.
            For Each col As String In New String() {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "TABLE_TYPE"}
                dt.Columns.Add(col, GetType(String))
            Next
            Dim restrict As Object() = If(restrictions, New Object() {})
            Using cmd As New SqliteCommand("select name, type from sqlite_master where type in ('table','view') order by name", Sqlite)
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    While r.Read()
                        Dim name As String = r.GetString(0)
                        Dim type As String = If(name.StartsWith("sqlite_"), "SYSTEM TABLE", r.GetString(1).ToUpperInvariant)
                        If restrict.Length > 2 AndAlso restrict(2) IsNot Nothing AndAlso Not String.Equals(CStr(restrict(2)), name, StringComparison.OrdinalIgnoreCase) Then Continue While
                        If restrict.Length > 3 AndAlso restrict(3) IsNot Nothing AndAlso Not String.Equals(CStr(restrict(3)), type, StringComparison.OrdinalIgnoreCase) Then Continue While
                        dt.Rows.Add(Nothing, Nothing, name, type)
                    End While
                End Using
            End Using
            Return dt
        End Function

        ''' <summary>
        ''' Text driver: loads each delimited file the statement reads into a table of the same name and
        ''' returns the statement with those names in brackets.
        ''' </summary>
        Friend Function LoadTextTables(ByVal sql As String) As String
            Dim rx As New Regex("\b(from|join)(\s+)(\[[^\]]+\]|[^\s,;()]+)", RegexOptions.IgnoreCase)
            For Each m As Match In rx.Matches(sql)
                Dim name As String = m.Groups(3).Value.Trim("["c, "]"c)
                Using check As New SqliteCommand("select count(*) from sqlite_master where name = ?", Sqlite)
                    check.Parameters.Add(New SqliteParameter With {.Value = name})
                    If CLng(check.ExecuteScalar()) > 0 Then Continue For
                End Using
                Dim fileName As String = System.IO.Path.Combine(textFolder, name)
                If Not File.Exists(fileName) Then Throw New OleDbException("Could not find file '" & fileName & "'.")
                Dim rows As New List(Of String())
                Using sr As New StreamReader(fileName, Encoding.Default)
                    While Not sr.EndOfStream
                        Dim line As String = sr.ReadLine()
                        ' a field in quotes may hold the delimiter or a line break
                        While Regex.Matches(line, """").Count Mod 2 = 1 AndAlso Not sr.EndOfStream
                            line &= vbLf & sr.ReadLine()
                        End While
                        If line.Trim <> "" Then rows.Add(SplitText(line))
                    End While
                End Using
                Dim width As Integer = 0
                For Each r As String() In rows
                    width = Math.Max(width, r.Length)
                Next
                Dim cols As New List(Of String)
                For i As Integer = 0 To width - 1
                    Dim col As String = If(textHeader AndAlso rows.Count > 0 AndAlso i < rows(0).Length, rows(0)(i).Trim, "")
                    If col = "" OrElse cols.Contains(col, StringComparer.OrdinalIgnoreCase) Then col = "F" & (i + 1)
                    cols.Add(col)
                Next
                If textHeader AndAlso rows.Count > 0 Then rows.RemoveAt(0)
                Dim quoted As String = "[" & name & "]"
                Using cmd As SqliteCommand = Sqlite.CreateCommand()
                    ' Every column is TEXT and no schema.ini is read; Jet's text driver honoured
                    ' schema.ini and guessed numeric and date types by scanning the rows.
                    cmd.CommandText = "create table " & quoted & " (" & String.Join(", ", cols.Select(Function(c) "[" & c & "] TEXT")) & ")"
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "insert into " & quoted & " values (" & String.Join(", ", cols.Select(Function(c) "?")) & ")"
                    For Each r As String() In rows
                        cmd.Parameters.Clear()
                        For i As Integer = 0 To width - 1
                            Dim v As Object = If(i < r.Length AndAlso r(i) <> "", r(i), DBNull.Value)
                            cmd.Parameters.Add(New SqliteParameter With {.Value = v})
                        Next
                        cmd.ExecuteNonQuery()
                    Next
                End Using
            Next
            Return rx.Replace(sql, Function(x) x.Groups(1).Value & x.Groups(2).Value & "[" & x.Groups(3).Value.Trim("["c, "]"c) & "]")
        End Function

        Private Function SplitText(ByVal line As String) As String()
            Dim fields As New List(Of String)
            Dim sb As New StringBuilder
            Dim inQuotes As Boolean = False
            Dim i As Integer = 0
            While i < line.Length
                Dim ch As Char = line(i)
                If inQuotes Then
                    If ch = """"c AndAlso i + 1 < line.Length AndAlso line(i + 1) = """"c Then
                        sb.Append(ch)
                        i += 1
                    ElseIf ch = """"c Then
                        inQuotes = False
                    Else
                        sb.Append(ch)
                    End If
                ElseIf ch = """"c Then
                    inQuotes = True
                ElseIf String.CompareOrdinal(line, i, textDelimiter, 0, textDelimiter.Length) = 0 Then
                    fields.Add(sb.ToString)
                    sb.Clear()
                Else
                    sb.Append(ch)
                End If
                i += 1
            End While
            fields.Add(sb.ToString)
            Return fields.ToArray
        End Function
    End Class

    ''' <summary>
    ''' Built from a message alone and carries no error list; in System.Data.OleDb this class is
    ''' sealed, has no public constructors and exposes an Errors collection and the provider's
    ''' ErrorCode.
    ''' </summary>
    Public Class OleDbException
        Inherits DbException

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private strCommandText As String = ""
        Private objConnection As OleDbConnection
        Private ReadOnly colParameters As New OleDbParameterCollection
        Private intTimeout As Integer = 30
        Private enmCommandType As CommandType = CommandType.Text
        Private enmUpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Private objTransaction As DbTransaction

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            objConnection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return strCommandText
            End Get
            Set(value As String)
                strCommandText = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return intTimeout
            End Get
            Set(value As Integer)
                intTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return enmCommandType
            End Get
            Set(value As CommandType)
                ' Stored only: ToSqlite always sends CommandText as SQL, while System.Data.OleDb
                ' reads it as a table name under TableDirect and as a procedure name under
                ' StoredProcedure.
                enmCommandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return enmUpdatedRowSource
            End Get
            Set(value As UpdateRowSource)
                enmUpdatedRowSource = value
            End Set
        End Property

        Public Shadows Property Connection As OleDbConnection
            Get
                Return objConnection
            End Get
            Set(value As OleDbConnection)
                objConnection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return objConnection
            End Get
            Set(value As DbConnection)
                objConnection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return objTransaction
            End Get
            Set(value As DbTransaction)
                objTransaction = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return colParameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return colParameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function

        ''' <summary>
        ''' Does nothing, even when the connection is closed or unset; System.Data.OleDb's Prepare
        ''' throws InvalidOperationException then.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Dim cmd As SqliteCommand = ToSqlite()
            Return New JetDataReader(cmd, cmd.ExecuteReader(behavior), cmd.CommandText)
        End Function

        ''' <summary>The statement in SQLite's terms, its "?" markers bound by position.</summary>
        Private Function ToSqlite() As SqliteCommand
            If objConnection Is Nothing OrElse objConnection.Sqlite Is Nothing Then
                Throw New InvalidOperationException("The connection is not open.")
            End If
            Dim cmd As SqliteCommand = objConnection.Sqlite.CreateCommand()
            cmd.CommandText = JetSql.Translate(If(objConnection.IsText, objConnection.LoadTextTables(strCommandText), strCommandText))
            cmd.CommandTimeout = intTimeout
            For Each p As OleDbParameter In colParameters
                ' Only Value goes on, by position: DbType, Size and Direction are ignored, so
                ' output and return-value parameters never get a value, and a Nothing value
                ' becomes NULL where System.Data.OleDb fails with a "has no default value" error.
                cmd.Parameters.Add(New SqliteParameter With {.Value = If(p.Value, DBNull.Value)})
            Next
            Return cmd
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Private strName As String = ""
        Private strSourceColumn As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        ''' <summary>
        ''' Stays String whatever Value holds; System.Data.OleDb infers DbType from the value
        ''' assigned.
        ''' </summary>
        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Property ParameterName As String
            Get
                Return strName
            End Get
            Set(value As String)
                strName = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumn As String
            Get
                Return strSourceColumn
            End Get
            Set(value As String)
                strSourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly items As New List(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter(parameterName, value)
            items.Add(p)
            Return p
        End Function

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return items
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            ' Accepts Nothing and a parameter already held by another collection;
            ' System.Data.OleDb throws ArgumentNullException and ArgumentException for these.
            items.Add(CType(value, OleDbParameter))
            Return items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            ' A parameter not in the list is ignored; System.Data.OleDb's Remove throws
            ' ArgumentException for it.
            items.Remove(TryCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return items(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Event RowUpdating As EventHandler(Of RowUpdatingEventArgs)

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Protected Overrides Sub OnRowUpdating(value As RowUpdatingEventArgs)
            RaiseEvent RowUpdating(Me, value)
        End Sub
    End Class

    ''' <summary>Writes the INSERT/UPDATE/DELETE of an adapter from its SELECT, with "?" markers.</summary>
    Public Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            ' Brackets are set from the start; System.Data.OleDb's builder leaves QuotePrefix and
            ' QuoteSuffix empty until they are assigned.
            QuotePrefix = "["
            QuoteSuffix = "]"
            DataAdapter = adapter
        End Sub

        ''' <summary>
        ''' Empty, so generated parameters keep the String DbType; System.Data.OleDb sets each one's
        ''' type, size, precision and scale from the schema row.
        ''' </summary>
        Protected Overrides Sub ApplyParameterInfo(parameter As DbParameter, row As DataRow, statementType As StatementType, whereClause As Boolean)
        End Sub

        Protected Overrides Function GetParameterName(parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal.ToString(CultureInfo.InvariantCulture)
        End Function

        Protected Overrides Function GetParameterName(parameterName As String) As String
            Return "@" & parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(parameterOrdinal As Integer) As String
            Return "?"
        End Function

        Protected Overrides Sub SetRowUpdatingHandler(adapter As DbDataAdapter)
            Dim a As OleDbDataAdapter = CType(adapter, OleDbDataAdapter)
            If adapter Is DataAdapter Then
                RemoveHandler a.RowUpdating, AddressOf OnAdapterRowUpdating
            Else
                AddHandler a.RowUpdating, AddressOf OnAdapterRowUpdating
            End If
        End Sub

        Private Sub OnAdapterRowUpdating(ByVal sender As Object, ByVal e As RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub
    End Class

    ''' <summary>Jet's VAL() for SQL: the number a text begins with, 0 when there is none.</summary>
    <SqliteFunction(Name:="val", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetVal
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            If args(0) Is Nothing OrElse IsDBNull(args(0)) Then Return DBNull.Value
            Return Conversion.Val(Convert.ToString(args(0), CultureInfo.InvariantCulture))
        End Function
    End Class

    ''' <summary>Jet SQL as SQLite takes it.</summary>
    Friend Module JetSql

        Private ReadOnly rxPieces As New Regex("'(?:[^']|'')*'|""[^""]*""|\[[^\]]*\]|[^'""\[]+", RegexOptions.Compiled)
        Private ReadOnly rxDeleteStar As New Regex("\bdelete\s*\*\s*from\b", RegexOptions.IgnoreCase Or RegexOptions.Compiled)
        Private ReadOnly rxDigitName As New Regex("(?<![\w.])(\d+[A-Za-z_]\w*)", RegexOptions.Compiled)
        Private ReadOnly rxQualifier As New Regex("(?<![\w.])(\d+)\.(?=[A-Za-z_\[])", RegexOptions.Compiled)

        ''' <summary>
        ''' Only these rewrites are made; other Jet syntax, such as #...# date literals, &amp;
        ''' between texts or IIf, reaches SQLite unchanged and fails or is read otherwise.
        ''' </summary>
        Public Function Translate(ByVal sql As String) As String
            Dim sb As New StringBuilder
            Dim inFrom As Boolean = False
            Dim prev As String = ""
            For Each m As Match In rxPieces.Matches(sql)
                Dim piece As String = m.Value
                If piece.StartsWith("'") OrElse piece.StartsWith("""") OrElse piece.StartsWith("[") Then
                    sb.Append(piece)
                    prev = piece
                    Continue For
                End If
                piece = rxDeleteStar.Replace(piece, "delete from")
                piece = rxDigitName.Replace(piece, "[$1]")
                piece = rxQualifier.Replace(piece, "[$1].")
                ' a bare number is a table only where a table stands: after FROM/JOIN/INTO/UPDATE, or
                ' after a comma of a FROM list
                piece = TableNumbers(piece, inFrom, prev)
                sb.Append(piece)
            Next
            Return sb.ToString
        End Function

        Private Function TableNumbers(ByVal piece As String, ByRef inFrom As Boolean, ByRef prev As String) As String
            Dim sb As New StringBuilder
            For Each t As Match In Regex.Matches(piece, "\w+|\s+|.", RegexOptions.Singleline)
                Dim tok As String = t.Value
                If tok.Trim = "" Then
                    sb.Append(tok)
                    Continue For
                End If
                Select Case tok.ToLowerInvariant
                    Case "from", "join", "into", "update", "table"
                        inFrom = True
                    Case "where", "on", "order", "group", "having", "set", "values", "select", "union", "(", ")"
                        inFrom = False
                    Case Else
                        If Regex.IsMatch(tok, "^\d+$") AndAlso inFrom AndAlso (prev = "," OrElse Regex.IsMatch(prev, "^(from|join|into|update|table)$", RegexOptions.IgnoreCase)) Then
                            tok = "[" & tok & "]"
                        End If
                End Select
                sb.Append(tok)
                prev = t.Value.ToLowerInvariant
            Next
            Return sb.ToString
        End Function

        ''' <summary>table name (or alias) -> the name Jet put before a repeated column: its alias if it has one.</summary>
        Public Function Qualifiers(ByVal sql As String) As Dictionary(Of String, String)
            Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each m As Match In Regex.Matches(sql, "(?:\[([^\]]+)\]|\b(\w+))\s+as\s+(\w+)", RegexOptions.IgnoreCase)
                Dim table As String = If(m.Groups(1).Success, m.Groups(1).Value, m.Groups(2).Value)
                d(table) = m.Groups(3).Value
            Next
            Return d
        End Function
    End Module

    ''' <summary>SQLite's reader with Jet's names for repeated columns (F.IDFILER, R.IDFILER ...).</summary>
    Friend Class JetDataReader
        Inherits DbDataReader

        Private ReadOnly cmd As SqliteCommand
        Private ReadOnly inner As SqliteDataReader
        Private ReadOnly sql As String
        Private names As String()

        Public Sub New(ByVal command As SqliteCommand, ByVal reader As SqliteDataReader, ByVal commandText As String)
            cmd = command
            inner = reader
            sql = commandText
            MakeNames()
        End Sub

        Private Sub MakeNames()
            Dim n As Integer = inner.FieldCount
            ReDim names(n - 1)
            Dim seen As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
            For i As Integer = 0 To n - 1
                ' Names come from SQLite, so an unaliased expression is named after its text; Jet
                ' named such columns Expr1000, Expr1001 and so on.
                names(i) = inner.GetName(i)
                seen(names(i)) = If(seen.ContainsKey(names(i)), seen(names(i)), 0) + 1
            Next
            If Not seen.Values.Any(Function(c) c > 1) Then Return
            Dim schema As DataTable = inner.GetSchemaTable()
            Dim aliases As Dictionary(Of String, String) = JetSql.Qualifiers(sql)
            For i As Integer = 0 To n - 1
                If seen(names(i)) < 2 Then Continue For
                Dim table As String = Convert.ToString(schema.Rows(i)("BaseTableName"))
                If table = "" Then Continue For
                Dim qualifier As String = If(aliases.ContainsKey(table), aliases(table), table)
                names(i) = qualifier & "." & names(i)
            Next
        End Sub

        Public Overrides Function GetName(ordinal As Integer) As String
            Return names(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Dim i As Integer = Array.FindIndex(names, Function(x) String.Equals(x, name, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New IndexOutOfRangeException(name)
            Return i
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Dim schema As DataTable = inner.GetSchemaTable()
            If schema IsNot Nothing Then
                For i As Integer = 0 To Math.Min(schema.Rows.Count, names.Length) - 1
                    schema.Rows(i)("ColumnName") = names(i)
                Next
            End If
            Return schema
        End Function

        Public Overrides Sub Close()
            inner.Close()
            cmd.Dispose()
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return inner.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return inner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return inner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return inner.RecordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return inner.GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return inner.GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function NextResult() As Boolean
            Return inner.NextResult()
        End Function

        Public Overrides Function Read() As Boolean
            Return inner.Read()
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return inner.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return inner.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return inner.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return inner.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return inner.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return inner.GetDouble(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return inner.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return inner.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return inner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return inner.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return inner.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return inner.GetInt64(ordinal)
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return inner.GetString(ordinal)
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return inner.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Return inner.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return inner.IsDBNull(ordinal)
        End Function
    End Class

End Namespace
