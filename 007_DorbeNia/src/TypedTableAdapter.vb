Imports System.Data.SqlClient

''' <summary>
''' Base of the table adapters whose DataTables the typed DataSets hold but whose adapters were
''' missing. It does what the generated adapters do: Fill / GetData through its select (text or a
''' stored procedure), and Update writing the changed rows of its table back (insert, update by
''' key, delete by key) on the connection from My.Settings, inside the manager's transaction when
''' TableAdapterManager.UpdateAll runs.
''' </summary>
<System.ComponentModel.DesignerCategory("code")>
Public MustInherit Class TypedTableAdapter(Of TTable As {DataTable, New})
    Inherits System.ComponentModel.Component

    Private ReadOnly _selectText As String
    Private ReadOnly _selectType As CommandType
    Private ReadOnly _writeTable As String
    Private ReadOnly _keyColumn As String
    Private _adapter As SqlDataAdapter
    Private _connection As SqlConnection
    Private _transaction As SqlTransaction

    ''' <param name="selectText">SELECT text, or a procedure name when selectType is StoredProcedure.</param>
    ''' <param name="writeTable">Database table Update writes to; Nothing for a read-only adapter.</param>
    Protected Sub New(selectText As String, Optional selectType As CommandType = CommandType.Text,
                      Optional writeTable As String = Nothing, Optional keyColumn As String = "id")
        _selectText = selectText
        _selectType = selectType
        _writeTable = writeTable
        _keyColumn = keyColumn
        ClearBeforeFill = True
    End Sub

    Public Property ClearBeforeFill As Boolean

    Friend ReadOnly Property Adapter As SqlDataAdapter
        Get
            If _adapter Is Nothing Then
                _adapter = New SqlDataAdapter()
                _adapter.TableMappings.Add("Table", New TTable().TableName)
            End If
            Return _adapter
        End Get
    End Property

    Friend Property Connection As SqlConnection
        Get
            If _connection Is Nothing Then _connection = New SqlConnection(Global.DorbeNia.My.MySettings.Default.datamagazaConnectionString)
            Return _connection
        End Get
        Set(value As SqlConnection)
            _connection = value
        End Set
    End Property

    Friend Property Transaction As SqlTransaction
        Get
            Return _transaction
        End Get
        Set(value As SqlTransaction)
            _transaction = value
        End Set
    End Property

    Public Overridable Function Fill(dataTable As TTable) As Integer
        Return FillWith(dataTable, _selectText, _selectType)
    End Function

    Public Overridable Function GetData() As TTable
        Dim dataTable As New TTable()
        FillWith(dataTable, _selectText, _selectType)
        Return dataTable
    End Function

    ''' <summary>
    ''' Fills the table from any query of this adapter; Nothing as a parameter value goes as NULL.
    ''' </summary>
    Protected Function FillWith(dataTable As TTable, commandText As String, commandType As CommandType, ParamArray parameters As SqlParameter()) As Integer
        If ClearBeforeFill Then dataTable.Clear()
        Adapter.SelectCommand = CreateCommand(commandText, commandType, parameters)
        Return Adapter.Fill(dataTable)
    End Function

    Protected Function Execute(commandText As String, ParamArray parameters As SqlParameter()) As Integer
        Dim command = CreateCommand(commandText, CommandType.Text, parameters)
        Dim opened = command.Connection.State <> ConnectionState.Open
        If opened Then command.Connection.Open()
        Try
            Return command.ExecuteNonQuery()
        Finally
            If opened Then command.Connection.Close()
        End Try
    End Function

    Protected Shared Function Param(name As String, value As Object) As SqlParameter
        Return New SqlParameter(name, If(value, DBNull.Value))
    End Function

    Public Overridable Function Update(dataTable As TTable) As Integer
        Return Update(dataTable.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted))
    End Function

    Public Overridable Function Update(dataRow As DataRow) As Integer
        Return Update(New DataRow() {dataRow})
    End Function

    Public Overridable Function Update(dataRows As DataRow()) As Integer
        If dataRows.Length = 0 Then Return 0
        If _writeTable Is Nothing Then Throw New InvalidOperationException(New TTable().TableName & " yalnız oxunur.")
        BuildWriteCommands(dataRows(0).Table)
        Return Adapter.Update(dataRows)
    End Function

    Private Function CreateCommand(commandText As String, commandType As CommandType, parameters As SqlParameter()) As SqlCommand
        Dim command As New SqlCommand(commandText, Connection) With {.CommandType = commandType, .Transaction = Transaction}
        command.Parameters.AddRange(parameters)
        Return command
    End Function

    ''' <summary>
    ''' The written columns are the table's own ones other than the key; the key comes back from
    ''' the insert into the row, so the row keeps its database id.
    ''' </summary>
    Private Sub BuildWriteCommands(table As DataTable)
        Dim columns = table.Columns.Cast(Of DataColumn)().Where(Function(c) Not String.Equals(c.ColumnName, _keyColumn, StringComparison.OrdinalIgnoreCase) AndAlso c.Expression = "" AndAlso Not c.ReadOnly).ToList()
        Dim names = String.Join(", ", columns.Select(Function(c) "[" & c.ColumnName & "]"))
        Dim values = String.Join(", ", columns.Select(Function(c, i) "@p" & i))
        Dim sets = String.Join(", ", columns.Select(Function(c, i) "[" & c.ColumnName & "] = @p" & i))

        Dim insert = CreateCommand($"INSERT INTO {_writeTable} ({names}) VALUES ({values}); SELECT CAST(SCOPE_IDENTITY() AS int) AS [{_keyColumn}]", CommandType.Text, {})
        insert.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
        Dim update = CreateCommand($"UPDATE {_writeTable} SET {sets} WHERE [{_keyColumn}] = @key", CommandType.Text, {})
        For i = 0 To columns.Count - 1
            insert.Parameters.Add(New SqlParameter("@p" & i, CObj(Nothing)) With {.SourceColumn = columns(i).ColumnName})
            update.Parameters.Add(New SqlParameter("@p" & i, CObj(Nothing)) With {.SourceColumn = columns(i).ColumnName})
        Next
        update.Parameters.Add(New SqlParameter("@key", CObj(Nothing)) With {.SourceColumn = _keyColumn, .SourceVersion = DataRowVersion.Original})
        Dim delete = CreateCommand($"DELETE FROM {_writeTable} WHERE [{_keyColumn}] = @key", CommandType.Text, {})
        delete.Parameters.Add(New SqlParameter("@key", CObj(Nothing)) With {.SourceColumn = _keyColumn, .SourceVersion = DataRowVersion.Original})

        Adapter.InsertCommand = insert
        Adapter.UpdateCommand = update
        Adapter.DeleteCommand = delete
    End Sub
End Class
