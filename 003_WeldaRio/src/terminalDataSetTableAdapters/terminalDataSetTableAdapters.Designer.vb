Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Namespace terminalDataSetTableAdapters

    '''<summary>
    '''The adapters of terminalDataSet: the rows of the local terminal.mdb (My.Settings.termalayar,
    '''always the terminal.mdb beside the exe) read and written over OleDb, one table each; the
    '''DataTable terminalayar holds the table ayar, which the program's other readers and writers use.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class terminalayarTableAdapter
        Inherits TerminalTableAdapterBase

        Public Sub New()
            MyBase.New("ayar")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As terminalDataSet.terminalayarDataTable) As Integer
            Return FillTable(dataTable)
        End Function

        Public Overridable Function GetData() As terminalDataSet.terminalayarDataTable
            Dim dataTable As New terminalDataSet.terminalayarDataTable()
            FillTable(dataTable)
            Return dataTable
        End Function

        Public Overridable Overloads Function Update(ByVal dataTable As terminalDataSet.terminalayarDataTable) As Integer
            Return UpdateRows(dataTable)
        End Function

        Public Overridable Overloads Function Update(ByVal dataSet As terminalDataSet) As Integer
            Return UpdateRows(dataSet.terminalayar)
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class nbaayarTableAdapter
        Inherits TerminalTableAdapterBase

        Public Sub New()
            MyBase.New("nbaayar")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As terminalDataSet.nbaayarDataTable) As Integer
            Return FillTable(dataTable)
        End Function

        Public Overridable Function GetData() As terminalDataSet.nbaayarDataTable
            Dim dataTable As New terminalDataSet.nbaayarDataTable()
            FillTable(dataTable)
            Return dataTable
        End Function

        Public Overridable Overloads Function Update(ByVal dataTable As terminalDataSet.nbaayarDataTable) As Integer
            Return UpdateRows(dataTable)
        End Function

        Public Overridable Overloads Function Update(ByVal dataSet As terminalDataSet) As Integer
            Return UpdateRows(dataSet.nbaayar)
        End Function
    End Class

    '''<summary>SELECT * of one terminal.mdb table; the OleDbCommandBuilder writes the changed rows back.</summary>
    Public MustInherit Class TerminalTableAdapterBase
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly _tableName As String
        Private _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection

        Protected Sub New(ByVal tableName As String)
            _tableName = tableName
            Me.ClearBeforeFill = True
        End Sub

        Public Property ClearBeforeFill As Boolean

        Friend Property Connection() As OleDbConnection
            Get
                If _connection Is Nothing Then _connection = New OleDbConnection(My.MySettings.Default.termalayar)
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
                _adapter = Nothing
            End Set
        End Property

        Protected Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If _adapter Is Nothing Then
                    _adapter = New OleDbDataAdapter("SELECT * FROM " & _tableName, Connection)
                    _adapter.TableMappings.Add("Table", _tableName)
                    ' The builder makes the INSERT/UPDATE/DELETE commands when rows are written.
                    Dim builder As New OleDbCommandBuilder(_adapter) With {.QuotePrefix = "[", .QuoteSuffix = "]"}
                End If
                Return _adapter
            End Get
        End Property

        Protected Function FillTable(ByVal dataTable As DataTable) As Integer
            If Me.ClearBeforeFill Then dataTable.Clear()
            Return Adapter.Fill(dataTable)
        End Function

        Protected Function UpdateRows(ByVal dataTable As DataTable) As Integer
            Return Adapter.Update(dataTable)
        End Function

        Public Overridable Overloads Function Update(ByVal dataRows() As DataRow) As Integer
            Return Adapter.Update(dataRows)
        End Function
    End Class
End Namespace
