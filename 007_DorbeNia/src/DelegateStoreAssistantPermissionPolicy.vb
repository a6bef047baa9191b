Imports System

''' <summary>
''' Wraps a caller-supplied function as the permission policy. IsAllowed returns whatever the
''' function answers for each permission, and a Nothing function is replaced by one that denies
''' every permission.
''' </summary>
Public NotInheritable Class DelegateStoreAssistantPermissionPolicy
    Implements IStoreAssistantPermissionPolicy

    Private ReadOnly evaluator As Func(Of StoreAssistantPermission, Boolean)

    Public Sub New(ByVal value As Func(Of StoreAssistantPermission, Boolean))
        evaluator = If(value, Function(permission) False)
    End Sub

    Public Function IsAllowed(ByVal permission As StoreAssistantPermission) As Boolean _
        Implements IStoreAssistantPermissionPolicy.IsAllowed
        Return evaluator(permission)
    End Function
End Class
