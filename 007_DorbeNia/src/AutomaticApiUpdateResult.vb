Imports System
Imports System.Threading
Imports System.Threading.Tasks

Public NotInheritable Class AutomaticApiUpdateResult
    Public ReadOnly Property Outcome As AutomaticApiUpdateOutcome
    Public ReadOnly Property ErrorMessage As String
    Public ReadOnly Property LogPath As String

    Public Sub New(outcome As AutomaticApiUpdateOutcome, Optional errorMessage As String = "", Optional logPath As String = "")
        Me.Outcome = outcome
        ' If() turns an explicit Nothing into an empty string, so ErrorMessage and LogPath are
        ' never Nothing.
        Me.ErrorMessage = If(errorMessage, "")
        Me.LogPath = If(logPath, "")
    End Sub

    Public ReadOnly Property WasUpdated As Boolean
        Get
            Return Me.Outcome = AutomaticApiUpdateOutcome.Succeeded
        End Get
    End Property

    Public ReadOnly Property WasCancelled As Boolean
        Get
            Return Me.Outcome = AutomaticApiUpdateOutcome.Cancelled
        End Get
    End Property
End Class

Public NotInheritable Class AutomaticApiUpdatePreparation
    Public ReadOnly Property Operation As AutomaticApiUpdateOperation
    Public ReadOnly Property Result As AutomaticApiUpdateResult

    Friend Sub New(operation As AutomaticApiUpdateOperation, result As AutomaticApiUpdateResult)
        Me.Operation = operation
        Me.Result = result
    End Sub

    ''' <summary>
    ''' ShouldUpdate depends only on whether an operation was supplied, and Result is stored
    ''' separately.
    ''' </summary>
    Public ReadOnly Property ShouldUpdate As Boolean
        Get
            Return Me.Operation IsNot Nothing
        End Get
    End Property
End Class

Public NotInheritable Class AutomaticApiUpdateOperation
    Implements IDisposable

    Private ReadOnly _cancellationSource As New CancellationTokenSource()
    ''' <summary>
    ''' Both flags are 0 until set to 1, and are read and written only through Volatile and
    ''' Interlocked so concurrent callers see one consistent value.
    ''' </summary>
    Private _executionStarted As Integer
    Private _released As Integer

    Friend Sub New(paths As HostingPaths, stateFile As String, updateId As String)
        Me.Paths = paths
        Me.StateFile = stateFile
        Me.UpdateId = updateId
    End Sub

    Friend ReadOnly Property Paths As HostingPaths
    Friend ReadOnly Property StateFile As String
    Friend ReadOnly Property UpdateId As String

    Friend ReadOnly Property HasStarted As Boolean
        Get
            Return Volatile.Read(_executionStarted) <> 0
        End Get
    End Property

    Friend ReadOnly Property CancellationToken As CancellationToken
        Get
            Return _cancellationSource.Token
        End Get
    End Property

    Public Sub RequestCancellation()
        ' Cancellation does nothing before execution starts or after release, so calling it early
        ' never cancels the prepared update.
        If Not Me.HasStarted OrElse Volatile.Read(_released) <> 0 Then
            Return
        End If

        ' A Dispose that runs between the release check and Cancel disposes the source, and the
        ' resulting ObjectDisposedException is swallowed.
        Try
            If Not _cancellationSource.IsCancellationRequested Then
                _cancellationSource.Cancel()
            End If
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Exchange lets only the first caller continue, so the Finally in ExecuteAsync and an
        ' outside Dispose never release twice.
        If Interlocked.Exchange(_released, 1) <> 0 Then
            Return
        End If

        ' An operation disposed without being started is cancelled in the service before the
        ' shared prepared state is released.
        If Not Me.HasStarted Then
            AutomaticApiUpdateService.CancelPreparedUpdate(Me)
        End If

        AutomaticApiUpdateService.ReleasePreparedUpdate()
        _cancellationSource.Dispose()
    End Sub

    Public Async Function ExecuteAsync(progress As IProgress(Of String)) As Task(Of AutomaticApiUpdateResult)
        ' CompareExchange sets the flag atomically, so the second call to ExecuteAsync throws
        ' instead of running the update again.
        If Interlocked.CompareExchange(_executionStarted, 1, 0) <> 0 Then
            Throw New InvalidOperationException("The prepared API update operation has already been started.")
        End If

        Try
            Return Await AutomaticApiUpdateService.ExecutePreparedUpdateAsync(Me, progress)
        Finally
            Me.Dispose()
        End Try
    End Function
End Class
