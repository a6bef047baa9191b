' Stand-in for FastReport's settings types (not the vendor's code): the environment component the
' designers drop on forms, and the global Config the code sets. They keep the values they are
' given; the stand-in's preview and printing read what applies to them.
Imports System.ComponentModel

Namespace FastReport

    Public Class ReportSettings
        Public Property ShowPerformance As Boolean
        Public Property ShowProgress As Boolean = True
        Public Property ImageLocationRoot As String = ""
    End Class

    ''' <summary>The text of a progress step, as a report's progress handler reads it.</summary>
    Public Class ProgressEventArgs
        Inherits EventArgs
        Public Property Message As String
    End Class

    Public Class PreviewSettings
        Public Property Buttons As PreviewButtons = PreviewButtons.All
        Public Property Exports As PreviewExports = PreviewExports.All
        Public Property Clouds As PreviewClouds
        Public Property Icon As Icon
        Public Property Text As String = ""
        Public Property TopMost As Boolean
        Public Property ShowInTaskbar As Boolean
        Public Property SaveInitialDirectory As String
    End Class

    Public Class EnvironmentSettings
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ReportSettings As New ReportSettings()
        Public Property PreviewSettings As New PreviewSettings()
        Public Property DesignerSettings As New Design.DesignerSettings()
        Public Property EmailSettings As New Export.Email.EmailSettings()
        Public Property UIStyle As Utils.UIStyle
        Public Property UseRibbonUI As Boolean
    End Class

End Namespace

Namespace FastReport.Design

    Public Class DesignerRestrictions
        Public Property DontCreateReport As Boolean
        Public Property DontLoadReport As Boolean
        Public Property DontSaveReport As Boolean
        Public Property DontEditData As Boolean
    End Class

    Public Class DesignerSettings
        Public Property ApplicationConnection As Object
        Public Property DefaultFont As Font = New Font("Arial", 10.0F)
        Public Property Icon As Icon
        Public Property Restrictions As New DesignerRestrictions()
        Public Property ShowInTaskbar As Boolean
        Public Property Text As String = ""
    End Class

End Namespace

Namespace FastReport.Export.Email

    Public Class EmailSettings
        Public Property Address As String = ""
        Public Property Host As String = ""
        Public Property Port As Integer = 25
        Public Property Name As String = ""
        Public Property UserName As String = ""
        Public Property Password As String = ""
        Public Property MessageTemplate As String = ""
        Public Property EnableSSL As Boolean
    End Class

End Namespace

Namespace FastReport.Utils

    ''' <summary>Global settings the code reads and writes around reports.</summary>
    Public NotInheritable Class Config
        Private Sub New()
        End Sub

        Public Shared Property ReportSettings As New ReportSettings()
        Public Shared Property UIStyle As UIStyle
        Public Shared Property PreviewSettings As New PreviewSettings()
    End Class

    ''' <summary>Report units (1/96 inch) per unit of measure.</summary>
    Public NotInheritable Class Units
        Private Sub New()
        End Sub

        Public Const Millimeters As Single = 3.78F
        Public Const Centimeters As Single = 37.8F
        Public Const Inches As Single = 96.0F
        Public Const HundrethsOfInch As Single = 0.96F
    End Class

End Namespace
