Option Strict Off
Option Explicit On

Partial Public Class DbsetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class satici_satilan_toplamliRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istoplam_miqdarNull() As Boolean
            Return Me.IsNull(Me.tablesatici_satilan_toplamli.toplam_miqdarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settoplam_miqdarNull()
            Me(Me.tablesatici_satilan_toplamli.toplam_miqdarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istoplam_qiymetNull() As Boolean
            Return Me.IsNull(Me.tablesatici_satilan_toplamli.toplam_qiymetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settoplam_qiymetNull()
            Me(Me.tablesatici_satilan_toplamli.toplam_qiymetColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TbsatisRow
        Inherits Global.System.Data.DataRow
        
        Private tableTbsatis As TbsatisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTbsatis = CType(Me.Table,TbsatisDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Yekun_Satis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbsatis.Yekun_SatisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yekun_Satis' in table 'Tbsatis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbsatis.Yekun_SatisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toplam_Nag_Satis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbsatis.Toplam_Nag_SatisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Toplam_Nag_Satis' in table 'Tbsatis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbsatis.Toplam_Nag_SatisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toplam_Kart_Satis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbsatis.Toplam_Kart_SatisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Toplam_Kart_Satis' in table 'Tbsatis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbsatis.Toplam_Kart_SatisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toplam_Bonus_Satis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbsatis.Toplam_Bonus_SatisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Toplam_Bonus_Satis' in table 'Tbsatis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbsatis.Toplam_Bonus_SatisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toplam_Sair_Xercler() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbsatis.Toplam_Sair_XerclerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Toplam_Sair_Xercler' in table 'Tbsatis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbsatis.Toplam_Sair_XerclerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toplam_Alis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbsatis.Toplam_AlisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Toplam_Alis' in table 'Tbsatis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbsatis.Toplam_AlisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toplam_Alis_Qaytarma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbsatis.Toplam_Alis_QaytarmaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Toplam_Alis_Qaytarma' in table 'Tbsatis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbsatis.Toplam_Alis_QaytarmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Odenilmeyen_Mebleg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbsatis.Odenilmeyen_MeblegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Odenilmeyen_Mebleg' in table 'Tbsatis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbsatis.Odenilmeyen_MeblegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Partnyorlardan_Medaxil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbsatis.Partnyorlardan_MedaxilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Partnyorlardan_Medaxil' in table 'Tbsatis' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableTbsatis.Partnyorlardan_MedaxilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Partnyorlara_Odenis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbsatis.Partnyorlara_OdenisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Partnyorlara_Odenis' in table 'Tbsatis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbsatis.Partnyorlara_OdenisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Kassa_Toplam_Nagd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbsatis.Kassa_Toplam_NagdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kassa_Toplam_Nagd' in table 'Tbsatis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbsatis.Kassa_Toplam_NagdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Kassa_Toplam_Kart() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbsatis.Kassa_Toplam_KartColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kassa_Toplam_Kart' in table 'Tbsatis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbsatis.Kassa_Toplam_KartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toplam_Satis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbsatis.Toplam_SatisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Toplam_Satis' in table 'Tbsatis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbsatis.Toplam_SatisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toplam_Satis_Qaytarma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbsatis.Toplam_Satis_QaytarmaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Toplam_Satis_Qaytarma' in table 'Tbsatis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbsatis.Toplam_Satis_QaytarmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYekun_SatisNull() As Boolean
            Return Me.IsNull(Me.tableTbsatis.Yekun_SatisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYekun_SatisNull()
            Me(Me.tableTbsatis.Yekun_SatisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsToplam_Nag_SatisNull() As Boolean
            Return Me.IsNull(Me.tableTbsatis.Toplam_Nag_SatisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetToplam_Nag_SatisNull()
            Me(Me.tableTbsatis.Toplam_Nag_SatisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsToplam_Kart_SatisNull() As Boolean
            Return Me.IsNull(Me.tableTbsatis.Toplam_Kart_SatisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetToplam_Kart_SatisNull()
            Me(Me.tableTbsatis.Toplam_Kart_SatisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsToplam_Bonus_SatisNull() As Boolean
            Return Me.IsNull(Me.tableTbsatis.Toplam_Bonus_SatisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetToplam_Bonus_SatisNull()
            Me(Me.tableTbsatis.Toplam_Bonus_SatisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsToplam_Sair_XerclerNull() As Boolean
            Return Me.IsNull(Me.tableTbsatis.Toplam_Sair_XerclerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetToplam_Sair_XerclerNull()
            Me(Me.tableTbsatis.Toplam_Sair_XerclerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsToplam_AlisNull() As Boolean
            Return Me.IsNull(Me.tableTbsatis.Toplam_AlisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetToplam_AlisNull()
            Me(Me.tableTbsatis.Toplam_AlisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsToplam_Alis_QaytarmaNull() As Boolean
            Return Me.IsNull(Me.tableTbsatis.Toplam_Alis_QaytarmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetToplam_Alis_QaytarmaNull()
            Me(Me.tableTbsatis.Toplam_Alis_QaytarmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOdenilmeyen_MeblegNull() As Boolean
            Return Me.IsNull(Me.tableTbsatis.Odenilmeyen_MeblegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOdenilmeyen_MeblegNull()
            Me(Me.tableTbsatis.Odenilmeyen_MeblegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPartnyorlardan_MedaxilNull() As Boolean
            Return Me.IsNull(Me.tableTbsatis.Partnyorlardan_MedaxilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPartnyorlardan_MedaxilNull()
            Me(Me.tableTbsatis.Partnyorlardan_MedaxilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPartnyorlara_OdenisNull() As Boolean
            Return Me.IsNull(Me.tableTbsatis.Partnyorlara_OdenisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPartnyorlara_OdenisNull()
            Me(Me.tableTbsatis.Partnyorlara_OdenisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKassa_Toplam_NagdNull() As Boolean
            Return Me.IsNull(Me.tableTbsatis.Kassa_Toplam_NagdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKassa_Toplam_NagdNull()
            Me(Me.tableTbsatis.Kassa_Toplam_NagdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKassa_Toplam_KartNull() As Boolean
            Return Me.IsNull(Me.tableTbsatis.Kassa_Toplam_KartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKassa_Toplam_KartNull()
            Me(Me.tableTbsatis.Kassa_Toplam_KartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsToplam_SatisNull() As Boolean
            Return Me.IsNull(Me.tableTbsatis.Toplam_SatisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetToplam_SatisNull()
            Me(Me.tableTbsatis.Toplam_SatisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsToplam_Satis_QaytarmaNull() As Boolean
            Return Me.IsNull(Me.tableTbsatis.Toplam_Satis_QaytarmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetToplam_Satis_QaytarmaNull()
            Me(Me.tableTbsatis.Toplam_Satis_QaytarmaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TbpartnyorRow
        Inherits Global.System.Data.DataRow
        
        Private tableTbpartnyor As TbpartnyorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTbpartnyor = CType(Me.Table,TbpartnyorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cariad() As String
            Get
                Try 
                    Return CType(Me(Me.tableTbpartnyor.cariadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cariad' in table 'Tbpartnyor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbpartnyor.cariadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property medaxil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbpartnyor.medaxilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medaxil' in table 'Tbpartnyor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbpartnyor.medaxilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mexaric() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTbpartnyor.mexaricColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mexaric' in table 'Tbpartnyor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbpartnyor.mexaricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property odemetip() As String
            Get
                Try 
                    Return CType(Me(Me.tableTbpartnyor.odemetipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odemetip' in table 'Tbpartnyor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbpartnyor.odemetipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tarix1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTbpartnyor.tarix1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarix1' in table 'Tbpartnyor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTbpartnyor.tarix1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscariadNull() As Boolean
            Return Me.IsNull(Me.tableTbpartnyor.cariadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcariadNull()
            Me(Me.tableTbpartnyor.cariadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmedaxilNull() As Boolean
            Return Me.IsNull(Me.tableTbpartnyor.medaxilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmedaxilNull()
            Me(Me.tableTbpartnyor.medaxilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmexaricNull() As Boolean
            Return Me.IsNull(Me.tableTbpartnyor.mexaricColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmexaricNull()
            Me(Me.tableTbpartnyor.mexaricColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
