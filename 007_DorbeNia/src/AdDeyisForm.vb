' A shared rename dialog whose subclasses each supply a caption, a function that returns the list
' form's BindingSource, the name column and a save action. On "Saxla" the trimmed text is written
' into that source's current row, the edit is ended, the save action writes the table back, and
' only then does the dialog close. Any exception along that path is shown in a message box and
' leaves the dialog open.
Imports DevExpress.XtraEditors

''' <summary>
''' The rename dialog of the group and category lists: TextEdit1 comes prefilled with the focused
''' name; "Saxla" writes the new name into the list's current row and saves it through the list's
''' own table adapter, so the list shows it at once.
''' </summary>
Public MustInherit Class AdDeyisForm
    Inherits XtraForm

    Friend WithEvents TextEdit1 As New TextEdit() With {.Location = New Point(20, 36), .Size = New Size(300, 20)}
    Friend WithEvents SimpleButton1 As New SimpleButton() With {.Text = "Saxla", .Location = New Point(158, 70), .Size = New Size(78, 26)}
    Friend WithEvents SimpleButton2 As New SimpleButton() With {.Text = "Çıxış", .Location = New Point(242, 70), .Size = New Size(78, 26), .DialogResult = DialogResult.Cancel}

    ''' <summary>
    ''' Stored as a function rather than a BindingSource so the list form's source is looked up at
    ''' click time, not when the dialog is constructed.
    ''' </summary>
    Private ReadOnly listSource As Func(Of BindingSource)
    Private ReadOnly nameColumn As String
    Private ReadOnly saveList As Action

    Protected Sub New(caption As String, listSource As Func(Of BindingSource), nameColumn As String, saveList As Action)
        Me.listSource = listSource
        Me.nameColumn = nameColumn
        Me.saveList = saveList
        Text = caption
        ClientSize = New Size(340, 110)
        StartPosition = FormStartPosition.CenterParent
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        Controls.Add(New Label() With {.Text = "Yeni ad :", .Location = New Point(18, 16), .AutoSize = True})
        Controls.AddRange(New Control() {TextEdit1, SimpleButton1, SimpleButton2})
        AcceptButton = SimpleButton1
        CancelButton = SimpleButton2
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Blank or whitespace-only input is rejected here and the dialog stays open for
            ' another try.
            If TextEdit1.Text.Trim() = "" Then
                XtraMessageBox.Show("Ad qeyd olunmuyub")
                Exit Sub
            End If
            ' With no current row in the list, the assignment below throws and the Catch shows the
            ' exception text instead of saving.
            Dim row = CType(listSource().Current, DataRowView)
            row(nameColumn) = TextEdit1.Text.Trim()
            ' EndEdit commits the pending edit into the DataTable row before saveList runs Update;
            ' without it the change would not yet be in the row that Update writes.
            listSource().EndEdit()
            ' If the save throws, the new name stays in the row and the dialog stays open.
            saveList()
            Close()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub
End Class

''' <summary>
''' Each subclass ties the dialog to one list form's source, name column and adapter. The save
''' updates the whole table, so other pending changes in it are written too.
''' </summary>
Public Class cariqrubdeyis : Inherits AdDeyisForm
    Public Sub New()
        MyBase.New("Cari qrupunun adı", Function() cariqrub.CariqrublarBindingSource, "qrubad", Sub() cariqrub.CariqrublarTableAdapter.Update(cariqrub.Setcariler.cariqrublar))
    End Sub
End Class

Public Class stokqrubdeyis : Inherits AdDeyisForm
    Public Sub New()
        MyBase.New("Məhsul qrupunun adı", Function() stokqrub.MehsulqrubBindingSource, "qrubad", Sub() stokqrub.MehsulqrubTableAdapter.Update(stokqrub.Setmehsul.mehsulqrub))
    End Sub
End Class

Public Class stokkateqoryadeyis1 : Inherits AdDeyisForm
    Public Sub New()
        ' Categories store their name in kateqoriyad, not qrubad like the two group lists.
        MyBase.New("Kateqoriyanın adı", Function() stokkateqorya1.MehsulkateqroiyaBindingSource, "kateqoriyad", Sub() stokkateqorya1.MehsulkateqroiyaTableAdapter.Update(stokkateqorya1.Setmehsul.mehsulkateqroiya))
    End Sub
End Class
