''' <summary>
''' Holds the chosen operation with its operands and filters; SecondaryValue, GroupId, CategoryId
''' and UnitId are nullable, so each may be left without a value.
''' </summary>
Friend NotInheritable Class ProductBulkPriceRequest
    Public Property Operation As ProductBulkPriceOperation
    Public Property Value As Decimal
    Public Property SecondaryValue As Decimal?
    Public Property GroupId As Integer?
    Public Property CategoryId As Integer?
    Public Property UnitId As Integer?
    Public Property ActiveOnly As Boolean
End Class

Friend NotInheritable Class ProductBulkPricePreview
    ''' <summary>
    ''' Creating SampleRows here means a new preview never starts with a Nothing table, only an
    ''' empty one.
    ''' </summary>
    Public Sub New()
        SampleRows = New DataTable("Qiymət önizləməsi")
    End Sub

    ''' <summary>
    ''' MatchedCount, ChangedCount and InvalidPriceCount are separate integers, each filled on its
    ''' own.
    ''' </summary>
    Public Property MatchedCount As Integer
    Public Property ChangedCount As Integer
    Public Property InvalidPriceCount As Integer
    Public Property CurrentAverage As Decimal
    Public Property NewAverage As Decimal
    Public Property TotalDifference As Decimal
    Public Property HasSecondaryValue As Boolean
    Public Property CurrentSecondaryAverage As Decimal
    Public Property NewSecondaryAverage As Decimal
    Public Property SecondaryDifference As Decimal
    Public Property SampleRows As DataTable
End Class

Friend NotInheritable Class ProductBulkPriceApplyResult
    Public Property AffectedRows As Integer
    Public Property AppliedAt As DateTime
End Class

''' <summary>
''' Keeps the SQL pieces as plain strings: expressions for current and new values, predicates for
''' changed and invalid rows, the assignment list and the preview column list.
''' </summary>
Friend NotInheritable Class ProductBulkOperationPlan
    Public Property CurrentExpression As String
    Public Property NewExpression As String
    Public Property SecondaryCurrentExpression As String
    Public Property SecondaryNewExpression As String
    Public Property HasSecondaryValue As Boolean
    Public Property ChangePredicate As String
    Public Property InvalidPredicate As String
    Public Property UpdateAssignments As String
    Public Property PreviewProjection As String
End Class
