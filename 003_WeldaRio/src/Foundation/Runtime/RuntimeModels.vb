Imports WeldaRio
Namespace Global.Foundation.Runtime
Public Enum RuntimeAccessResult
    NotRequested = 0
    Completed = 1
    Cancelled = 2
End Enum

''' <summary>
''' Codes are numbered explicitly, so adding members never shifts existing values.
''' </summary>
Public Enum RuntimeDecisionCode
    Ready = 0
    Missing = 1
    Disabled = 2
    NodeMismatch = 3
    TimeElapsed = 4
    InvalidData = 5
End Enum
End Namespace
