' UpdateAll matches each supplied table adapter to its DataTable and orders those tables so
' parents come before their children. It then uses reflection to hand every adapter one shared
' connection and transaction, so that each adapter's own Update call writes inside that
' transaction. Each adapter's previous connection and transaction are saved first and put back in
' the Finally, whether the commit or the rollback ran. When asked, a copy of the DataSet taken
' before any write restores its rows after a failure.
Imports System.Data.SqlClient
Imports System.Reflection

''' <summary>
''' The work behind every typed DataSet's TableAdapterManager.UpdateAll: the changed rows of each
''' table go through that table's adapter inside one transaction. Inserts and updates run with
''' parent tables first, deletes with child tables first, so foreign keys hold throughout.
''' </summary>
Friend Module TableAdapterManagerUpdate

    Private Const MemberFlags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Public Function UpdateAll(ByVal dataSet As DataSet, ByVal updateFirst As Boolean, ByVal backupDataSet As Boolean,
                              ByVal connection As IDbConnection, ByVal tableAdapters As Object()) As Integer
        If dataSet Is Nothing Then Throw New ArgumentNullException(NameOf(dataSet))
        ' With no pending changes, no connection is opened and 0 is returned.
        If Not dataSet.HasChanges() Then Return 0

        ' Each assigned adapter names its table through its first table mapping.
        Dim adapterByTable As New Dictionary(Of DataTable, Object)
        For Each tableAdapter In tableAdapters
            If tableAdapter Is Nothing Then Continue For
            ' TypedTableAdapter's Adapter adds a single mapping from "Table" to its DataTable's
            ' name, which index 0 reads here. A later adapter for the same table replaces an
            ' earlier one.
            Dim dataAdapter = CType(GetMember(tableAdapter, "Adapter"), SqlDataAdapter)
            Dim table = dataSet.Tables(dataAdapter.TableMappings(0).DataSetTable)
            If table IsNot Nothing Then adapterByTable(table) = tableAdapter
        Next
        If adapterByTable.Count = 0 Then Return 0

        ' Only tables that have an adapter remain. The Count check above ensures ordered(0)
        ' exists.
        Dim ordered = OrderParentsFirst(dataSet).Where(Function(t) adapterByTable.ContainsKey(t)).ToList()
        Dim workConnection = TryCast(connection, SqlConnection)
        ' A non-SQL or missing connection falls back to the connection of the first adapter in
        ' parent-first order.
        If workConnection Is Nothing Then workConnection = CType(GetMember(adapterByTable(ordered(0)), "Connection"), SqlConnection)

        ' The copy is taken before any write, so it still holds the original rows and their
        ' RowState values.
        Dim backup As DataSet = If(backupDataSet, dataSet.Copy(), Nothing)
        ' Only a connection that this method opened is closed again at the end.
        Dim opened = workConnection.State <> ConnectionState.Open
        If opened Then workConnection.Open()
        Dim transaction = workConnection.BeginTransaction()
        Dim saved As New Dictionary(Of Object, Tuple(Of SqlConnection, SqlTransaction))
        Dim count = 0
        Try
            For Each tableAdapter In adapterByTable.Values
                saved(tableAdapter) = Tuple.Create(CType(GetMember(tableAdapter, "Connection"), SqlConnection), CType(GetMember(tableAdapter, "Transaction"), SqlTransaction))
                SetMember(tableAdapter, "Connection", workConnection)
                SetMember(tableAdapter, "Transaction", transaction)
            Next

            ' With updateFirst, modified rows of every table are sent before any added rows. Each
            ' pass walks the tables parents first.
            Dim states = If(updateFirst,
                            {DataViewRowState.ModifiedCurrent, DataViewRowState.Added},
                            {DataViewRowState.Added, DataViewRowState.ModifiedCurrent})
            For Each state In states
                For Each table In ordered
                    count += UpdateRows(adapterByTable(table), table.Select(Nothing, Nothing, state))
                Next
            Next
            For i = ordered.Count - 1 To 0 Step -1
                count += UpdateRows(adapterByTable(ordered(i)), ordered(i).Select(Nothing, Nothing, DataViewRowState.Deleted))
            Next
            transaction.Commit()
        Catch
            transaction.Rollback()
            If backup IsNot Nothing Then
                ' Clear and Merge put the pre-update rows back, so the same changes are pending
                ' again.
                dataSet.Clear()
                dataSet.Merge(backup)
            End If
            Throw
        Finally
            ' saved holds only the adapters switched before any failure, so exactly those are
            ' restored.
            For Each pair In saved
                SetMember(pair.Key, "Connection", pair.Value.Item1)
                SetMember(pair.Key, "Transaction", pair.Value.Item2)
            Next
            If opened Then workConnection.Close()
        End Try
        Return count
    End Function

    Private Function UpdateRows(ByVal tableAdapter As Object, ByVal rows As DataRow()) As Integer
        If rows.Length = 0 Then Return 0
        ' Calls the adapter's Update(DataRow()) overload and returns the number of affected rows
        ' it reports.
        Return CInt(tableAdapter.GetType().GetMethod("Update", {GetType(DataRow())}).Invoke(tableAdapter, New Object() {rows}))
    End Function

    Private Function OrderParentsFirst(ByVal dataSet As DataSet) As List(Of DataTable)
        Dim result As New List(Of DataTable)
        Dim visiting As New HashSet(Of DataTable)
        Dim visit As Action(Of DataTable) = Nothing
        visit = Sub(table)
                    ' A table is marked on entry, so one reached twice or through a cycle is added
                    ' once. Parents are added first, so for Child→Order the result is {Order,
                    ' Child}.
                    If Not visiting.Add(table) Then Return
                    For Each relation As DataRelation In table.ParentRelations
                        visit(relation.ParentTable)
                    Next
                    result.Add(table)
                End Sub
        For Each table As DataTable In dataSet.Tables
            visit(table)
        Next
        Return result
    End Function

    Private Function GetMember(ByVal target As Object, ByVal name As String) As Object
        ' NonPublic is included so that Friend members such as TypedTableAdapter's Connection and
        ' Transaction are found.
        Return target.GetType().GetProperty(name, MemberFlags).GetValue(target)
    End Function

    Private Sub SetMember(ByVal target As Object, ByVal name As String, ByVal value As Object)
        target.GetType().GetProperty(name, MemberFlags).SetValue(target, value)
    End Sub
End Module
