Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Public Class yenistok
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Məhsullar arasında keçid"

    Private Enum ProductNavigationDirection
        PreviousProduct = 0
        NextProduct = 1
    End Enum

    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles SimpleButton16.Click
        NavigateProduct(ProductNavigationDirection.PreviousProduct)
    End Sub

    Private Sub SimpleButton17_Click(sender As Object, e As EventArgs) Handles SimpleButton17.Click
        NavigateProduct(ProductNavigationDirection.NextProduct)
    End Sub

    ''' <summary>
    ''' Checks run cheapest-first: a saved id, then an existing neighbour, and only then the
    ''' unsaved-changes prompt, so the user is never asked to discard edits when there is nowhere to
    ''' go.
    ''' </summary>
    Private Sub NavigateProduct(direction As ProductNavigationDirection)
        Try
            Dim currentProductId As Integer
            If Not TryGetCurrentProductId(currentProductId) Then
                ShowFormMessage("Məhsullar arasında keçid üçün məhsul əvvəlcə yadda saxlanmalıdır.")
                UpdateSavedProductActionButtons()
                Return
            End If

            Dim adjacentProductId As Integer
            ' No neighbour means the button state is stale, so the navigation state is invalidated
            ' and the buttons are refreshed instead of showing a message.
            If Not TryGetAdjacentProductId(currentProductId, direction, adjacentProductId) Then
                InvalidateProductNavigationState()
                UpdateSavedProductActionButtons()
                Return
            End If

            If Not ConfirmNavigateAwayFromUnsavedChanges() Then
                Return
            End If

            LoadProduct(adjacentProductId)

        Catch ex As Exception
            ShowFormMessage(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when it is fine to leave the current product; only a row in the Modified state
    ''' asks the user, so Added or Unchanged rows pass without a prompt.
    ''' </summary>
    Private Function ConfirmNavigateAwayFromUnsavedChanges() As Boolean
        Dim currentRow As DataRowView = TryCast(MehsulBindingSource.Current, DataRowView)
        If currentRow Is Nothing Then
            Return True
        End If

        ' Validate and EndEdit push edits still pending in bound controls into the row first;
        ' without them RowState can still read Unchanged and the edits would be lost silently.
        Validate()
        MehsulBindingSource.EndEdit()

        If currentRow.Row.RowState <> DataRowState.Modified Then
            Return True
        End If

        Return CustomMessageBox.Show("Məhsulda saxlanmamış dəyişiklik var. Keçid etsəniz dəyişikliklər itəcək. Davam edirsiniz?") = DialogResult.Yes
    End Function

    Private Sub LoadProduct(productId As Integer)
        Try
            ' Refills the table with the FillBy query for this id before the row is looked up by
            ' id.
            MehsulTableAdapter.FillBy(Setmehsul.mehsul, productId)

            Dim rowIndex As Integer = MehsulBindingSource.Find("id", productId)
            ' If the id is not found after the fill, Position is left where the fill put it.
            If rowIndex >= 0 Then
                MehsulBindingSource.Position = rowIndex
            End If

            SetIcSayLocked(True)
            FocusProductInStockList(productId)
            InvalidateProductNavigationState()
            UpdateSavedProductActionButtons()

        Catch ex As Exception
            ShowFormMessage(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Any exception from the lookup is reported as no neighbour, so this can drive button state
    ''' without throwing.
    ''' </summary>
    Private Function HasAdjacentProduct(productId As Integer, direction As ProductNavigationDirection) As Boolean
        Try
            Dim adjacentProductId As Integer
            Return TryGetAdjacentProductId(productId, direction, adjacentProductId)
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Function TryGetAdjacentProductId(productId As Integer, direction As ProductNavigationDirection, ByRef adjacentProductId As Integer) As Boolean
        adjacentProductId = 0

        ' List mode example: with ids 3, 7 and 12 and current 7, Next gives index 2 and id 12;
        ' Previous from 3 gives index -1 and returns False.
        If _navigationProductIds.Count > 0 Then
            Dim currentIndex As Integer = _navigationProductIds.IndexOf(productId)
            If currentIndex < 0 Then
                Return False
            End If

            Dim adjacentIndex As Integer = If(direction = ProductNavigationDirection.NextProduct,
                                              currentIndex + 1,
                                              currentIndex - 1)
            If adjacentIndex < 0 OrElse adjacentIndex >= _navigationProductIds.Count Then
                Return False
            End If

            adjacentProductId = _navigationProductIds(adjacentIndex)
            ' Ids of zero or below count as no neighbour in both modes.
            Return adjacentProductId > 0
        End If

        If Not _allowDatabaseProductNavigation Then
            Return False
        End If

        Dim comparison As String
        Dim order As String
        ' The comparison and the order are always one of two fixed pairs, and the id goes in as a
        ' parameter, so only these fixed values are joined into the SQL text.
        If direction = ProductNavigationDirection.NextProduct Then
            comparison = ">"
            order = "ASC"
        Else
            comparison = "<"
            order = "DESC"
        End If

        Using connection As New SqlConnection(MehsulTableAdapter.Connection.ConnectionString)
            connection.Open()
            ' Example: current id 7 and Next finds the smallest active id above 7; Previous finds
            ' the largest active id below 7.
            Using command As New SqlCommand("SELECT TOP 1 id FROM mehsul WHERE aktiv = 1 AND id " & comparison & " @id ORDER BY id " & order, connection)
                command.Parameters.Add("@id", SqlDbType.Int).Value = productId
                Dim result As Object = command.ExecuteScalar()
                If result Is Nothing OrElse Convert.IsDBNull(result) Then
                    Return False
                End If

                adjacentProductId = Convert.ToInt32(result)
                Return adjacentProductId > 0
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Reads all active ids in ascending order, skipping NULL and non-positive values, so the order
    ''' matches the database fallback.
    ''' </summary>
    Private Function LoadProductIdsForNavigation() As List(Of Integer)
        Dim productIds As New List(Of Integer)()

        Try
            Using connection As New SqlConnection(MehsulTableAdapter.Connection.ConnectionString)
                connection.Open()
                Using command As New SqlCommand("SELECT id FROM mehsul WHERE aktiv = 1 ORDER BY id", connection)
                    Using reader As SqlDataReader = command.ExecuteReader()
                        While reader.Read()
                            If reader.IsDBNull(0) Then
                                Continue While
                            End If

                            Dim productId As Integer = Convert.ToInt32(reader.GetValue(0))
                            If productId > 0 Then
                                productIds.Add(productId)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
        End Try

        Return productIds
    End Function

#End Region

    ''' <summary>
    ''' Moving to another row or changing the list both refresh the action buttons so they match the
    ''' current product.
    ''' </summary>
    Private Sub MehsulBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles MehsulBindingSource.CurrentChanged
        UpdateSavedProductActionButtons()
    End Sub

    Private Sub MehsulBindingSource_ListChanged(sender As Object, e As ListChangedEventArgs) Handles MehsulBindingSource.ListChanged
        UpdateSavedProductActionButtons()
    End Sub

End Class
