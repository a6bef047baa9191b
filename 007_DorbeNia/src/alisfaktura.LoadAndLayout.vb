Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Windows.Forms
Imports System.globalization
Imports System.Net.Mail
Imports DevExpress.Utils
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraBars
Imports DevExpress.Data.ExpressionEditor
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.Data.SqlTypes
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Native
Partial Public Class alisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Loads the product into yenistok before showing it, so the dialog opens on that product.
    ''' ShowDialog blocks until the user closes the card, so Dispose runs only after that and
    ''' releases the dialog's resources.
    ''' </summary>
    Private Sub OpenProductCard(productIdValue As Object)
        yenistok.LoadProductForExternalEdit(productIdValue)
        yenistok.ShowDialog()
        yenistok.Dispose()

    End Sub
    ''' <summary>
    ''' The steps run in a fixed order. The grid is initialized and its layout restored before the
    ''' lookup tables are filled, and the tables are filled before the summary presenter is attached
    ''' and the invoice number is proposed. Any exception in the Try, such as an empty Ayar table,
    ''' is shown to the user by the Catch and skips every later step.
    ''' </summary>
    Private Sub alisfaktura_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' Removing before adding leaves exactly one subscription, so a repeated Load does not
            ' make the handler run twice for one notification. RemoveHandler of a handler that is
            ' not subscribed does nothing.
            RemoveHandler ProductIdentityChangeNotifier.ProductIdentityChanged, AddressOf ProductIdentityChangeNotifier_ProductIdentityChanged
            AddHandler ProductIdentityChangeNotifier.ProductIdentityChanged, AddressOf ProductIdentityChangeNotifier_ProductIdentityChanged

            ConfigureInvoiceActionBar()
            InvoiceVisualStyle.ApplyFormAndGrid(Me, GridView1)
            EnsureSatisQiymetiMenuItem()

            PanelControl5.Hide()
            GorunenmeblegSpinEdit.Hide()
            ' Forces the grid to create its view and columns now, so the order controller and the
            ' layout restore below work on an initialized view.
            GridControl1.ForceInitialize()
            _rowOrderController = New InvoiceGridOrderController(GridView1, MalhereketBindingSource)
            SafeGridLayoutManager.RestoreOrDefault(GridView1, alisfakturasi, InvoiceLayoutSchemaVersion,
                                                   "idmal", "barkod", "miqdar", "qiymet")
            ' Runs after the restore, so any setting the restored layout brought back is
            ' overwritten by the policy. The stable order is then enforced on the final layout.
            InvoiceVisualStyle.ApplyInvoiceGridPolicy(GridView1)
            _rowOrderController.EnforceStableOrder()
            EnsureRowMoveButtons()
            ConfigurePurchasePriceDisplayPrecision()
            ConfigureEditableRowTotalColumn()

            ' Ayar must be filled before the invoice number line, because that line reads
            ' AyarBindingSource.Current. The mehsulolcu table must be filled before it is handed
            ' to the summary presenter.
            AmbarlarTableAdapter.Fill(Setalis.ambarlar)

            MehsulolcuTableAdapter.Fill(Setalis.mehsulolcu)

            CarisiyahiTableAdapter.Fill(Setalis.Carisiyahi)

            MehsulaxtarTableAdapter.Fill(Setalis.mehsulaxtar)

            AyarTableAdapter.Fill(Setalis.Ayar)

            _invoiceSummaryPresenter = InvoiceLineSummaryPresenter.Attach(
                PanelControl3,
                TableLayoutPanel6,
                GridView1,
                MalhereketBindingSource,
                Setalis.mehsulolcu
            )

            ' The + binds tighter than &, so alisno is incremented before the text is joined. For
            ' example, an alisno of 41 gives "AL42". With no Ayar row, Current is Nothing and the
            ' exception ends the Load steps.
            If IsNewInvoice = True Then ButtonEdit1.Text = "AL" & AyarBindingSource.Current("alisno") + 1
            ' A value of 0 clears the label. Any other value shows the qaliq column of the row
            ' IdcariSpinEdit resolves for that value.
            If IdcariSpinEdit.EditValue = 0 Then

                LabelControl12.Text = ""
            Else
                LabelControl12.Text = "Qalıq Hesab  " & IdcariSpinEdit.GetColumnValue("qaliq")

            End If
            ' The Ensure calls create the controls only once, and they must come before the
            ' Refresh and Update calls that set their text and visibility.
            EnsureSupplierProductsHintLink()
            EnsureInvoicePriceWarningLabel()
            EnsureInvoiceRowCountWarningLabel()
            UpdateSupplierProductsHintLink()
            RefreshInvoicePriceWarningLabel(False)
            RefreshInvoiceRowCountWarningLabel()

        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' The same "n4" string is used for the price column's display, for RepositoryItemSpinEdit7's
    ''' display, edit format and mask, and for GridColumn10. This keeps the shown and edited values
    ''' in agreement. For example, 12.5 displays as 12.5000 with the current culture's separators.
    ''' </summary>
    Private Sub ConfigurePurchasePriceDisplayPrecision()
        Const precision As Integer = 4
        Dim formatString As String = "n" & precision.ToString()

        colqiymet.DisplayFormat.FormatString = formatString
        colqiymet.DisplayFormat.FormatType = FormatType.Numeric

        RepositoryItemSpinEdit7.DisplayFormat.FormatString = formatString
        RepositoryItemSpinEdit7.DisplayFormat.FormatType = FormatType.Numeric
        RepositoryItemSpinEdit7.EditFormat.FormatString = formatString
        RepositoryItemSpinEdit7.EditFormat.FormatType = FormatType.Numeric
        RepositoryItemSpinEdit7.Mask.EditMask = formatString
        GridColumn10.DisplayFormat.FormatString = formatString
        GridColumn10.DisplayFormat.FormatType = FormatType.Numeric
    End Sub

    ''' <summary>
    ''' Clearing UnboundExpression stops GridColumn7 from computing its value, so the user can type
    ''' a row total into it as an unbound decimal. The editor rounds its display to two places, so
    ''' 3.456 shows as 3.46, and its MinValue of 0 keeps entries from going below zero.
    ''' </summary>
    Private Sub ConfigureEditableRowTotalColumn()
        GridColumn7.UnboundExpression = String.Empty
        GridColumn7.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        GridColumn7.OptionsColumn.AllowEdit = True
        GridColumn7.OptionsColumn.ReadOnly = False
        RepositoryItemSpinEdit5.DisplayFormat.FormatString = "n2"
        RepositoryItemSpinEdit5.DisplayFormat.FormatType = FormatType.Numeric
        RepositoryItemSpinEdit5.EditFormat.FormatString = "n2"
        RepositoryItemSpinEdit5.EditFormat.FormatType = FormatType.Numeric
        RepositoryItemSpinEdit5.Mask.EditMask = "n2"
        RepositoryItemSpinEdit5.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        RepositoryItemSpinEdit5.MinValue = 0D
    End Sub

    Private Sub ConfigureInvoiceActionBar()
        InvoiceVisualStyle.ConfigureActionBar(
            PanelControl3,
            TableLayoutPanel6,
            SimpleButton2,
            SimpleButton1,
            SimpleButton3,
            SimpleButton4,
            SimpleButton5
        )
    End Sub

    ''' <summary>
    ''' The Parent check makes this idempotent. A second call returns before the handlers are added
    ''' again, so one click never moves a row twice. The panel is 86 wide with 3 px padding, which
    ''' leaves 80 px. The two 38 px buttons docked left and right take 76 px, so there is a 4 px gap
    ''' between them. The panel goes into column 5, row 0 of TableLayoutPanel6.
    ''' </summary>
    Private Sub EnsureRowMoveButtons()
        If moveRowPanel.Parent IsNot Nothing Then Return

        moveRowPanel.Dock = DockStyle.Right
        moveRowPanel.Width = 86
        moveRowPanel.Padding = New Padding(3)
        moveRowPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        moveRowPanel.Appearance.BackColor = Color.FromArgb(248, 250, 252)
        moveRowPanel.Appearance.Options.UseBackColor = True

        ConfigureRowMoveButton(moveRowUpButton, "▲", "Seçilmiş məhsulu yuxarı apar (Alt+↑)", DockStyle.Left)
        ConfigureRowMoveButton(moveRowDownButton, "▼", "Seçilmiş məhsulu aşağı apar (Alt+↓)", DockStyle.Right)

        AddHandler moveRowUpButton.Click, AddressOf MoveRowUpButton_Click
        AddHandler moveRowDownButton.Click, AddressOf MoveRowDownButton_Click

        moveRowPanel.Controls.Add(moveRowUpButton)
        moveRowPanel.Controls.Add(moveRowDownButton)
        TableLayoutPanel6.Controls.Add(moveRowPanel, 5, 0)
        moveRowPanel.BringToFront()
    End Sub

    ''' <summary>
    ''' Shared so both move buttons get identical styling. The hint is used for both the tooltip and
    ''' the accessible name. The default look and feel is turned off so the flat style and the
    ''' custom colour apply.
    ''' </summary>
    Private Shared Sub ConfigureRowMoveButton(button As SimpleButton,
                                              textValue As String,
                                              hint As String,
                                              dockValue As DockStyle)
        button.Text = textValue
        button.ToolTip = hint
        button.AccessibleName = hint
        button.Dock = dockValue
        button.Width = 38
        button.Appearance.Font = New Font("Segoe UI Symbol", 11F, FontStyle.Bold)
        button.Appearance.ForeColor = Color.FromArgb(37, 99, 235)
        button.Appearance.Options.UseFont = True
        button.Appearance.Options.UseForeColor = True
        button.LookAndFeel.UseDefaultLookAndFeel = False
        button.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    End Sub

    ''' <summary>
    ''' -1 moves the focused row up one place. The null check covers a Load that threw before the
    ''' controller was created. Focus goes back to the grid, so the user can keep working there with
    ''' the keyboard.
    ''' </summary>
    Private Sub MoveRowUpButton_Click(sender As Object, e As EventArgs)
        If _rowOrderController IsNot Nothing Then _rowOrderController.MoveFocusedRow(-1)
        GridControl1.Focus()
    End Sub

    ''' <summary>
    ''' +1 moves the focused row down one place. Otherwise this mirrors the up button.
    ''' </summary>
    Private Sub MoveRowDownButton_Click(sender As Object, e As EventArgs)
        If _rowOrderController IsNot Nothing Then _rowOrderController.MoveFocusedRow(1)
        GridControl1.Focus()
    End Sub

    ''' <summary>
    ''' Built once, guarded by Parent like the move buttons. The link starts hidden at a fixed
    ''' position inside GroupControl1. VisitedLinkColor equals LinkColor so the link does not change
    ''' colour after it is clicked.
    ''' </summary>
    Private Sub EnsureSupplierProductsHintLink()
        If supplierProductsHintLink.Parent IsNot Nothing Then Return

        supplierProductsHintLink.AutoSize = False
        supplierProductsHintLink.Location = New Point(390, 31)
        supplierProductsHintLink.Size = New Size(286, 58)
        supplierProductsHintLink.Font = New Font("Segoe UI", 9.75F, FontStyle.Bold)
        supplierProductsHintLink.BackColor = Color.FromArgb(255, 248, 214)
        supplierProductsHintLink.BorderStyle = BorderStyle.FixedSingle
        supplierProductsHintLink.Padding = New Padding(8, 5, 8, 5)
        supplierProductsHintLink.TextAlign = ContentAlignment.MiddleLeft
        supplierProductsHintLink.LinkColor = Color.FromArgb(0, 102, 204)
        supplierProductsHintLink.ActiveLinkColor = Color.FromArgb(0, 80, 160)
        supplierProductsHintLink.VisitedLinkColor = supplierProductsHintLink.LinkColor
        supplierProductsHintLink.LinkBehavior = LinkBehavior.AlwaysUnderline
        supplierProductsHintLink.Cursor = Cursors.Hand
        supplierProductsHintLink.Visible = False

        AddHandler supplierProductsHintLink.LinkClicked, AddressOf SupplierProductsHintLink_LinkClicked

        GroupControl1.Controls.Add(supplierProductsHintLink)
        supplierProductsHintLink.BringToFront()
    End Sub

    ''' <summary>
    ''' Placed at y 50. With the shared height of 38 it ends at 88, which leaves a 4 px gap before
    ''' the row-count label at y 92.
    ''' </summary>
    Private Sub EnsureInvoicePriceWarningLabel()
        If invoicePriceWarningLabel.Parent IsNot Nothing Then Return

        ConfigureInvoiceWarningLabel(
            invoicePriceWarningLabel,
            New Point(18, 50),
            Color.FromArgb(190, 0, 0),
            Color.FromArgb(255, 242, 242)
        )
    End Sub

    ''' <summary>
    ''' Same shared configuration as the price label, one slot lower and in different colours, so
    ''' both warnings can show at the same time without overlapping.
    ''' </summary>
    Private Sub EnsureInvoiceRowCountWarningLabel()
        If invoiceRowCountWarningLabel.Parent IsNot Nothing Then Return

        ConfigureInvoiceWarningLabel(
            invoiceRowCountWarningLabel,
            New Point(18, 92),
            Color.FromArgb(160, 60, 0),
            Color.FromArgb(255, 246, 224)
        )
    End Sub

    ''' <summary>
    ''' The width is computed once, at creation. After that, the left and right anchors stretch the
    ''' label as PanelControl4 resizes. The label starts empty and hidden, and BringToFront keeps it
    ''' above the panel's existing controls.
    ''' </summary>
    Private Sub ConfigureInvoiceWarningLabel(label As LabelControl,
                                             location As Point,
                                             foreColor As Color,
                                             backColor As Color)
        label.AutoSizeMode = LabelAutoSizeMode.None
        label.Location = location
        label.Size = New Size(GetInvoicePriceWarningWidth(), 38)
        label.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        label.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Bold)
        label.Appearance.ForeColor = foreColor
        label.Appearance.BackColor = backColor
        label.Appearance.Options.UseFont = True
        label.Appearance.Options.UseForeColor = True
        label.Appearance.Options.UseBackColor = True
        label.Appearance.TextOptions.WordWrap = WordWrap.Wrap
        label.Appearance.TextOptions.VAlignment = VertAlignment.Center
        label.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        label.Padding = New Padding(8, 4, 8, 4)
        label.Text = String.Empty
        label.Visible = False

        PanelControl4.Controls.Add(label)
        label.BringToFront()
    End Sub

    ''' <summary>
    ''' Takes the space PanelControl4 has left beside TableLayoutPanel3, minus a 42 px margin, with
    ''' a floor of 420. For example, a client width of 1000 and a table width of 400 give 558. A
    ''' client width of 700 would give 258, so 420 is used instead.
    ''' </summary>
    Private Function GetInvoicePriceWarningWidth() As Integer
        Return Math.Max(420, PanelControl4.ClientSize.Width - TableLayoutPanel3.Width - 42)
    End Function

End Class
