''' <summary>
''' The back office's shared code (BackupManager, Form1) tells its main form, Esasform, to recheck
''' the backup state. In this program the form that holds CheckBackupStatus is giris.
''' </summary>
Friend Module EsasformLink
    Friend ReadOnly Property Esasform As giris
        Get
            Return My.Forms.giris
        End Get
    End Property
End Module

Partial Class giris
    ''' <summary>
    ''' The back office's licence re-check takes a "silent" flag (register, RuntimeAccessPanel);
    ''' this program's check has no separate silent mode, so it runs the same check.
    ''' </summary>
    Public Sub lisenziyakontrolayliq(silent As Boolean)
        lisenziyakontrolayliq()
    End Sub
End Class
