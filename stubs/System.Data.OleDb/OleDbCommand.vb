' Stand-in for System.Data.OleDb, which does not run under Mono: OleDbCommand, its parameters
' and OleDbType. A command runs its text on SQLite through Mono.Data.Sqlite; the "?"
' placeholders take the parameters by position, whatever their names.
Option Strict Off
Option Explicit On

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits Global.System.Data.Common.DbCommand

        Private _commandText As String = ""
        ''' <summary>
        ''' CommandType is only stored: the text always runs as plain SQL, whereas the real
        ''' OleDbCommand handles StoredProcedure and TableDirect differently.
        ''' </summary>
        Private _commandType As Global.System.Data.CommandType = Global.System.Data.CommandType.Text
        ''' <summary>
        ''' CommandTimeout is only stored and never passed to SQLite, so this value has no effect
        ''' here, unlike the real OleDbCommand, which hands it to the provider.
        ''' </summary>
        Private _commandTimeout As Integer = 30
        ' None: these commands return no rows, and Mono's DbDataAdapter would accept an inserted row
        ' even with AcceptChangesDuringUpdate off if it read the insert's (empty) result.
        Private _updatedRowSource As Global.System.Data.UpdateRowSource = Global.System.Data.UpdateRowSource.None
        Private _designTimeVisible As Boolean = True
        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            _commandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            _commandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                _commandText = value
            End Set
        End Property

        Public Overrides Property CommandType() As Global.System.Data.CommandType
            Get
                Return _commandType
            End Get
            Set(ByVal value As Global.System.Data.CommandType)
                _commandType = value
            End Set
        End Property

        Public Overrides Property CommandTimeout() As Integer
            Get
                Return _commandTimeout
            End Get
            Set(ByVal value As Integer)
                _commandTimeout = value
            End Set
        End Property

        ''' <summary>
        ''' The real OleDbCommand defaults this to Both.
        ''' </summary>
        Public Overrides Property UpdatedRowSource() As Global.System.Data.UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(ByVal value As Global.System.Data.UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean
            Get
                Return _designTimeVisible
            End Get
            Set(ByVal value As Boolean)
                _designTimeVisible = value
            End Set
        End Property

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As Global.System.Data.Common.DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As Global.System.Data.Common.DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction() As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction() As Global.System.Data.Common.DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As Global.System.Data.Common.DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As Global.System.Data.Common.DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return CType(Me.ExecuteDbDataReader(Global.System.Data.CommandBehavior.Default), OleDbDataReader)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As Global.System.Data.CommandBehavior) As OleDbDataReader
            Return CType(Me.ExecuteDbDataReader(behavior), OleDbDataReader)
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As Global.System.Data.CommandBehavior) As Global.System.Data.Common.DbDataReader
            Dim comando As Global.Mono.Data.Sqlite.SqliteCommand = Me.ComandoSqlite()
            Return New OleDbDataReader(comando, comando.ExecuteReader(behavior))
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using comando As Global.Mono.Data.Sqlite.SqliteCommand = Me.ComandoSqlite()
                Return comando.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using comando As Global.Mono.Data.Sqlite.SqliteCommand = Me.ComandoSqlite()
                Return comando.ExecuteScalar()
            End Using
        End Function

        ''' <summary>
        ''' The body is empty, so nothing is prepared, unlike the real OleDbCommand, which prepares
        ''' the command on the provider.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        ''' <summary>
        ''' The body is empty, so a running command is not cancelled, unlike the real OleDbCommand,
        ''' which asks the provider to cancel it.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Protected Overrides Function CreateDbParameter() As Global.System.Data.Common.DbParameter
            Return New OleDbParameter()
        End Function

        ' The same text on the SQLite connection, with the parameter values in order.
        Private Function ComandoSqlite() As Global.Mono.Data.Sqlite.SqliteCommand
            ' With no connection set, this throws NullReferenceException, where the real
            ' OleDbCommand throws InvalidOperationException. Only each parameter's Value is passed
            ' on, so Direction, Size and the declared types are ignored, and output parameters
            ' never get values back.
            Dim comando As New Global.Mono.Data.Sqlite.SqliteCommand(_commandText, _connection.Sqlite)
            If _transaction IsNot Nothing Then
                comando.Transaction = _transaction.Sqlite
            End If
            For Each parametro As OleDbParameter In _parameters
                Dim valore As New Global.Mono.Data.Sqlite.SqliteParameter()
                valore.Value = parametro.Value
                comando.Parameters.Add(valore)
            Next
            Return comando
        End Function
    End Class

    Public Class OleDbParameter
        Inherits Global.System.Data.Common.DbParameter

        Private _parameterName As String = ""
        Private _oleDbType As OleDbType = OleDbType.VarWChar
        Private _dbType As Global.System.Data.DbType = Global.System.Data.DbType.String
        Private _direction As Global.System.Data.ParameterDirection = Global.System.Data.ParameterDirection.Input
        Private _isNullable As Boolean
        Private _size As Integer
        Private _sourceColumn As String = ""
        Private _sourceColumnNullMapping As Boolean
        Private _sourceVersion As Global.System.Data.DataRowVersion = Global.System.Data.DataRowVersion.Current
        Private _value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            _parameterName = name
            _oleDbType = dataType
        End Sub

        ' The form typed TableAdapters use; precision and scale do not matter to SQLite.
        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As Global.System.Data.ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As Global.System.Data.DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            _parameterName = parameterName
            _oleDbType = dbType
            _size = size
            _direction = direction
            _sourceColumn = sourceColumn
            _sourceVersion = sourceVersion
            _sourceColumnNullMapping = sourceColumnNullMapping
            _value = value
        End Sub

        ''' <summary>
        ''' OleDbType and DbType are kept apart here, so setting one leaves the other unchanged,
        ''' unlike the real OleDbParameter, which keeps them in step.
        ''' </summary>
        Public Property OleDbType() As OleDbType
            Get
                Return _oleDbType
            End Get
            Set(ByVal value As OleDbType)
                _oleDbType = value
            End Set
        End Property

        Public Overrides Property DbType() As Global.System.Data.DbType
            Get
                Return _dbType
            End Get
            Set(ByVal value As Global.System.Data.DbType)
                _dbType = value
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _dbType = Global.System.Data.DbType.String
        End Sub

        Public Overrides Property Direction() As Global.System.Data.ParameterDirection
            Get
                Return _direction
            End Get
            Set(ByVal value As Global.System.Data.ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable() As Boolean
            Get
                Return _isNullable
            End Get
            Set(ByVal value As Boolean)
                _isNullable = value
            End Set
        End Property

        Public Overrides Property ParameterName() As String
            Get
                Return _parameterName
            End Get
            Set(ByVal value As String)
                _parameterName = value
            End Set
        End Property

        Public Overrides Property Size() As Integer
            Get
                Return _size
            End Get
            Set(ByVal value As Integer)
                _size = value
            End Set
        End Property

        Public Overrides Property SourceColumn() As String
            Get
                Return _sourceColumn
            End Get
            Set(ByVal value As String)
                _sourceColumn = value
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping() As Boolean
            Get
                Return _sourceColumnNullMapping
            End Get
            Set(ByVal value As Boolean)
                _sourceColumnNullMapping = value
            End Set
        End Property

        Public Overrides Property SourceVersion() As Global.System.Data.DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(ByVal value As Global.System.Data.DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

        Public Overrides Property Value() As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
            End Set
        End Property
    End Class

    Public Class OleDbParameterCollection
        Inherits Global.System.Data.Common.DbParameterCollection

        Private ReadOnly _items As New Global.System.Collections.Generic.List(Of OleDbParameter)()

        Friend Sub New()
        End Sub

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            _items.Add(value)
            Return value
        End Function

        ''' <summary>
        ''' A null value is added as a null entry, where the real collection throws
        ''' ArgumentNullException.
        ''' </summary>
        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(ByVal value As OleDbParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                Return _items(IndexOf(parameterName))
            End Get
            Set(ByVal value As OleDbParameter)
                _items(IndexOf(parameterName)) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Sub AddRange(ByVal values As Global.System.Array)
            For Each valore As OleDbParameter In values
                _items.Add(valore)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Global.System.Array, ByVal index As Integer)
            CType(_items, Global.System.Collections.ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As Global.System.Collections.IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            ' A missing name gives -1, so the name indexers and RemoveAt(String) fail with
            ' ArgumentOutOfRangeException from the list, where the real collection throws
            ' IndexOutOfRangeException.
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, Global.System.StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As Global.System.Data.Common.DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As Global.System.Data.Common.DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As Global.System.Data.Common.DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As Global.System.Data.Common.DbParameter)
            _items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    ' The OLE DB types the program's parameters use, with their OLE DB values.
    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Date] = 7
        [Boolean] = 11
        WChar = 130
        VarChar = 200
        VarWChar = 202
        LongVarWChar = 203
    End Enum

End Namespace
