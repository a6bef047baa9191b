Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Class SelahiyetSablonlariForm
    Inherits XtraForm

    Private ReadOnly TemplatesGrid As GridControl
    Private ReadOnly TemplatesView As GridView
    Private ReadOnly PermissionsGrid As GridControl
    Private ReadOnly PermissionsView As GridView
    Private ReadOnly NameTextEdit As TextEdit
    Private ReadOnly NoteMemoEdit As MemoEdit
    Private ReadOnly ActiveCheckEdit As CheckEdit
    Private ReadOnly AllPermissionsCheckEdit As CheckEdit
    Private ReadOnly NewButton As SimpleButton
    Private ReadOnly SaveButton As SimpleButton
    Private ReadOnly ToggleActiveButton As SimpleButton
    Private ReadOnly SelectAllButton As SimpleButton
    Private ReadOnly ClearAllButton As SimpleButton
End Class
