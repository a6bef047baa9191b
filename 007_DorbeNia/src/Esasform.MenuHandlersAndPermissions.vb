Imports System.IO
Imports System.Drawing.Printing
Imports System.ServiceProcess
Imports System.Data.OleDb
Imports System.Globalization
Imports System.IO.Compression
Imports DevExpress.XtraEditors
Partial Public Class Esasform
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Returns at once when the item already exists, so repeated calls never add a second campaign
    ''' entry or attach a second click handler.
    ''' </summary>
    Private Sub ConfigureSatisKampaniyalariMenu()
        If SatisKampaniyalariMenuItem IsNot Nothing Then Exit Sub

        ' The item is created on the ribbon's own bar manager, which lets it be registered in
        ' RibbonControl1.Items and linked into the BarSubItem2 submenu.
        SatisKampaniyalariMenuItem = New DevExpress.XtraBars.BarButtonItem(RibbonControl1.Manager, "Satış kampaniyaları")
        SatisKampaniyalariMenuItem.Name = "SatisKampaniyalariMenuItem"
        SatisKampaniyalariMenuItem.Hint = "Satış kampaniyalarını yaradın və idarə edin"
        AddHandler SatisKampaniyalariMenuItem.ItemClick, AddressOf SatisKampaniyalariMenuItem_ItemClick

        RibbonControl1.Items.Add(SatisKampaniyalariMenuItem)

        ' The link goes into BarSubItem2, whose visibility selahiyetyukle sets from the report
        ' permission, so this entry is shown or hidden together with that submenu. BeginGroup
        ' draws a separator above it.
        Dim kampaniyaLink = BarSubItem2.AddItem(SatisKampaniyalariMenuItem)
        kampaniyaLink.BeginGroup = True
    End Sub

    Private Sub SatisKampaniyalariMenuItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        OpenSatisKampaniyalari()
    End Sub

    ''' <summary>
    ''' Public so other code can open the campaign dialog directly; the menu click also routes here.
    ''' </summary>
    Public Sub OpenSatisKampaniyalari()
        Try
            ' The dialog gets the current user id, or Nothing when none can be read. The Using
            ' block disposes the form after ShowDialog returns, so each call builds a fresh
            ' dialog. Any exception is shown in an error box owned by this window.
            Using frm As New frmSatisKampaniyalari(GetCurrentCampaignUserId())
                frm.ShowDialog(Me)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(Me, ex.Message, "Satış kampaniyaları", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shared, so it reads the EditValue of giris.LookUpEdit1 rather than any state on this form.
    ''' That value can be an integer or a string.
    ''' </summary>
    Private Shared Function GetCurrentCampaignUserId() As Integer?
        Try
            Dim rawUser = giris.LookUpEdit1.EditValue
            Dim parsedUserId As Integer
            ' The value is turned into a string with the invariant culture and then parsed, so
            ' both 12 and "12" give 12. Nothing, DBNull, "abc", 0 and -5 all fail these checks.
            If rawUser IsNot Nothing AndAlso rawUser IsNot DBNull.Value AndAlso
               Integer.TryParse(Convert.ToString(rawUser, CultureInfo.InvariantCulture), parsedUserId) AndAlso
               parsedUserId > 0 Then
                Return parsedUserId
            End If
        Catch
            ' ignore issues and fallback to null
        End Try

        ' Reached when the checks fail or the lookup throws, so callers must handle a Nothing id.
        Return Nothing
    End Function

    Private Sub QrupQaliqMenuItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)


        Try
            ' The wizard is created here and disposed by Using, so it starts with no state left
            ' from an earlier run.
            Using wiz As New MehsulQrupQaliqWizardForm()
                wiz.ShowDialog(Me)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Qrupa görə qalan məhsullar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub QrupSatisMenuItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            Using wiz As New MehsulQrupSatisWizardForm()
                wiz.ShowDialog(Me)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Qrupa görə satılan məhsullar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BarButtonItem55_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem55.ItemClick
        Try
            Using frm As New MenfeetHesablamaForm()
                frm.ShowDialog(Me)
            End Using

        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Mənfəət Paneli", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick

        Try
            ' These dialogs are VB default form instances. Disposing one after ShowDialog makes
            ' the next access create a new instance, so each menu click opens the dialog fresh.
            ' The same show-then-dispose pattern repeats in the handlers below. Errors inside it
            ' are swallowed, so a failing dialog simply does not open.
            istifadeciforum.ShowDialog()
            istifadeciforum.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick

        Try
            ayarlar.ShowDialog()
            ayarlar.Dispose()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick

        Try
            kassasiyahi.ShowDialog()
            kassasiyahi.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub esasform_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Try

            ' Ctrl+G opens the qiymetgore dialog. Both flags are tested, so a plain G does
            ' nothing.
            If e.Control = True And e.KeyCode = Keys.G Then

                qiymetgore.ShowDialog()
                qiymetgore.Dispose()

            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Public so it can be called again to refresh backupLabel. It reads the last line of the
    ''' backup log and sets the label's text, colour and visibility from how many calendar days old
    ''' that timestamp is.
    ''' </summary>
    Public Sub CheckBackupStatus()
        Try
            ' When the backupsettings setting is off, the label is hidden and no file is read.
            If My.Settings.backupsettings = True Then
                Dim txtPath As String = "C:\ProgramData\BackupSelviRo\backup.txt"

                If File.Exists(txtPath) Then
                    Try
                        ' All lines are read, but only the last one is used. A blank last line
                        ' will not parse, and then the generic reminder is shown.
                        Dim allLines As List(Of String) = File.ReadAllLines(txtPath).ToList()

                        If allLines.Count > 0 Then
                            ' Son sətirdəki tarixi əldə edirik
                            Dim sonTarixString As String = allLines.Last().Trim()
                            ' The string is parsed against the listed formats with the invariant
                            ' culture, and the first format that matches wins. An ambiguous value
                            ' such as 03/04/yyyy therefore reads as day 3, month 4 through
                            ' dd/MM/yyyy before MM/dd/yyyy is tried. Date-only formats give
                            ' midnight.
                            Dim sonTarix As DateTime

                            ' Tarix formatını təyin edirik (txt faylında görünürdü "25.05.2025 16:17:56")

                            If DateTime.TryParseExact(sonTarixString, {"dd.MM.yyyy HH:mm:ss", "dd/MM/yyyy HH:mm:ss", "yyyy-MM-dd HH:mm:ss", "MM/dd/yyyy HH:mm:ss", "dd.MM.yyyy", "dd/MM/yyyy", "yyyy-MM-dd", "MM/dd/yyyy"}, CultureInfo.InvariantCulture, DateTimeStyles.None, sonTarix) Then

                                ' Both sides are reduced to their date, so the time of day is
                                ' ignored. A backup at 23:59 yesterday checked at 00:01 today
                                ' gives 1, not 0.
                                Dim tarixFerqi As TimeSpan = DateTime.Now.Date - sonTarix.Date

                                ' The branches below test from the largest gap down. For example,
                                ' 12 days gives the dark red reminder, 5 days gives the orange
                                ' warning, 2 days the red reminder, and 0 shows today's time. A
                                ' timestamp in the future makes the value negative and falls to
                                ' the final Else.
                                Dim gunFerqi As Integer = tarixFerqi.Days

                                ' Label mətnini və rəngini göstərilən qaydalara görə təyin edirik

                                If gunFerqi >= 10 Then
                                    ' 10 gün və ya daha çoxdursa "Nüsxə almağı unutmuyun"
                                    backuplabel.Text = "Nüsxə almağı unutmuyun"
                                    backuplabel.ForeColor = Drawing.Color.DarkRed
                                ElseIf gunFerqi >= 3 Then

                                    ' 3 ilə 10 gün arasında xəbərdarlıq
                                    backuplabel.Text = $"Diqqət! {gunFerqi} gündür ehtiyat nüsxə alınmayıb!"
                                    backuplabel.ForeColor = Drawing.Color.OrangeRed

                                ElseIf gunFerqi >= 1 Then

                                    ' 1 gün və ya daha çoxdursa "Ehtiyat nüsxə almağı unutmayın"
                                    backuplabel.Text = "Ehtiyat nüsxə almağı unutmayın"
                                    backuplabel.ForeColor = Drawing.Color.Red
                                ElseIf gunFerqi = 0 Then
                                    ' Bu gün alınıbsa, saat və dəqiqə qeyd edilir
                                    Dim saatDeqiqe As String = sonTarix.ToString("HH:mm:ss")
                                    ' Uses the parsed time. A date-only line parsed as midnight
                                    ' therefore shows 00:00:00.
                                    backuplabel.Text = $"Son ehtiyat nüsxə bu gün saat {saatDeqiqe} alınıb."
                                    backuplabel.ForeColor = Drawing.Color.Firebrick
                                Else

                                    ' Gələcək tarix və ya problem varsa, ümumi xəbərdarlıq
                                    backuplabel.Text = "Nüsxə tarixində problem var."
                                    backuplabel.ForeColor = Drawing.Color.Red
                                End If
                                ' Visibility is set once after any of the five branches, so every
                                ' parsed date leaves the label shown.
                                backuplabel.Visible = True

                            Else
                                ' Tarix formatı uyğun deyil, problem olduğunu göstərək
                                backuplabel.Text = "Nüsxə almağı unutmuyun"
                                backuplabel.ForeColor = Drawing.Color.Red
                                backuplabel.Visible = True
                            End If
                        Else
                            ' Fayl boşdursa, heç bir ehtiyat nüsxə alınmayıb
                            backuplabel.Text = "Nüsxə almağı unutmuyun"
                            backuplabel.ForeColor = Drawing.Color.Red
                            backuplabel.Visible = True
                        End If

                    Catch

                        ' Faylı oxumaq alınmasa

                        backuplabel.Text = "Nüsxə almağı unutmuyun"
                        backuplabel.ForeColor = Drawing.Color.Red
                        backuplabel.Visible = True
                    End Try

                Else


                    ' Fayl mövcud deyil, yəni ehtiyat nüsxə alınmayıb

                    backuplabel.Text = "Nüsxə almağı unutmuyun"
                    backuplabel.ForeColor = Drawing.Color.Red
                    backuplabel.Visible = True
                End If

            Else
                ' Any exception outside the inner file read, such as one from the settings or the
                ' label, also ends with the label hidden instead of showing a stale message.
                backuplabel.Visible = False
            End If

        Catch ex As Exception
            backuplabel.Visible = False
        End Try
    End Sub
    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        Try
            ambarqaliq.ShowDialog()
            ambarqaliq.Dispose()

        Catch ex As Exception

        End Try


    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick


        Try
            ' kecerli must be true before the sales report opens; otherwise a message is shown and
            ' the dialog is never created.
            If Not kecerli Then
                XtraMessageBox.Show("Lisenziya Qeydləri Tapılmadı")
                Exit Sub
            End If
            satisraporlar.ShowDialog()
            satisraporlar.Dispose()
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Runs on every Layout event of this panel, such as a resize or the panel being shown, so the
    ''' BonsuXtraUserControl1 grid and card list are reloaded each time.
    ''' </summary>
    Private Sub SuperTabControlPanel7_Layout(sender As Object, e As LayoutEventArgs) Handles SuperTabControlPanel7.Layout
        '-----------------------Men usercontrol bonsular deyisen zaman yukleyecek---------------------------
        Try
            BonsuXtraUserControl1.gridyukle()
            BonsuXtraUserControl1.kartsiyahiyukle()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try



    End Sub
    Private Sub Esasform_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' The order matters: SetSobeBar, then permissions, then the demo-mode visuals. An
            ' exception in SetSobeBar does not stop the permission step; an exception in a later
            ' step skips the steps after it with no message.
            Try
                SetSobeBar()
            Catch
            End Try
            selahiyetyukle()
            ApplyDemoModeVisualState()


        Catch ex As Exception

        End Try



    End Sub
    ''' <summary>
    ''' Loads the permission row for idselahiyet and hides tabs and menu items it does not allow.
    ''' The tab checks only hide tabs; they never set one visible again, so a second call cannot
    ''' restore a hidden tab. The menu items, by contrast, are set both ways.
    ''' </summary>
    Public Sub selahiyetyukle()

        Try
            ConfigurePermissionData()
            ' FillBy fills the table behind SelahiyetyukleBindingSource, so Current is that row
            ' for the checks below. If no row is returned, Current is Nothing, the first check
            ' throws, and the error text is shown through MsgBox.
            Me.SelahiyetyukleTableAdapter.FillBy(Me.Setistifadeciler.Selahiyetyukle, CInt(idselahiyet))
            If SelahiyetyukleBindingSource.Current("deposatislargorme") = False Then
                SuperTabItem5.Visible = False
            Else

            End If
            If SelahiyetyukleBindingSource.Current("depokassagorme") = False Then
                SuperTabItem6.Visible = False
            Else

            End If
            If SelahiyetyukleBindingSource.Current("cariler") = False Then
                SuperTabItem3.Visible = False
            Else

            End If
            If SelahiyetyukleBindingSource.Current("alislar") = False Then
                SuperTabItem4.Visible = False
            Else

            End If
            If SelahiyetyukleBindingSource.Current("mehsulgorme") = False Then
                SuperTabItem2.Visible = False
            Else

            End If
            If SelahiyetyukleBindingSource.Current("esassehfe") = False Then
                SuperTabItem1.Visible = False
            Else

            End If
            ' The reports submenu shows when the row grants deporaporgorme or IsCurrentUserAdmin
            ' returns true. Either one is enough.
            If Convert.ToBoolean(SelahiyetyukleBindingSource.Current("deporaporgorme")) OrElse IsCurrentUserAdmin() Then
                BarSubItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                BarSubItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            ApplyHostingMenuVisibility()
            ' The user-management button follows the depoistifadecigorme flag.
            If SelahiyetyukleBindingSource.Current("depoistifadecigorme") = True Then
                BarButtonItem5.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                BarButtonItem5.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            ' Compares the display text of giris.LookUpEdit1 with "Admin" exactly, case included,
            ' rather than using the id or IsCurrentUserAdmin.
            If giris.LookUpEdit1.Text = "Admin" Then
                BarButtonItem13.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                BarButtonItem13.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If

        Catch ex As Exception

            MsgBox(ex.Message)
        End Try


    End Sub
    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick

        Try
            ' Opens the tapsiriqparol dialog, which is reachable only through BarButtonItem13 as
            ' shown or hidden above.
            tapsiriqparol.ShowDialog()
            tapsiriqparol.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        Try
            Form1.ShowDialog()
            Form1.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BarStaticItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            haqqinda.ShowDialog()
            haqqinda.Dispose()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            Form1.ShowDialog()
            Form1.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem17.ItemClick
        Try
            saticilarform.ShowDialog()
            saticilarform.Dispose()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub BarLinkContainerItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            ' Any exception from OpenCompanyWebsite is swallowed, so a failure leaves the UI
            ' unchanged.
            OpenCompanyWebsite()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem18.ItemClick
        Try
            ambarsiyahi.ShowDialog()
            ambarsiyahi.Dispose()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub BarButtonItem19_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem19.ItemClick

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SuperTabItem4.Visible = False
    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem20.ItemClick
        Try
            ' The main tab is switched first, so that tab is selected behind the dialog.
            SuperTabControl1.SelectedTabIndex = 1

            ' Column defaults must be set before AddNew, because a DataColumn default is applied
            ' only when the row is created. Reordering these lines would leave the new product row
            ' without a registration time and with no zero VAT default.
            yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = Date.Now()
            yenistok.Setmehsul.mehsul.edvColumn.DefaultValue = 0
            ' AddNew puts the binding source on the new row, so the dialog opens in add mode on
            ' that row.
            yenistok.MehsulBindingSource.AddNew()
            yenistok.ShowDialog()
            yenistok.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub BarButtonItem21_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem21.ItemClick
        Try
            SuperTabControl1.SelectedTabIndex = 4
            yenicari.Setcariler.cariler.qeydtarixColumn.DefaultValue = Date.Now()
            ' The new customer row gets 1 for both idqrub and satisqiymet2 unless the user changes
            ' them.
            yenicari.Setcariler.cariler.idqrubColumn.DefaultValue = 1
            yenicari.Setcariler.cariler.satisqiymet2Column.DefaultValue = 1
            yenicari.CarilerBindingSource.AddNew()
            yenicari.ShowDialog()
            yenicari.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub BarButtonItem22_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem22.ItemClick

        Try

            SuperTabControl1.SelectedTabIndex = 2
            ' tarix1 and tarix2 take today's date with no time, while saat takes the current date
            ' and time. idistifadeci comes from the same lookup value read by
            ' GetCurrentCampaignUserId.
            alisfaktura.Setalis.Qaimeler.tarix1Column.DefaultValue = Date.Today
            alisfaktura.Setalis.Qaimeler.tarix2Column.DefaultValue = Date.Today
            alisfaktura.Setalis.Qaimeler.saatColumn.DefaultValue = Date.Now
            alisfaktura.Setalis.Qaimeler.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue
            ' idqaimetip 1 marks this invoice as a purchase. The return handler below fills the
            ' same Qaimeler table with type 2.
            alisfaktura.Setalis.Qaimeler.idqaimetipColumn.DefaultValue = 1
            alisfaktura.QaimelerBindingSource.AddNew()
            alisfaktura.ShowDialog()
            alisfaktura.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem23.ItemClick
        Try
            SuperTabControl1.SelectedTabIndex = 2
            ' IsNewInvoice is set on the default instance before the defaults and the new rows, so the form
            ' sees it when ShowDialog runs.
            alisqaytarma.IsNewInvoice = True
            alisqaytarma.Setalis.Qaimeler.tarix1Column.DefaultValue = Date.Today
            alisqaytarma.Setalis.Qaimeler.tarix2Column.DefaultValue = Date.Today
            alisqaytarma.Setalis.Qaimeler.saatColumn.DefaultValue = Date.Now
            alisqaytarma.Setalis.Qaimeler.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue
            alisqaytarma.Setalis.Qaimeler.idqaimetipColumn.DefaultValue = 2
            alisqaytarma.QaimelerBindingSource.AddNew()
            ' Unlike a purchase, a return also starts with one new movement row in
            ' HereketlerBindingSource, added after the invoice row.
            alisqaytarma.HereketlerBindingSource.AddNew()
            alisqaytarma.ShowDialog()
            alisqaytarma.Dispose()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub BarButtonItem25_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem25.ItemClick
        Try
            ' The label, scale and label-printing dialogs below use the same show-then-dispose
            ' pattern. A failure while opening one is ignored.
            topluetiket.ShowDialog()
            topluetiket.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem28_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem28.ItemClick
        Try
            ' Opens the rongtoterezi dialog for BarButtonItem28.
            rongtoterezi.ShowDialog()
            rongtoterezi.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem27_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem27.ItemClick
        Try
            ' Opens the tereziaclas dialog for BarButtonItem27.
            tereziaclas.ShowDialog()
            tereziaclas.Dispose()
        Catch ex As Exception

        End Try
    End Sub

End Class
