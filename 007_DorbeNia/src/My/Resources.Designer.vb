Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' The program's own images. The art is not in the source, so each is a blank placeholder of
    ''' the size its name gives.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Friend ReadOnly Property icons8_repository_12px() As Global.System.Drawing.Bitmap
            Get
                Return New Global.System.Drawing.Bitmap(12, 12)
            End Get
        End Property
    End Module
End Namespace
