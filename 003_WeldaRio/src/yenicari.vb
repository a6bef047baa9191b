Imports DevExpress.XtraEditors

Public Class yenicari
    ''' <summary>
    ''' Only the group table is filled here, so the group lookup has its choices; any load failure
    ''' is silently ignored and leaves the lookup empty.
    ''' </summary>
    Private Sub yenicari_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            Me.CariqrublarTableAdapter.Fill(Me.DatamagazaDataSet.cariqrublar)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Try
            ' Only the account name is required; the other fields may be left empty.
            If CariadTextEdit.Text = "" Then
                MessageBox.Show("Cari hesab adı qeyd olunmuyub", "") : CariadTextEdit.Focus() : Exit Sub
            End If
            ' EndEdit pushes pending editor values into the current row so that Update writes them
            ' instead of the old values.
            Me.CarilerBindingSource.EndEdit()
            Me.CarilerTableAdapter.Update(Me.DatamagazaDataSet.cariler)
            ' Yeni stays disabled until a save succeeds, so at most one unsaved new row exists at
            ' a time.
            SimpleButton6.Enabled = True
            yukle()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "")
        End Try
    End Sub
    Sub yukle()
        Try
            ' Reads the just-saved row's id, then refills the retail-sale customer list and moves
            ' its position to that id.
            Dim id As String = CarilerBindingSource.Current("id")
            perakendecari.PerakendecailerTableAdapter.Fill(perakendecari.Setperakende.Perakendecailer)
            perakendecari.PerakendecailerBindingSource.Position = perakendecari.PerakendecailerBindingSource.Find("id", id)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Try
            SimpleButton6.Enabled = False
            CariadTextEdit.Focus()
            ' Defaults are set before AddNew so the new row starts with the current time and group
            ' 1, and with the database's defaults for the two columns the DataSet requires.
            DatamagazaDataSet.cariler.qeydtarixColumn.DefaultValue = DateTime.Now
            DatamagazaDataSet.cariler.idqrubColumn.DefaultValue = 1
            DatamagazaDataSet.cariler.satisqiymet2Column.DefaultValue = 1
            DatamagazaDataSet.cariler.ilkqaliqColumn.DefaultValue = 0
            Me.CarilerBindingSource.AddNew()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            If CariadTextEdit.Text = "" Then
                MessageBox.Show("Cari hesab adı qeyd olunmuyub", "") : CariadTextEdit.Focus() : Exit Sub
            End If
            Me.CarilerBindingSource.EndEdit()
            Me.CarilerTableAdapter.Update(Me.DatamagazaDataSet.cariler)
            SimpleButton6.Enabled = True
            yukle()
            ' The form closes only after the save and the list refresh, and before gonder runs.
            Me.Close()
            perakendecari.gonder()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "")
        End Try
    End Sub

    Private Sub yenicari_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Focus is set in Shown because the editor is not yet visible during Load.
            CariadTextEdit.Focus()
        Catch ex As Exception

        End Try
    End Sub
End Class
