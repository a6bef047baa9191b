' An edit dialog whose three editors are bound to the current Saticilar row through
' SaticilarBindingSource. Editor changes stay pending until EndEdit moves them into the DataRow.
' Update then writes them, and saticilarform's own copy of the table is refilled so its list
' matches. Delete follows the same order: remove, Update, refill, close.
Imports DevExpress.XtraEditors

''' <summary>
''' New or edited seller (Saticilar): name, barcode and active flag. saticilarform adds a row to
''' SaticilarBindingSource for a new seller, or loads the one seller with FillBy and enables
''' SimpleButton5 (delete) for an edit. Saving writes through SaticilarTableAdapter and refreshes
''' saticilarform's list.
''' </summary>
Public Class yenisatici
    Inherits XtraForm

    ''' <summary>
    ''' The dialog holds its own setcariler dataset. saticilarform keeps a separate one, which is
    ''' why it is refilled after every write.
    ''' </summary>
    Friend WithEvents Setcariler As New setcariler()
    Friend WithEvents SaticilarBindingSource As New BindingSource() With {.DataSource = Setcariler, .DataMember = "Saticilar"}
    Friend WithEvents SaticilarTableAdapter As New setcarilerTableAdapters.SaticilarTableAdapter()
    Friend WithEvents SaticiadsoyadTextEdit As New TextEdit() With {.Location = New Point(110, 20), .Size = New Size(250, 20)}
    Friend WithEvents BarkodTextEdit As New TextEdit() With {.Location = New Point(110, 48), .Size = New Size(250, 20)}
    Friend WithEvents AktivCheckEdit As New CheckEdit() With {.Location = New Point(108, 76), .Size = New Size(150, 20)}
    Friend WithEvents SimpleButton1 As New SimpleButton() With {.Text = "Saxla", .Location = New Point(110, 110), .Size = New Size(80, 26)}
    ''' <summary>
    ''' Starts disabled, so deleting is possible only when the caller enables it.
    ''' </summary>
    Friend WithEvents SimpleButton5 As New SimpleButton() With {.Text = "Sil", .Location = New Point(196, 110), .Size = New Size(80, 26), .Enabled = False}
    Friend WithEvents SimpleButton2 As New SimpleButton() With {.Text = "Çıxış", .Location = New Point(282, 110), .Size = New Size(80, 26)}

    Public Sub New()
        Text = "Satıcı"
        ClientSize = New Size(390, 150)
        StartPosition = FormStartPosition.CenterParent
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        AktivCheckEdit.Properties.Caption = "Aktiv"
        Controls.Add(New Label() With {.Text = "Ad soyad :", .Location = New Point(20, 23), .AutoSize = True})
        Controls.Add(New Label() With {.Text = "Barkod :", .Location = New Point(20, 51), .AutoSize = True})
        Controls.AddRange(New Control() {SaticiadsoyadTextEdit, BarkodTextEdit, AktivCheckEdit, SimpleButton1, SimpleButton5, SimpleButton2})
        ' Each editor writes to the current row of SaticilarBindingSource, so it works the same
        ' for a new row or a loaded one.
        SaticiadsoyadTextEdit.DataBindings.Add(New Binding("EditValue", SaticilarBindingSource, "saticiadsoyad", True))
        BarkodTextEdit.DataBindings.Add(New Binding("EditValue", SaticilarBindingSource, "barkod", True))
        AktivCheckEdit.DataBindings.Add(New Binding("EditValue", SaticilarBindingSource, "aktiv", True))
        ' Set in the constructor, before the caller adds a row, so a new seller starts with aktiv
        ' True and the box ticked.
        Setcariler.Saticilar.aktivColumn.DefaultValue = True
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Only the name is required, and it is not trimmed, so a name of spaces passes. The
            ' barcode may be empty.
            If SaticiadsoyadTextEdit.Text = "" Then
                XtraMessageBox.Show("Satıcının adı qeyd olunmuyub")
                Exit Sub
            End If
            ' Without EndEdit, the value still in an editor would not reach the DataRow, and
            ' Update would skip it.
            SaticilarBindingSource.EndEdit()
            SaticilarTableAdapter.Update(Setcariler.Saticilar)
            saticilarform.SaticilarTableAdapter.Fill(saticilarform.Setcariler.Saticilar)
            ' The dialog closes only after a successful write. On an error the message shows and
            ' the typed values stay for a retry.
            Close()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Try
            If SaticilarBindingSource.Current Is Nothing Then Exit Sub
            If CustomMessageBox.Show("Satıcını silmək istədiyinizdən əminsiniz ?") <> DialogResult.Yes Then Exit Sub
            ' The row is marked removed in the dataset, and Update then sends that removal to the
            ' database.
            SaticilarBindingSource.RemoveCurrent()
            SaticilarTableAdapter.Update(Setcariler.Saticilar)
            saticilarform.SaticilarTableAdapter.Fill(saticilarform.Setcariler.Saticilar)
            Close()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Closing here calls neither EndEdit nor Update, so unsaved changes are not written.
        Close()
    End Sub
End Class
