' Stand-in for the DevExpress XtraGrid library (not the vendor's code): how the grid uses the in-place editors
' (RepositoryItem* from the DevExpress stand-in) for a cell: lookup display text, check values, pictures.
' The repository items are read late-bound, by the property names the callers set on them.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraGrid.Internal

Namespace DevExpress.XtraGrid

    Friend NotInheritable Class EditorSupport
        Private Sub New()
        End Sub

        Private Shared Function Kind(item As Object) As String
            Return If(item Is Nothing, "", item.GetType().Name)
        End Function

        Public Shared Function IsLookUp(item As Object) As Boolean
            Dim k = Kind(item)
            Return k.EndsWith("LookUpEdit", StringComparison.Ordinal)
        End Function

        Public Shared Function IsCheck(item As Object) As Boolean
            Return Kind(item) = "RepositoryItemCheckEdit" OrElse Kind(item) = "RepositoryItemToggleSwitch"
        End Function

        Public Shared Function IsPicture(item As Object) As Boolean
            Return Kind(item) = "RepositoryItemPictureEdit" OrElse Kind(item) = "RepositoryItemImageEdit"
        End Function

        Friend Shared Function Prop(item As Object, name As String) As Object
            If item Is Nothing Then Return Nothing
            Dim p = TypeDescriptor.GetProperties(item).Find(name, False)
            Return If(p Is Nothing, Nothing, p.GetValue(item))
        End Function

        Public Shared Function Member(item As Object, name As String) As String
            Return If(TryCast(Prop(item, name), String), "")
        End Function

        Public Shared Function LookUpSource(item As Object) As Object
            Return Prop(item, "DataSource")
        End Function

        ''' <summary>The text an editor shows for a value; Nothing when the editor adds nothing to the column's format.</summary>
        Public Shared Function DisplayText(item As Object, value As Object) As String
            If item Is Nothing Then Return Nothing
            If IsLookUp(item) Then
                Dim source = LookUpSource(item)
                If source Is Nothing Then Return Nothing
                If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
                Dim list = TryCast(ListBindingHelper.GetList(source), IList)
                If list Is Nothing Then Return Nothing
                Dim props = ListBindingHelper.GetListItemProperties(list)
                Dim vp = props.Find(Member(item, "ValueMember"), True)
                Dim dp = props.Find(Member(item, "DisplayMember"), True)
                If vp Is Nothing Then Return Nothing
                For Each row In list
                    If CriteriaExpression.CompareValues(vp.GetValue(row), value) = 0 Then
                        Return Convert.ToString(If(dp Is Nothing, vp.GetValue(row), dp.GetValue(row)))
                    End If
                Next
                Return ""
            End If
            If IsCheck(item) OrElse IsPicture(item) Then Return Nothing
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
            Dim fmt = TryCast(Prop(item, "DisplayFormat"), DevExpress.Utils.FormatInfo)
            If fmt IsNot Nothing AndAlso fmt.FormatType <> DevExpress.Utils.FormatType.None AndAlso Not String.IsNullOrEmpty(fmt.FormatString) Then
                Return Views.Base.ColumnView.ApplyFormat(value, fmt.FormatString)
            End If
            Return Nothing
        End Function

        Public Shared Function ToChecked(item As Object, value As Object) As Boolean
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return False
            Dim onValue = Prop(item, "ValueChecked")
            If onValue IsNot Nothing Then Return CriteriaExpression.CompareValues(value, onValue) = 0
            If TypeOf value Is Boolean Then Return CBool(value)
            If TypeOf value Is String Then
                Dim b As Boolean
                If Boolean.TryParse(CStr(value), b) Then Return b
                Return CStr(value) = "1"
            End If
            Try
                Return Convert.ToDecimal(value) <> 0
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException
                Return False
            End Try
        End Function

        Public Shared Function FromChecked(item As Object, isChecked As Boolean, fieldType As Type) As Object
            Dim v = Prop(item, If(isChecked, "ValueChecked", "ValueUnchecked"))
            If v IsNot Nothing Then Return v
            If fieldType Is GetType(Boolean) OrElse fieldType Is GetType(Object) Then Return isChecked
            If fieldType Is GetType(String) Then Return If(isChecked, "1", "0")
            Return Convert.ChangeType(If(isChecked, 1, 0), fieldType)
        End Function

        Public Shared Function ToImage(value As Object) As Image
            If TypeOf value Is Image Then Return DirectCast(value, Image)
            Dim bytes = TryCast(value, Byte())
            If bytes Is Nothing OrElse bytes.Length = 0 Then Return Nothing
            Try
                Using ms As New MemoryStream(bytes)
                    Return New Bitmap(Image.FromStream(ms))
                End Using
            Catch ex As ArgumentException
                Return Nothing
            End Try
        End Function
    End Class
End Namespace
