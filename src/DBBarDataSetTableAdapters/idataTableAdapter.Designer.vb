Option Strict Off
Option Explicit On

Namespace DBBarDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data. idata's columns change
    '''at run time (Form1.addcolumn / delcolumn), so its commands are built from the table's columns.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class idataTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
                    Me._adapter.TableMappings.Add("Table", "idata")
                    Me._adapter.SelectCommand = New Global.System.Data.SqlServerCe.SqlCeCommand("SELECT * FROM [idata]", Me.Connection)
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend ReadOnly Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection(My.MySettings.Default.DB2ConnectionString)
                End If
                Return Me._connection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DBBarDataSet.idataDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As DBBarDataSet.idataDataTable) As Integer
            Me.InitCommands(dataTable)
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataSet As DBBarDataSet) As Integer
            Return Me.Update(dataSet.idata)
        End Function
        
        '''<summary>
        '''INSERT, UPDATE and DELETE over every column of the table but the key "int", one parameter each.
        '''</summary>
        Private Sub InitCommands(ByVal table As Global.System.Data.DataTable)
            Dim names As New Global.System.Collections.Generic.List(Of String)
            For Each column As Global.System.Data.DataColumn In table.Columns
                If (column.ColumnName <> "int") Then
                    names.Add(column.ColumnName)
                End If
            Next
            Dim insertCommand As New Global.System.Data.SqlServerCe.SqlCeCommand()
            Dim updateCommand As New Global.System.Data.SqlServerCe.SqlCeCommand()
            Dim columnList As New Global.System.Text.StringBuilder()
            Dim valueList As New Global.System.Text.StringBuilder()
            Dim setList As New Global.System.Text.StringBuilder()
            For i As Integer = 0 To (names.Count - 1)
                Dim quoted As String = "[" & names(i).Replace("]", "]]") & "]"
                Dim separator As String = If(i = 0, "", ", ")
                columnList.Append(separator & quoted)
                valueList.Append(separator & "@p" & (i + 1))
                setList.Append(separator & quoted & " = @p" & (i + 1))
                insertCommand.Parameters.Add(Me.NewParameter("@p" & (i + 1), Global.System.Data.SqlDbType.NVarChar, names(i), Global.System.Data.DataRowVersion.Current))
                updateCommand.Parameters.Add(Me.NewParameter("@p" & (i + 1), Global.System.Data.SqlDbType.NVarChar, names(i), Global.System.Data.DataRowVersion.Current))
            Next
            insertCommand.CommandText = "INSERT INTO [idata] (" & columnList.ToString & ") VALUES (" & valueList.ToString & ")"
            updateCommand.CommandText = "UPDATE [idata] SET " & setList.ToString & " WHERE ([int] = @p" & (names.Count + 1) & ")"
            updateCommand.Parameters.Add(Me.NewParameter("@p" & (names.Count + 1), Global.System.Data.SqlDbType.Int, "int", Global.System.Data.DataRowVersion.Original))
            Dim deleteCommand As New Global.System.Data.SqlServerCe.SqlCeCommand("DELETE FROM [idata] WHERE ([int] = @p1)", Me.Connection)
            deleteCommand.Parameters.Add(Me.NewParameter("@p1", Global.System.Data.SqlDbType.Int, "int", Global.System.Data.DataRowVersion.Original))
            insertCommand.Connection = Me.Connection
            updateCommand.Connection = Me.Connection
            Me.Adapter.InsertCommand = insertCommand
            Me.Adapter.UpdateCommand = updateCommand
            Me.Adapter.DeleteCommand = deleteCommand
        End Sub
        
        Private Function NewParameter(ByVal name As String, ByVal type As Global.System.Data.SqlDbType, ByVal sourceColumn As String, ByVal version As Global.System.Data.DataRowVersion) As Global.System.Data.SqlServerCe.SqlCeParameter
            Return New Global.System.Data.SqlServerCe.SqlCeParameter(name, type, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), sourceColumn, version, Nothing)
        End Function
        
        '''<summary>
        '''An inserted row takes the key the database gave it, so that it can be changed or deleted later
        '''in the same session.
        '''</summary>
        Private Sub _adapter_RowUpdated(ByVal sender As Object, ByVal e As Global.System.Data.SqlServerCe.SqlCeRowUpdatedEventArgs) Handles _adapter.RowUpdated
            If ((e.StatementType = Global.System.Data.StatementType.Insert)  _
                        AndAlso (e.Status = Global.System.Data.UpdateStatus.[Continue])) Then
                Dim key As Object = New Global.System.Data.SqlServerCe.SqlCeCommand("SELECT MAX([int]) FROM [idata]", e.Command.Connection).ExecuteScalar
                Dim column As Global.System.Data.DataColumn = e.Row.Table.Columns("int")
                Dim wasReadOnly As Boolean = column.ReadOnly
                column.ReadOnly = false
                e.Row(column) = key
                column.ReadOnly = wasReadOnly
            End If
        End Sub
    End Class
    
End Namespace
