' Stand-in for FastReport's data dictionary (not the vendor's code): the data sources a program
' registers (DataSet tables, DataTables, BindingSources, lists), the report parameters it sets and
' the totals a layout declares. Written from the calls of 003 and 007.
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Linq

Namespace FastReport.Data

    ''' <summary>Rows of one registered table or list, read by column name.</summary>
    Public Class DataSourceBase
        Private ReadOnly _rows As Func(Of IList)

        Friend Sub New(name As String, rows As Func(Of IList))
            Me.Name = name
            [Alias] = name
            _rows = rows
        End Sub

        Public Property Name As String
        Public Property [Alias] As String
        ''' <summary>Only enabled sources feed the layout (the code or the .frx turns them on).</summary>
        Public Property Enabled As Boolean

        ''' <summary>Row the expressions read (the band being printed moves it).</summary>
        Friend Property CurrentIndex As Integer

        Friend Function Rows() As IList
            Dim r = If(_rows Is Nothing, Nothing, _rows())
            Return If(r, New ArrayList())
        End Function

        Public ReadOnly Property RowCount As Integer
            Get
                Return Rows().Count
            End Get
        End Property

        ''' <summary>Value of a column in the current row; Nothing past the end or for an unknown column.</summary>
        Friend Function GetValue(column As String) As Object
            Dim list = Rows()
            If CurrentIndex < 0 OrElse CurrentIndex >= list.Count Then Return Nothing
            Return ReadColumn(list(CurrentIndex), column)
        End Function

        Friend Shared Function ReadColumn(item As Object, column As String) As Object
            If item Is Nothing Then Return Nothing
            Dim rv = TryCast(item, DataRowView)
            Dim row = If(rv IsNot Nothing, rv.Row, TryCast(item, DataRow))
            If row IsNot Nothing Then
                Dim idx = row.Table.Columns.IndexOf(column)
                If idx < 0 Then Return Nothing
                Dim v = row(idx)
                Return If(v Is DBNull.Value, Nothing, v)
            End If
            Dim p = TypeDescriptor.GetProperties(item).Find(column, True)
            Return If(p Is Nothing, Nothing, p.GetValue(item))
        End Function

        ''' <summary>Rows of whatever a program hands RegisterData.</summary>
        Friend Shared Function RowsOf(data As Object) As IList
            If data Is Nothing Then Return New ArrayList()
            Dim t = TryCast(data, DataTable)
            If t IsNot Nothing Then Return CType(t.DefaultView, IList)
            Dim v = TryCast(data, DataView)
            If v IsNot Nothing Then Return CType(v, IList)
            Dim bs = TryCast(data, BindingSource)
            If bs IsNot Nothing Then Return bs.List
            Dim src = TryCast(data, IListSource)
            If src IsNot Nothing Then Return src.GetList()
            Dim list = TryCast(data, IList)
            If list IsNot Nothing Then Return list
            Dim en = TryCast(data, IEnumerable)
            If en IsNot Nothing Then Return New ArrayList(en.Cast(Of Object)().ToList())
            Return New ArrayList From {data}
        End Function
    End Class

    Public Class TableDataSource
        Inherits DataSourceBase

        Friend Sub New(name As String, rows As Func(Of IList))
            MyBase.New(name, rows)
        End Sub
    End Class

    Public Class Parameter
        Public Property Name As String
        Public Property Value As Object
        Public Property Expression As String = ""
    End Class

    Public Enum TotalType
        Sum
        Min
        Max
        Avg
        Count
    End Enum

    ''' <summary>A running total of an expression over the rows of one data band.</summary>
    Public Class Total
        Public Property Name As String
        Public Property Expression As String = ""
        Public Property Evaluator As String = ""
        Public Property TotalType As TotalType
        Friend Property Sum As Decimal
        Friend Property Count As Integer
        Friend Property MinValue As Decimal?
        Friend Property MaxValue As Decimal?

        Friend Sub Reset()
            Sum = 0 : Count = 0 : MinValue = Nothing : MaxValue = Nothing
        End Sub

        Friend Sub Add(value As Object)
            Dim d As Decimal
            If TotalType <> TotalType.Count Then
                If value Is Nothing OrElse Not Decimal.TryParse(Convert.ToString(value, Globalization.CultureInfo.CurrentCulture), d) Then Return
            End If
            Sum += d : Count += 1
            If Not MinValue.HasValue OrElse d < MinValue.Value Then MinValue = d
            If Not MaxValue.HasValue OrElse d > MaxValue.Value Then MaxValue = d
        End Sub

        Friend ReadOnly Property Value As Object
            Get
                Select Case TotalType
                    Case TotalType.Count : Return Count
                    Case TotalType.Avg : Return If(Count = 0, 0D, Sum / Count)
                    Case TotalType.Min : Return If(MinValue, 0D)
                    Case TotalType.Max : Return If(MaxValue, 0D)
                    Case Else : Return Sum
                End Select
            End Get
        End Property
    End Class

End Namespace

Namespace FastReport

    ''' <summary>The report's data: registered sources, parameters and totals.</summary>
    Public Class Dictionary
        Friend ReadOnly Sources As New List(Of Data.DataSourceBase)
        Friend ReadOnly Params As New System.Collections.Generic.Dictionary(Of String, Data.Parameter)(StringComparer.OrdinalIgnoreCase)
        ''' <summary>
        ''' Totals is a plain List here, while FastReport gives Dictionary.Totals as a
        ''' TotalCollection.
        ''' </summary>
        Public ReadOnly Property Totals As New List(Of Data.Total)
        ''' <summary>Names the .frx dictionary lists as enabled sources.</summary>
        Friend ReadOnly LayoutSources As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>
        ''' This is a read-only sequence over the stub's own name-keyed table, unlike FastReport,
        ''' where Dictionary.Parameters is a ParameterCollection that code can add parameters to.
        ''' </summary>
        Public ReadOnly Property Parameters As IEnumerable(Of Data.Parameter)
            Get
                Return Params.Values
            End Get
        End Property

        ''' <summary>Forgets every registered source (the layout's own list stays).</summary>
        Public Sub ClearRegisteredData()
            Sources.Clear()
        End Sub

        Friend Function FindSource(name As String) As Data.DataSourceBase
            If String.IsNullOrEmpty(name) Then Return Nothing
            Return Sources.LastOrDefault(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(s.Alias, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Friend Sub Register(name As String, rows As Func(Of IList))
            Sources.RemoveAll(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
            Sources.Add(New Data.TableDataSource(name, rows) With {.Enabled = LayoutSources.Contains(name)})
        End Sub

        Friend Sub ReadXml(e As XElement)
            LayoutSources.Clear()
            Totals.Clear()
            For Each c In e.Descendants()
                Select Case c.Name.LocalName
                    Case "TableDataSource", "BusinessObjectDataSource"
                        Dim n = FrxXml.Attr(c, "Name", "")
                        If FrxXml.AttrB(c, "Enabled", True) Then
                            LayoutSources.Add(n)
                            LayoutSources.Add(FrxXml.Attr(c, "Alias", n))
                            For Each s In Sources.Where(Function(x) String.Equals(x.Name, n, StringComparison.OrdinalIgnoreCase))
                                s.Enabled = True
                            Next
                        End If
                    Case "Parameter"
                        Dim n = FrxXml.Attr(c, "Name", "")
                        If Not Params.ContainsKey(n) Then Params(n) = New Data.Parameter With {.Name = n, .Expression = FrxXml.Attr(c, "Expression", "")}
                    Case "Total"
                        Totals.Add(New Data.Total With {
                            .Name = FrxXml.Attr(c, "Name", ""),
                            .Expression = FrxXml.Attr(c, "Expression", ""),
                            .Evaluator = FrxXml.Attr(c, "Evaluator", ""),
                            .TotalType = FrxXml.ParseEnum(Of Data.TotalType)(FrxXml.Attr(c, "TotalType", ""), Data.TotalType.Sum)})
                End Select
            Next
        End Sub

        Friend Function WriteXml() As XElement
            Dim e As New XElement("Dictionary")
            For Each n In LayoutSources
                e.Add(New XElement("TableDataSource", New XAttribute("Name", n), New XAttribute("Enabled", "true")))
            Next
            For Each p In Params.Values
                ' Only the Name attribute is written here, so the Expression that ReadXml took
                ' from the layout does not come back out, whereas FastReport saves a parameter's
                ' Expression in the .frx.
                e.Add(New XElement("Parameter", New XAttribute("Name", p.Name)))
            Next
            For Each t In Totals
                e.Add(New XElement("Total", New XAttribute("Name", t.Name), New XAttribute("Expression", t.Expression), New XAttribute("Evaluator", t.Evaluator), New XAttribute("TotalType", t.TotalType.ToString())))
            Next
            Return e
        End Function
    End Class

End Namespace
