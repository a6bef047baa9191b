' Stand-in for .NET Framework 4.8's Label.LiveSetting and its enum AutomationLiveSetting, which Mono's
' System.Windows.Forms lacks: perakendesatis's designer sets it on a label, and under Mono the form did not
' load (TypeLoadException). Compiled into 003 as linked source. The setting is kept on the label; Mono has
' no UI Automation to announce the label's changes with.
Namespace Global.System.Windows.Forms.Automation

    Public Enum AutomationLiveSetting
        Off = 0
        Polite = 1
        Assertive = 2
    End Enum

    ''' <summary>A Label whose LiveSetting is this enum's (the framework's property is missing under Mono).</summary>
    Public Class LiveSettingLabel
        Inherits Global.System.Windows.Forms.Label

        Public Shadows Property LiveSetting As AutomationLiveSetting = AutomationLiveSetting.Off
    End Class
End Namespace
