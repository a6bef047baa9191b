''' <summary>
''' Handles adding accounts one row at a time in the cariler table through CarilerBindingSource.
''' "Yeni" sets column defaults and adds a blank row. "Saxla" requires an account name, capitalizes
''' it and writes the row with CarilerTableAdapter.Update. It then enables the opening-balance menu
''' and "Yeni", and reloads the account lists on other open forms. The opening-balance items pass
''' the current row's id to a dialog, so they become usable only after the row has been saved. The
''' group lookup is filled from cariqrublar when the form loads.
''' </summary>
Public Class yenicari
    ''' <summary>
    ''' The name is formatted before EndEdit so the capitalized value is the one committed.
    ''' UpdateAll goes through the manager, which holds only the cariler adapter.
    ''' </summary>
    Private Sub CarilerBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        ApplyCariNameFormatting()
        Me.CarilerBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Setcariler)

    End Sub
    ''' <summary>
    ''' Reloads the group list for the lookup. ClearBeforeFill is set, so the fill replaces the rows
    ''' instead of appending to them.
    ''' </summary>
    Sub qrubyukle()
        Try

            Me.CariqrublarTableAdapter.Fill(Me.Setcariler.cariqrublar)


        Catch ex As Exception


        End Try
    End Sub
    Private Sub yenicari_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            Me.CariqrublarTableAdapter.Fill(Me.Setcariler.cariqrublar)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Try
            ' Only a completely empty name is rejected; a name of spaces passes this check.
            If CariadTextEdit.Text = "" Then
                MessageBox.Show("Cari hesab adı qeyd olunmuyub", "")
                CariadTextEdit.Focus()
            Else
                ' Runs before EndEdit so the formatted name is in the row when Update sends it.
                ApplyCariNameFormatting()
                Me.CarilerBindingSource.EndEdit()
                Me.CarilerTableAdapter.Update(Me.Setcariler.cariler)
                ' Enabled only after a successful Update, because the opening-balance dialogs and
                ' yukle read the saved row's id.
                DropDownButton1.Enabled = True
                SimpleButton6.Enabled = True
                yukle()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "")
        End Try
    End Sub
    Sub yukle()
        Try
            ' Read once so each list that is reloaded can reselect the account just saved.
            Dim id As String = CarilerBindingSource.Current("id")
            For Each frm As Form In Application.OpenForms
                If TypeOf frm Is Esasform Then
                    Esasform.Caricontrol1.CarisiyahiTableAdapter.Fill(Esasform.Caricontrol1.Setcariler.Carisiyahi)
                    ' After the fill, Find locates the new id so the main list moves to that
                    ' account.
                    Esasform.Caricontrol1.CarisiyahiBindingSource.Position = Esasform.Caricontrol1.CarisiyahiBindingSource.Find("id", id)

                ElseIf frm Is carilersecim Then
                    carilersecim.CarisiyahiTableAdapter.Fill(carilersecim.Setcariler.Carisiyahi)
                    carilersecim.CarisiyahiBindingSource.Position = carilersecim.CarisiyahiBindingSource.Find("id", id)
                ElseIf frm Is alisfaktura Then
                    alisfaktura.CarilerTableAdapter.Fill(alisfaktura.Setalis.cariler)

                ElseIf frm Is satisfaktura Then
                    satisfaktura.CarilerTableAdapter.Fill(alisfaktura.Setalis.cariler)
                ElseIf frm Is satisqaytarma Then
                    satisqaytarma.CarilerTableAdapter.Fill(alisfaktura.Setalis.cariler)
                ElseIf frm Is alisqaytarma Then
                    alisqaytarma.CarilerTableAdapter.Fill(alisfaktura.Setalis.cariler)
                End If
            Next

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Try
            SimpleButton6.Enabled = False
            DropDownButton1.Enabled = False
            CariadTextEdit.Focus()
            ' Defaults must be set before AddNew, because the new row takes them when it is
            ' created: the current time, group 1 and sale option 1, which is the first of the
            ' combo's "1"/"2" items.
            Setcariler.cariler.qeydtarixColumn.DefaultValue = DateTime.Now
            Setcariler.cariler.idqrubColumn.DefaultValue = 1
            Setcariler.cariler.satisqiymet2Column.DefaultValue = 1

            CarilerBindingSource.AddNew()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Opens the group editor modally and then disposes its default instance, so the next
            ' call gets a fresh form.
            cariqrub.ShowDialog()
            cariqrub.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub yenicari_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try

            CariadTextEdit.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try
            ' Current is the row saved by "Saxla", so its id is the account the debit balance is
            ' recorded against.
            ilkinqaliqborclu.idcari = CarilerBindingSource.Current("id")
            ilkinqaliqborclu.ShowDialog()
            ilkinqaliqborclu.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try
            ilkinqaliqalacaqli.idcari = CarilerBindingSource.Current("id")
            ilkinqaliqalacaqli.ShowDialog()
            ilkinqaliqalacaqli.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs)


    End Sub

    ''' <summary>
    ''' Capitalizes the account name via TextFormatHelper and writes it both to the editor and
    ''' straight into the current row, so the row holds it even before the binding pushes the value.
    ''' An empty result leaves everything as it was.
    ''' </summary>
    Private Sub ApplyCariNameFormatting()
        Try
            Dim formattedText As String = TextFormatHelper.CapitalizeFirstLetter(CariadTextEdit.Text)
            If formattedText.Length = 0 Then
                Return
            End If

            CariadTextEdit.Text = formattedText

            Dim rowView As DataRowView = TryCast(CarilerBindingSource.Current, DataRowView)
            If rowView IsNot Nothing AndAlso rowView.Row.Table.Columns.Contains("cariad") Then
                rowView("cariad") = formattedText
            End If

            ' Setting Text resets the caret, so it is moved back to the end of the name.
            CariadTextEdit.Select(CariadTextEdit.Text.Length, 0)
        Catch
        End Try
    End Sub

End Class
