' Stand-in for SQL Server Compact's System.Data.SqlServerCe over SQLite (Mono.Data.Sqlite), for running under Mono.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    ''' <summary>A command parameter; its value is copied into a SQLite parameter when the command runs.</summary>
    Public Class SqlCeParameter
        Inherits DbParameter

        Private _parameterName As String = ""
        Private _sqlDbType As SqlDbType = SqlDbType.NVarChar
        Private _size As Integer
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _isNullable As Boolean
        Private _precision As Byte
        Private _scale As Byte
        Private _sourceColumn As String = ""
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current
        Private _sourceColumnNullMapping As Boolean
        Private _value As Object

        Public Sub New()
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                       isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String,
                       sourceVersion As DataRowVersion, value As Object)
            Me.ParameterName = parameterName
            Me.SqlDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Overrides Property ParameterName As String
            Get
                Return _parameterName
            End Get
            Set(value As String)
                _parameterName = If(value, "")
            End Set
        End Property

        Public Property SqlDbType As SqlDbType
            Get
                Return _sqlDbType
            End Get
            Set(value As SqlDbType)
                _sqlDbType = value
            End Set
        End Property

        ''' <summary>The DbType that SqlDbType maps to (setting it picks a matching SqlDbType).</summary>
        Public Overrides Property DbType As DbType
            Get
                Select Case _sqlDbType
                    Case SqlDbType.BigInt : Return DbType.Int64
                    Case SqlDbType.Int : Return DbType.Int32
                    Case SqlDbType.SmallInt : Return DbType.Int16
                    Case SqlDbType.TinyInt : Return DbType.Byte
                    Case SqlDbType.Bit : Return DbType.Boolean
                    Case SqlDbType.Float : Return DbType.Double
                    Case SqlDbType.Real : Return DbType.Single
                    Case SqlDbType.Decimal, SqlDbType.Money : Return DbType.Decimal
                    Case SqlDbType.DateTime : Return DbType.DateTime
                    Case SqlDbType.UniqueIdentifier : Return DbType.Guid
                    Case SqlDbType.Binary, SqlDbType.VarBinary, SqlDbType.Image, SqlDbType.Timestamp : Return DbType.Binary
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(value As DbType)
                Select Case value
                    Case DbType.Int64 : _sqlDbType = SqlDbType.BigInt
                    Case DbType.Int32 : _sqlDbType = SqlDbType.Int
                    Case DbType.Int16 : _sqlDbType = SqlDbType.SmallInt
                    Case DbType.Byte : _sqlDbType = SqlDbType.TinyInt
                    Case DbType.Boolean : _sqlDbType = SqlDbType.Bit
                    Case DbType.Double : _sqlDbType = SqlDbType.Float
                    Case DbType.Single : _sqlDbType = SqlDbType.Real
                    Case DbType.Decimal, DbType.Currency : _sqlDbType = SqlDbType.Decimal
                    Case DbType.DateTime, DbType.Date : _sqlDbType = SqlDbType.DateTime
                    Case DbType.Guid : _sqlDbType = SqlDbType.UniqueIdentifier
                    Case DbType.Binary : _sqlDbType = SqlDbType.VarBinary
                    Case Else : _sqlDbType = SqlDbType.NVarChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _sqlDbType = SqlDbType.NVarChar
        End Sub

        Public Overrides Property Size As Integer
            Get
                Return _size
            End Get
            Set(value As Integer)
                _size = value
            End Set
        End Property

        Public Overrides Property Direction As ParameterDirection
            Get
                Return _direction
            End Get
            Set(value As ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable As Boolean
            Get
                Return _isNullable
            End Get
            Set(value As Boolean)
                _isNullable = value
            End Set
        End Property

        Public Overrides Property Precision As Byte
            Get
                Return _precision
            End Get
            Set(value As Byte)
                _precision = value
            End Set
        End Property

        Public Overrides Property Scale As Byte
            Get
                Return _scale
            End Get
            Set(value As Byte)
                _scale = value
            End Set
        End Property

        Public Overrides Property SourceColumn As String
            Get
                Return _sourceColumn
            End Get
            Set(value As String)
                _sourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceVersion As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean
            Get
                Return _sourceColumnNullMapping
            End Get
            Set(value As Boolean)
                _sourceColumnNullMapping = value
            End Set
        End Property

        Public Overrides Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                _value = value
            End Set
        End Property

        ''' <summary>A SQLite parameter with this one's name, type and current value (Nothing is sent as NULL).</summary>
        Friend Function ToSqlite() As SqliteParameter
            Dim p As New SqliteParameter(_parameterName, DbType)
            p.Value = If(_value, DBNull.Value)
            Return p
        End Function
    End Class

    ''' <summary>The parameters of a SqlCeCommand, in order.</summary>
    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of SqlCeParameter)()

        Friend Sub New()
        End Sub

        Public Overloads Function Add(value As SqlCeParameter) As SqlCeParameter
            _items.Add(value)
            Return value
        End Function

        Default Public Shadows Property Item(index As Integer) As SqlCeParameter
            Get
                Return _items(index)
            End Get
            Set(value As SqlCeParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(parameterName As String) As SqlCeParameter
            Get
                Return _items(IndexOfOrThrow(parameterName))
            End Get
            Set(value As SqlCeParameter)
                _items(IndexOfOrThrow(parameterName)) = value
            End Set
        End Property

        Private Function IndexOfOrThrow(parameterName As String) As Integer
            Dim i As Integer = IndexOf(parameterName)
            If i < 0 Then Throw New IndexOutOfRangeException("No parameter is named " & parameterName & ".")
            Return i
        End Function

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            _items.Add(CType(value, SqlCeParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _items.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOfOrThrow(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _items(IndexOfOrThrow(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _items(IndexOfOrThrow(parameterName)) = CType(value, SqlCeParameter)
        End Sub
    End Class

End Namespace
