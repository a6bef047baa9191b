Public Class StandardLabelTemplateEnsureResult
    ''' <summary>
    ''' The list properties cannot be reassigned, but callers can still add to the lists. Each list
    ''' is created with the instance, so it is never Nothing.
    ''' </summary>
    Public ReadOnly Property CreatedNames As New List(Of String)()
    Public ReadOnly Property ExistingNames As New List(Of String)()
    Public ReadOnly Property UpdatedNames As New List(Of String)()

    ''' <summary>
    ''' Each count reads the list at the moment of the call, so it reflects names added after the
    ''' result was first read.
    ''' </summary>
    Public ReadOnly Property CreatedCount As Integer
        Get
            Return CreatedNames.Count
        End Get
    End Property

    Public ReadOnly Property ExistingCount As Integer
        Get
            Return ExistingNames.Count
        End Get
    End Property

    Public ReadOnly Property UpdatedCount As Integer
        Get
            Return UpdatedNames.Count
        End Get
    End Property

    Public ReadOnly Property FirstCreatedName As String
        Get
            ' Returns Nothing instead of throwing when nothing was created, so callers must check
            ' before using the name.
            If CreatedNames.Count = 0 Then Return Nothing
            Return CreatedNames(0)
        End Get
    End Property
End Class
