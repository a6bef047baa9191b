Option Strict On
Option Explicit On

Imports DorbeNia
Imports System.Diagnostics
Imports System.IO
Imports System.Text
Imports Newtonsoft.Json

Namespace Global.Foundation.Runtime
    ''' <summary>High-water clock guard used to detect backward local clock movement.</summary>
    Friend NotInheritable Class ClockAnchor

        ''' <summary>
        ''' Persisted state: the latest server time seen, the latest time UtcNow has handed out, and
        ''' the newest snapshot save time; Date.MinValue in any field means never set.
        ''' </summary>
        Private NotInheritable Class AnchorFrame
            Public Property Version As Integer = 3
            Public Property RemoteHighWaterUtc As Date = Date.MinValue
            Public Property LocalHighWaterUtc As Date = Date.MinValue
            Public Property LastSnapshotWriteUtc As Date = Date.MinValue

            Public Sub Normalize()
                RemoteHighWaterUtc = NormalizeUtc(RemoteHighWaterUtc)
                LocalHighWaterUtc = NormalizeUtc(LocalHighWaterUtc)
                LastSnapshotWriteUtc = NormalizeUtc(LastSnapshotWriteUtc)
            End Sub
        End Class

        Private Const FormatVersion As Integer = 3
        Private Shared ReadOnly SyncRoot As New Object
        ''' <summary>
        ''' Measures time since _processBaseUtc was set and is unaffected by changes to the system
        ''' clock, which lets UtcNow keep moving forward after the clock is turned back.
        ''' </summary>
        Private Shared ReadOnly ProcessWatch As Stopwatch = Stopwatch.StartNew()
        Private Shared _loaded As Boolean
        Private Shared _frame As AnchorFrame
        Private Shared _processBaseUtc As Date
        ''' <summary>
        ''' Local high-water value at the last successful Persist; UtcNow compares against it to
        ''' write roughly once per minute of advance.
        ''' </summary>
        Private Shared _lastPersistedUtc As Date
        Private Shared _rollbackDetected As Boolean

        Private Sub New()
        End Sub

        Friend Shared ReadOnly Property RollbackDetected As Boolean
            Get
                SyncLock SyncRoot
                    EnsureLoaded()
                    Return _rollbackDetected
                End SyncLock
            End Get
        End Property

        ''' <summary>
        ''' Returns the largest of the system clock, the monotonic estimate and both stored marks,
        ''' so it never goes below a value returned earlier. Example: stored local mark 10:00,
        ''' system clock turned back to 09:50; 09:52 is below 10:00, rollback is flagged, and the
        ''' result is at least 10:00 plus the stopwatch time since load.
        ''' </summary>
        Friend Shared Function UtcNow() As Date
            SyncLock SyncRoot
                EnsureLoaded()
                Dim systemUtc = Date.UtcNow
                Dim monotonicUtc = _processBaseUtc.Add(ProcessWatch.Elapsed)
                Dim candidate = Maximum(systemUtc, monotonicUtc, _frame.RemoteHighWaterUtc, _frame.LocalHighWaterUtc)
                ' Two minutes of slack keep small clock corrections from counting as a rollback;
                ' the flag is recomputed on every call, so setting the clock forward again clears
                ' it.
                _rollbackDetected = systemUtc.AddMinutes(2) < Maximum(_frame.RemoteHighWaterUtc, _frame.LocalHighWaterUtc)
                If candidate > _frame.LocalHighWaterUtc Then _frame.LocalHighWaterUtc = candidate
                ' A detected rollback is written immediately so a restart still sees the
                ' high-water mark.
                If candidate.Subtract(_lastPersistedUtc) >= TimeSpan.FromMinutes(1) OrElse _rollbackDetected Then Persist()
                Return Date.SpecifyKind(candidate, DateTimeKind.Utc)
            End SyncLock
        End Function

        ''' <summary>
        ''' Resyncs to server time: stored marks more than two days ahead of it are pulled back to
        ''' it, a newer value raises the remote mark, and the stopwatch restarts from the largest of
        ''' the three. Example: local mark at day 20, server at day 10, so the local mark drops to
        ''' day 10. Date.MinValue is ignored.
        ''' </summary>
        Friend Shared Sub ObserveRemote(remoteUtc As Date)
            SyncLock SyncRoot
                EnsureLoaded()
                remoteUtc = NormalizeUtc(remoteUtc)
                If remoteUtc = Date.MinValue Then Return
                If _frame.LocalHighWaterUtc > remoteUtc.AddDays(2) Then _frame.LocalHighWaterUtc = remoteUtc
                If _frame.RemoteHighWaterUtc > remoteUtc.AddDays(2) Then
                    _frame.RemoteHighWaterUtc = remoteUtc
                ElseIf remoteUtc > _frame.RemoteHighWaterUtc Then
                    _frame.RemoteHighWaterUtc = remoteUtc
                End If
                _processBaseUtc = Maximum(remoteUtc, _frame.RemoteHighWaterUtc, _frame.LocalHighWaterUtc)
                ProcessWatch.Restart()
                ' Server time is taken as authoritative, so the flag stays clear until the next
                ' UtcNow recomputes it.
                _rollbackDetected = False
                Persist()
            End SyncLock
        End Sub

        Friend Shared Sub RecordSnapshot(savedUtc As Date)
            SyncLock SyncRoot
                EnsureLoaded()
                savedUtc = NormalizeUtc(savedUtc)
                If savedUtc > _frame.LastSnapshotWriteUtc Then _frame.LastSnapshotWriteUtc = savedUtc
                Persist()
            End SyncLock
        End Sub

        ''' <summary>
        ''' Accepts a snapshot unless it is more than two seconds older than the newest recorded
        ''' save; with no record yet anything passes. Example: recorded 10:00:05, saved 10:00:04
        ''' passes since 10:00:06 is not earlier, saved 10:00:02 fails.
        ''' </summary>
        Friend Shared Function AcceptsSnapshot(savedUtc As Date) As Boolean
            SyncLock SyncRoot
                EnsureLoaded()
                savedUtc = NormalizeUtc(savedUtc)
                If _frame.LastSnapshotWriteUtc = Date.MinValue Then Return True
                Return savedUtc.AddSeconds(2) >= _frame.LastSnapshotWriteUtc
            End SyncLock
        End Function

        Friend Shared Function HasSnapshotRecord() As Boolean
            SyncLock SyncRoot
                EnsureLoaded()
                Return _frame.LastSnapshotWriteUtc <> Date.MinValue
            End SyncLock
        End Function

        ''' <summary>
        ''' Loads lazily on first use; every caller already holds SyncRoot, which keeps the load
        ''' from running twice. Starting _lastPersistedUtc at the stored local mark means the first
        ''' write happens once time moves a minute past it.
        ''' </summary>
        Private Shared Sub EnsureLoaded()
            If _loaded Then Return
            _frame = LoadFrame()
            Dim systemUtc = Date.UtcNow
            _processBaseUtc = Maximum(systemUtc, _frame.RemoteHighWaterUtc, _frame.LocalHighWaterUtc)
            _lastPersistedUtc = _frame.LocalHighWaterUtc
            _loaded = True
        End Sub

        ''' <summary>
        ''' A missing file, a decryption or JSON failure, or a version other than FormatVersion
        ''' yields a fresh frame with every mark at Date.MinValue.
        ''' </summary>
        Private Shared Function LoadFrame() As AnchorFrame
            Try
                If Not File.Exists(RuntimePaths.ClockState) Then Return New AnchorFrame()
                Dim protectedBytes = File.ReadAllBytes(RuntimePaths.ClockState)
                Dim plain = StorageIO.Unprotect(protectedBytes, "clock")
                Dim json = Encoding.UTF8.GetString(plain)
                Dim restored = JsonConvert.DeserializeObject(Of AnchorFrame)(json, JsonBridge.Settings)
                If restored Is Nothing OrElse restored.Version <> FormatVersion Then Return New AnchorFrame()
                restored.Normalize()
                Return restored
            Catch
                Return New AnchorFrame()
            End Try
        End Function

        ''' <summary>
        ''' Serializes, encrypts under the clock purpose and writes atomically; on failure
        ''' _lastPersistedUtc stays unchanged, so later UtcNow calls keep retrying.
        ''' </summary>
        Private Shared Sub Persist()
            Try
                StorageIO.EnsureDirectory()
                _frame.Version = FormatVersion
                Dim json = JsonConvert.SerializeObject(_frame, Formatting.None, JsonBridge.Settings)
                Dim encrypted = StorageIO.Protect(Encoding.UTF8.GetBytes(json), "clock")
                StorageIO.AtomicWrite(RuntimePaths.ClockState, encrypted, Nothing)
                _lastPersistedUtc = _frame.LocalHighWaterUtc
            Catch
            End Try
        End Sub

        ''' <summary>
        ''' Date.MinValue passes through so the never-set sentinel survives; Local values are
        ''' converted, Unspecified ones are relabelled as UTC without shifting.
        ''' </summary>
        Private Shared Function NormalizeUtc(value As Date) As Date
            If value = Date.MinValue Then Return value
            If value.Kind = DateTimeKind.Utc Then Return value
            If value.Kind = DateTimeKind.Local Then Return value.ToUniversalTime()
            Return Date.SpecifyKind(value, DateTimeKind.Utc)
        End Function

        ''' <summary>
        ''' Returns the latest value after normalizing each to UTC, or Date.MinValue when given
        ''' none.
        ''' </summary>
        Private Shared Function Maximum(ParamArray values As Date()) As Date
            Dim result = Date.MinValue
            For Each item In values
                item = NormalizeUtc(item)
                If item > result Then result = item
            Next
            Return result
        End Function
    End Class
End Namespace
