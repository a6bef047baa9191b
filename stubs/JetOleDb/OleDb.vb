' Stand-in for the System.Data.OleDb members 003 (WeldaRio) calls on its local terminal.mdb: Mono's
' System.Data has no OleDb ("OleDb is not implemented") and Jet is a Windows engine. Compiled into the
' program as linked source (a source type takes precedence over System.Data's of the same name). The
' work is handed on to SQLite through Mono's own Mono.Data.Sqlite, reached by its invariant name, so
' terminal.mdb is a SQLite file here (003 ships it in that form). Jet's [names], positional ? parameters
' and ALTER TABLE ... ADD COLUMN ... TEXT(255) run in SQLite as they are.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Boolean] = 11
        [Integer] = 3
        VarWChar = 202
    End Enum

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Columns As New Guid("c8b52214-5cf3-11ce-ade5-00aa0044773d")
    End Class

    ''' <summary>Provider=...;Data Source=... (the Jet provider's keywords).</summary>
    Public Class OleDbConnectionStringBuilder
        Inherits DbConnectionStringBuilder

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property Provider As String
            Get
                Return If(ContainsKey("Provider"), CStr(Me("Provider")), "")
            End Get
            Set(value As String)
                Me("Provider") = value
            End Set
        End Property

        Public Property DataSource As String
            Get
                Return If(ContainsKey("Data Source"), CStr(Me("Data Source")), "")
            End Get
            Set(value As String)
                Me("Data Source") = value
            End Set
        End Property
    End Class

    ''' <summary>A connection to the database file named by Data Source, opened as SQLite.</summary>
    Public Class OleDbConnection
        Implements IDisposable

        Friend Shared ReadOnly Factory As DbProviderFactory = DbProviderFactories.GetFactory("Mono.Data.Sqlite")
        Friend ReadOnly Inner As DbConnection = Factory.CreateConnection()

        Public Sub New(connectionString As String)
            Dim sqlite = Factory.CreateConnectionStringBuilder()
            sqlite("Data Source") = New OleDbConnectionStringBuilder(connectionString).DataSource
            sqlite("FailIfMissing") = True
            Inner.ConnectionString = sqlite.ConnectionString
        End Sub

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            If Inner.State <> ConnectionState.Open Then Open()
            Return New OleDbTransaction(Inner.BeginTransaction())
        End Function

        ''' <summary>Columns: one row (TABLE_NAME, COLUMN_NAME) a column of the restricted table (and column name).</summary>
        Public Function GetOleDbSchemaTable(schema As Guid, restrictions As Object()) As DataTable
            If schema <> OleDbSchemaGuid.Columns Then Throw New NotSupportedException("OleDbSchemaGuid " & schema.ToString())
            Using command = New OleDbCommand("SELECT ? AS TABLE_NAME, name AS COLUMN_NAME FROM pragma_table_info(?) WHERE ? IS NULL OR name = ?", Me)
                For Each value In {restrictions(2), restrictions(2), restrictions(3), restrictions(3)}
                    command.Parameters.Add("", OleDbType.VarWChar).Value = If(value, DBNull.Value)
                Next
                ' read row by row: DataTable.Load asks Mono.Data.Sqlite for the schema, which fails on a pragma's columns
                Dim table As New DataTable("Columns")
                table.Columns.Add("TABLE_NAME")
                table.Columns.Add("COLUMN_NAME")
                Using reader = command.Inner.ExecuteReader()
                    While reader.Read()
                        table.Rows.Add(reader.GetValue(0), reader.GetValue(1))
                    End While
                End Using
                Return table
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class OleDbTransaction
        Implements IDisposable

        Friend ReadOnly Inner As DbTransaction

        Friend Sub New(inner As DbTransaction)
            Me.Inner = inner
        End Sub

        Public Sub Commit()
            Inner.Commit()
        End Sub

        ''' <summary>Not committed: rolled back.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    ''' <summary>A command whose ? parameters are bound by position, in the order they were added.</summary>
    Public Class OleDbCommand
        Implements IDisposable

        Friend ReadOnly Inner As DbCommand

        Public Sub New(commandText As String, connection As OleDbConnection, Optional transaction As OleDbTransaction = Nothing)
            Inner = connection.Inner.CreateCommand()
            Inner.CommandText = commandText
            If transaction IsNot Nothing Then Inner.Transaction = transaction.Inner
            Parameters = New OleDbParameterCollection(Inner)
        End Sub

        Public ReadOnly Property Parameters As OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Inner.ExecuteReader())
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly _command As DbCommand

        Friend Sub New(command As DbCommand)
            _command = command
        End Sub

        ''' <summary>The name is not bound (OLE DB binds ? by position): the SQLite parameter stays unnamed.</summary>
        Public Function Add(name As String, type As OleDbType, Optional size As Integer = 0) As OleDbParameter
            Dim parameter = _command.CreateParameter()
            parameter.DbType = If(type = OleDbType.Integer, DbType.Int32, If(type = OleDbType.Boolean, DbType.Boolean, DbType.String))
            If size > 0 Then parameter.Size = size
            _command.Parameters.Add(parameter)
            Return New OleDbParameter(parameter)
        End Function
    End Class

    Public Class OleDbParameter
        Private ReadOnly _inner As DbParameter

        Friend Sub New(inner As DbParameter)
            _inner = inner
        End Sub

        Public Property Value As Object
            Get
                Return _inner.Value
            End Get
            Set(value As Object)
                _inner.Value = value
            End Set
        End Property
    End Class

    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly _inner As DbDataReader

        Friend Sub New(inner As DbDataReader)
            _inner = inner
        End Sub

        Public Function Read() As Boolean
            Return _inner.Read()
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return _inner(name)
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            _inner.Dispose()
        End Sub
    End Class

    ''' <summary>Fills and writes back one table through SQLite's own adapter on the connection.</summary>
    Public Class OleDbDataAdapter
        Inherits ComponentModel.Component

        Friend ReadOnly Inner As DbDataAdapter = OleDbConnection.Factory.CreateDataAdapter()

        Public Sub New(selectCommandText As String, connection As OleDbConnection)
            Inner.SelectCommand = New OleDbCommand(selectCommandText, connection).Inner
        End Sub

        Public ReadOnly Property TableMappings As DataTableMappingCollection
            Get
                Return Inner.TableMappings
            End Get
        End Property

        Public Function Fill(dataTable As DataTable) As Integer
            Return Inner.Fill(dataTable)
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Return Inner.Update(dataTable)
        End Function

        Public Function Update(dataRows As DataRow()) As Integer
            Return Inner.Update(dataRows)
        End Function
    End Class

    ''' <summary>Makes the adapter's INSERT/UPDATE/DELETE from its SELECT, as SQLite's command builder does.</summary>
    Public Class OleDbCommandBuilder
        Inherits ComponentModel.Component

        Private ReadOnly _inner As DbCommandBuilder = OleDbConnection.Factory.CreateCommandBuilder()

        Public Sub New(adapter As OleDbDataAdapter)
            _inner.DataAdapter = adapter.Inner
        End Sub

        Public Property QuotePrefix As String
            Get
                Return _inner.QuotePrefix
            End Get
            Set(value As String)
                _inner.QuotePrefix = value
            End Set
        End Property

        Public Property QuoteSuffix As String
            Get
                Return _inner.QuoteSuffix
            End Get
            Set(value As String)
                _inner.QuoteSuffix = value
            End Set
        End Property
    End Class
End Namespace
