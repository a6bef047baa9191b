' Reads Boolean permission columns from the current row of a BindingSource, and falls back to a
' default chosen by the caller whenever the flag cannot be read.
Imports System.Windows.Forms

Public NotInheritable Class PermissionAccess

    Private Sub New()
    End Sub

    Public Shared Function CanViewAndEditProductPrices(permissionSource As BindingSource) As Boolean
        ' The default is True, so prices stay visible and editable when the satisalisqiymetgorme
        ' column is absent or null.
        Return IsGranted(permissionSource, "satisalisqiymetgorme", True)
    End Function

    Public Shared Function IsGranted(permissionSource As BindingSource, permissionCode As String, missingPermissionDefault As Boolean) As Boolean
        If permissionSource Is Nothing OrElse String.IsNullOrWhiteSpace(permissionCode) Then Return missingPermissionDefault

        Try
            Dim rowView = TryCast(permissionSource.Current, DataRowView)
            ' A current item that is not a DataRowView, a missing column or a DBNull value all
            ' lead to the default.
            If rowView IsNot Nothing AndAlso rowView.Row.Table.Columns.Contains(permissionCode) AndAlso Not rowView.Row.IsNull(permissionCode) Then
                ' If the stored value cannot be converted, the exception is caught and the default
                ' is returned.
                Return Convert.ToBoolean(rowView(permissionCode))
            End If
        Catch
        End Try

        Return missingPermissionDefault
    End Function

End Class
