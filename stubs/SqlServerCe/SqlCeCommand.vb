' Stand-in for System.Data.SqlServerCe.SqlCeCommand and SqlCeEngine (SQL Server Compact 4.0) over SQLite: runs the SQL CE dialect the callers send.
Imports System.Data
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeCommand
        Inherits DbCommand
        Private _con As SqlCeConnection
        Private _tr As SqlCeTransaction
        Private ReadOnly _pars As New SqlCeParameterCollection()
        Private Const Opt As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline

        Public Sub New()
        End Sub
        Public Sub New(commandText As String)
            Me.CommandText = commandText
        End Sub
        Public Sub New(commandText As String, connection As SqlCeConnection)
            Me.CommandText = commandText : _con = connection
        End Sub
        Public Sub New(commandText As String, connection As SqlCeConnection, transaction As SqlCeTransaction)
            Me.New(commandText, connection) : _tr = transaction
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        ''' <summary>
        ''' Only Text is acted on: the command text always runs as SQL. So TableDirect with a bare
        ''' table name fails as a statement here, whereas SQL Server Compact opens the table
        ''' directly.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Public Shadows Property Connection As SqlCeConnection
            Get
                Return _con
            End Get
            Set(value As SqlCeConnection)
                _con = value
            End Set
        End Property
        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _con
            End Get
            Set(value As DbConnection)
                _con = DirectCast(value, SqlCeConnection)
            End Set
        End Property
        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return _tr
            End Get
            Set(value As SqlCeTransaction)
                _tr = value
            End Set
        End Property
        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _tr
            End Get
            Set(value As DbTransaction)
                _tr = DirectCast(value, SqlCeTransaction)
            End Set
        End Property
        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return _pars
            End Get
        End Property
        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _pars
            End Get
        End Property
        Public Shadows Function CreateParameter() As SqlCeParameter
            Return New SqlCeParameter()
        End Function
        Protected Overrides Function CreateDbParameter() As DbParameter
            Return CreateParameter()
        End Function
        Public Overrides Sub Cancel()
        End Sub
        ''' <summary>
        ''' Does nothing in this stub; SQL Server Compact compiles the command here and requires an
        ''' open connection.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim m = Regex.Match(CommandText, "^\s*ALTER\s+TABLE\s+\[?(\w+)\]?\s+ADD\s+(?:COLUMN\s+)?\[?(\w+)\]?\s+\[?\w+\]?\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)", Opt)
            If m.Success Then Return IdentitaetAnfuegen(m.Groups(1).Value, m.Groups(2).Value)
            Using c = Erstellen()
                Return c.ExecuteNonQuery()
            End Using
        End Function
        Public Overrides Function ExecuteScalar() As Object
            Using c = Erstellen(), r = c.ExecuteReader()
                Return If(r.Read() AndAlso r.FieldCount > 0, Wert(r, 0), Nothing)
            End Using
        End Function
        Public Shadows Function ExecuteReader() As SqlCeDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function
        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As SqlCeDataReader
            Return New SqlCeDataReader(Erstellen(), behavior)
        End Function
        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ' the SQLite command for CommandText and Parameters, in SQLite's dialect
        Private Function Erstellen() As SqliteCommand
            If _con Is Nothing Then Throw New InvalidOperationException("ExecuteReader: Connection property has not been initialized.")
            If _con.State <> ConnectionState.Open Then Throw New InvalidOperationException("ExecuteReader requires an open and available Connection. The connection's current state is Closed.")
            Dim sql = Uebersetzen(CommandText, _con.Inner)
            Dim c As New SqliteCommand(_con.Inner) With {.CommandTimeout = CommandTimeout}
            If _tr IsNot Nothing Then c.Transaction = _tr.Inner
            Dim n = 0
            sql = Regex.Replace(sql, "'[^']*'|""[^""]*""|\[[^\]]*\]|\?", Function(x) If(x.Value = "?", "@p__" & Threading.Interlocked.Increment(n).ToString(), x.Value))
            For i = 0 To _pars.Count - 1
                Dim p = _pars(i)
                Dim name = If(n > 0, "@p__" & (i + 1).ToString(), p.ParameterName)
                If Not name.StartsWith("@") Then name = "@" & name
                c.Parameters.Add(New SqliteParameter(name, Wandeln(p)))
            Next
            c.CommandText = sql
            Return c
        End Function

        ' values as SQL CE stores them: dates as yyyy-MM-dd HH:mm:ss, Nothing as NULL
        Private Shared Function Wandeln(p As SqlCeParameter) As Object
            Dim v = p.Value
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            If p.SqlDbType = SqlDbType.DateTime AndAlso TypeOf v Is String Then v = Date.Parse(CStr(v), CultureInfo.CurrentCulture)
            ' Dates go in as text to the second, so 12:00:00.750 is stored as 12:00:00. A SQL
            ' Server Compact datetime column keeps the milliseconds to about 3 ms.
            If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            Return v
        End Function

        ' a column value with the .NET type of its declared SQL CE type
        Friend Shared Function Wert(r As SqliteDataReader, i As Integer) As Object
            If r.IsDBNull(i) Then Return DBNull.Value
            Try
                Return r.GetValue(i)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                Return r.GetString(i)
            End Try
        End Function

        Friend Shared Sub Pragma(con As SqliteConnection, sql As String)
            Using c As New SqliteCommand(sql, con)
                c.ExecuteNonQuery()
            End Using
        End Sub

        Private Shared Function Spalten(con As SqliteConnection, tabelle As String) As Dictionary(Of String, String)
            Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using c As New SqliteCommand("SELECT name, type FROM pragma_table_info(@t)", con)
                c.Parameters.Add(New SqliteParameter("@t", tabelle))
                Using r = c.ExecuteReader()
                    While r.Read()
                        d(r.GetString(0)) = r.GetString(1)
                    End While
                End Using
            End Using
            Return d
        End Function

        ' T-SQL / SQL CE statements SQLite does not know, written in SQLite's words
        Friend Shared Function Uebersetzen(sql As String, con As SqliteConnection) As String
            Dim m = Regex.Match(sql, "^\s*(?:EXEC\s+)?sp_rename\s+'(\w+)'\s*,\s*'(\w+)'\s*;?\s*$", Opt)
            If m.Success Then Return "ALTER TABLE [" & m.Groups(1).Value & "] RENAME TO [" & m.Groups(2).Value & "]"
            sql = Regex.Replace(sql, "\bInformation_Schema\.Columns\b", "(SELECT m.name AS TABLE_NAME, p.name AS COLUMN_NAME, p.type AS DATA_TYPE, p.cid + 1 AS ORDINAL_POSITION FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type = 'table')", Opt)
            sql = Regex.Replace(sql, "\bInformation_Schema\.Tables\b", "(SELECT name AS TABLE_NAME, 'TABLE' AS TABLE_TYPE FROM sqlite_master WHERE type = 'table')", Opt)
            sql = Regex.Replace(sql, "\bGETDATE\s*\(\s*\)", "datetime('now','localtime')", Opt)
            sql = Regex.Replace(sql, "^(\s*SELECT\s+(?:DISTINCT\s+)?)TOP\s*\(?\s*(\d+)\s*\)?\s+(.*?);?\s*$", "$1$3 LIMIT $2", Opt)
            If Regex.IsMatch(sql, "^\s*(CREATE\s+TABLE|ALTER\s+TABLE\s+\S+\s+ADD)\b", Opt) Then
                sql = Regex.Replace(sql, "\[?(?:bigint|int)\]?\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)(\s+NOT\s+NULL)?(\s+PRIMARY\s+KEY)?", "INTEGER PRIMARY KEY AUTOINCREMENT", Opt)
                sql = Regex.Replace(sql, "(\[?\b(?:nvarchar|nchar|ntext|varchar|char|text)\b\]?(?:\s*\(\s*\d+\s*\))?)", "$1 COLLATE NOCASE", Opt)
            End If
            ' a bit column compared with 'true'/'false' compares with 1/0 (SQL CE converts the text)
            If Regex.IsMatch(sql, "=\s*'(true|false)'", Opt) Then
                Dim bits As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                For Each t As Match In Regex.Matches(sql, "\b(?:FROM|UPDATE|INTO|JOIN)\s+\[?(\w+)", Opt)
                    For Each kv In Spalten(con, t.Groups(1).Value)
                        If kv.Value.Trim("["c, "]"c).Equals("bit", StringComparison.OrdinalIgnoreCase) Then bits.Add(kv.Key)
                    Next
                Next
                sql = Regex.Replace(sql, "(\[?(\w+)\]?\s*=\s*)'(true|false)'", Function(x) If(bits.Contains(x.Groups(2).Value), x.Groups(1).Value & If(x.Groups(3).Value.ToLower() = "true", "1", "0"), x.Value), Opt)
            End If
            Return sql
        End Function

        ' ALTER TABLE t ADD c bigint IDENTITY(1,1): SQLite cannot add such a column, so t is rebuilt with c numbering the rows present
        Private Function IdentitaetAnfuegen(tabelle As String, spalte As String) As Integer
            Dim con = _con.Inner
            Dim create As String
            Using c As New SqliteCommand("SELECT sql FROM sqlite_master WHERE type = 'table' AND name = @t", con)
                c.Parameters.Add(New SqliteParameter("@t", tabelle))
                create = TryCast(c.ExecuteScalar(), String)
            End Using
            If create Is Nothing Then Throw New SqlCeException("The specified table does not exist. [ " & tabelle & " ]")
            Dim neu = tabelle & "__identity"
            Dim koerper = create.Substring(create.IndexOf("("c) + 1)
            koerper = koerper.Substring(0, koerper.LastIndexOf(")"c))
            Dim liste = String.Join(", ", Spalten(con, tabelle).Keys.Select(Function(s) "[" & s & "]"))
            For Each s In {"DROP TABLE IF EXISTS [" & neu & "]",
                           "CREATE TABLE [" & neu & "] (" & koerper & ", [" & spalte & "] INTEGER PRIMARY KEY AUTOINCREMENT)",
                           "INSERT INTO [" & neu & "] (" & liste & ") SELECT " & liste & " FROM [" & tabelle & "] ORDER BY rowid",
                           "DROP TABLE [" & tabelle & "]",
                           "ALTER TABLE [" & neu & "] RENAME TO [" & tabelle & "]"}
                Using c As New SqliteCommand(s, con)
                    If _tr IsNot Nothing Then c.Transaction = _tr.Inner
                    c.ExecuteNonQuery()
                End Using
            Next
            Return 0
        End Function
    End Class

    Public Class SqlCeEngine
        Implements IDisposable
        Public Property LocalConnectionString As String

        Public Sub New()
        End Sub
        Public Sub New(connectionString As String)
            LocalConnectionString = connectionString
        End Sub

        Private Function Pruefen(con As SqliteConnection) As List(Of String)
            Dim fehler As New List(Of String)
            Using c As New SqliteCommand("PRAGMA integrity_check", con), r = c.ExecuteReader()
                While r.Read()
                    If r.GetString(0) <> "ok" Then fehler.Add(r.GetString(0))
                End While
            End Using
            Return fehler
        End Function

        Private Function Oeffnen() As SqliteConnection
            Dim f = SqlCeConnection.Datei(LocalConnectionString)
            If Not File.Exists(f) Then Throw New SqlCeException("The database file cannot be found. Check the path to the database. [ Data Source = " & f & " ]")
            Dim con As New SqliteConnection("Data Source=" & f & ";Pooling=False")
            con.Open()
            Return con
        End Function

        ' True when the file is a sound database (PRAGMA integrity_check says ok)
        Public Function Verify() As Boolean
            Try
                Using con = Oeffnen()
                    Return Pruefen(con).Count = 0
                End Using
            Catch ex As SqliteException
                Return False
            End Try
        End Function
        ''' <summary>
        ''' The option is ignored and both overloads run the same integrity check, unlike SQL Server
        ''' Compact, where VerifyOption.Enhanced checks more deeply than Default.
        ''' </summary>
        Public Function Verify(verifyOption As Object) As Boolean
            Return Verify()
        End Function

        ' rebuilds the file: every readable row of every table goes into a fresh file that replaces the damaged one
        Public Sub Repair(connectionString As String, options As RepairOption)
            Dim f = SqlCeConnection.Datei(LocalConnectionString)
            Dim ziel = SqlCeConnection.Datei(If(String.IsNullOrEmpty(connectionString), LocalConnectionString, connectionString))
            Dim tmp = f & ".repair"
            If File.Exists(tmp) Then File.Delete(tmp)
            Using con = Oeffnen()
                Try
                    If Pruefen(con).Count = 0 AndAlso ziel = f Then
                        SqlCeCommand.Pragma(con, "VACUUM")
                        Return
                    End If
                Catch ex As SqliteException
                End Try
                SqlCeCommand.Pragma(con, "ATTACH DATABASE '" & tmp.Replace("'", "''") & "' AS neu")
                Dim objekte As New List(Of String()), tabellen As New List(Of String)
                Using c As New SqliteCommand("SELECT type, name, sql FROM sqlite_master WHERE sql IS NOT NULL AND name NOT LIKE 'sqlite_%' ORDER BY type DESC", con), r = c.ExecuteReader()
                    While r.Read()
                        objekte.Add({r.GetString(0), r.GetString(1), r.GetString(2)})
                    End While
                End Using
                For Each o In objekte.Where(Function(x) x(0) = "table")
                    SqlCeCommand.Pragma(con, Regex.Replace(o(2), "^\s*CREATE\s+TABLE\s+", "CREATE TABLE neu.", RegexOptions.IgnoreCase))
                    Try
                        SqlCeCommand.Pragma(con, "INSERT INTO neu.[" & o(1) & "] SELECT * FROM main.[" & o(1) & "]")
                    Catch ex As SqliteException
                        If options = RepairOption.RecoverAllOrFail Then Throw New SqlCeException("The database cannot be repaired. [ " & o(1) & " ]", ex)
                        ' Only RecoverAllOrFail changes what happens. DeleteCorruptedRows,
                        ' RecoverCorruptedRows and RecoverAllPossibleRows all copy each row that
                        ' still reads, since CopyRowByRow does not use its options argument.
                        CopyRowByRow(con, o(1), options)
                    End Try
                Next
                For Each o In objekte.Where(Function(x) x(0) <> "table")
                    Try
                        SqlCeCommand.Pragma(con, Regex.Replace(o(2), "^(\s*CREATE\s+(?:UNIQUE\s+)?\w+\s+)", "$1neu.", RegexOptions.IgnoreCase))
                    Catch ex As SqliteException
                    End Try
                Next
                SqlCeCommand.Pragma(con, "DETACH DATABASE neu")
            End Using
            File.Copy(tmp, ziel, True)
            File.Delete(tmp)
        End Sub

        Private Shared Sub CopyRowByRow(con As SqliteConnection, tabelle As String, options As RepairOption)
            Dim ids As New List(Of Long)
            Try
                Using c As New SqliteCommand("SELECT rowid FROM main.[" & tabelle & "]", con), r = c.ExecuteReader()
                    While r.Read()
                        ids.Add(r.GetInt64(0))
                    End While
                End Using
            Catch ex As SqliteException
            End Try
            For Each id In ids
                Try
                    SqlCeCommand.Pragma(con, "INSERT INTO neu.[" & tabelle & "] SELECT * FROM main.[" & tabelle & "] WHERE rowid = " & id.ToString())
                Catch ex As SqliteException
                End Try
            Next
        End Sub

        ''' <summary>
        ''' An empty body: the engine holds no connection between calls, because Verify and Repair
        ''' each open and close their own.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
