Option Strict Off
Option Explicit On

Imports System.Data.SqlClient

''' <summary>
''' The shared half of the table adapters this program's designers name but whose generated code
''' is missing: one SELECT per query on the database of My.Settings.datamagazaConnectionString,
''' the rows written back by a SqlCommandBuilder on the adapter's table. Adapter, Connection and
''' Transaction are what TableAdapterManagerUpdate sets for UpdateAll.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>
Public MustInherit Class SqlTableAdapterBase
    Inherits Global.System.ComponentModel.Component

    Private ReadOnly _tableName As String
    Private ReadOnly _selectSql As String
    Private _adapter As SqlDataAdapter
    Private _connection As SqlConnection
    Private _transaction As SqlTransaction

    Protected Sub New(ByVal tableName As String, ByVal selectSql As String)
        _tableName = tableName
        _selectSql = selectSql
        Me.ClearBeforeFill = True
    End Sub

    Public Property ClearBeforeFill As Boolean

    Friend Property Connection() As SqlConnection
        Get
            If _connection Is Nothing Then _connection = New SqlConnection(My.MySettings.Default.datamagazaConnectionString)
            Return _connection
        End Get
        Set(ByVal value As SqlConnection)
            _connection = value
            If _adapter IsNot Nothing Then _adapter.SelectCommand.Connection = value
        End Set
    End Property

    Friend Property Transaction() As SqlTransaction
        Get
            Return _transaction
        End Get
        Set(ByVal value As SqlTransaction)
            _transaction = value
            If _adapter IsNot Nothing Then _adapter.SelectCommand.Transaction = value
        End Set
    End Property

    Protected Friend ReadOnly Property Adapter() As SqlDataAdapter
        Get
            If _adapter Is Nothing Then
                _adapter = New SqlDataAdapter(New SqlCommand(_selectSql, Connection, _transaction))
                _adapter.TableMappings.Add("Table", _tableName)
                ' The builder makes the INSERT/UPDATE/DELETE commands when rows are written.
                Dim builder As New SqlCommandBuilder(_adapter)
            End If
            Return _adapter
        End Get
    End Property

    ''' <summary>Fills the table with the rows of one query; the parameters go in as values.</summary>
    Protected Function FillWith(ByVal dataTable As DataTable, ByVal sql As String, ParamArray parameters As SqlParameter()) As Integer
        If Me.ClearBeforeFill Then dataTable.Clear()
        Using command As New SqlCommand(sql, Connection, _transaction)
            command.Parameters.AddRange(parameters)
            Using reader As New SqlDataAdapter(command)
                Return reader.Fill(dataTable)
            End Using
        End Using
    End Function

    Protected Function FillAll(ByVal dataTable As DataTable) As Integer
        Return FillWith(dataTable, _selectSql)
    End Function

    Protected Shared Function Value(ByVal name As String, ByVal v As Object) As SqlParameter
        Return New SqlParameter(name, If(v, DBNull.Value))
    End Function

    Public Overridable Overloads Function Update(ByVal dataTable As DataTable) As Integer
        Return Adapter.Update(dataTable)
    End Function

    Public Overridable Overloads Function Update(ByVal dataRows() As DataRow) As Integer
        Return Adapter.Update(dataRows)
    End Function
End Class
