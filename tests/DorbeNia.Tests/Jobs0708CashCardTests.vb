Imports System.Windows.Forms
Imports DorbeNia

''' <summary>Job 007-08: a bonus card added at the default percent.</summary>
Public Class Jobs0708CashCardTests
    Implements IClassFixture(Of JobsDatabase), IDisposable

    Public Sub New(db As JobsDatabase)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FormDriver.Answering(Sub() DorbeNia.My.MyProject.Forms.Esasform = Nothing, DialogResult.OK)
    End Sub

    ''' <summary>007-08: Bonus Kart → "Yeni": a card added with the percent left at its default 0 is saved active.</summary>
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
