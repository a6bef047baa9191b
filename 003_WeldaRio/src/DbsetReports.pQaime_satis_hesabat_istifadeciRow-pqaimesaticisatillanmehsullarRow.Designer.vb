Partial Public Class DbsetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pQaime_satis_hesabat_istifadeciRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIade_Endirim_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.Iade_Endirim_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIade_EDV_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.Iade_EDV_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIade_EDV_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.Iade_EDV_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIade_YekunMeblag_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.Iade_YekunMeblag_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIade_YekunMeblag_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.Iade_YekunMeblag_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_Mebleg_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.Net_Mebleg_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_Mebleg_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_Mebleg_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_Kart_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.Net_Kart_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_Kart_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_Kart_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_Nagd_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.Net_Nagd_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_Nagd_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_Nagd_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_Bonus_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.Net_Bonus_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_Bonus_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_Bonus_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_Endirim_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.Net_Endirim_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_Endirim_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_Endirim_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_EDV_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.Net_EDV_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_EDV_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_EDV_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_YekunMebleg_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.Net_YekunMebleg_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_YekunMebleg_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_YekunMebleg_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class satis_qaytarilan_mehsullar_RaporuRow
        Inherits Global.System.Data.DataRow
        
        Private tablesatis_qaytarilan_mehsullar_Raporu As satis_qaytarilan_mehsullar_RaporuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesatis_qaytarilan_mehsullar_Raporu = CType(Me.Table,satis_qaytarilan_mehsullar_RaporuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mehsul() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatis_qaytarilan_mehsullar_Raporu.mehsulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mehsul' in table 'satis_qaytarilan_mehsullar_Raporu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatis_qaytarilan_mehsullar_Raporu.mehsulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property barkod() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatis_qaytarilan_mehsullar_Raporu.barkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'barkod' in table 'satis_qaytarilan_mehsullar_Raporu' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesatis_qaytarilan_mehsullar_Raporu.barkodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miqdar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesatis_qaytarilan_mehsullar_Raporu.miqdarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'miqdar' in table 'satis_qaytarilan_mehsullar_Raporu' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatis_qaytarilan_mehsullar_Raporu.miqdarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property girenqiymet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesatis_qaytarilan_mehsullar_Raporu.girenqiymetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'girenqiymet' in table 'satis_qaytarilan_mehsullar_Raporu' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatis_qaytarilan_mehsullar_Raporu.girenqiymetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmehsulNull() As Boolean
            Return Me.IsNull(Me.tablesatis_qaytarilan_mehsullar_Raporu.mehsulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmehsulNull()
            Me(Me.tablesatis_qaytarilan_mehsullar_Raporu.mehsulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbarkodNull() As Boolean
            Return Me.IsNull(Me.tablesatis_qaytarilan_mehsullar_Raporu.barkodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbarkodNull()
            Me(Me.tablesatis_qaytarilan_mehsullar_Raporu.barkodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmiqdarNull() As Boolean
            Return Me.IsNull(Me.tablesatis_qaytarilan_mehsullar_Raporu.miqdarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmiqdarNull()
            Me(Me.tablesatis_qaytarilan_mehsullar_Raporu.miqdarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsgirenqiymetNull() As Boolean
            Return Me.IsNull(Me.tablesatis_qaytarilan_mehsullar_Raporu.girenqiymetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetgirenqiymetNull()
            Me(Me.tablesatis_qaytarilan_mehsullar_Raporu.girenqiymetColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pSatilanmehsullarRow
        Inherits Global.System.Data.DataRow
        
        Private tablepSatilanmehsullar As pSatilanmehsullarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepSatilanmehsullar = CType(Me.Table,pSatilanmehsullarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sıra() As Long
            Get
                Try 
                    Return CType(Me(Me.tablepSatilanmehsullar.SıraColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sıra' in table 'pSatilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepSatilanmehsullar.SıraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idmal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepSatilanmehsullar.idmalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idmal' in table 'pSatilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepSatilanmehsullar.idmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mehsul() As String
            Get
                Try 
                    Return CType(Me(Me.tablepSatilanmehsullar.mehsulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mehsul' in table 'pSatilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepSatilanmehsullar.mehsulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property barkod() As String
            Get
                Try 
                    Return CType(Me(Me.tablepSatilanmehsullar.barkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'barkod' in table 'pSatilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepSatilanmehsullar.barkodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miqdar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepSatilanmehsullar.miqdarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'miqdar' in table 'pSatilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepSatilanmehsullar.miqdarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toplam_Net_Satış_Tutarı() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepSatilanmehsullar.Toplam_Net_Satış_TutarıColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Toplam Net Satış Tutarı' in table 'pSatilanmehsullar' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepSatilanmehsullar.Toplam_Net_Satış_TutarıColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSıraNull() As Boolean
            Return Me.IsNull(Me.tablepSatilanmehsullar.SıraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSıraNull()
            Me(Me.tablepSatilanmehsullar.SıraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidmalNull() As Boolean
            Return Me.IsNull(Me.tablepSatilanmehsullar.idmalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidmalNull()
            Me(Me.tablepSatilanmehsullar.idmalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmehsulNull() As Boolean
            Return Me.IsNull(Me.tablepSatilanmehsullar.mehsulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmehsulNull()
            Me(Me.tablepSatilanmehsullar.mehsulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbarkodNull() As Boolean
            Return Me.IsNull(Me.tablepSatilanmehsullar.barkodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbarkodNull()
            Me(Me.tablepSatilanmehsullar.barkodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmiqdarNull() As Boolean
            Return Me.IsNull(Me.tablepSatilanmehsullar.miqdarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmiqdarNull()
            Me(Me.tablepSatilanmehsullar.miqdarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsToplam_Net_Satış_TutarıNull() As Boolean
            Return Me.IsNull(Me.tablepSatilanmehsullar.Toplam_Net_Satış_TutarıColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetToplam_Net_Satış_TutarıNull()
            Me(Me.tablepSatilanmehsullar.Toplam_Net_Satış_TutarıColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pqaimesaticisatillanmehsullarRow
        Inherits Global.System.Data.DataRow
        
        Private tablepqaimesaticisatillanmehsullar As pqaimesaticisatillanmehsullarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepqaimesaticisatillanmehsullar = CType(Me.Table,pqaimesaticisatillanmehsullarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mehsul() As String
            Get
                Try 
                    Return CType(Me(Me.tablepqaimesaticisatillanmehsullar.mehsulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mehsul' in table 'pqaimesaticisatillanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepqaimesaticisatillanmehsullar.mehsulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property barkod() As String
            Get
                Try 
                    Return CType(Me(Me.tablepqaimesaticisatillanmehsullar.barkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'barkod' in table 'pqaimesaticisatillanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepqaimesaticisatillanmehsullar.barkodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property net_cixan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepqaimesaticisatillanmehsullar.net_cixanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'net_cixan' in table 'pqaimesaticisatillanmehsullar' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepqaimesaticisatillanmehsullar.net_cixanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property net_cixanqiymet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepqaimesaticisatillanmehsullar.net_cixanqiymetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'net_cixanqiymet' in table 'pqaimesaticisatillanmehsullar' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepqaimesaticisatillanmehsullar.net_cixanqiymetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tarix1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepqaimesaticisatillanmehsullar.tarix1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarix1' in table 'pqaimesaticisatillanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepqaimesaticisatillanmehsullar.tarix1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saat() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepqaimesaticisatillanmehsullar.saatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saat' in table 'pqaimesaticisatillanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepqaimesaticisatillanmehsullar.saatColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
