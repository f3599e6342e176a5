' Stand-in for the Microsoft Jet OLE DB provider: the System.Data.OleDb classes the program calls, handing the
' work to SQLite through Mono.Data.Sqlite. Compiled into the program itself, so its OleDb names resolve here and
' not to the framework's OleDb types (which only throw on Mono).
'
' What the stand-in does, for whoever writes the database files:
' - Connection string: only "Data Source" (quoted or not) is used, as the path of an existing SQLite file
'   ("\" becomes "/" off Windows). Provider, Mode, locking, engine type, user and the Jet database password
'   are ignored; the password is never read.
' - Whole numbers: Jet has no 64-bit integer, so every Int64 that SQLite hands back (columns declared INTEGER,
'   LONG, COUNTER, count(*), last_insert_rowid()) is returned as Int32 when it fits, by ExecuteScalar and by
'   the data reader (values and GetFieldType). A schema may declare INT or INTEGER alike; DirectCast(..., Int32)
'   on a reader value works with either.
' - Yes/No columns: declare them YESNO, BOOLEAN or BIT so SQLite hands back Boolean (1 and -1 are True).
' - Yes/No parameters are stored as Jet stores them: -1 for True, 0 for False.
' - Auto-numbered ids (the ids the INSERTs leave out, read back with SELECT @@IDENTITY): declare them exactly
'   "INTEGER PRIMARY KEY AUTOINCREMENT" in a schema written for sqlite3 ("INT PRIMARY KEY" numbers nothing;
'   AUTOINCREMENT, like Jet's counter, never hands out a deleted id again). The stand-in turns the program's own
'   "COUNTER" in CREATE TABLE into that.
' - Text comparison and ORDER BY are case-sensitive in SQLite (Jet's are not): declare key and code columns
'   with COLLATE NOCASE where the data's case may differ.
' - SQL the program sends that SQLite does not take is rewritten (JetToSqlite.Rewrite): SELECT @@IDENTITY,
'   COUNTER columns in CREATE TABLE, ALTER TABLE ... ADD COLUMN ... NOT NULL without a default.
' - "?" placeholders are bound by position; parameter names are not used for binding.

Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                If State <> ConnectionState.Closed Then Throw New InvalidOperationException("The connection is open.")
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return JetToSqlite.DataSourceOf(_connectionString)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                If _sqlite Is Nothing Then Throw New InvalidOperationException("The connection is closed.")
                Return _sqlite.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If _sqlite Is Nothing Then Return ConnectionState.Closed
                Return _sqlite.State
            End Get
        End Property

        ' The open SQLite connection the commands run on.
        Friend ReadOnly Property SqliteConnection As SqliteConnection
            Get
                Return _sqlite
            End Get
        End Property

        Public Overrides Sub Open()
            If State <> ConnectionState.Closed Then Throw New InvalidOperationException("The connection is already open.")
            Dim path As String = JetToSqlite.FilePath(DataSource)
            If path = "" Then Throw New InvalidOperationException("The connection string names no Data Source.")
            ' Like Jet, open only an existing database file.
            Dim builder As New SqliteConnectionStringBuilder()
            builder.DataSource = path
            builder.FailIfMissing = True
            Dim connection As New SqliteConnection(builder.ToString())
            Try
                connection.Open()
            Catch
                connection.Dispose()
                Throw
            End Try
            _sqlite = connection
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If _sqlite Is Nothing Then Return
            _sqlite.Dispose()
            _sqlite = Nothing
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException("A Jet database file holds one database.")
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException("Transactions are not used by the program.")
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Dim command As New OleDbCommand()
            command.Connection = Me
            Return command
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
