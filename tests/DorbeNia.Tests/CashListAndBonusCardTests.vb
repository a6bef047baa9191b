Imports System.Windows.Forms
Imports DorbeNia

''' <summary>The cash list's totals, a bonus card added at the default percent.</summary>
Public Class CashListAndBonusCardTests
    Implements IClassFixture(Of JobsDatabase), IDisposable

    Public Sub New(db As JobsDatabase)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FormDriver.Answering(Sub() DorbeNia.My.MyProject.Forms.Esasform = Nothing, DialogResult.OK)
    End Sub

    ''' <summary>Kassa list: the totals grid's footer sums the income of the day's cash entries.</summary>
    <Fact>
    Public Sub Cash_list_totals_footer_sums_the_income()
        Dim day = New Date(2031, 3, 3)
        JobsDatabase.Scalar("DELETE FROM hereketler WHERE tarix1 = @p0", day)
        Dim admin = JobsDatabase.Scalar("SELECT id FROM istifadeciler WHERE istifadeci = N'Admin'")
        JobsDatabase.Scalar("INSERT INTO hereketler (idkassa, idodeme, idistifadeci, idherekettip, medaxil, tarix1) VALUES ((SELECT MIN(id) FROM kassalar), 1, @p0, 1011, 7, @p1)", admin, day)
        Dim list = New qebzlercontrol()
        list.DateEdit1.EditValue = day
        list.DateEdit2.EditValue = day
        list.yukle()
        Assert.Equal("7", list.colExpr1.SummaryText)
    End Sub

    ''' <summary>Bonus Kart → "Yeni": a card added with the percent left at its default 0 is saved active.</summary>
    <Fact>
    Public Sub Bonus_card_added_at_the_default_percent_is_saved_active()
        Dim card = "jobs-bonus-active-" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim list As bonsuXtraUserControl = Nothing
        FormDriver.Answering(Sub() list = DorbeNia.My.MyProject.Forms.Esasform.BonsuXtraUserControl1, DialogResult.OK)
        list.kartsiyahiyukle()
        FormDriver.WhileShown(Of kartgirisforum)(
            Sub() CType(FormDriver.Member(list, "YeniCariToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                f.TextEdit1.Text = card
                f.yukle()
                f.SimpleButton1.PerformClick()
            End Sub, DialogResult.OK)

        Assert.True(CBool(JobsDatabase.Scalar("SELECT aktiv FROM Kartlar WHERE kartno = @p0", card)))
    End Sub
End Class
