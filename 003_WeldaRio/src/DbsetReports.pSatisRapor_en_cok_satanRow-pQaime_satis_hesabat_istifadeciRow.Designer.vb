Partial Public Class DbsetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pSatisRapor_en_cok_satanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepSatisRapor_en_cok_satan = CType(Me.Table,pSatisRapor_en_cok_satanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sıra() As Long
            Get
                Try 
                    Return CType(Me(Me.tablepSatisRapor_en_cok_satan.SıraColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sıra' in table 'pSatisRapor_en_cok_satan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepSatisRapor_en_cok_satan.SıraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idmal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepSatisRapor_en_cok_satan.idmalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idmal' in table 'pSatisRapor_en_cok_satan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepSatisRapor_en_cok_satan.idmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mehsul() As String
            Get
                Try 
                    Return CType(Me(Me.tablepSatisRapor_en_cok_satan.mehsulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mehsul' in table 'pSatisRapor_en_cok_satan' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablepSatisRapor_en_cok_satan.mehsulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property barkod() As String
            Get
                Try 
                    Return CType(Me(Me.tablepSatisRapor_en_cok_satan.barkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'barkod' in table 'pSatisRapor_en_cok_satan' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablepSatisRapor_en_cok_satan.barkodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miqdar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepSatisRapor_en_cok_satan.miqdarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'miqdar' in table 'pSatisRapor_en_cok_satan' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablepSatisRapor_en_cok_satan.miqdarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toplam_Net_Satış_Tutarı() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepSatisRapor_en_cok_satan.Toplam_Net_Satış_TutarıColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Toplam Net Satış Tutarı' in table 'pSatisRapor_en_cok_sa"& _ 
                            "tan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepSatisRapor_en_cok_satan.Toplam_Net_Satış_TutarıColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSıraNull() As Boolean
            Return Me.IsNull(Me.tablepSatisRapor_en_cok_satan.SıraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSıraNull()
            Me(Me.tablepSatisRapor_en_cok_satan.SıraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidmalNull() As Boolean
            Return Me.IsNull(Me.tablepSatisRapor_en_cok_satan.idmalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidmalNull()
            Me(Me.tablepSatisRapor_en_cok_satan.idmalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmehsulNull() As Boolean
            Return Me.IsNull(Me.tablepSatisRapor_en_cok_satan.mehsulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmehsulNull()
            Me(Me.tablepSatisRapor_en_cok_satan.mehsulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbarkodNull() As Boolean
            Return Me.IsNull(Me.tablepSatisRapor_en_cok_satan.barkodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbarkodNull()
            Me(Me.tablepSatisRapor_en_cok_satan.barkodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmiqdarNull() As Boolean
            Return Me.IsNull(Me.tablepSatisRapor_en_cok_satan.miqdarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmiqdarNull()
            Me(Me.tablepSatisRapor_en_cok_satan.miqdarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsToplam_Net_Satış_TutarıNull() As Boolean
            Return Me.IsNull(Me.tablepSatisRapor_en_cok_satan.Toplam_Net_Satış_TutarıColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetToplam_Net_Satış_TutarıNull()
            Me(Me.tablepSatisRapor_en_cok_satan.Toplam_Net_Satış_TutarıColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pQaime_satis_hesabat_istifadeciRow
        Inherits Global.System.Data.DataRow
        
        Private tablepQaime_satis_hesabat_istifadeci As pQaime_satis_hesabat_istifadeciDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepQaime_satis_hesabat_istifadeci = CType(Me.Table,pQaime_satis_hesabat_istifadeciDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property istifadeci() As String
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.istifadeciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'istifadeci' in table 'pQaime_satis_hesabat_istifadeci' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.istifadeciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mebleg_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.Mebleg_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mebleg Toplam' in table 'pQaime_satis_hesabat_istifadeci'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.Mebleg_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Endirim_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.Endirim_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Endirim Toplam' in table 'pQaime_satis_hesabat_istifadeci"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.Endirim_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDV_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.EDV_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDV Toplam' in table 'pQaime_satis_hesabat_istifadeci' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.EDV_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YekunMeblag_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.YekunMeblag_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YekunMeblag Toplam' in table 'pQaime_satis_hesabat_istifa"& _ 
                            "deci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.YekunMeblag_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Iade_Mebleg_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.Iade_Mebleg_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iade Mebleg Toplam' in table 'pQaime_satis_hesabat_istifa"& _ 
                            "deci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.Iade_Mebleg_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Iade_Endirim_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.Iade_Endirim_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iade Endirim Toplam' in table 'pQaime_satis_hesabat_istifa"& _ 
                            "deci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.Iade_Endirim_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Iade_EDV_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.Iade_EDV_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iade EDV Toplam' in table 'pQaime_satis_hesabat_istifadec"& _ 
                            "i' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.Iade_EDV_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Iade_YekunMeblag_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.Iade_YekunMeblag_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iade YekunMeblag Toplam' in table 'pQaime_satis_hesabat_i"& _ 
                            "stifadeci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.Iade_YekunMeblag_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Mebleg_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_Mebleg_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Mebleg Toplam' in table 'pQaime_satis_hesabat_istifad"& _ 
                            "eci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_Mebleg_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Kart_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_Kart_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Kart Toplam' in table 'pQaime_satis_hesabat_istifadec"& _ 
                            "i' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_Kart_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Nagd_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_Nagd_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Nagd Toplam' in table 'pQaime_satis_hesabat_istifadec"& _ 
                            "i' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_Nagd_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Bonus_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_Bonus_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Bonus Toplam' in table 'pQaime_satis_hesabat_istifade"& _ 
                            "ci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_Bonus_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Endirim_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_Endirim_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Endirim Toplam' in table 'pQaime_satis_hesabat_istif"& _ 
                            "adeci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_Endirim_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_EDV_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_EDV_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net EDV Toplam' in table 'pQaime_satis_hesabat_istifadeci"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_EDV_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_YekunMebleg_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_YekunMebleg_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net YekunMebleg Toplam' in table 'pQaime_satis_hesabat_ist"& _ 
                            "ifadeci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat_istifadeci.Net_YekunMebleg_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsistifadeciNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.istifadeciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetistifadeciNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.istifadeciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMebleg_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.Mebleg_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMebleg_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.Mebleg_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEndirim_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.Endirim_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEndirim_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.Endirim_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDV_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.EDV_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDV_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.EDV_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYekunMeblag_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.YekunMeblag_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYekunMeblag_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.YekunMeblag_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIade_Mebleg_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.Iade_Mebleg_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIade_Mebleg_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat_istifadeci.Iade_Mebleg_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIade_Endirim_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat_istifadeci.Iade_Endirim_ToplamColumn)
        End Function
        
    End Class
    
End Class
