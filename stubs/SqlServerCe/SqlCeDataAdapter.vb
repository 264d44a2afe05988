' Stand-in for SQL Server Compact's System.Data.SqlServerCe over SQLite (Mono.Data.Sqlite), for running under Mono.
Imports System.Data.Common

Namespace System.Data.SqlServerCe

    Public Delegate Sub SqlCeRowUpdatedEventHandler(sender As Object, e As SqlCeRowUpdatedEventArgs)

    ''' <summary>Fills DataTables from SelectCommand and saves their changes through the other commands.</summary>
    ''' <remarks>System.Data.Common.DbDataAdapter does the filling and updating itself.</remarks>
    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        ''' <summary>Raised after each row's insert, update or delete has run, while the connection is still open.</summary>
        Public Event RowUpdated As SqlCeRowUpdatedEventHandler

        Public Sub New()
        End Sub

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        Protected Overrides Function CreateRowUpdatedEvent(dataRow As DataRow, command As IDbCommand, statementType As StatementType,
                                                           tableMapping As DataTableMapping) As RowUpdatedEventArgs
            Return New SqlCeRowUpdatedEventArgs(dataRow, command, statementType, tableMapping)
        End Function

        Protected Overrides Sub OnRowUpdated(value As RowUpdatedEventArgs)
            Dim e As SqlCeRowUpdatedEventArgs = TryCast(value, SqlCeRowUpdatedEventArgs)
            If e IsNot Nothing Then RaiseEvent RowUpdated(Me, e)
            MyBase.OnRowUpdated(value)
        End Sub
    End Class

    ''' <summary>What RowUpdated reports: the row, the command that ran for it, and how it went.</summary>
    Public Class SqlCeRowUpdatedEventArgs
        Inherits RowUpdatedEventArgs

        Public Sub New(dataRow As DataRow, command As IDbCommand, statementType As StatementType, tableMapping As DataTableMapping)
            MyBase.New(dataRow, command, statementType, tableMapping)
        End Sub

        Public Shadows ReadOnly Property Command As SqlCeCommand
            Get
                Return CType(MyBase.Command, SqlCeCommand)
            End Get
        End Property
    End Class

End Namespace
