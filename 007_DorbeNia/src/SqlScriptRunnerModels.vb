Option Strict On
Option Explicit On

Imports System.Text

''' <summary>
''' Plain data holders for running SQL scripts: a script descriptor that displays as its Name, an
''' execution result that gathers tables, messages, batch and row counts and elapsed time, and an
''' impact analysis that renders its risk headline and details as text.
''' </summary>
Friend NotInheritable Class SqlTaskScriptInfo
    Public Property Id As Integer
    Public Property Code As String
    Public Property Name As String
    Public Property SqlText As String
    Public Property IsStandard As Boolean
    Public Property Source As String
    Public Property ModifiedAt As DateTime

    Public Overrides Function ToString() As String
        Return Name
    End Function
End Class

Friend NotInheritable Class SqlTaskExecutionResult
    ''' <summary>
    ''' These lists are get-only and created with the instance, so callers add to them instead of
    ''' replacing them.
    ''' </summary>
    Public ReadOnly Property Tables As New List(Of DataTable)
    Public ReadOnly Property Messages As New List(Of String)
    Public Property BatchCount As Integer
    Public Property AffectedRows As Integer
    Public Property Elapsed As TimeSpan
End Class

Friend NotInheritable Class SqlTaskImpactAnalysis
    Public Property RiskLevel As SqlTaskRiskLevel
    Public Property Headline As String
    Public ReadOnly Property Details As New List(Of String)

    ''' <summary>
    ''' Writes the headline, then a blank line and one bullet per detail only if any details exist;
    ''' Trim removes the trailing newline and any leading blank line when Headline is empty.
    ''' </summary>
    Public Function ToDisplayText() As String
        Dim builder As New StringBuilder()
        builder.AppendLine(Headline)

        If Details.Count > 0 Then
            builder.AppendLine()
            For Each detail In Details
                builder.AppendLine("• " & detail)
            Next
        End If

        Return builder.ToString().Trim()
    End Function
End Class
