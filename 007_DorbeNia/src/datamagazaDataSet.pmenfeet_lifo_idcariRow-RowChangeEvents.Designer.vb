Option Strict Off
Option Explicit On

Partial Public Class datamagazaDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class siafrisbasliqRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As siafrisbasliqRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As siafrisbasliqRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As siafrisbasliqRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sifarishereketlerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As sifarishereketlerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sifarishereketlerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sifarishereketlerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sifaristiplerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As sifaristiplerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sifaristiplerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sifaristiplerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class pmenfeet_lifoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As pmenfeet_lifoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pmenfeet_lifoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pmenfeet_lifoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
    End Class
    
    Partial Public Class pmenfeet_lifo_idcariRow
        Inherits System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Giren_Tutar() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepmenfeet_lifo_idcari.Giren_TutarColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Giren Tutar' in table 'pmenfeet_lifo_idcari' is DBNul" &
                "l.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepmenfeet_lifo_idcari.Giren_TutarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Cixan_Tutar() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepmenfeet_lifo_idcari.Cixan_TutarColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cixan Tutar' in table 'pmenfeet_lifo_idcari' is DBNul" &
                "l.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepmenfeet_lifo_idcari.Cixan_TutarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Satis_Oncesi_Alis_Qiymet() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepmenfeet_lifo_idcari.Satis_Oncesi_Alis_QiymetColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satis Oncesi Alis Qiymet' in table 'pmenfeet_lifo_idcar" &
                "i' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepmenfeet_lifo_idcari.Satis_Oncesi_Alis_QiymetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Satis_Oncesi_Alis_Tutar() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepmenfeet_lifo_idcari.Satis_Oncesi_Alis_TutarColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satis Oncesi Alis Tutar' in table 'pmenfeet_lifo_idcari'" &
                " is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepmenfeet_lifo_idcari.Satis_Oncesi_Alis_TutarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property _Birim_Kar_Zarar() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepmenfeet_lifo_idcari._Birim_Kar_ZararColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Birim Kar-Zarar' in table 'pmenfeet_lifo_idcari' is DBNu" &
                "ll.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepmenfeet_lifo_idcari._Birim_Kar_ZararColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property _Kar_Zarar() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepmenfeet_lifo_idcari._Kar_ZararColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kar-Zarar' in table 'pmenfeet_lifo_idcari' is DBNull.",
                        e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepmenfeet_lifo_idcari._Kar_ZararColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Kar_Zarar_Yuzde() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepmenfeet_lifo_idcari.Kar_Zarar_YuzdeColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kar Zarar Yuzde' in table 'pmenfeet_lifo_idcari' is DBN" &
                "ull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepmenfeet_lifo_idcari.Kar_Zarar_YuzdeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Vardiya() As Integer
            Get
                Try
                    Return CType(Me(Me.tablepmenfeet_lifo_idcari.VardiyaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vardiya' in table 'pmenfeet_lifo_idcari' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablepmenfeet_lifo_idcari.VardiyaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property mehsul() As String
            Get
                Try
                    Return CType(Me(Me.tablepmenfeet_lifo_idcari.mehsulColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mehsul' in table 'pmenfeet_lifo_idcari' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepmenfeet_lifo_idcari.mehsulColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property barkod() As String
            Get
                Try
                    Return CType(Me(Me.tablepmenfeet_lifo_idcari.barkodColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'barkod' in table 'pmenfeet_lifo_idcari' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepmenfeet_lifo_idcari.barkodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property cariad() As String
            Get
                Try
                    Return CType(Me(Me.tablepmenfeet_lifo_idcari.cariadColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cariad' in table 'pmenfeet_lifo_idcari' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepmenfeet_lifo_idcari.cariadColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Satış_Toplam() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepmenfeet_lifo_idcari.Satış_ToplamColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satış Toplam' in table 'pmenfeet_lifo_idcari' is DBNul" &
                "l.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepmenfeet_lifo_idcari.Satış_ToplamColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function Istarix1Null() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.tarix1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub Settarix1Null()
            Me(Me.tablepmenfeet_lifo_idcari.tarix1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsidmalNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.idmalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetidmalNull()
            Me(Me.tablepmenfeet_lifo_idcari.idmalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsidqaimetipiNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.idqaimetipiColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetidqaimetipiNull()
            Me(Me.tablepmenfeet_lifo_idcari.idqaimetipiColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsNet_QiymetNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.Net_QiymetColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetNet_QiymetNull()
            Me(Me.tablepmenfeet_lifo_idcari.Net_QiymetColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsGirenNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.GirenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetGirenNull()
            Me(Me.tablepmenfeet_lifo_idcari.GirenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCixanNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.CixanColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCixanNull()
            Me(Me.tablepmenfeet_lifo_idcari.CixanColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function Is_Giren_CixanNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari._Giren_CixanColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub Set_Giren_CixanNull()
            Me(Me.tablepmenfeet_lifo_idcari._Giren_CixanColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsGiren_QiymetNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.Giren_QiymetColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetGiren_QiymetNull()
            Me(Me.tablepmenfeet_lifo_idcari.Giren_QiymetColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCixan_QiymetNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.Cixan_QiymetColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCixan_QiymetNull()
            Me(Me.tablepmenfeet_lifo_idcari.Cixan_QiymetColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsGiren_TutarNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.Giren_TutarColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetGiren_TutarNull()
            Me(Me.tablepmenfeet_lifo_idcari.Giren_TutarColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCixan_TutarNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.Cixan_TutarColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCixan_TutarNull()
            Me(Me.tablepmenfeet_lifo_idcari.Cixan_TutarColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsSatis_Oncesi_Alis_QiymetNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.Satis_Oncesi_Alis_QiymetColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetSatis_Oncesi_Alis_QiymetNull()
            Me(Me.tablepmenfeet_lifo_idcari.Satis_Oncesi_Alis_QiymetColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsSatis_Oncesi_Alis_TutarNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.Satis_Oncesi_Alis_TutarColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetSatis_Oncesi_Alis_TutarNull()
            Me(Me.tablepmenfeet_lifo_idcari.Satis_Oncesi_Alis_TutarColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function Is_Birim_Kar_ZararNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari._Birim_Kar_ZararColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub Set_Birim_Kar_ZararNull()
            Me(Me.tablepmenfeet_lifo_idcari._Birim_Kar_ZararColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function Is_Kar_ZararNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari._Kar_ZararColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub Set_Kar_ZararNull()
            Me(Me.tablepmenfeet_lifo_idcari._Kar_ZararColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsKar_Zarar_YuzdeNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.Kar_Zarar_YuzdeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetKar_Zarar_YuzdeNull()
            Me(Me.tablepmenfeet_lifo_idcari.Kar_Zarar_YuzdeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsVardiyaNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.VardiyaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetVardiyaNull()
            Me(Me.tablepmenfeet_lifo_idcari.VardiyaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsmehsulNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.mehsulColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetmehsulNull()
            Me(Me.tablepmenfeet_lifo_idcari.mehsulColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsbarkodNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.barkodColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetbarkodNull()
            Me(Me.tablepmenfeet_lifo_idcari.barkodColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IscariadNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.cariadColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetcariadNull()
            Me(Me.tablepmenfeet_lifo_idcari.cariadColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsSatış_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepmenfeet_lifo_idcari.Satış_ToplamColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetSatış_ToplamNull()
            Me(Me.tablepmenfeet_lifo_idcari.Satış_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
