Public NotInheritable Class MobileSetupAssistantState
    Public Property TokenAcquired As MobileSetupAnswer = MobileSetupAnswer.Unanswered
    Public Property ApplicationInstalled As MobileSetupAnswer = MobileSetupAnswer.Unanswered
    Public Property Platform As MobileDevicePlatform = MobileDevicePlatform.Unanswered
    Public Property ConnectionCompleted As MobileSetupAnswer = MobileSetupAnswer.Unanswered

    ''' <summary>
    ''' Returns the application, platform and connection answers to Unanswered but leaves
    ''' TokenAcquired as it is, so the token answer survives a reset of the device questions.
    ''' </summary>
    Public Sub ResetMobileQuestions()
        ApplicationInstalled = MobileSetupAnswer.Unanswered
        Platform = MobileDevicePlatform.Unanswered
        ConnectionCompleted = MobileSetupAnswer.Unanswered
    End Sub
End Class
