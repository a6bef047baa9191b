Imports DorbeNia
#Region "Enumerations"

Namespace Global.Foundation.Runtime

''' <summary>
''' Ready is zero, so an uninitialised RuntimeDecisionCode reads as Ready.
''' </summary>
Public Enum RuntimeDecisionCode

    Ready = 0

    Missing = 1

    Disabled = 2

    NodeMismatch = 3

    TimeElapsed = 4

    InvalidData = 5

End Enum

''' <summary>
''' NotRequested is zero and therefore the default value.
''' </summary>
Public Enum RuntimeAccessResult

    NotRequested = 0

    Completed = 1

    Cancelled = 2

End Enum

End Namespace

#End Region
