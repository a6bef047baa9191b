' Stand-in for the DevExpress XtraGrid library (not the vendor's code): the grid control. It binds DataSource /
' DataMember, holds its views and in-place editors, and shows its main view in a System.Windows.Forms DataGridView.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    <ToolboxItem(True), DefaultEvent("Click")>
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = Integer.MinValue

        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _mainView As BaseView
        Private _presenter As GridPresenter
        Private _initializing As Integer

        Public ReadOnly Property ViewCollection As New ViewRepositoryCollection(Me)
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property LevelTree As New GridLevelTree()
        Public ReadOnly Property EmbeddedNavigator As New GridEmbeddedNavigator()
        Public Property UseDirectXPaint As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default

        Public Sub New()
            SetStyle(ControlStyles.Selectable, True)
            _presenter = New GridPresenter(Me)
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing += 1
        End Sub

        Friend ReadOnly Property IsInitializing As Boolean
            Get
                Return _initializing > 0
            End Get
        End Property

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = Math.Max(0, _initializing - 1)
            If _initializing = 0 Then Rebind()
        End Sub

        ''' <summary>The list the grid shows: a DataTable, DataView, DataSet (with DataMember), BindingSource or IList.</summary>
        <AttributeProvider(GetType(IListSource)), DefaultValue(CStr(Nothing))>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                If value Is _dataSource Then Return
                _dataSource = value
                Rebind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                Rebind()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                If value Is _mainView Then Return
                Dim old = TryCast(_mainView, ColumnView)
                If old IsNot Nothing Then old.Presenter = Nothing
                _mainView = value
                If value IsNot Nothing Then
                    ViewCollection.Add(value)
                    If value.GridControl IsNot Me Then value.GridControl = Me
                End If
                Dim cv = TryCast(value, ColumnView)
                If cv IsNot Nothing Then cv.Presenter = _presenter
                _presenter.Attach(cv)
                Rebind()
            End Set
        End Property

        Private Sub Rebind()
            If _initializing > 0 Then Return
            For Each v As BaseView In ViewCollection
                Dim cv = TryCast(v, ColumnView)
                If cv IsNot Nothing AndAlso cv.GridControl Is Me AndAlso Not cv.IsInitializing Then cv.OnDataSourceChanged()
            Next
            _presenter.ApplyLayout()
        End Sub

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            If _dataSource IsNot Nothing Then Rebind()
        End Sub

        ''' <summary>Makes the views read the data source now (instead of when first shown).</summary>
        Public Sub ForceInitialize()
            Rebind()
        End Sub

        Public Sub ShowPrintPreview()
            _mainView?.ShowPrintPreview()
        End Sub

        ''' <summary>The grid on screen (a DataGridView) that shows the main view.</summary>
        Friend ReadOnly Property Presenter As GridPresenter
            Get
                Return _presenter
            End Get
        End Property

        Protected Overrides Sub OnContextMenuStripChanged(e As EventArgs)
            MyBase.OnContextMenuStripChanged(e)
            _presenter.Table.ContextMenuStrip = ContextMenuStrip
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If _presenter.Table.CanFocus Then _presenter.Table.Focus()
        End Sub

        Friend Sub ForwardDoubleClick(e As EventArgs)
            OnDoubleClick(e)
        End Sub

        Friend Sub ForwardClick(e As EventArgs)
            OnClick(e)
        End Sub

        Friend Sub ForwardMouseClick(e As MouseEventArgs)
            OnMouseClick(e)
        End Sub

        Friend Sub ForwardKeyDown(e As KeyEventArgs)
            OnKeyDown(e)
        End Sub


        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                For Each v As BaseView In ViewCollection.Cast(Of BaseView)().ToList()
                    v.Dispose()
                Next
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>The views a grid holds.</summary>
    Public Class ViewRepositoryCollection
        Inherits CollectionBase

        Private ReadOnly _grid As GridControl

        Public Sub New(grid As GridControl)
            _grid = grid
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As BaseView
            Get
                Return DirectCast(List(index), BaseView)
            End Get
        End Property

        Public Function Add(view As BaseView) As Integer
            If List.Contains(view) Then Return List.IndexOf(view)
            Return List.Add(view)
        End Function

        Public Sub AddRange(views As BaseView())
            For Each v In views
                Add(v)
            Next
        End Sub

        Protected Overrides Sub OnInsertComplete(index As Integer, value As Object)
            Dim v = DirectCast(value, BaseView)
            If v.GridControl Is Nothing Then v.GridControl = _grid
        End Sub
    End Class

    ''' <summary>A detail level (master-detail relation name and the view that shows it).</summary>
    Public Class GridLevelNode
        ''' <summary>
        ''' Only the relation name and child nodes are kept here; the DevExpress GridLevelNode also
        ''' has a LevelTemplate property naming the view for the level, so this stub ties no view to
        ''' a detail level.
        ''' </summary>
        Public Property RelationName As String = ""
        Public ReadOnly Property Nodes As New GridLevelNodeCollection()
    End Class

    Public Class GridLevelNodeCollection
        Inherits CollectionBase

        Default Public ReadOnly Property Item(index As Integer) As GridLevelNode
            Get
                Return DirectCast(List(index), GridLevelNode)
            End Get
        End Property

        Public Sub AddRange(nodes As GridLevelNode())
            For Each n In nodes
                List.Add(n)
            Next
        End Sub
    End Class

    Public Class GridLevelTree
        Inherits GridLevelNode
    End Class

    Public Class GridEmbeddedNavigator
        Public Property ButtonStyle As Object
    End Class

    Public Enum ColumnSortMode
        [Default]
        Value
        DisplayText
        Custom
    End Enum
End Namespace
