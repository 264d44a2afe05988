' Stand-in for SQL Server Compact's System.Data.SqlServerCe over SQLite (Mono.Data.Sqlite), for running under Mono.
Imports System.Data.Common

Namespace System.Data.SqlServerCe

    ''' <summary>The type of the table adapters' Transaction; nothing in the program begins a transaction.</summary>
    Public MustInherit Class SqlCeTransaction
        Inherits DbTransaction
    End Class

End Namespace
