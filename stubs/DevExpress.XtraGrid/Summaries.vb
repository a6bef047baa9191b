' Stand-in for the DevExpress XtraGrid library (not the vendor's code): summary items (footer and group footers)
' and conditional format rules, computed and applied by the views in Views/ColumnView.vb.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid

    ''' <summary>A summary (Sum, Count, Average, Min, Max, Custom) over the rows a view shows.</summary>
    Public Class GridSummaryItem
        Private _value As Object

        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object
        Public Property Mode As SummaryMode
        Public Property Column As GridColumn

        Public Sub New()
        End Sub

        Public Sub New(summaryType As SummaryItemType)
            Me.SummaryType = summaryType
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = If(fieldName, "")
            Me.DisplayFormat = If(displayFormat, "")
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String, tag As Object)
            Me.New(summaryType, fieldName, displayFormat)
            Me.Tag = tag
        End Sub

        ''' <summary>The value computed at the last refresh of the view.</summary>
        Public ReadOnly Property SummaryValue As Object
            Get
                Return _value
            End Get
        End Property

        Friend Sub SetValue(value As Object)
            _value = value
        End Sub

        Public Function GetDisplayText(value As Object, encodeHtml As Boolean) As String
            If SummaryType = SummaryItemType.None Then Return ""
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Dim fmt = DisplayFormat
            If String.IsNullOrEmpty(fmt) Then
                If SummaryType = SummaryItemType.Count Then Return String.Format("{0}", value)
                Return Convert.ToString(value)
            End If
            If Not fmt.Contains("{") Then fmt = "{0:" & fmt & "}"
            Try
                Return String.Format(fmt, value)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function

        Public Overrides Function ToString() As String
            Return GetDisplayText(_value, False)
        End Function
    End Class

    Public Enum SummaryMode
        AllRows
        Selection
        Mixed
    End Enum

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        Public Sub New(summaryType As SummaryItemType)
            MyBase.New(summaryType)
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String, tag As Object)
            MyBase.New(summaryType, fieldName, displayFormat, tag)
        End Sub
    End Class

    ''' <summary>A summary shown in group rows / group footers.</summary>
    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem

        Public Property ShowInGroupColumnFooter As GridColumn

        Public Sub New()
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, showInGroupColumnFooter As GridColumn, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
            Me.ShowInGroupColumnFooter = showInGroupColumnFooter
        End Sub
    End Class

    Public Class GridGroupSummaryItemCollection
        Inherits CollectionBase

        Default Public ReadOnly Property Item(index As Integer) As GridSummaryItem
            Get
                Return DirectCast(List(index), GridSummaryItem)
            End Get
        End Property

        Public Function Add(item As GridSummaryItem) As Integer
            Return List.Add(item)
        End Function

        Public Function Add(summaryType As SummaryItemType, fieldName As String, showInGroupColumnFooter As GridColumn, displayFormat As String) As GridGroupSummaryItem
            Dim s As New GridGroupSummaryItem(summaryType, fieldName, showInGroupColumnFooter, displayFormat)
            List.Add(s)
            Return s
        End Function

        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                List.Add(i)
            Next
        End Sub
    End Class

    ''' <summary>A conditional format rule: where its rule holds for a row, the appearance colours the column's cell
    ''' (or the whole row when ApplyToRow is set).</summary>
    Public Class GridFormatRule
        Inherits Component

        Public Property Name As String = ""
        Public Property Column As GridColumn
        Public Property ColumnApplyTo As GridColumn
        Public Property ApplyToRow As Boolean
        Public Property Enabled As Boolean = True
        Public Property StopIfTrue As Boolean
        Public Property Rule As DevExpress.XtraEditors.FormatConditionRuleBase
        Public Property Tag As Object
    End Class

    Public Class GridFormatRuleCollection
        Inherits CollectionBase

        Private ReadOnly _owner As Views.Base.ColumnView

        Public Sub New(owner As Views.Base.ColumnView)
            _owner = owner
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As GridFormatRule
            Get
                Return DirectCast(List(index), GridFormatRule)
            End Get
        End Property

        Public Function Add(rule As GridFormatRule) As Integer
            Dim i = List.Add(rule)
            _owner.Invalidate()
            Return i
        End Function

        Public Sub AddRange(rules As GridFormatRule())
            For Each r In rules
                List.Add(r)
            Next
            _owner.Invalidate()
        End Sub

        Public Sub Remove(rule As GridFormatRule)
            List.Remove(rule)
            _owner.Invalidate()
        End Sub

        Public Function AddValueRule(column As GridColumn, appearance As AppearanceDefault, condition As DevExpress.XtraEditors.FormatCondition, value1 As Object) As GridFormatRule
            Dim rv As New DevExpress.XtraEditors.FormatConditionRuleValue() With {.Condition = condition, .Value1 = value1}
            rv.Appearance.BackColor = appearance.BackColor
            rv.Appearance.ForeColor = appearance.ForeColor
            Dim r As New GridFormatRule() With {.Column = column, .Rule = rv}
            Add(r)
            Return r
        End Function

        Public Function AddExpressionRule(column As GridColumn, appearance As AppearanceDefault, expression As String) As GridFormatRule
            Dim re As New DevExpress.XtraEditors.FormatConditionRuleExpression() With {.Expression = expression}
            re.Appearance.BackColor = appearance.BackColor
            re.Appearance.ForeColor = appearance.ForeColor
            Dim r As New GridFormatRule() With {.Column = column, .Rule = re}
            Add(r)
            Return r
        End Function
    End Class

    Public Class AppearanceDefault
        Public Property ForeColor As Color
        Public Property BackColor As Color

        Public Sub New()
        End Sub

        Public Sub New(foreColor As Color, backColor As Color)
            Me.ForeColor = foreColor
            Me.BackColor = backColor
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors

    Public Enum FormatCondition
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum

    Public Enum ExpressionEditorMode
        [Default]
        Standard
        AutoComplete
        Advanced
        AdvancedWithPrompts
    End Enum

    ''' <summary>The test of a format rule and the appearance it gives.</summary>
    Public MustInherit Class FormatConditionRuleBase
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property PredefinedName As String = ""

        ''' <summary>True when the rule selects a cell holding value in the given row.</summary>
        Public MustOverride Function IsFit(value As Object, getField As Func(Of String, Object)) As Boolean
    End Class

    Public Class FormatConditionRuleValue
        Inherits FormatConditionRuleBase

        Public Property Condition As FormatCondition
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property Expression As String = ""

        Public Overrides Function IsFit(value As Object, getField As Func(Of String, Object)) As Boolean
            Dim cmp = Function(other As Object) DevExpress.XtraGrid.Internal.CriteriaExpression.CompareValues(value, other)
            Dim isNull = value Is Nothing OrElse TypeOf value Is DBNull
            Select Case Condition
                Case FormatCondition.Equal : Return cmp(Value1) = 0
                Case FormatCondition.NotEqual : Return cmp(Value1) <> 0
                Case FormatCondition.Less : Return Not isNull AndAlso cmp(Value1) < 0
                Case FormatCondition.Greater : Return Not isNull AndAlso cmp(Value1) > 0
                Case FormatCondition.LessOrEqual : Return Not isNull AndAlso cmp(Value1) <= 0
                Case FormatCondition.GreaterOrEqual : Return Not isNull AndAlso cmp(Value1) >= 0
                Case FormatCondition.Between : Return Not isNull AndAlso cmp(Value1) >= 0 AndAlso cmp(Value2) <= 0
                Case FormatCondition.NotBetween : Return isNull OrElse cmp(Value1) < 0 OrElse cmp(Value2) > 0
                Case FormatCondition.Expression
                    Dim e = DevExpress.XtraGrid.Internal.CriteriaExpression.Parse(Expression)
                    Return e IsNot Nothing AndAlso e.IsTrue(getField)
            End Select
            Return False
        End Function
    End Class

    Public Class FormatConditionRuleExpression
        Inherits FormatConditionRuleBase

        Public Property Expression As String = ""

        Public Overrides Function IsFit(value As Object, getField As Func(Of String, Object)) As Boolean
            Dim e = DevExpress.XtraGrid.Internal.CriteriaExpression.Parse(Expression)
            Return e IsNot Nothing AndAlso e.IsTrue(getField)
        End Function
    End Class
End Namespace
