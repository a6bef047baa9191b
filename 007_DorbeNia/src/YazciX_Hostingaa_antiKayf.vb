Imports System.Net.Http
Imports System.Net.NetworkInformation
Imports System.Net.Sockets

''' <summary>
''' One component's result; strings default to empty and the action to None, so an item with only
''' some properties set never yields Nothing from these properties.
''' </summary>
Public NotInheritable Class HostingDiagnosticItem
    Public Property Component As String = ""
    Public Property State As HostingDiagnosticState
    Public Property Summary As String = ""
    Public Property Details As String = ""
    Public Property SuggestedAction As HostingDiagnosticAction = HostingDiagnosticAction.None

    Public ReadOnly Property StateText As String
        Get
            ' Any state other than Healthy or Warning, including Failed or an undefined enum
            ' value, gets the third label.
            Select Case State
                Case HostingDiagnosticState.Healthy
                    Return "İşləyir"
                Case HostingDiagnosticState.Warning
                    Return "Diqqət"
                Case Else
                    Return "Xəta"
            End Select
        End Get
    End Property
End Class

Public NotInheritable Class HostingDiagnosticReport
    ''' <summary>
    ''' Holds the local time and offset from when the report object was created, unless it is
    ''' assigned later.
    ''' </summary>
    Public Property CheckedAt As DateTimeOffset = DateTimeOffset.Now
    Public Property Items As New List(Of HostingDiagnosticItem)
    Public Property Diagnosis As String = ""
    Public Property ReportPath As String = ""
    Public Property PublicUrl As String = ""
    Public Property MobileApiUrl As String = ""

    Public ReadOnly Property MobileApiResult As HostingDiagnosticItem
        Get
            ' Compares names ignoring case and keeps the last match, so a later entry for the same
            ' component overrides earlier ones; gives Nothing when none matches.
            Return Items.LastOrDefault(Function(item) item.Component.Equals("Mobil tətbiq API-si", StringComparison.OrdinalIgnoreCase))
        End Get
    End Property

    Public ReadOnly Property OverallState As HostingDiagnosticState
        Get
            ' Failed outranks Warning, which outranks Healthy; for example, items Healthy,
            ' Warning, Failed give Failed, and an empty list gives Healthy.
            If Items.Any(Function(item) item.State = HostingDiagnosticState.Failed) Then Return HostingDiagnosticState.Failed
            If Items.Any(Function(item) item.State = HostingDiagnosticState.Warning) Then Return HostingDiagnosticState.Warning
            Return HostingDiagnosticState.Healthy
        End Get
    End Property

    Public ReadOnly Property CanRepairHosting As Boolean
        Get
            ' True if any item suggests RepairHosting, whatever that item's own state is.
            Return Items.Any(Function(item) item.SuggestedAction = HostingDiagnosticAction.RepairHosting)
        End Get
    End Property
End Class
