' Stand-in for SQL Server Compact's System.Data.SqlServerCe over SQLite (Mono.Data.Sqlite), for running under Mono.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    ''' <summary>
    ''' An SQL statement. Each time it runs, a SQLite command is built from the same text
    ''' and the parameters' current values, on the connection's open SQLite connection.
    ''' </summary>
    Public Class SqlCeCommand
        Inherits DbCommand

        Private _connection As SqlCeConnection
        Private _transaction As SqlCeTransaction
        Private ReadOnly _parameters As New SqlCeParameterCollection()
        Private _commandText As String = ""
        Private _commandType As CommandType = CommandType.Text
        Private _commandTimeout As Integer = 30
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.None
        Private _designTimeVisible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(commandText As String, connection As SqlCeConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return _connection
            End Get
            Set(value As SqlCeConnection)
                _connection = value
            End Set
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return _transaction
            End Get
            Set(value As SqlCeTransaction)
                _transaction = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Property CommandText As String
            Get
                Return _commandText
            End Get
            Set(value As String)
                _commandText = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return _commandType
            End Get
            Set(value As CommandType)
                _commandType = value
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return _commandTimeout
            End Get
            Set(value As Integer)
                _commandTimeout = value
            End Set
        End Property

        ''' <summary>None by default: adapter updates run ExecuteNonQuery and read nothing back.</summary>
        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(value As UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                Return _designTimeVisible
            End Get
            Set(value As Boolean)
                _designTimeVisible = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using c As SqliteCommand = Build()
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using c As SqliteCommand = Build()
                Return c.ExecuteScalar()
            End Using
        End Function

        ' The reader keeps the SQLite command it came from, so that command is not disposed here.
        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return Build().ExecuteReader(behavior)
        End Function

        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' A SQLite command with this command's text and current parameter values. An empty
        ''' delimited identifier ([]) is refused, as SQL Server Compact does; SQLite would take it
        ''' as a column named "". Quoted strings are read past, so '[]' in one is no name.
        ''' </summary>
        Private Function Build() As SqliteCommand
            For Each m As Match In Regex.Matches(_commandText, "'(?:[^']|'')*'|\[(?:[^\]]|\]\])*\]")
                If m.Value = "[]" Then Throw New DataException("An empty delimited identifier is not valid: " & _commandText)
            Next
            Dim c As New SqliteCommand(_commandText, _connection.Inner)
            For Each p As SqlCeParameter In _parameters
                c.Parameters.Add(p.ToSqlite())
            Next
            Return c
        End Function
    End Class

End Namespace
