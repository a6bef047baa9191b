''' <summary>
''' The register list opened from the POS settings (PerakendeAyarControl): choosing a register
''' (double click) writes its id and name into the settings' terminal row and closes the list.
''' </summary>
Partial Class kassasiyahi
    Friend Property SettingsTarget As PerakendeAyarControl

    Private Sub GridView1_DoubleClick_SettingsTarget(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Try
            If SettingsTarget Is Nothing OrElse GridView1.RowCount = 0 Then Return
            Dim kassa = GridView1.GetFocusedRow()
            Dim terminal = SettingsTarget.TerminalayarBindingSource.Current
            If kassa Is Nothing OrElse terminal Is Nothing Then Return
            terminal("idkassa") = kassa("id")
            terminal("kassaad") = kassa("kassaad")
            SettingsTarget.TerminalayarBindingSource.EndEdit()
            Close()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub
End Class
