' Stand-in for the Jet OLE DB provider (System.Data.OleDb) under Mono: a command whose "?"
' parameters are bound in order, as OLE DB binds them, and run by SQLite on the connection's file.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits Common.DbCommand

        Private ReadOnly _inner As New SqliteCommand()
        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _connection As OleDbConnection

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Public Overrides Property DesignTimeVisible As Boolean

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As Common.DbConnection
            Get
                Return _connection
            End Get
            Set(value As Common.DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ' The parameters as SQLite binds them: by position, without names.
        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return Bound().Parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As Common.DbTransaction

        Private Function Bound() As SqliteCommand
            _inner.Connection = _connection.Inner
            _inner.CommandText = CommandText
            _inner.Parameters.Clear()
            For Each parameter As OleDbParameter In _parameters
                _inner.Parameters.Add(New SqliteParameter() With {.Value = parameter.Value})
            Next
            Return _inner
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Bound().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Bound().ExecuteScalar()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As Common.DbDataReader
            Return Bound().ExecuteReader(behavior)
        End Function

        Public Overrides Sub Cancel()
            _inner.Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return New SqliteParameter()
        End Function
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)
    End Class

    ' Only the value is bound: OLE DB binds "?" parameters by position, not by name.
    Public Class OleDbParameter
        Public Property Value As Object

        Public Sub New(name As String, dataType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Me.Value = value
        End Sub
    End Class

    ' The OLE DB types the table adapters name.
    Public Enum OleDbType
        [Boolean]
        Currency
        [Date]
        [Double]
        [Integer]
        SmallInt
        WChar
    End Enum

    Public Class OleDbDataAdapter
        Inherits Common.DbDataAdapter

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property
    End Class

End Namespace
