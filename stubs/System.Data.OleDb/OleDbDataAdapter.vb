' Stand-in for System.Data.OleDb, which does not run under Mono: OleDbDataAdapter leaves Fill,
' Update, TableMappings and AcceptChangesDuringUpdate to DbDataAdapter, which runs the
' OleDbCommand objects below (on SQLite).
Option Strict Off
Option Explicit On

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' The real OleDbDataAdapter also has constructors that take command text, and RowUpdating and
    ''' RowUpdated events; this one has neither.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits Global.System.Data.Common.DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Shadows Property SelectCommand() As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
