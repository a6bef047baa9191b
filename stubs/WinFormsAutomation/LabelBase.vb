' Part of the Label.LiveSetting stand-in (AutomationLiveSetting.vb beside it, compiled into 003 as linked source): the
' framework's System.Windows.Forms.Label under another name, which that Label inherits (in 003 the name
' System.Windows.Forms.Label is its own class).
Namespace LabelStandIn

    Public Class LabelBase
        Inherits System.Windows.Forms.Label
    End Class
End Namespace
