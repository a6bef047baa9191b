Option Strict On
Option Explicit On

Imports WeldaRio
Namespace Global.SelviRo.Shared.QuickMenu

''' <summary>
''' Event data that carries one QuickMenuItem, set once in the constructor and exposed read-only.
''' </summary>
Public NotInheritable Class QuickMenuItemEventArgs
    Inherits EventArgs

    Public Sub New(item As QuickMenuItem)
        Me.Item = item
    End Sub

    Public ReadOnly Property Item As QuickMenuItem
End Class
End Namespace
