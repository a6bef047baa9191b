Imports DorbeNia
Namespace Global.Foundation.Runtime
''' <summary>
''' Immutable start-up verdict that pairs a RuntimeDecisionCode with the time it applies to.
''' </summary>
Public NotInheritable Class RuntimeDecision
    Public Sub New(ByVal code As RuntimeDecisionCode, ByVal effectiveTime As Date)
        Me.Code = code
        Me.EffectiveTime = effectiveTime
    End Sub

    Public ReadOnly Property Code As RuntimeDecisionCode
    Public ReadOnly Property EffectiveTime As Date
    ''' <summary>
    ''' Derived rather than stored: only RuntimeDecisionCode.Ready allows, and every other code
    ''' denies.
    ''' </summary>
    Public ReadOnly Property Allowed As Boolean
        Get
            Return Code = RuntimeDecisionCode.Ready
        End Get
    End Property
End Class
End Namespace
