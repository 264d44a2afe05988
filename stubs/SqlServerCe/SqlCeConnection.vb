' Stand-in for SQL Server Compact's System.Data.SqlServerCe over SQLite (Mono.Data.Sqlite), for running under Mono.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    ''' <summary>A connection to the database file that "Data Source" names, opened as SQLite.</summary>
    Public Class SqlCeConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        ''' <summary>The database file's path: "Data Source" with |DataDirectory| expanded and \ read as /.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim b As New DbConnectionStringBuilder()
                b.ConnectionString = _connectionString
                Dim v As Object = Nothing
                If Not b.TryGetValue("Data Source", v) Then Return ""
                Dim path As String = CStr(v)
                Const Macro As String = "|DataDirectory|"
                If path.StartsWith(Macro, StringComparison.OrdinalIgnoreCase) Then
                    Dim dir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
                    path = dir.TrimEnd("/"c, "\"c) & "/" & path.Substring(Macro.Length).TrimStart("/"c, "\"c)
                End If
                Return path.Replace("\"c, "/"c)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                If _inner Is Nothing Then Return ""
                ' This stub reports the SQLite library's version string here, not a SQL Server
                ' Compact engine version as the real connection does.
                Return _inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If _inner Is Nothing Then Return ConnectionState.Closed
                Return _inner.State
            End Get
        End Property

        ''' <summary>The open SQLite connection that commands run on (Nothing while closed).</summary>
        Friend ReadOnly Property Inner As SqliteConnection
            Get
                If State = ConnectionState.Closed Then Return Nothing
                Return _inner
            End Get
        End Property

        ''' <summary>Opens the file; a missing file is an error, as with the real engine.</summary>
        Public Overrides Sub Open()
            Dim b As New SqliteConnectionStringBuilder()
            b.DataSource = DataSource
            b.FailIfMissing = True
            DropInner()
            _inner = New SqliteConnection(b.ConnectionString)
            _inner.Open()
        End Sub

        Public Overrides Sub Close()
            DropInner()
        End Sub

        Private Sub DropInner()
            If _inner IsNot Nothing Then
                _inner.Dispose()
                _inner = Nothing
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Transactions are refused with NotSupportedException in this stub, unlike SQL Server
        ''' Compact, whose BeginTransaction starts a real transaction on the connection.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then DropInner()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
