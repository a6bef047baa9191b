Imports DorbeNia
Namespace Global.Foundation.Runtime
Friend Module RuntimePaths
    ''' <summary>
    ''' Every state file sits under one folder in machine-wide CommonApplicationData, so all Windows
    ''' users on the computer share it.
    ''' </summary>
    Friend ReadOnly Root As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Mitero", "License")
    ''' <summary>
    ''' The legacy and current snapshots each have a backup path beside them in the same folder.
    ''' </summary>
    Friend ReadOnly LegacySnapshot As String = IO.Path.Combine(Root, "license.dat")
    Friend ReadOnly LegacySnapshotBackup As String = IO.Path.Combine(Root, "license.dat.bak")
    Friend ReadOnly Snapshot As String = IO.Path.Combine(Root, ".foundation.bin")
    Friend ReadOnly SnapshotBackup As String = IO.Path.Combine(Root, ".foundation.bak")
    Friend ReadOnly ClockState As String = IO.Path.Combine(Root, ".runtime.bin")
    Friend ReadOnly NodeState As String = IO.Path.Combine(Root, ".node.bin")
End Module
End Namespace
