' Stand-in for System.Data.OleDb, which does not run under Mono: OleDbConnection and
' OleDbTransaction hand the work to SQLite through Mono.Data.Sqlite. Only "Data Source" of the
' connection string counts: |DataDirectory| is the AppDomain's "DataDirectory", else the
' program's folder, and backslashes are path separators; Provider and the other keys are
' ignored. The database file must exist already.
Option Strict Off
Option Explicit On

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits Global.System.Data.Common.DbConnection

        Private _connectionString As String = ""
        Private _sqlite As Global.Mono.Data.Sqlite.SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
                ' The setter drops the SQLite connection without closing it and accepts a change
                ' while open, whereas the real OleDbConnection throws InvalidOperationException
                ' when the string is changed on an open connection.
                _sqlite = Nothing
            End Set
        End Property

        ' The SQLite connection underneath, for OleDbCommand.
        Friend ReadOnly Property Sqlite() As Global.Mono.Data.Sqlite.SqliteConnection
            Get
                Return _sqlite
            End Get
        End Property

        Public Overrides ReadOnly Property State() As Global.System.Data.ConnectionState
            Get
                If _sqlite Is Nothing Then
                    Return Global.System.Data.ConnectionState.Closed
                End If
                Return _sqlite.State
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return PercorsoFile(_connectionString)
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return _sqlite.ServerVersion
            End Get
        End Property

        Public Overrides Sub Open()
            If _sqlite Is Nothing Then
                Dim builder As New Global.Mono.Data.Sqlite.SqliteConnectionStringBuilder()
                builder.DataSource = PercorsoFile(_connectionString)
                builder.FailIfMissing = True
                _sqlite = New Global.Mono.Data.Sqlite.SqliteConnection(builder.ConnectionString)
            End If
            _sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            If _sqlite IsNot Nothing Then
                _sqlite.Close()
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            ' This always throws, whereas the real OleDbConnection asks the provider to switch
            ' database.
            Throw New Global.System.NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As Global.System.Data.IsolationLevel) As Global.System.Data.Common.DbTransaction
            ' The isolation level asked for is ignored, and SQLite's default is used, unlike the
            ' real OleDbConnection, which passes the level to the provider.
            Return New OleDbTransaction(Me, _sqlite.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As Global.System.Data.Common.DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                Me.Close()
            End If
            MyBase.Dispose(disposing)
        End Sub

        ' The database file that "Data Source" names, as .NET resolves |DataDirectory|.
        Private Shared Function PercorsoFile(ByVal connectionString As String) As String
            Dim builder As New Global.System.Data.Common.DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Dim percorso As String = CStr(builder("Data Source")).Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar)
            Const segnaposto As String = "|DataDirectory|"
            If percorso.StartsWith(segnaposto, Global.System.StringComparison.OrdinalIgnoreCase) Then
                Dim cartella As String = TryCast(Global.System.AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(cartella) Then
                    cartella = Global.System.AppDomain.CurrentDomain.BaseDirectory
                End If
                percorso = Global.System.IO.Path.Combine(cartella, percorso.Substring(segnaposto.Length).TrimStart(Global.System.IO.Path.DirectorySeparatorChar))
            End If
            Return percorso
        End Function
    End Class

    Public Class OleDbTransaction
        Inherits Global.System.Data.Common.DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Sqlite As Global.Mono.Data.Sqlite.SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal transazione As Global.Mono.Data.Sqlite.SqliteTransaction)
            _connection = connection
            Sqlite = transazione
        End Sub

        Public Shadows ReadOnly Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection() As Global.System.Data.Common.DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As Global.System.Data.IsolationLevel
            Get
                Return Sqlite.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Sqlite.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Sqlite.Rollback()
        End Sub
    End Class

End Namespace
