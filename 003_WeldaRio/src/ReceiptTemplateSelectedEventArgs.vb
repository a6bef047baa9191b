''' <summary>
''' Carries a selected receipt template's path in two forms, as stored and as the full path, without
''' allowing later changes.
''' </summary>
Public NotInheritable Class ReceiptTemplateSelectedEventArgs
    Inherits EventArgs

    Public Sub New(storedPath As String, fullPath As String)
        Me.StoredPath = storedPath
        Me.FullPath = fullPath
    End Sub

    Public ReadOnly Property StoredPath As String
    Public ReadOnly Property FullPath As String
End Class

''' <summary>
''' Carries both the old and the new path of a renamed template, each as stored and as a full path,
''' so either form can be matched.
''' </summary>
Public NotInheritable Class ReceiptTemplateRenamedEventArgs
    Inherits EventArgs

    Public Sub New(oldStoredPath As String, newStoredPath As String, oldFullPath As String, newFullPath As String)
        Me.OldStoredPath = oldStoredPath
        Me.NewStoredPath = newStoredPath
        Me.OldFullPath = oldFullPath
        Me.NewFullPath = newFullPath
    End Sub

    Public ReadOnly Property OldStoredPath As String
    Public ReadOnly Property NewStoredPath As String
    Public ReadOnly Property OldFullPath As String
    Public ReadOnly Property NewFullPath As String

End Class
