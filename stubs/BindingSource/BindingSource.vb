' Stand-in for System.Windows.Forms.BindingSource, compiled into 003 and 007 as linked source (a source type takes
' precedence over the framework's of the same name). Not the framework's code: the framework's BindingSource
' (through BindingSourceBase, beside this file) with the two members the programs rest on as .NET has them,
' where Mono's differ:
' - AddNew makes the new item the current one (Mono's leaves Position where it was: "Yeni" refilled the row before);
' - EndEdit first writes into the current item the bound controls' values changed since the item was shown, as .NET's
'   CurrencyManager.EndCurrentEdit does (Mono's writes none: a value set by code, never validated, was lost);
' - DataSource keeps a DataMember given while the source is initializing, as .NET does (the designer sets a relation
'   of a source not yet filled first: Mono's drops it, and the list shows the parent rows instead of their children).
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Linq

Namespace Global.System.Windows.Forms

    Public Class BindingSource
        Inherits Global.BindingSourceStandIn.BindingSourceBase

        ''' <summary>Bindings whose control's value changed since the current item was shown.</summary>
        Private ReadOnly changed As New HashSet(Of Binding)

        Public Sub New()
            Watch()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
            Watch()
        End Sub

        ''' <summary>Each binding to this source has its control's change event ("EditValueChanged", "TextChanged", ...) watched.</summary>
        Private Sub Watch()
            AddHandler CurrencyManager.Bindings.CollectionChanged,
                Sub(sender, e)
                    Dim b = TryCast(e.Element, Binding)
                    If e.Action <> CollectionChangeAction.Add OrElse b Is Nothing Then Return
                    Dim changeEvent = TypeDescriptor.GetEvents(b.BindableComponent).Find(b.PropertyName & "Changed", False)
                    changeEvent?.AddEventHandler(b.BindableComponent, New EventHandler(Sub() If Differs(b) Then changed.Add(b)))
                End Sub
        End Sub

        ''' <summary>True when the control shows another value than the current item holds (empty text taken as null).</summary>
        Private Function Differs(b As Binding) As Boolean
            Dim shown, held As Object
            Try
                Dim field = CurrencyManager.GetItemProperties().Find(b.BindingMemberInfo.BindingField, True)
                If field Is Nothing OrElse Not b.IsBinding OrElse Position < 0 OrElse Position >= Count Then Return False
                shown = TypeDescriptor.GetProperties(b.BindableComponent).Find(b.PropertyName, True).GetValue(b.BindableComponent)
                held = field.GetValue(Current)
            Catch ex As DataException ' the current row was deleted or taken out of its table: nothing to write
                Return False
            End Try
            Dim isEmpty = Function(v As Object) v Is Nothing OrElse TypeOf v Is DBNull OrElse "".Equals(v)
            If isEmpty(shown) OrElse isEmpty(held) Then Return isEmpty(shown) <> isEmpty(held)
            Try
                Return Not held.Equals(Convert.ChangeType(shown, held.GetType()))
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Return True
            End Try
        End Function

        ''' <summary>Writes the changed controls' values into the current item, then ends its edit.</summary>
        Public Shadows Sub EndEdit()
            For Each b In CurrencyManager.Bindings.Cast(Of Binding)().Where(Function(x) changed.Remove(x)).ToList()
                If b.DataSourceUpdateMode <> DataSourceUpdateMode.Never AndAlso Differs(b) Then b.WriteValue()
            Next
            MyBase.EndEdit()
        End Sub

        ''' <summary>The data source; a data member set before it while initializing stays (to be checked at EndInit).</summary>
        Public Shadows Property DataSource As Object
            Get
                Return MyBase.DataSource
            End Get
            Set(value As Object)
                Dim member = DataMember
                MyBase.DataSource = value
                If Not CType(Me, ISupportInitializeNotification).IsInitialized AndAlso member <> "" AndAlso DataMember = "" Then MyBase.DataMember = member
            End Set
        End Property

        ''' <summary>Adds an item and makes it the current one (the item before it ended first).</summary>
        Public Overrides Function AddNew() As Object
            EndEdit()
            Dim item = MyBase.AddNew()
            Dim index = List.IndexOf(item)
            If index >= 0 Then Position = index
            Return item
        End Function
    End Class
End Namespace
