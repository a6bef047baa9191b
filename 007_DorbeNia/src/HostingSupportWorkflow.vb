Imports System.Threading
Imports System.Threading.Tasks
Imports DevExpress.XtraEditors

''' <summary>
''' Wraps the coordinator's repair and diagnostics calls in confirmation and result message boxes,
''' so callers get only a success flag and never need to show an error message themselves.
''' </summary>
Public NotInheritable Class HostingSupportWorkflow

    Private ReadOnly _coordinator As HostingSetupCoordinator

    ''' <summary>
    ''' If no coordinator is passed, a new one is created; the menu form passes its own instance so
    ''' its availability check and the repair use the same coordinator.
    ''' </summary>
    Public Sub New(Optional coordinator As HostingSetupCoordinator = Nothing)
        _coordinator = If(coordinator, New HostingSetupCoordinator())
    End Sub

    ''' <summary>
    ''' Returns True only when the snapshot says hosting is configured, the user answers Yes, and
    ''' RepairServicesAsync completes without throwing; a declined confirmation returns False
    ''' silently, while every other False path has already shown a message box.
    ''' </summary>
    Public Async Function RepairAsync(owner As IWin32Window, Optional progress As IProgress(Of String) = Nothing) As Task(Of Boolean)
        ' The configured check is repeated here so this method refuses a repair on its own,
        ' without relying on the caller's button state.
        Dim snapshot = _coordinator.GetSnapshot()
        If Not snapshot.IsConfigured Then
            XtraMessageBox.Show(owner, "Hosting hələ quraşdırılmayıb. Əvvəlcə mobil tətbiq bölməsindən hosting quraşdırmasını tamamlayın.", "GalteLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        ' Button2 (No) is the default, so pressing Enter does not start the destructive reinstall.
        Dim answer = XtraMessageBox.Show(owner,
                                         "Hosting bu kompüterdən təmizlənərək sıfırdan quraşdırılacaq." &
                                         Environment.NewLine & "Köhnə servis və C:\ProgramData\GalteLin qovluğu silinəcək." &
                                         Environment.NewLine & "Tunel tokeni qorunacaq və yenidən yazmaq lazım olmayacaq." &
                                         Environment.NewLine & Environment.NewLine &
                                         "Davam edilsin?",
                                         "Hostingi tam bərpa et",
                                         MessageBoxButtons.YesNo,
                                         MessageBoxIcon.Warning,
                                         MessageBoxDefaultButton.Button2)
        ' Closing the box counts as declining, because any result other than Yes returns here.
        If answer <> DialogResult.Yes Then
            Return False
        End If

        Try
            ' This first report is sent before the await, so the caller's status text changes
            ' before the coordinator sends any progress of its own.
            progress?.Report("Hosting tam təmizlənir və sıfırdan qurulur...")
            ' CancellationToken.None means that once started, the repair cannot be cancelled from
            ' this workflow.
            Await _coordinator.RepairServicesAsync(progress, CancellationToken.None)
            XtraMessageBox.Show(owner,
                                "Hosting bu kompüterdə sıfırdan yenidən quruldu." & Environment.NewLine &
                                "Köhnə ProgramData hosting qovluğu və lokal servis tam təmizləndi." & Environment.NewLine &
                                "Tunel tokeni qorundu; onu yenidən daxil etməyə ehtiyac yoxdur.",
                                "GalteLin",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)
            Return True
        Catch ex As Exception
            ' The failure is shown here and turned into False, so a failed repair never throws out
            ' of RepairAsync.
            XtraMessageBox.Show(owner, ToUserMessage(ex), "GalteLin", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Diagnostics run only after the diagnostics dialog closes with Retry and a repair action was
    ''' supplied; after a successful repair, a fresh diagnostics form is opened so the user sees the
    ''' new state, while a failed or declined repair just returns.
    ''' </summary>
    Public Async Function ShowDiagnosticsAsync(owner As IWin32Window, repairAction As Func(Of Task(Of Boolean))) As Task
        Dim answer As DialogResult
        ' The Using block disposes the first dialog before the repair starts, so only one
        ' diagnostics form exists at a time.
        Using form As New HostingDiagnosticsForm()
            answer = form.ShowDialog(owner)
        End Using
        If answer <> DialogResult.Retry OrElse repairAction Is Nothing Then
            Return
        End If

        Dim success = Await repairAction()
        If success Then
            Using retry As New HostingDiagnosticsForm()
                retry.ShowDialog(owner)
            End Using
        End If
    End Function

    ''' <summary>
    ''' A HostingOperationException's own message is shown unchanged; any other exception shows its
    ''' innermost exception's message, so a wrapper around an IOException displays the IOException's
    ''' text.
    ''' </summary>
    Private Shared Function ToUserMessage(ex As Exception) As String
        Dim operationError = TryCast(ex, HostingOperationException)
        Return If(operationError IsNot Nothing, operationError.Message, ex.GetBaseException().Message)
    End Function

End Class
