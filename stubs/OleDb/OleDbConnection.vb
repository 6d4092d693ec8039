' Stand-in for System.Data.OleDb.OleDbConnection with the Microsoft Jet 4.0 / ACE OLE DB provider
' (Microsoft Access .mdb files). Mono's System.Data.OleDb is not implemented, so the "data source"
' of the connection string names a SQLite database (made from the SQL files in src/Data) that is
' opened through Mono.Data.Sqlite. Only the members the program calls are here.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection
        ' The commands behind the readers handed out: SQLite's statements are finalized here, on the program's
        ' thread, once their reader is closed (left to the finalizer thread, they were seen to crash Mono).
        Private ReadOnly _readers As New List(Of KeyValuePair(Of SqliteCommand, SqliteDataReader))

        Shared Sub New()
            ' The Access functions the SQL of the program uses (CDate, DateValue, Month, UCase...).
            JetSql.RegisterFunctions()
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return JetSql.DataFile(_connectionString)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides Sub Open()
            If Inner IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim path As String = JetSql.DataFile(_connectionString)
            ' Jet opens an existing file only; SQLite would create an empty one.
            If Not IO.File.Exists(path) Then Throw New IO.FileNotFoundException("Could not find file '" & path & "'.", path)
            Dim builder As New SqliteConnectionStringBuilder()
            builder.DataSource = path
            builder.FailIfMissing = True
            Inner = New SqliteConnection(builder.ConnectionString)
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            For Each r In _readers
                r.Value.Close()
                r.Key.Dispose()
            Next
            _readers.Clear()
            If Inner IsNot Nothing Then Inner.Close()
            Inner = Nothing
        End Sub

        Friend Sub Reading(command As SqliteCommand, reader As SqliteDataReader)
            For Each r In _readers.Where(Function(x) x.Value.IsClosed).ToList()
                r.Key.Dispose()
                _readers.Remove(r)
            Next
            _readers.Add(New KeyValuePair(Of SqliteCommand, SqliteDataReader)(command, reader))
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(connection As OleDbConnection, inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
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

End Namespace
