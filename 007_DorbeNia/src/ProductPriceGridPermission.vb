' Shows or hides and locks or unlocks the price columns of a DevExpress grid view according to one
' permission flag, and callers can add more field names to protect.
Imports System.Collections.Generic
Imports DevExpress.XtraGrid.Views.Grid

Public NotInheritable Class ProductPriceGridPermission

    ''' <summary>
    ''' Field names are matched case-insensitively.
    ''' </summary>
    Private Shared ReadOnly ProtectedPriceFieldNames As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "aqiymet",
        "sqiymet",
        "sqiymet2"
    }

    Private Sub New()
    End Sub

    Public Shared Sub Apply(gridView As GridView, canViewAndEdit As Boolean, Optional additionalProtectedFieldNames As IEnumerable(Of String) = Nothing)
        If gridView Is Nothing Then Exit Sub

        ' A fresh copy is built on each call, so the caller's extra names never change the shared
        ' set.
        Dim protectedFields As New HashSet(Of String)(ProtectedPriceFieldNames, StringComparer.OrdinalIgnoreCase)
        If additionalProtectedFieldNames IsNot Nothing Then
            For Each fieldName In additionalProtectedFieldNames
                If Not String.IsNullOrWhiteSpace(fieldName) Then protectedFields.Add(fieldName)
            Next
        End If

        For Each gridColumn As DevExpress.XtraGrid.Columns.GridColumn In gridView.Columns
            ' Columns are matched by FieldName, not by caption or column name.
            If Not protectedFields.Contains(gridColumn.FieldName) Then Continue For

            gridColumn.OptionsColumn.ShowInCustomizationForm = canViewAndEdit
            gridColumn.OptionsColumn.AllowShowHide = canViewAndEdit
            gridColumn.OptionsColumn.AllowEdit = canViewAndEdit
            gridColumn.OptionsColumn.ReadOnly = Not canViewAndEdit

            ' Granting permission restores the column options but does not make a hidden column
            ' visible again.
            If Not canViewAndEdit Then
                gridColumn.Visible = False
                gridColumn.VisibleIndex = -1
            End If
        Next
    End Sub

End Class
