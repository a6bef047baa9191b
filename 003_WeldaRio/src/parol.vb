' Asks for a password and, once it matches, runs the deletion or action requested by the form that
' opened it. Enter or the button call islem, which checks the password through icazevar and then
' branches on KaynakForm. That form state has to be set before the check: a named source runs
' sebet.hamisinisil or its callback, and any other value falls through to gonder, which edits the
' perakendesatis grid. A wrong password leaves the form open for another try.
Imports DevExpress.XtraEditors

Public Class parol
    Public Property KaynakForm As String
    Public Property HesabatCallback As Action
    Public Property PartnyorCallback As Action
    Public Property SendirimCallback As Action
    Public Property MendirimCallback As Action
    Public Property TarixceCallback As Action

    ''' <summary>
    ''' With more than one row, only the selected rows are deleted. With exactly one row, the sale
    ''' is reset to customer 1, type 5 and category 0, and its movements are cleared. With zero rows
    ''' nothing changes but the form still closes. Empty text exits without closing.
    ''' </summary>
    Public Sub gonder()
        Try
            If TextEdit1.Text = "" Then Exit Sub
            If perakendesatis.GridView1.RowCount > 1 Then
                perakendesatis.silinmetek()
                perakendesatis.GridView1.DeleteSelectedRows()
            ElseIf perakendesatis.GridView1.RowCount = 1 Then
                perakendesatis.silinmetek()
                perakendesatis.IdcariSpinEdit.EditValue = 1
                perakendesatis.IdtipSpinEdit.EditValue = 5
                perakendesatis.idkatSpinEdit.EditValue = 0
                perakendesatis.Satisqiymetler = 1
                perakendesatis.txtqeyd.Text = ""
                perakendesatis.Setperakende.Perakendemalhereket.Clear()
                perakendesatis.Setperakende.Perakendemalhereket.idqaimetipiColumn.DefaultValue = 5
            End If
            Me.Close()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when Fill reports exactly one matching row, so zero or two matches both
    ''' deny. Blank or whitespace-only input is rejected before any query.
    ''' </summary>
    Private Function icazevar() As Boolean
        Dim girilenParol = TextEdit1.Text.Trim()
        If girilenParol = "" Then Return False

        If Me.SilinmeparolTableAdapter.Fill(Me.Setperakende.Silinmeparol, CStr(TextEdit1.EditValue)) = 1 Then
            Return True
        End If

        Return False
    End Function
    ''' <summary>
    ''' Each callback branch closes the form even when its callback is Nothing. An empty or
    ''' unrecognised KaynakForm reaches gonder.
    ''' </summary>
    Private Sub islem()
        If icazevar() Then
            If KaynakForm = "Sebet" Then
                sebet.hamisinisil()
                Me.Close()
            ElseIf KaynakForm = "Hesabat" Then
                ' Callback action-ı işə sal (əgər varsa)
                If HesabatCallback IsNot Nothing Then
                    HesabatCallback.Invoke()
                End If
                Me.Close()
            ElseIf KaynakForm = "Partnyor" Then
                ' Callback action-ı işə sal (əgər varsa)
                If PartnyorCallback IsNot Nothing Then
                    PartnyorCallback.Invoke()
                End If
                Me.Close()
            ElseIf KaynakForm = "Sendirim" Then
                ' Callback action-ı işə sal (əgər varsa)
                If SendirimCallback IsNot Nothing Then
                    SendirimCallback.Invoke()
                End If
                Me.Close()
            ElseIf KaynakForm = "Mendirim" Then
                ' Callback action-ı işə sal (əgər varsa)
                If MendirimCallback IsNot Nothing Then
                    MendirimCallback.Invoke()
                End If
                Me.Close()
            ElseIf KaynakForm = "Tarixce" Then
                ' Callback action-ı işə sal (əgər varsa)
                If TarixceCallback IsNot Nothing Then
                    TarixceCallback.Invoke()
                End If
                Me.Close()
            Else
                gonder()
            End If

        Else
            ' Clearing and refocusing lets the user retype at once after a denied password.
            TextEdit1.Text = ""
            TextEdit1.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Unlike the button handler, errors here are shown in a message box.
    ''' </summary>
    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                islem()
            ElseIf e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same path as pressing Enter, but any exception is discarded without a message.
    ''' </summary>
    Private Sub btnhesabat_Click(sender As Object, e As EventArgs) Handles btnhesabat.Click
        Try
            islem()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Closes without checking the password or running any action.
    ''' </summary>
    Private Sub Guna2TileButton1_Click(sender As Object, e As EventArgs) Handles Guna2TileButton1.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
