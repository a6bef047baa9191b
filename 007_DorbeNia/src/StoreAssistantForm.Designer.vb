Partial Class StoreAssistantForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private chatViewport As System.Windows.Forms.Panel
    Private chatStack As System.Windows.Forms.FlowLayoutPanel
    Private questionEdit As DevExpress.XtraEditors.MemoEdit
    Private sendButton As DevExpress.XtraEditors.SimpleButton
    Private newConversationButton As DevExpress.XtraEditors.SimpleButton
    Private activityLabel As System.Windows.Forms.Label
    Private suggestionsPanel As System.Windows.Forms.FlowLayoutPanel
End Class
