' Stand-in for the DevExpress XtraGrid library (not the vendor's code): footer summary items and conditional format
' rules, computed and applied by the views (Views/ColumnView.vb, GridPresenter.vb).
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

        ''' <summary>The column the item belongs to (its view computes the value).</summary>
        Friend Property Owner As GridColumn

        ''' <summary>The value over the rows the view shows now.</summary>
        Public ReadOnly Property SummaryValue As Object
            Get
                Owner?.View?.EnsureSummaries()
                Return _value
            End Get
        End Property

        Friend Sub SetValue(value As Object)
            _value = value
        End Sub

        Friend Function GetDisplayText(value As Object) As String
            If SummaryType = SummaryItemType.None OrElse value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Dim fmt = DisplayFormat
            If String.IsNullOrEmpty(fmt) Then Return Convert.ToString(value)
            If Not fmt.Contains("{") Then fmt = "{0:" & fmt & "}"
            Try
                Return String.Format(fmt, value)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function
    End Class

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
    End Class

    ''' <summary>A conditional format rule: where its rule holds for a row, the appearance colours the column's cell.</summary>
    Public Class GridFormatRule
        Inherits Component

        Public Property Name As String = ""
        Public Property Column As GridColumn
        Public Property Rule As DevExpress.XtraEditors.FormatConditionRuleValue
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
    End Class
End Namespace

Namespace DevExpress.XtraEditors

    Public Enum FormatCondition
        None
        Equal
        Less
        Greater
    End Enum

    Public Enum ExpressionEditorMode
        AutoComplete
        Advanced
        AdvancedWithPrompts
    End Enum

    ''' <summary>The test of a format rule (the cell's value against Value1) and the appearance it gives.</summary>
    Public Class FormatConditionRuleValue
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property PredefinedName As String = ""
        Public Property Condition As FormatCondition
        Public Property Value1 As Object

        Friend Function IsFit(value As Object) As Boolean
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return False
            Dim c = DevExpress.XtraGrid.Internal.CriteriaExpression.CompareValues(value, Value1)
            Select Case Condition
                Case FormatCondition.Equal : Return c = 0
                Case FormatCondition.Less : Return c < 0
                Case FormatCondition.Greater : Return c > 0
            End Select
            Return False
        End Function
    End Class
End Namespace
