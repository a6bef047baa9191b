Imports System.Collections.Generic
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the promotion machinery once. A 350 ms timer drives delayed re-evaluation, a hidden
    ''' read-only unbound grid column receives per-line results through SatisKampaniyaColumnData,
    ''' and a hidden notice panel with a title and a detail label is placed inside
    ''' Guna2GradientPanel4.
    ''' </summary>
    Private Sub InitializeSatisKampaniyaExperience()
        ' ScheduleSatisKampaniyaRefresh stops and restarts this timer on every change. Tick
        ' therefore fires only after 350 ms pass with no further change, so rapid edits cause a
        ' single evaluation.
        _satisKampaniyaTimer.Interval = 350
        AddHandler _satisKampaniyaTimer.Tick, AddressOf SatisKampaniyaTimer_Tick

        ' FieldName "__SatisKampaniya" is not a column of the bound data. The grid has no stored
        ' value for it and asks CustomUnboundColumnData for every cell.
        _satisKampaniyaColumn = New GridColumn() With {
            .Name = "colSatisKampaniya",
            .FieldName = "__SatisKampaniya",
            .Caption = "Kampaniya nəticəsi",
            .UnboundType = UnboundColumnType.String,
            .Visible = False,
            .Width = 245
        }
        _satisKampaniyaColumn.OptionsColumn.AllowEdit = False
        _satisKampaniyaColumn.OptionsColumn.AllowFocus = False
        ' With AllowShowHide off, the user cannot show or hide the column from the grid's
        ' customization UI. Its Visible flag stays under code control.
        _satisKampaniyaColumn.OptionsColumn.AllowShowHide = False

        GridView1.Columns.Add(_satisKampaniyaColumn)
        AddHandler GridView1.CustomUnboundColumnData, AddressOf SatisKampaniyaColumnData

        ' The panel starts hidden. Anchoring left and right makes it widen and narrow with
        ' Guna2GradientPanel4.
        _satisKampaniyaPanel = New PanelControl() With {
            .Name = "SatisKampaniyaPanel",
            .BorderStyle = BorderStyles.Simple,
            .Visible = False,
            .Location = New Point(434, 10),
            .Size = New Size(250, 104),
            .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        }
        _satisKampaniyaPanel.Appearance.BackColor = Color.FromArgb(232, 248, 240)
        _satisKampaniyaPanel.Appearance.BorderColor = Color.FromArgb(53, 170, 111)
        _satisKampaniyaPanel.Appearance.Options.UseBackColor = True
        _satisKampaniyaPanel.Appearance.Options.UseBorderColor = True

        _satisKampaniyaTitle = New LabelControl() With {
            .Name = "SatisKampaniyaTitle",
            .Text = "★ KAMPANİYA TƏTBİQ OLUNDU",
            .Location = New Point(13, 10),
            .AutoSizeMode = LabelAutoSizeMode.Default
        }
        _satisKampaniyaTitle.Appearance.Font = New Font("Segoe UI", 11.0!, FontStyle.Bold)
        _satisKampaniyaTitle.Appearance.ForeColor = Color.FromArgb(18, 112, 70)
        _satisKampaniyaTitle.Appearance.Options.UseFont = True
        _satisKampaniyaTitle.Appearance.Options.UseForeColor = True

        _satisKampaniyaDetail = New LabelControl() With {
            .Name = "SatisKampaniyaDetail",
            .Location = New Point(14, 39),
            .Size = New Size(222, 52),
            .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right,
            .AutoSizeMode = LabelAutoSizeMode.None
        }
        _satisKampaniyaDetail.Appearance.Font = New Font("Segoe UI", 10.0!, FontStyle.Regular)
        _satisKampaniyaDetail.Appearance.ForeColor = Color.FromArgb(35, 67, 54)
        _satisKampaniyaDetail.Appearance.Options.UseFont = True
        _satisKampaniyaDetail.Appearance.Options.UseForeColor = True
        _satisKampaniyaDetail.Appearance.Options.UseTextOptions = True
        ' AutoSizeMode None and NoWrap together keep the detail label at 222x52. Long text is cut
        ' off at that size instead of wrapping or growing the panel.
        _satisKampaniyaDetail.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap

        ' Both labels become children of the panel, and the panel becomes a child of
        ' Guna2GradientPanel4. BringToFront then raises the panel above that container's other
        ' children.
        _satisKampaniyaPanel.Controls.Add(_satisKampaniyaDetail)
        _satisKampaniyaPanel.Controls.Add(_satisKampaniyaTitle)
        Guna2GradientPanel4.Controls.Add(_satisKampaniyaPanel)
        _satisKampaniyaPanel.BringToFront()
    End Sub

    ''' <summary>
    ''' Evaluation only runs for this mode. True only when IdtipSpinEdit's value, read through
    ''' DecimalFromObject, equals exactly 5.
    ''' </summary>
    Private Function IsSatisKampaniyaSale() As Boolean
        Return DecimalFromObject(IdtipSpinEdit.EditValue) = 5D
    End Function

    ''' <summary>
    ''' Reads the same IdtipSpinEdit value as IsSatisKampaniyaSale but compares it with 6, so the
    ''' two checks never both return True.
    ''' </summary>
    Private Function IsSatisKampaniyaReturn() As Boolean
        Return DecimalFromObject(IdtipSpinEdit.EditValue) = 6D
    End Function

    ''' <summary>
    ''' Ignores a Nothing row or a non-positive id. The dictionary is keyed by the DataRow
    ''' reference, and the indexer is used, so registering the same row again replaces its earlier
    ''' id instead of throwing.
    ''' </summary>
    Public Sub RegisterSatisKampaniyaReturnSource(returnRow As DataRow, originalMalHereketId As Integer)
        If returnRow Is Nothing OrElse originalMalHereketId <= 0 Then Return
        _satisKampaniyaReturnSourceByRow(returnRow) = originalMalHereketId
    End Sub

    ''' <summary>
    ''' Returns Nothing when the object at the handle is not a DataRowView.
    ''' </summary>
    Private Function SatisKampaniyaDataRow(rowHandle As Integer) As DataRow
        Dim rowView = TryCast(GridView1.GetRow(rowHandle), DataRowView)
        Return If(rowView Is Nothing, Nothing, rowView.Row)
    End Function

    ''' <summary>
    ''' Lines are numbered from 1 in SaleRowHandles order, and each number maps to its DataRow in
    ''' snapshot.DataRows. For example, three sale rows give SetirNo 1, 2 and 3, and a result for
    ''' SetirNo 2 can later be traced back to the second row.
    ''' </summary>
    Private Function CreateSatisKampaniyaSnapshot(version As Integer) As KampaniyaSebetSnapshot
        ' Commits any cell still in its editor first, so a quantity or price being typed is read
        ' from the grid rather than its previous value.
        CommitGridEditor()

        Dim snapshot As New KampaniyaSebetSnapshot() With {
            .Version = version,
            .Setirler = New List(Of SatisKampaniyaSebetSetri),
            .DataRows = New Dictionary(Of Integer, DataRow)
        }

        Dim setirNo As Integer = 0
        For Each rowHandle In SaleRowHandles()
            setirNo += 1
            Dim row As DataRow = SatisKampaniyaDataRow(rowHandle)
            ' An unreadable line stops the whole snapshot with an exception instead of being
            ' skipped. A partial basket is never evaluated and the numbering stays aligned with
            ' the rows.
            If row Is Nothing Then Throw New InvalidOperationException("Kampaniya üçün satış sətri oxunmadı.")

            ' Convert.ToInt32 on a Decimal rounds to the nearest integer, with ties going to the
            ' even number. It throws OverflowException outside the Integer range.
            Dim mehsulId As Integer = Convert.ToInt32(DecimalFromObject(GridView1.GetRowCellValue(rowHandle, colidmal))),
                miqdar As Decimal = GridDecimal(rowHandle, colmiqdar),
                vahidQiymet As Decimal = GridDecimal(rowHandle, colqiymet)

            ' Convert.ToString returns an empty string for Nothing or DBNull, so Trim is never
            ' called on Nothing here.
            snapshot.Setirler.Add(New SatisKampaniyaSebetSetri() With {
                .SetirNo = setirNo,
                .MehsulId = mehsulId,
                .MehsulAdi = Convert.ToString(GridView1.GetRowCellValue(rowHandle, colMehsulad)).Trim(),
                .Barkod = Convert.ToString(GridView1.GetRowCellValue(rowHandle, colbarkod)).Trim(),
                .Miqdar = miqdar,
                .VahidQiymet = vahidQiymet,
                .ElIleEndirimFaizi = GridDecimal(rowHandle, colendirimfaiz)
            })
            ' Add would throw on a duplicate key, but setirNo rises by one for each row, so every
            ' key is unique.
            snapshot.DataRows.Add(setirNo, row)
        Next

        Return snapshot
    End Function

    ''' <summary>
    ''' The flag blocks re-entry. If anything done here triggers another schedule before it
    ''' finishes, that inner call returns at once.
    ''' </summary>
    Private Sub ScheduleSatisKampaniyaRefresh()
        If _satisKampaniyaScheduleInProgress Then Return

        _satisKampaniyaScheduleInProgress = True
        Try
            _satisKampaniyaTimer.Stop()
            ' Raising the version marks any earlier snapshot as out of date. A SnapshotVersion of
            ' -1 means no current result exists. Cached per-row results are dropped and the result
            ' column is hidden until a new evaluation.
            _satisKampaniyaVersion += 1
            _satisKampaniyaSnapshotVersion = -1
            _satisKampaniyaLastError = Nothing
            _satisKampaniyaByRow.Clear()

            If _satisKampaniyaColumn IsNot Nothing Then
                _satisKampaniyaColumn.Visible = False
            End If

            If _satisKampaniyaPanel IsNot Nothing Then
                ' The checking notice and the timer start only for mode 5 with at least one sale
                ' row. Otherwise the panel is hidden and the timer stays stopped. If Initialize
                ' has not run, the panel is Nothing and the timer is never started.
                If IsSatisKampaniyaSale() AndAlso SaleRowHandles().Count > 0 Then
                    ShowSatisKampaniyaChecking()
                    _satisKampaniyaTimer.Start()
                Else
                    _satisKampaniyaPanel.Visible = False
                End If
            End If

            ' Repaints the grid so cells no longer show the results that were just cleared.
            GridControl1.Invalidate()
        Finally
            ' Finally resets the guard even when a step throws, so later changes can still
            ' schedule a refresh.
            _satisKampaniyaScheduleInProgress = False
        End Try
    End Sub

    ''' <summary>
    ''' Maps each result line back to its grid row through SetirNo. It then marks the snapshot's
    ''' version as current, updates the notice panel, repaints the grid and recalculates the totals,
    ''' in that order.
    ''' </summary>
    Private Sub ApplySatisKampaniyaResult(snapshot As KampaniyaSebetSnapshot, hesab As SatisKampaniyaHesabi)
        _satisKampaniyaByRow.Clear()
        For Each setir In hesab.Setirler
            Dim row As DataRow = Nothing
            ' A result line whose SetirNo is not in the snapshot is skipped without error. If two
            ' result lines share a SetirNo, the indexer keeps the last one.
            If snapshot.DataRows.TryGetValue(setir.SetirNo, row) Then
                _satisKampaniyaByRow(row) = setir
            End If
        Next
        _satisKampaniyaSnapshotVersion = snapshot.Version
        _satisKampaniyaLastError = Nothing
        UpdateSatisKampaniyaPresentation(hesab)
        GridControl1.Invalidate()
        ' Totals are synced last, after _satisKampaniyaByRow already holds the new per-row
        ' results.
        SyncSaleTotals(False)
    End Sub

End Class
