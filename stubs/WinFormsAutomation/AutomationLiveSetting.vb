' Stand-in for .NET Framework 4.8's Label.LiveSetting and its enum AutomationLiveSetting, which Mono's
' System.Windows.Forms lacks: perakendesatis's designer sets it on a label, and under Mono the form did not
' load (TypeLoadException). Compiled into 003 as linked source, so the program's Label is this one (the
' framework's Label through LabelBase, beside this file) with the property. The setting is kept on the label;
' Mono has no UI Automation to announce the label's changes with.
Namespace Global.System.Windows.Forms.Automation

    Public Enum AutomationLiveSetting
        Off = 0
        Polite = 1
        Assertive = 2
    End Enum
End Namespace

Namespace Global.System.Windows.Forms

    Public Class Label
        Inherits Global.LabelStandIn.LabelBase

        Public Shadows Property LiveSetting As Automation.AutomationLiveSetting = Automation.AutomationLiveSetting.Off
    End Class
End Namespace
