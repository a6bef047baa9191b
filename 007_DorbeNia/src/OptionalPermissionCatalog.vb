Imports System.Data.Common
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text

''' <summary>
''' Describes one optional bit column and the value it takes when the column is missing from the
''' database or a new row is created.
''' </summary>
Friend NotInheritable Class OptionalPermissionDefinition
    Public Sub New(columnName As String, defaultValue As Boolean)
        Me.ColumnName = columnName
        Me.DefaultValue = defaultValue
    End Sub

    Public ReadOnly Property ColumnName As String
    Public ReadOnly Property DefaultValue As Boolean
End Class

''' <summary>
''' Pairs a primary permission column with the columns that copy its value; the ParamArray lets a
''' definition list any number of them, including none.
''' </summary>
Friend NotInheritable Class PermissionAliasDefinition
    Public Sub New(primaryColumnName As String, ParamArray aliasColumnNames() As String)
        Me.PrimaryColumnName = primaryColumnName
        Me.AliasColumnNames = aliasColumnNames
    End Sub

    Public ReadOnly Property PrimaryColumnName As String
    Public ReadOnly Property AliasColumnNames As String()
End Class

Friend NotInheritable Class OptionalPermissionCatalog
    ''' <summary>
    ''' This is the only optional permission in All whose default is True.
    ''' </summary>
    Public Const ProductPricesPermissionCode As String = "satisalisqiymetgorme"

    ''' <summary>
    ''' These columns are always selected by name, and BuildSelectColumns quotes them without
    ''' checking that they exist in the table.
    ''' </summary>
    Public Shared ReadOnly BasePermissionColumns As String() = {
        "id",
        "idistifadeci",
        "carilerekran",
        "mehsulekran",
        "kassaekran",
        "psatis",
        "psimtina",
        "pendirim",
        "puserler",
        "piade",
        "pmiqdardeyis",
        "pqiymetdeyis",
        "pcariyesatis",
        "pazaltma",
        "pkassarapor",
        "nbxreport",
        "pqiymetgor",
        "pqiymetgorqaliq",
        "deporaporgorme",
        "deposatissilme",
        "depoalissilme",
        "depoistifadecigorme",
        "depomiqdarduzelis",
        "deposatislargorme",
        "depokassagorme",
        "esassehfe",
        "alislar",
        "cariler",
        "tarixce",
        "kohnetarixmiqdar",
        "pperakendeqaliq",
        "mehsulgorme",
        "qaliqhecyergorme"
    }

    Public Shared ReadOnly All As OptionalPermissionDefinition() = {
        New OptionalPermissionDefinition("pbonusodeme", False),
        New OptionalPermissionDefinition("psparametre", False),
        New OptionalPermissionDefinition("palisqiymet", False),
        New OptionalPermissionDefinition("mobilhesabatgorme", False),
        New OptionalPermissionDefinition("mobilemeliyyatgorme", False),
        New OptionalPermissionDefinition("mobilsatisetme", False),
        New OptionalPermissionDefinition("mobilsuretlibarkodaxtarisi", False),
        New OptionalPermissionDefinition("mobilbarkodaxtarisdaqaliqgorme", False),
        New OptionalPermissionDefinition("mobilqaliqdagiriscixisgorme", False),
        New OptionalPermissionDefinition("mobilqaliqdagiriscixisetme", False),
        New OptionalPermissionDefinition("mobilmehsuldeyis", False),
        New OptionalPermissionDefinition("mobilsayim", False),
        New OptionalPermissionDefinition(ProductPricesPermissionCode, True)
    }

    ''' <summary>
    ''' Each alias column mirrors its primary. For example, after SynchronizeAliasValues,
    ''' carilerekran holds the same value as cariler.
    ''' </summary>
    Public Shared ReadOnly Aliases As PermissionAliasDefinition() = {
        New PermissionAliasDefinition("cariler", "carilerekran"),
        New PermissionAliasDefinition("mehsulgorme", "mehsulekran"),
        New PermissionAliasDefinition("depokassagorme", "kassaekran")
    }

    ''' <summary>
    ''' Returns True only for names on the copy-to side of a definition, compared without case, so
    ''' CARILEREKRAN matches but a primary such as cariler returns False.
    ''' </summary>
    Public Shared Function IsAliasColumn(columnName As String) As Boolean
        If String.IsNullOrWhiteSpace(columnName) Then
            Return False
        End If

        For Each aliasDef As PermissionAliasDefinition In Aliases
            For Each aliasColumn As String In aliasDef.AliasColumnNames
                If String.Equals(aliasColumn, columnName, StringComparison.OrdinalIgnoreCase) Then
                    Return True
                End If
            Next
        Next

        Return False
    End Function

    ''' <summary>
    ''' Copies each primary's value into its alias columns on the row view. Definitions whose
    ''' primary column is absent are skipped, and alias columns not in the table are ignored.
    ''' </summary>
    Public Shared Sub SynchronizeAliasValues(permissionRow As DataRowView)
        If permissionRow Is Nothing Then
            Return
        End If

        For Each aliasDef As PermissionAliasDefinition In Aliases
            If Not permissionRow.Row.Table.Columns.Contains(aliasDef.PrimaryColumnName) Then
                Continue For
            End If

            ' A DBNull primary reads as False, so its aliases are set to False rather than left
            ' null.
            Dim value As Boolean = GetBooleanValue(permissionRow, aliasDef.PrimaryColumnName)
            For Each aliasColumn As String In aliasDef.AliasColumnNames
                If permissionRow.Row.Table.Columns.Contains(aliasColumn) Then
                    permissionRow(aliasColumn) = value
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Adds a non-null Boolean column for each optional permission the table lacks, so rows added
    ''' later get the catalog default. Existing columns keep their own type and settings.
    ''' </summary>
    Public Shared Sub EnsureColumns(columns As DataColumnCollection)
        For Each permission As OptionalPermissionDefinition In All
            If columns.Contains(permission.ColumnName) Then
                Continue For
            End If

            Dim column As New DataColumn(permission.ColumnName, GetType(Boolean))
            column.AllowDBNull = False
            column.DefaultValue = permission.DefaultValue
            columns.Add(column)
        Next
    End Sub

    ''' <summary>
    ''' Maps each optional source column to a DataTable column of the same name. Source names
    ''' already mapped are skipped, so calling this twice does not add duplicates.
    ''' </summary>
    Public Shared Sub ConfigureMappings(mapping As DataTableMapping)
        For Each permission As OptionalPermissionDefinition In All
            If mapping.ColumnMappings.Contains(permission.ColumnName) Then
                Continue For
            End If

            mapping.ColumnMappings.Add(permission.ColumnName, permission.ColumnName)
        Next
    End Sub

    ''' <summary>
    ''' Returns the optional column names that actually exist in dbo.selahiyetler, as a
    ''' case-insensitive set.
    ''' </summary>
    Public Shared Function GetExistingColumns(connection As SqlConnection) As ISet(Of String)
        Dim existing As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Dim shouldCloseConnection As Boolean = False

        Try
            Using command As New SqlCommand(BuildExistingColumnsSql(), connection)
                ' The parameter names @p0 to @pN line up with the placeholders that
                ' BuildExistingColumnsSql writes from the same loop over All.
                For index As Integer = 0 To All.Length - 1
                    command.Parameters.Add($"@p{index}", SqlDbType.NVarChar, 128).Value = All(index).ColumnName
                Next

                ' Only a closed connection is opened here, and that is recorded so the Finally
                ' block closes just what this method opened, leaving a caller's open connection
                ' open.
                If connection.State <> ConnectionState.Open Then
                    connection.Open()
                    shouldCloseConnection = True
                End If

                Using reader As SqlDataReader = command.ExecuteReader()
                    While reader.Read()
                        existing.Add(Convert.ToString(reader("name")))
                    End While
                End Using
            End Using
        Finally
            ' Any exception is passed on to the caller after the connection this method opened,
            ' if any, is closed.
            If shouldCloseConnection AndAlso connection.State = ConnectionState.Open Then
                connection.Close()
            End If
        End Try

        Return existing
    End Function

    ''' <summary>
    ''' Base columns come first as quoted names, then each optional column either by name or as a
    ''' constant, so the column list always has the same names in the same order.
    ''' </summary>
    Public Shared Function BuildSelectColumns(existingColumns As ISet(Of String)) As String
        Dim parts As New List(Of String)()

        For Each columnName As String In BasePermissionColumns
            parts.Add(QuoteColumn(columnName))
        Next

        For Each permission As OptionalPermissionDefinition In All
            If existingColumns.Contains(permission.ColumnName) Then
                parts.Add(QuoteColumn(permission.ColumnName))
            Else
                ' For example, if mobilsayim is missing, the part is CAST(0 AS bit) AS
                ' [mobilsayim], while the prices code gives CAST(1 AS bit).
                Dim defaultLiteral As String = If(permission.DefaultValue, "1", "0")
                parts.Add("CAST(" & defaultLiteral & " AS bit) AS " & QuoteColumn(permission.ColumnName))
            End If
        Next

        Return String.Join(", ", parts.ToArray())
    End Function

    ''' <summary>
    ''' Wraps the name in brackets and doubles any closing bracket, so a]b becomes [a]]b]; a null
    ''' name throws on Replace.
    ''' </summary>
    Public Shared Function QuoteColumn(columnName As String) As String
        Return "[" & columnName.Replace("]", "]]") & "]"
    End Function

    Private Shared Function BuildExistingColumnsSql() As String
        Dim builder As New StringBuilder()
        builder.Append("SELECT name FROM sys.columns WHERE object_id = OBJECT_ID(N'dbo.selahiyetler') AND name IN (")

        For index As Integer = 0 To All.Length - 1
            If index > 0 Then
                builder.Append(", ")
            End If

            builder.Append("@p")
            builder.Append(index.ToString())
        Next

        builder.Append(");")
        Return builder.ToString()
    End Function

    ''' <summary>
    ''' Returns False for a null view, a missing column or DBNull, and otherwise converts the stored
    ''' value with Convert.ToBoolean.
    ''' </summary>
    Private Shared Function GetBooleanValue(row As DataRowView, columnName As String) As Boolean
        If row Is Nothing OrElse Not row.Row.Table.Columns.Contains(columnName) OrElse row.Row.IsNull(columnName) Then
            Return False
        End If

        Return Convert.ToBoolean(row(columnName))
    End Function

    ''' <summary>
    ''' The private constructor leaves only the shared members usable.
    ''' </summary>
    Private Sub New()
    End Sub
End Class
