Imports DevExpress.XtraGrid
''' <summary>
''' Lists supplier products in a grid bound by the designer to the Mehsultedarukcu table, with one
''' XML file path shared by Load, which restores the grid layout, and FormClosed, which saves it.
''' Typing in the search box filters the rows, and double-clicking sends the focused row's barcode
''' to every open purchase, sale or return invoice. Errors are swallowed silently in all handlers
''' except the send.
''' </summary>
Public Class Tedarukcumehsullar
    Dim tedarukcumehsullarXml As String = "xml\tedarukcumehsullar.xml"
    Private Sub Tedarukcumehsullar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Columns must exist before the layout is restored; a missing or unreadable file just
            ' keeps the designer layout.
            GridControl1.ForceInitialize()
            GridControl1.MainView.RestoreLayoutFromXml(tedarukcumehsullarXml)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Tedarukcumehsullar_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            ' Filters are cleared first so the saved layout reopens with every row showing.
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(tedarukcumehsullarXml)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TextEdit1_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles TextEdit1.EditValueChanged
        Try
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception

        End Try
    End Sub
    Sub fakturayagonder()
        Try
            ' With no rows there is no focused row to read a barcode from.
            If GridView1.RowCount = 0 Then Exit Sub
            Dim barkod As String = GridView1.GetFocusedRow()("barkod")
            ' Each open invoice form gets the barcode in its search box and then runs axtaris on
            ' it.
            For Each f As Form In Application.OpenForms
                If TypeOf f Is alisfaktura Then
                    My.Forms.alisfaktura.TextEdit1.Text = barkod
                    My.Forms.alisfaktura.axtaris()
                ElseIf TypeOf f Is alisqaytarma Then
                    My.Forms.alisqaytarma.TextEdit1.Text = barkod
                    My.Forms.alisqaytarma.axtaris()
                ElseIf TypeOf f Is satisfaktura Then
                    My.Forms.satisfaktura.TextEdit1.Text = barkod
                    My.Forms.satisfaktura.axtaris()
                ElseIf TypeOf f Is satisqaytarma Then
                    My.Forms.satisqaytarma.TextEdit1.Text = barkod
                    My.Forms.satisqaytarma.axtaris()
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' A double-click anywhere on the grid sends the focused row.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            fakturayagonder()
        Catch ex As Exception
        End Try
    End Sub
End Class
