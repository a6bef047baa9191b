''' <summary>
''' Lists held baskets and their item lines, then either moves the focused basket onto the sales
''' form or clears every held basket. The items binding source is chained to the header binding
''' source through the header-to-items relation, so the items grid shows only the lines of the
''' focused basket. Sending copies each item row into perakendesatis.GridView1, passes the customer
''' across, deletes that basket and closes. Clearing all asks for confirmation and checks a
''' permission flag, and hamisinisil runs the same deletion when called from outside.
''' </summary>
Public Class sebet
    ''' <summary>
    ''' Any fill error is swallowed, so a failed load just leaves both grids empty with no message.
    ''' </summary>
    Private Sub sebet_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.PerakendegozleyenmallarTableAdapter.Fill(Me.Setperakende.Perakendegozleyenmallar)
            Me.PegozlemebasliqTableAdapter.Fill(Me.Setperakende.Pegozlemebasliq)
        Catch ex As Exception
        End Try
    End Sub


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Try
            ' RowCount is zero when the focused basket has no item lines, so nothing is sent.
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            gonder()

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Works in two passes. The first adds one blank row per item to the sales binding source, and
    ''' the second writes item i into row handle i of the sales grid. For example, a basket with 3
    ''' items causes 3 AddNew calls, and then row handles 0, 1 and 2 are written.
    ''' </summary>
    Sub gonder()
        Try
            Dim i As Integer

            For i = 0 To GridView1.DataRowCount - 1
                perakendesatis.PerakendemalhereketBindingSource.AddNew()
            Next

            For i = 0 To GridView1.DataRowCount - 1
                perakendesatis.GridView1.UpdateCurrentRow()
                perakendesatis.GridView1.RefreshData()

                Dim malad As Object = GridView1.GetRowCellValue(i, colmalad)
                Dim barkod As Object = GridView1.GetRowCellValue(i, colbarkod)
                Dim qiymet As Object = GridView1.GetRowCellValue(i, colqiymet)
                Dim miqdar As Object = GridView1.GetRowCellValue(i, colmiqdar)
                Dim idmal As Object = GridView1.GetRowCellValue(i, colidmal)
                Dim alisqiymet As Object = GridView1.GetRowCellValue(i, colalisqiymet)
                Dim satisqiymet As Object = GridView1.GetRowCellValue(i, colsatisqiymet)
                Dim edv As Object = GridView1.GetRowCellValue(i, GridColumn2)
                Dim idolcu As Object = GridView1.GetRowCellValue(i, idolcucolum)
                ' Converting a DBNull cell to Single throws an exception. That jumps to the Catch,
                ' which shows the message, and the basket is not deleted.
                Dim qaliq As Single = GridView1.GetRowCellValue(i, GridColumn5)
                Dim menfeatqiymet As Object = GridView1.GetRowCellValue(i, GridColumn3)
                Dim itemqodetype As Object = GridView1.GetRowCellValue(i, itemcodetypecolum)
                Dim itemquantytpye As Object = GridView1.GetRowCellValue(i, itemcuantytypecolum)
                Dim icsay As Object = GridView1.GetRowCellValue(i, GridColumn4)
                Dim idsatici As Object = GridView1.GetRowCellValue(i, GridColumn6)
                Dim satici As Object = GridView1.GetRowCellValue(i, GridColumn7)
                Dim kod As Object = GridView1.GetRowCellValue(i, GridColumn8)
                Dim vatt As Object = GridView1.GetRowCellValue(i, vattype)

                ' Target field names differ from the source columns in two places: malad is
                ' written to mehsulad, and the perakendeqiymet value read through GridColumn3 is
                ' written to menfetqiymet.
                perakendesatis.GridView1.SetRowCellValue(i, "barkod", barkod)
                perakendesatis.GridView1.SetRowCellValue(i, "qiymet", qiymet)
                perakendesatis.GridView1.SetRowCellValue(i, "miqdar", miqdar)
                perakendesatis.GridView1.SetRowCellValue(i, "idmal", idmal)
                perakendesatis.GridView1.SetRowCellValue(i, "mehsulad", malad)
                perakendesatis.GridView1.SetRowCellValue(i, "alisqiymet", alisqiymet)
                perakendesatis.GridView1.SetRowCellValue(i, "satisqiymet", satisqiymet)
                perakendesatis.GridView1.SetRowCellValue(i, "edv", edv)
                perakendesatis.GridView1.SetRowCellValue(i, "idolcu", idolcu)
                perakendesatis.GridView1.SetRowCellValue(i, "itemqodetype", itemqodetype)
                perakendesatis.GridView1.SetRowCellValue(i, "itemquantytpye", itemquantytpye)
                perakendesatis.GridView1.SetRowCellValue(i, "menfetqiymet", menfeatqiymet)
                perakendesatis.GridView1.SetRowCellValue(i, "icsay", icsay)
                perakendesatis.GridView1.SetRowCellValue(i, "qaliq", qaliq)
                perakendesatis.GridView1.SetRowCellValue(i, "idsatici", idsatici)
                perakendesatis.GridView1.SetRowCellValue(i, "satici", satici)
                perakendesatis.GridView1.SetRowCellValue(i, "kod", kod)
                perakendesatis.GridView1.SetRowCellValue(i, "vattype", vatt)

                perakendesatis.GridView1.RefreshData()
                perakendesatis.GridView1.UpdateCurrentRow()
                perakendesatis.GridView1.ResetCursor()
            Next

            ' The basket key and customer come from the focused header row, so they must be the
            ' header whose items were just copied.
            Dim idbasliq As String = GridView2.GetFocusedRow()("id")
            Dim idcari As String = GridView2.GetFocusedRow()("idcari")
            Dim cariad As String = GridView2.GetFocusedRow()("musteriad")
            perakendesatis.IdcariSpinEdit.EditValue = idcari
            perakendesatis.Label6.Text = cariad

            ' Deletion by idbasliq runs only after every row is copied, so an exception in the
            ' loop leaves the held basket in the database.
            PegozlemebasliqTableAdapter.DeleteQuery(idbasliq)
            PerakendegozleyenmallarTableAdapter.DeleteQuery(idbasliq)

            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' KeyPreview lets the form see Enter before its controls do. This path calls gonder without
    ''' the empty-basket check, so an empty basket still sets the customer and is deleted.
    ''' </summary>
    Private Sub sebet_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                gonder()
            ElseIf e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            Dim response = DevExpress.XtraEditors.XtraMessageBox.Show("Bütün gözləyən satışlar silinəcək. Razısınız?", "Təsdiq", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

            If response = DialogResult.Yes Then
                ' Reads psimtina from the current permissions row on the sales form. When it is
                ' False, the parol dialog opens with KaynakForm set to "Sebet", and nothing is
                ' deleted here.
                If perakendesatis.SelahiyetlerBindingSource.Current("psimtina") = False Then
                    parol.KaynakForm = "Sebet"
                    parol.ShowDialog()
                    parol.Dispose()
                Else
                    ' DeleteQuery1 takes no key, so it clears all held item lines first and then
                    ' all held headers.
                    Me.PerakendegozleyenmallarTableAdapter.DeleteQuery1()
                    Me.PegozlemebasliqTableAdapter.DeleteQuery1()
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same clear-all as the button, but without confirmation or a permission check, and
    ''' any error is swallowed.
    ''' </summary>
    Public Sub hamisinisil()
        Try
            Me.PerakendegozleyenmallarTableAdapter.DeleteQuery1()
            Me.PegozlemebasliqTableAdapter.DeleteQuery1()
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
