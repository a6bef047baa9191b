Imports DevExpress.XtraEditors

Partial Public Class SupportContactForm
    Inherits XtraForm

    Private rootPanel As TableLayoutPanel
    Private formPanel As TableLayoutPanel
    Private successPanel As TableLayoutPanel
    Private titleLabel As LabelControl
    Private fullNameEdit As TextEdit
    Private phoneEdit As TextEdit
    Private emailEdit As TextEdit
    Private messageEdit As MemoEdit
    Private statusLabel As LabelControl
    Private sendButton As SimpleButton
    Private closeButton As SimpleButton

End Class
