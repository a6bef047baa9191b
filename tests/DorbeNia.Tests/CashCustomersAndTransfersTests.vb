' Each test drives one cash or customer form the way its menu item opens it, inside
' FormDriver.WhileShown, and then checks the rows the form left in the shared JobsDatabase along
' with the messages recorded in FormDriver.Said. Rows each test seeds or looks for carry a "jobs-"
' note or a GUID-derived tag, so its queries match only its own rows. Said is cleared before the
' form is opened, so a Contains check can only pass on a message raised during that test.
Imports System.Data
Imports System.Windows.Forms
Imports DorbeNia

''' <summary>
''' Cash entries, customer deletion and register transfers through the forms as the main form's tabs open them (the tabs sit behind the
''' licence lock: each test opens the tab's control or the form its menu opens), on the stand-in.
''' </summary>
Public Class CashCustomersAndTransfersTests
    Implements IClassFixture(Of JobsDatabase)

    ''' <summary>
    ''' The fixture parameter exists so xUnit creates one JobsDatabase for the class; the tests
    ''' reach the database only through its shared members, so nothing is kept here.
    ''' </summary>
    Public Sub New(db As JobsDatabase)
    End Sub

    ''' <summary>Kassa → "Kassaya Mədaxil": an amount of zero is refused, two entries are saved with numbers from Ayar.</summary>
    <Fact>
    Public Sub Cash_in_saves_two_entries_numbered_from_Ayar_and_refuses_zero()
        ' The notes are fixed strings, so rows from an earlier run are deleted first; otherwise
        ' the later query by 'jobs-cash-in-%' would find more than the two entries it expects.
        JobsDatabase.Scalar("DELETE FROM hereketler WHERE qeydler LIKE 'jobs-cash-in-%'")
        ' The counter is read before the dialog. If medaxilno is 7, the entries must be numbered
        ' "8" and "9", and the counter must end at 9.
        Dim before = CDec(JobsDatabase.Scalar("SELECT medaxilno FROM Ayar"))
        FormDriver.Said.Clear()
        Dim list = New qebzlercontrol()
        ' Two entries in one opening, the second after "Yeni" (Button4).
        FormDriver.WhileShown(Of kassagiris)(
            Sub() CType(FormDriver.Member(list, "YeniAlışToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                ' A zero amount is tried first to raise the "Məbləğ sıfır ola bilməz" message that
                ' is asserted after the dialog closes.
                FormDriver.Enter(f.MedaxilSpinEdit, 0D)
                f.Button3.PerformClick()
                Dim entries = {(25.5D, "jobs-cash-in-1"), (10D, "jobs-cash-in-2")}
                For n = 0 To 1
                    ' "Yeni" is pressed only before the second entry, so both entries are saved
                    ' from one opening of the dialog.
                    If n = 1 Then f.Button4.PerformClick()
                    FormDriver.Enter(f.MedaxilSpinEdit, entries(n).Item1)
                    FormDriver.Enter(f.QeydlerTextEdit, entries(n).Item2)
                    f.Button3.PerformClick()
                Next
            End Sub)

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Məbləğ sıfır ola bilməz"))
        Dim saved = JobsDatabase.Rows("SELECT medaxil, nomre, idherekettip FROM hereketler WHERE qeydler LIKE 'jobs-cash-in-%' ORDER BY id")
        Assert.Equal({25.5D, 10D}, saved.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("medaxil"))).ToArray())
        Assert.All(saved.Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal(1011, CInt(r("idherekettip"))))
        ' Numbers are compared as text because CStr(before + 1) for 8D gives "8".
        Assert.Equal({CStr(before + 1), CStr(before + 2)}, saved.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("nomre"))).ToArray())
        Assert.Equal(before + 2, CDec(JobsDatabase.Scalar("SELECT medaxilno FROM Ayar")))
    End Sub

    ''' <summary>Carilər → "Silmək": a customer with movements is refused; "Xeyr" keeps one without, "Bəli" deletes it.</summary>
    <Fact>
    Public Sub Deleting_a_customer_with_movements_is_refused_and_without_needs_a_yes()
        Dim used = CInt(JobsDatabase.Scalar("INSERT INTO cariler (cariad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs-cari-" & Guid.NewGuid().ToString("N").Substring(0, 6)))
        ' A movement of type 1009 ties `used` to a movement, which is what makes its deletion
        ' refused.
        JobsDatabase.Scalar("INSERT INTO hereketler (idcari, idherekettip, medaxil, tarix1) VALUES (@p0, 1009, 5, @p1)", used, Date.Today)
        Dim unused = CInt(JobsDatabase.Scalar("INSERT INTO cariler (cariad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs-cari-" & Guid.NewGuid().ToString("N").Substring(0, 6)))
        FormDriver.Said.Clear()
        Dim list As caricontrol = Nothing
        FormDriver.Answering(Sub() list = New caricontrol(), DialogResult.OK)

        ' The order matters. The No step must come before the Yes step on `unused`, because after
        ' Yes its row is gone and can no longer be shown as kept.
        For Each [step] In {(used, DialogResult.Yes), (unused, DialogResult.No), (unused, DialogResult.Yes)}
            ' The list is reloaded on each step so the grid reflects the previous deletion before
            ' the row is located by id.
            list.yukle()
            list.GridView1.FocusedRowHandle = list.GridView1.LocateByValue("id", [step].Item1)
            FormDriver.Answering(Sub() list.SilməkToolStripMenuItem.PerformClick(), [step].Item2)
            If [step].Item1 = unused AndAlso [step].Item2 = DialogResult.No Then
                Assert.Equal(1, CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM cariler WHERE id = @p0", unused)))
            End If
        Next

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Təyinatları Var Silinə Bilməz"))
        Assert.Equal(1, CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM cariler WHERE id = @p0", used)))
        Assert.Equal(0, CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM cariler WHERE id = @p0", unused)))
    End Sub

    ''' <summary>A transfer to a register whose name holds " - " opens for editing with the user's note alone, and saving keeps it.</summary>
    <Fact>
    Public Sub Transfer_to_a_register_named_with_a_dash_is_edited_with_its_own_note()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim note = "jobs-edit-" & tag
        ' The register's name holds " - ", the same separator the saved note uses ("<name>
        ' kassasına transfer olundu - <note>"). This checks that reopening the transfer recovers
        ' the user's note alone.
        Dim target = CInt(JobsDatabase.Scalar("INSERT INTO kassalar (kassaad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs - " & tag))
        FormDriver.WhileShown(Of kassakocurme)(
            Sub() CType(FormDriver.Member(New qebzlercontrol(), "KassalarArasiTransferToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                f.FromCashboxComboBox.SelectedValue = CInt(JobsDatabase.Scalar("SELECT MIN(id) FROM kassalar"))
                f.ToCashboxComboBox.SelectedValue = target
                f.AmountNumericUpDown.Value = 5D
                f.NoteTextBox.Text = note
                f.TransferButtonControl.PerformClick()
            End Sub, DialogResult.OK)
        ' The outgoing leg has type 9. LIKE '%' & note matches because the user's note ends the
        ' stored text.
        Dim outgoing = CInt(JobsDatabase.Scalar("SELECT id FROM hereketler WHERE qeydler LIKE @p0 AND idherekettip = 9", "%" & note))

        Dim loaded As String = Nothing
        FormDriver.WhileShown(Of kassakocurme)(
            Sub()
                ' Built with the movement id, the dialog opens the existing transfer for editing
                ' rather than creating a new one.
                Using dialog As New kassakocurme(outgoing)
                    dialog.ShowDialog()
                End Using
            End Sub,
            Sub(f)
                loaded = f.NoteTextBox.Text
                f.TransferButtonControl.PerformClick()
            End Sub, DialogResult.OK)

        Assert.Equal(note, loaded)
        ' After the second save, the stored text must hold the register name and the note once,
        ' not the note with an earlier prefix repeated.
        Assert.Equal("jobs - " & tag & " kassasına transfer olundu - " & note, CStr(JobsDatabase.Scalar("SELECT qeydler FROM hereketler WHERE id = @p0", outgoing)))
    End Sub

    ''' <summary>Kassa → "Kassalar arası transfer": the same register on both sides is refused; a transfer writes both legs.</summary>
    <Fact>
    Public Sub Transfer_between_registers_writes_both_legs_and_refuses_the_same_register()
        Dim note = "jobs-transfer-" & Guid.NewGuid().ToString("N").Substring(0, 6)
        FormDriver.Said.Clear()
        FormDriver.WhileShown(Of kassakocurme)(
            Sub() CType(FormDriver.Member(New qebzlercontrol(), "KassalarArasiTransferToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                ' Putting both combos on index 0 selects the same register, so this first press
                ' must be refused. Moving the target to index 1 afterwards needs at least two
                ' registers.
                f.FromCashboxComboBox.SelectedIndex = 0
                f.ToCashboxComboBox.SelectedIndex = 0
                f.AmountNumericUpDown.Value = 15D
                f.NoteTextBox.Text = note
                f.TransferButtonControl.PerformClick()
                f.ToCashboxComboBox.SelectedIndex = 1
                f.TransferButtonControl.PerformClick()
            End Sub, DialogResult.OK)

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Göndərən və qəbul edən kassa eyni ola bilməz"))
        ' Sorting by mexaric descending puts the outgoing leg (mexaric 15) first and the incoming
        ' one second, which is the order the next checks rely on.
        Dim legs = JobsDatabase.Rows("SELECT idkassa, idherekettip, medaxil, mexaric FROM hereketler WHERE qeydler LIKE @p0 ORDER BY mexaric DESC", "%" & note)
        ' Exactly two rows shows that the refused first press wrote no leg.
        Assert.Equal(2, legs.Rows.Count)
        Assert.Equal(15D, CDec(legs.Rows(0)("mexaric")))
        Assert.Equal(15D, CDec(legs.Rows(1)("medaxil")))
        Assert.NotEqual(CInt(legs.Rows(0)("idkassa")), CInt(legs.Rows(1)("idkassa")))
        ' The types follow the sort order: 9 for the outgoing leg and 10 for the incoming one.
        Assert.Equal({9, 10}, legs.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("idherekettip"))).ToArray())
    End Sub
End Class
