Partial Class PrintAgentInstallProgressForm

    Private ReadOnly _titleLabel As Label
    Private ReadOnly _statusPanel As Panel
    Private ReadOnly _statusLabel As Label
    Private ReadOnly _progressBar As ProgressBar
    Private ReadOnly _closeButton As Button
    Private ReadOnly _fallbackPanel As TableLayoutPanel
    Private ReadOnly _fallbackPathLabel As Label
    Private ReadOnly _openFolderButton As Button
    Private ReadOnly _manualStartButton As Button

End Class
