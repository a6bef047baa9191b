' Part of the BindingSource stand-in (BindingSource.vb beside it, compiled into 003 and 007 as linked source): the
' framework's System.Windows.Forms.BindingSource under another name, which that class inherits (in the programs the
' name System.Windows.Forms.BindingSource is their own class).
Imports System.ComponentModel

Namespace BindingSourceStandIn

    Public Class BindingSourceBase
        Inherits System.Windows.Forms.BindingSource

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class
End Namespace
