Option Strict On
Option Explicit On

Imports DorbeNia
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports Newtonsoft.Json

Namespace Global.Foundation.Runtime
    ''' <summary>
    ''' The local licence store: this machine's node key and the last licence packet the service
    ''' sent, both kept DPAPI-protected under RuntimePaths, with the time read through ClockAnchor
    ''' so a clock turned back does not lengthen a licence. Nothing here makes a packet: only
    ''' SaveFromResponse stores one, so with no stored packet LoadSnapshot returns Nothing and the
    ''' callers stay locked.
    ''' </summary>
    Public NotInheritable Class NodeVault

        ''' <summary>
        ''' The stored frame: the packet and the UTC time it was saved, which ClockAnchor checks so
        ''' an older copy put back in place of a newer one is refused.
        ''' </summary>
        Private NotInheritable Class SnapshotFrame
            Public Property Version As Integer = 3
            Public Property SavedUtc As Date
            Public Property Packet As RuntimePacket
        End Class

        Private Const FormatVersion As Integer = 3
        Private Shared ReadOnly NodeSync As New Object
        Private Shared _nodeKey As String

        Private Sub New()
        End Sub

        ''' <summary>Local time from the guarded clock.</summary>
        Public Shared ReadOnly Property Now As Date
            Get
                Return ClockAnchor.UtcNow().ToLocalTime()
            End Get
        End Property

        ''' <summary>Local date from the guarded clock; callers count whole days against it.</summary>
        Public Shared ReadOnly Property Today As Date
            Get
                Return Now.Date
            End Get
        End Property

        ''' <summary>
        ''' True once the guarded date has reached the given date's day, or while the system clock
        ''' stands behind a time already seen.
        ''' </summary>
        Public Shared Function HasElapsed(validUntil As Date) As Boolean
            Return ClockAnchor.RollbackDetected OrElse Today >= validUntil.Date
        End Function

        ''' <summary>
        ''' The key this machine sends as HddKey and that a stored packet must carry. It is made
        ''' once, kept protected in NodeState, and read back on later starts; a file that cannot
        ''' be read on this machine gives a new key, so a copied snapshot no longer matches.
        ''' </summary>
        Public Shared Function GetNodeKey() As String
            SyncLock NodeSync
                If Not String.IsNullOrEmpty(_nodeKey) Then Return _nodeKey
                Try
                    If File.Exists(RuntimePaths.NodeState) Then
                        _nodeKey = Encoding.UTF8.GetString(StorageIO.Unprotect(File.ReadAllBytes(RuntimePaths.NodeState), "node"))
                    End If
                Catch
                    _nodeKey = Nothing
                End Try
                If String.IsNullOrWhiteSpace(_nodeKey) Then
                    _nodeKey = Guid.NewGuid().ToString("N").ToUpperInvariant()
                    Try
                        Dim key = _nodeKey
                        StorageIO.ExecuteLocked(Function()
                                                    StorageIO.AtomicWrite(RuntimePaths.NodeState, StorageIO.Protect(Encoding.UTF8.GetBytes(key), "node"), Nothing)
                                                    Return True
                                                End Function)
                    Catch
                    End Try
                End If
                Return _nodeKey
            End SyncLock
        End Function

        ''' <summary>
        ''' The stored packet, from the current file, then its backup, then the legacy pair;
        ''' Nothing when none is there or none can be read and accepted.
        ''' </summary>
        Public Shared Function LoadSnapshot() As RuntimePacket
            Try
                Return StorageIO.ExecuteLocked(
                    Function()
                        For Each candidate In {RuntimePaths.Snapshot, RuntimePaths.SnapshotBackup,
                                               RuntimePaths.LegacySnapshot, RuntimePaths.LegacySnapshotBackup}
                            Dim frame = ReadFrame(candidate)
                            If frame IsNot Nothing Then Return frame.Packet
                        Next
                        Return CType(Nothing, RuntimePacket)
                    End Function)
            Catch
                Return Nothing
            End Try
        End Function

        ''' <summary>
        ''' Stores the packet the service sent in Data, stamped with this machine's key.
        ''' </summary>
        Public Shared Sub SaveFromResponse(result As TransportResult)
            If result Is Nothing Then Throw New ArgumentNullException(NameOf(result))
            Dim packet = JsonBridge.ReadData(Of RuntimePacket)(result.Data)
            If packet Is Nothing Then Throw New InvalidOperationException("Server lisenziya məlumatı qaytarmadı.")
            packet.NodeKey = GetNodeKey()
            SaveSnapshot(packet)
        End Sub

        ''' <summary>
        ''' A failed refresh changes nothing stored; only the clock guard's mark is brought up to
        ''' date.
        ''' </summary>
        Public Shared Sub KeepCurrentState()
            ClockAnchor.UtcNow()
        End Sub

        ''' <summary>The first IPv4 address of this host that is not loopback, or an empty string.</summary>
        Public Shared Function GetLocalIPAddress() As String
            Try
                For Each address In Dns.GetHostEntry(Dns.GetHostName()).AddressList
                    If address.AddressFamily = AddressFamily.InterNetwork AndAlso Not IPAddress.IsLoopback(address) Then
                        Return address.ToString()
                    End If
                Next
            Catch
            End Try
            Return String.Empty
        End Function

        ''' <summary>
        ''' No maintenance secret ships with this code, so no typed text opens the local extension
        ''' panel.
        ''' </summary>
        Public Shared Function MatchesMaintenanceWindow(passwordText As String) As Boolean
            Return False
        End Function

        Public Shared Function ExtendByDays(days As Integer) As Date
            Return Extend(Function(start) start.AddDays(days))
        End Function

        Public Shared Function ExtendByMonths(months As Integer) As Date
            Return Extend(Function(start) start.AddMonths(months))
        End Function

        ''' <summary>
        ''' Moves the stored packet's end date on from the later of today and its current end; with
        ''' no stored packet there is nothing to extend.
        ''' </summary>
        Private Shared Function Extend(move As Func(Of Date, Date)) As Date
            Dim packet = LoadSnapshot()
            If packet Is Nothing OrElse packet.Policy Is Nothing Then Throw New InvalidOperationException("Lisenziya məlumatı tapılmadı.")
            Dim start = If(packet.ValidUntil.Date > Today, packet.ValidUntil.Date, Today)
            Dim newEnd = move(start)
            packet.ValidUntil = newEnd
            packet.Policy.ValidUntil = newEnd
            SaveSnapshot(packet)
            Return newEnd
        End Function

        Private Shared Sub SaveSnapshot(packet As RuntimePacket)
            Dim frame As New SnapshotFrame With {.Version = FormatVersion, .SavedUtc = ClockAnchor.UtcNow(), .Packet = packet}
            Dim json = JsonConvert.SerializeObject(frame, Formatting.None, JsonBridge.Settings)
            StorageIO.ExecuteLocked(Function()
                                        StorageIO.AtomicWrite(RuntimePaths.Snapshot, StorageIO.Protect(Encoding.UTF8.GetBytes(json), "snapshot"), RuntimePaths.SnapshotBackup)
                                        Return True
                                    End Function)
            ClockAnchor.RecordSnapshot(frame.SavedUtc)
        End Sub

        ''' <summary>
        ''' Nothing for a missing, unreadable or foreign-version file, and for one older than the
        ''' newest save the clock guard recorded.
        ''' </summary>
        Private Shared Function ReadFrame(path As String) As SnapshotFrame
            Try
                If Not File.Exists(path) Then Return Nothing
                Dim json = Encoding.UTF8.GetString(StorageIO.Unprotect(File.ReadAllBytes(path), "snapshot"))
                Dim frame = JsonConvert.DeserializeObject(Of SnapshotFrame)(json, JsonBridge.Settings)
                If frame Is Nothing OrElse frame.Version <> FormatVersion OrElse frame.Packet Is Nothing Then Return Nothing
                If Not ClockAnchor.AcceptsSnapshot(frame.SavedUtc) Then Return Nothing
                Return frame
            Catch
                Return Nothing
            End Try
        End Function
    End Class
End Namespace
