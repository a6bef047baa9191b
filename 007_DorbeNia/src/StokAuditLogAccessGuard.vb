Imports DevExpress.XtraEditors

Public NotInheritable Class StokAuditLogAccessGuard
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Returns True only when the setting was read and is on; every other path shows a message
    ''' first and returns False.
    ''' </summary>
    Public Shared Function CanOpen() As Boolean
        Dim enabled As Boolean = True
        Dim unavailableReason As String = ""

        If Not MehsulAuditLogSettingsService.TryLoadEnabled(enabled, unavailableReason) Then
            XtraMessageBox.Show(
                "Məhsul dəyişiklik tarixçəsi ayarı oxunmadı." & Environment.NewLine & unavailableReason,
                "Stok dəyişiklikləri",
                MessageBoxButtons.OK,
                MessageBoxIcon.Warning)
            Return False
        End If

        ' Reached only after a successful read, and NULL or missing rows leave enabled True, so
        ' only a stored off value blocks here.
        If Not enabled Then
            XtraMessageBox.Show(
                "Siz bu funksiyanı istifadə etmirsiniz. Ayarlardan 'Məhsul dəyişiklik tarixçəsini saxla' seçimini aktiv edin.",
                "Stok dəyişiklikləri",
                MessageBoxButtons.OK,
                MessageBoxIcon.Information)
            Return False
        End If

        Return True
    End Function
End Class
