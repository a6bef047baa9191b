''' <summary>
''' Looks up a scanned barcode, shows the matching product, and lets the user open follow-up dialogs
''' for it. On load, the form reads settings and the current user's rights from Esasform to enable
''' the quantity-correction controls and to show or hide stock. Pressing Enter in TextEdit1 runs
''' axtar. It fills Mehsulsiyahi by barcode and either fills the read-only fields or records
''' tapilmiyanbarkod, which may open yenistok for a new product. The edit and quantity buttons read
''' the id from MehsulsiyahiBindingSource.Current, so they depend on axtar having found a row.
''' </summary>
Public Class qiymetgore
    ''' <summary>
    ''' Barcode of the last product found; set to empty when a lookup fails.
    ''' </summary>
    Public barkod As String
    ''' <summary>
    ''' Scanned text that matched no product, kept after TextEdit1 is cleared so the new-product
    ''' dialog can receive it.
    ''' </summary>
    Public tapilmiyanbarkod As String
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    Private Sub qiymetgore_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.AyarTableAdapter.Fill(Me.Setayar.Ayar)
            ' The current user's rights row comes from Esasform; depomiqdarduzelis gates both the
            ' manual correction button and the option to open it automatically after a scan.
            If Esasform.SelahiyetyukleBindingSource.Current("depomiqdarduzelis") = True Then
                SimpleButton3.Enabled = True
                CheckEdit2.Enabled = True
            Else
                SimpleButton3.Enabled = False
                CheckEdit2.Enabled = False
            End If

            If Esasform.SelahiyetyukleBindingSource.Current("qaliqhecyergorme") Then
                qaliqmiqdarTextEdit.Visible = True
            Else
                qaliqmiqdarTextEdit.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                axtar()
            End If

        Catch ex As Exception

        End Try
    End Sub
    Sub axtar()
        Try
            If TextEdit1.Text = "" Then

            Else
                Dim barkodd As String = TextEdit1.Text.ToString
                ' FillBy returns the number of rows loaded, and only exactly one counts as a
                ' match, so 0 rows, or for example 2 rows sharing the barcode, both take the
                ' not-found branch.
                Dim uygun As Integer = MehsulsiyahiTableAdapter.FillBy(Me.Setqiymetgore.Mehsulsiyahi, barkodd)
                If uygun = 1 Then
                    mehsuladTextEdit.Text = MehsulsiyahiBindingSource.Current("mehsul")
                    barkodTextEdit.Text = MehsulsiyahiBindingSource.Current("barkod")


                    qaliqmiqdarTextEdit.Text = MehsulsiyahiBindingSource.Current("qaliq")
                    alisqiymetTextEdit.Text = MehsulsiyahiBindingSource.Current("aqiymet")
                    satisqiymetTextEdit.Text = MehsulsiyahiBindingSource.Current("sqiymet")
                    barkod = MehsulsiyahiBindingSource.Current("barkod")
                    Dim v As String = MehsulsiyahiBindingSource.Current("id")
                    ' Moves the stock list on Esasform to the same product by id, so both screens
                    ' point at one record.
                    Esasform.Stoklarcontrol1.MehsulsiyahiBindingSource.Position = Esasform.Stoklarcontrol1.MehsulsiyahiBindingSource.Find("id", v)
                    tapilmiyanbarkod = ""
                    ' Clearing the scan box readies it for the next scan while the product stays
                    ' in the read-only fields.
                    TextEdit1.Text = ""
                    LabelControl1.Text = ""

                    ' SimpleButton3 then works on the row just loaded, since it reads
                    ' MehsulsiyahiBindingSource.Current.
                    If CheckEdit2.Checked = True Then
                        SimpleButton3.PerformClick()
                    End If
                Else
                    ' Copied before TextEdit1 is cleared below; otherwise the scanned text would
                    ' be lost.
                    tapilmiyanbarkod = TextEdit1.Text
                    LabelControl1.Text = TextEdit1.Text + "  Barkod tapılmadı"
                    barkod = ""
                    mehsuladTextEdit.Text = ""
                    barkodTextEdit.Text = ""

                    qaliqmiqdarTextEdit.Text = ""
                    alisqiymetTextEdit.Text = ""
                    satisqiymetTextEdit.Text = ""
                    TextEdit1.Text = ""
                    SimpleButton4.Enabled = True

                    If CheckEdit1.Checked = True Then
                        ' Defaults are set before AddNew so the new row starts with today's date,
                        ' the sabitedv setting and the unknown barcode.
                        yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = Date.Today
                        yenistok.Setmehsul.mehsul.edvColumn.DefaultValue = AyarBindingSource.Current("sabitedv")
                        yenistok.Setmehsul.mehsul.barkodColumn.DefaultValue = tapilmiyanbarkod
                        yenistok.MehsulBindingSource.AddNew()
                        TextEdit1.Focus()
                        yenistok.ShowDialog()
                        yenistok.Dispose()
                    End If

                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' An empty name field means no product is loaded, so the button only returns focus to
            ' the scan box.
            If mehsuladTextEdit.Text = "" Then
                TextEdit1.Focus()
            Else
                Dim v As String = MehsulsiyahiBindingSource.Current("id")
                ' Loads only the current product's row into yenistok before showing it for
                ' editing.
                yenistok.MehsulTableAdapter.FillBy(yenistok.Setmehsul.mehsul, v)
                yenistok.SimpleButton6.Enabled = True
                yenistok.SimpleButton7.Enabled = True
                yenistok.SimpleButton10.Enabled = True
                TextEdit1.Focus()

                yenistok.ShowDialog()
                yenistok.Dispose()
            End If


        Catch ex As Exception

        End Try
    End Sub

    Sub yeimehsul()
        Try
            ' Same setup as the not-found path in axtar, but no barcode default is assigned here.
            yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = Date.Today
            yenistok.Setmehsul.mehsul.edvColumn.DefaultValue = AyarBindingSource.Current("sabitedv")
            yenistok.MehsulBindingSource.AddNew()
            TextEdit1.Focus()
            yenistok.ShowDialog()
            yenistok.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            If mehsuladTextEdit.Text = "" Then
                TextEdit1.Focus()
            Else
                Dim id As String = MehsulsiyahiBindingSource.Current("id")
                TextEdit1.Focus()
                ' The product is identified by the id of the row axtar loaded, with the displayed
                ' name passed along.
                miqdarduzeltme.ShowForProduct(Me, id, mehsuladTextEdit.Text, True)

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        yeimehsul()
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        Try
            ' Returns focus to the scan box so the next barcode scan lands in TextEdit1.
            TextEdit1.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged
        Try
            TextEdit1.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged

    End Sub
End Class
