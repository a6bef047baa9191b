''' <summary>
''' Hosts the cash-desk list and per-register totals, both filled from the shared Setodemeler
''' dataset for the range DateEdit1 to DateEdit2; the date buttons, menu actions and dialogs all
''' finish by calling yukle or ReloadAndFocusMovement so the two grids stay in step.
''' </summary>
Public Class qebzlercontrol

    ''' <summary>
    ''' Relative layout file paths, resolved against the process working directory; gridyukle reads
    ''' them and SaveGridSettings writes them.
    ''' </summary>
    Dim qebzlersiyahi As String = "xml\qebzlersiyahi.xml"
    Dim qebzlertoplam As String = "xml\qebzlertoplam.xml"
    Public Property IsDataLoaded As Boolean = False

    Private Sub qebz_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub



    ''' <summary>
    ''' Refills the movement list and the register totals with the same two date bounds;
    ''' ClearBeforeFill is set on both adapters, so each call replaces the rows instead of
    ''' appending, and any failure is shown to the user.
    ''' </summary>
    Public Sub yukle()
        Try

            QebzsiyahiTableAdapter.Fill(Setodemeler.qebzsiyahi, DateEdit1.EditValue, DateEdit2.EditValue)
            KassatoplamlarTableAdapter.Fill(Setodemeler.Kassatoplamlar, DateEdit1.EditValue, DateEdit2.EditValue)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Same two fills as yukle, but errors are swallowed silently, for callers that must not show a
    ''' message.
    ''' </summary>
    Public Sub qebzyukleme()
        Try

            QebzsiyahiTableAdapter.Fill(Setodemeler.qebzsiyahi, DateEdit1.EditValue, DateEdit2.EditValue)
            KassatoplamlarTableAdapter.Fill(Setodemeler.Kassatoplamlar, DateEdit1.EditValue, DateEdit2.EditValue)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The reload must come first: Fill rebuilds the rows, so a row handle found before it would
    ''' point at the wrong row afterwards.
    ''' </summary>
    Private Sub ReloadAndFocusMovement(ByVal movementId As Integer)
        yukle()
        FocusMovementRow(movementId)
    End Sub

    Private Sub FocusMovementRow(ByVal movementId As Integer)
        ' A non-positive id means the dialog produced no movement to highlight.
        If movementId <= 0 Then
            Exit Sub
        End If

        Try
            ' LocateByValue returns a negative handle when no row has this id, for example when
            ' the new movement falls outside the current date range.
            Dim rowHandle As Integer = GridView1.LocateByValue("id", movementId)
            If rowHandle < 0 Then
                Exit Sub
            End If

            GridControl1.Focus()
            GridView1.ClearSelection()
            GridView1.FocusedRowHandle = rowHandle
            GridView1.SelectRow(rowHandle)
            ' Scrolls so the located row is the first one shown.
            GridView1.TopRowIndex = GridView1.GetVisibleIndex(rowHandle)
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' ForceInitialize builds the grid columns before the saved layout is applied onto them; a
    ''' missing or unreadable layout file is ignored and the designer layout stays.
    ''' </summary>
    Public Sub gridyukle()
        Try
            GridControl1.ForceInitialize()
            GridControl2.ForceInitialize()
            GridControl1.MainView.RestoreLayoutFromXml(qebzlersiyahi)
            GridControl2.MainView.RestoreLayoutFromXml(qebzlertoplam)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens the editor matching the focused row's idherekettip, passing the row id. Codes 9 and 10
    ''' are the two legs of a transfer and use kassakocurme, which reports the movement to refocus;
    ''' codes 1009 to 1012 load that movement into the matching form's hereketler table before
    ''' showing it. Any other code does nothing, and with no focused row the resulting exception is
    ''' shown in full.
    ''' </summary>
    Public Sub redakte()
        Try
            Dim idherekettip As String = GridView1.GetFocusedRow()("idherekettip")
            Dim fid As String = GridView1.GetFocusedRow()("id")
            Dim parsedIdherekettip As Integer
            If Integer.TryParse(idherekettip, parsedIdherekettip) AndAlso (parsedIdherekettip = 9 OrElse parsedIdherekettip = 10) Then
                Using dialog As New kassakocurme(Convert.ToInt32(fid))
                    If dialog.ShowDialog() = DialogResult.OK Then
                        ReloadAndFocusMovement(dialog.FocusMovementId)
                    End If
                End Using
                Exit Sub
            End If

            ' idherekettip is a string here, so each comparison converts it to a number at run
            ' time.
            If idherekettip = 1009 Then

                medaxil.HereketlerTableAdapter.FillBy(medaxil.Setodemeler.hereketler, fid)
                medaxil.ShowDialog()
                ' Disposing the form makes the next use of its default instance start from a fresh
                ' form.
                medaxil.Dispose()
            ElseIf idherekettip = 1010 Then
                mexaric1.HereketlerTableAdapter.FillBy(mexaric1.Setodemeler.hereketler, fid)
                mexaric1.ShowDialog()
                mexaric1.Dispose()
            ElseIf idherekettip = 1012 Then
                kassacixis.HereketlerTableAdapter.FillBy(kassacixis.Setodemeler.hereketler, fid)
                kassacixis.ShowDialog()
                kassacixis.Dispose()

            ElseIf idherekettip = 1011 Then
                kassagiris.HereketlerTableAdapter.FillBy(kassagiris.Setodemeler.hereketler, fid)
                kassagiris.ShowDialog()
                kassagiris.Dispose()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            redakte()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DüzəlişEtToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try


            medaxil.yeni()
            medaxil.ShowDialog()
            medaxil.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SiyahınıYeniləToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try


            mexaric1.yeni()
            mexaric1.ShowDialog()
            mexaric1.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets kassagiris with yeni before showing it; the list is not reloaded afterwards, so new
    ''' entries appear only after a refresh.
    ''' </summary>
    Private Sub YeniAlışToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniAlışToolStripMenuItem.Click
        Try



            kassagiris.yeni()
            kassagiris.ShowDialog()
            kassagiris.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub YeniAlışıQaytarmaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniAlışıQaytarmaToolStripMenuItem.Click
        Try


            kassacixis.yeni()
            kassacixis.ShowDialog()
            kassacixis.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses its own kassakocurme instance, disposed by Using; only an OK result reloads and moves
    ''' focus to the movement the dialog reports.
    ''' </summary>
    Private Sub KassalarArasiTransferToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KassalarArasiTransferToolStripMenuItem.Click
        Try

            Using transferDialog As New kassakocurme()
                If transferDialog.ShowDialog() = DialogResult.OK Then
                    ReloadAndFocusMovement(transferDialog.FocusMovementId)
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Kassalar arası transfer", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub SaveGridSettings()
        Try
            ' Clearing the search filter keeps the current search out of the saved layout;
            ' TextEdit1 still shows the old text afterwards.
            GridView1.FindFilterText = ""
            GridView1.ClearDocument()

            GridControl1.MainView.SaveLayoutToXml(qebzlersiyahi)
            GridControl2.MainView.SaveLayoutToXml(qebzlertoplam)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SiyahınıYeniləToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SiyahınıYeniləToolStripMenuItem1.Click
        Try


            yukle()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Moves the range back one day from the start date. Example: 10 Mar 00:00 to 10 Mar 23:59:59
    ''' becomes 9 Mar 00:00 to 9 Mar 23:59:59. An empty start date throws, the exception is
    ''' swallowed and nothing reloads.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try


            DateEdit2.EditValue = DateEdit1.EditValue
            DateEdit1.EditValue = DateEdit1.EditValue.AddDays(-1)
            DateEdit2.EditValue = DateEdit2.EditValue.AddDays(-1)
            DateEdit2.EditValue = DateEdit2.EditValue.AddHours(23).AddMinutes(59).AddSeconds(59)
            yukle()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Moves forward from the end date, so a range of several days collapses to the single day
    ''' after it. Example: 8 Mar to 10 Mar 23:59:59 becomes 11 Mar 00:00 to 11 Mar 23:59:59.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try


            DateEdit1.EditValue = DateEdit2.EditValue.Date
            DateEdit1.EditValue = DateEdit1.EditValue.AddDays(1)
            DateEdit2.EditValue = DateEdit2.EditValue.Date.AddDays(1)
            DateEdit2.EditValue = DateEdit2.EditValue.AddHours(23).AddMinutes(59).AddSeconds(59)
            yukle()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try


            DateEdit1.EditValue = Date.Today
            DateEdit2.EditValue = Date.Today

            ' Today's midnight plus 23:59:59 closes the range at the last second of the day.
            DateEdit2.EditValue = DateEdit2.EditValue.AddHours(23).AddMinutes(59).AddSeconds(59)
            yukle()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reloads using whatever range the user typed into the two date boxes.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try


            yukle()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DetallaraBaxmaqToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DetallaraBaxmaqToolStripMenuItem.Click
        Try


            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            redakte()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Public Sub silmek()
        Try
            ' Despite its name, idherekettip here holds the row's id; the movement type is in
            ' herekettip.
            Dim idherekettip As String = GridView1.GetFocusedRow()("id")
            Dim herekettip As String = GridView1.GetFocusedRow()("idherekettip").ToString
            Dim cariid As String = GridView1.GetFocusedRow()("idcari").ToString
            Dim parsedHerekettip As Integer
            ' A transfer has a movement in each register, so the service deletes both legs and the
            ' whole list is refilled rather than one row being removed.
            If Integer.TryParse(herekettip, parsedHerekettip) AndAlso (parsedHerekettip = 9 OrElse parsedHerekettip = 10) Then
                If MessageBox.Show("Bu transferin hər iki kassa hərəkəti silinəcək. Davam edirsiniz?", "Transferi Sil", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                    Dim transferService As New KassaTransferService()
                    transferService.DeleteTransferByMovementId(Convert.ToInt32(idherekettip))
                    yukle()
                End If
                Exit Sub
            End If
            ' Rows whose idcari is 1 cannot be deleted, as the message states.
            If cariid = "1" Then
                MessageBox.Show("Pərakəndə müştəri ödənişləri silinə bilməz ", "")

            Else
                If MessageBox.Show("Bu əməliyyatı silmək istədiyinizdən əminsiniz  ?", "Məlumatı Sil",
MessageBoxButtons.YesNo) = DialogResult.Yes Then

                    QebzsiyahiTableAdapter.hereketsil(idherekettip)
                    ' Removes the row from the grid locally instead of refilling; the totals are
                    ' refreshed by the caller.
                    GridView1.DeleteSelectedRows()

                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' The totals and the Caricontrol1 list on Esasform are refilled after every call, even when
    ''' the user cancels or deletion is refused.
    ''' </summary>
    Private Sub SilməkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SilməkToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            silmek()

            KassatoplamlarTableAdapter.Fill(Setodemeler.Kassatoplamlar, DateEdit1.EditValue, DateEdit2.EditValue)
            Esasform.Caricontrol1.yukle()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            ' Each keystroke reapplies the grid's find filter, so the list narrows as the user
            ' types.
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GörünüşüSaxlaToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles GörünüşüSaxlaToolStripMenuItem.Click
        Try
            SaveGridSettings()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView1_ColumnPositionChanged(sender As Object, e As EventArgs) Handles GridView1.ColumnPositionChanged
        Try
            ' Column moves and width changes save at once; saving also clears the active search
            ' filter.
            SaveGridSettings()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView1_ColumnWidthChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.ColumnEventArgs) Handles GridView1.ColumnWidthChanged
        Try
            SaveGridSettings()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView1_ShowCustomizationForm(sender As Object, e As EventArgs) Handles GridView1.ShowCustomizationForm
        Try
            ' Runs as the column chooser opens, so it saves the layout from before any change made
            ' in it.
            SaveGridSettings()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            ' Double-clicking an empty grid does nothing; otherwise it opens the same editor as
            ' the details menu item.
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            redakte()


        Catch ex As Exception

        End Try
    End Sub


End Class
