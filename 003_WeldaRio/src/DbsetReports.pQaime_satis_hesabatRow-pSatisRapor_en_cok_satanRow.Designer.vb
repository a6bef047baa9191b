Option Strict Off
Option Explicit On

Partial Public Class DbsetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pQaime_satis_hesabatRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDV_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat.EDV_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDV Toplam' in table 'pQaime_satis_hesabat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat.EDV_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YekunMeblag_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat.YekunMeblag_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YekunMeblag Toplam' in table 'pQaime_satis_hesabat' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat.YekunMeblag_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Iade_Mebleg_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat.Iade_Mebleg_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iade Mebleg Toplam' in table 'pQaime_satis_hesabat' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat.Iade_Mebleg_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Iade_Endirim_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat.Iade_Endirim_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iade Endirim Toplam' in table 'pQaime_satis_hesabat' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat.Iade_Endirim_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Iade_EDV_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat.Iade_EDV_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iade EDV Toplam' in table 'pQaime_satis_hesabat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat.Iade_EDV_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Iade_YekunMeblag_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat.Iade_YekunMeblag_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iade YekunMeblag Toplam' in table 'pQaime_satis_hesabat' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat.Iade_YekunMeblag_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Mebleg_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat.Net_Mebleg_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Mebleg Toplam' in table 'pQaime_satis_hesabat' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat.Net_Mebleg_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Kart_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat.Net_Kart_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Kart Toplam' in table 'pQaime_satis_hesabat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat.Net_Kart_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Nagd_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat.Net_Nagd_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Nagd Toplam' in table 'pQaime_satis_hesabat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat.Net_Nagd_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Bonus_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat.Net_Bonus_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Bonus Toplam' in table 'pQaime_satis_hesabat' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat.Net_Bonus_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Endirim_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat.Net_Endirim_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Endirim Toplam' in table 'pQaime_satis_hesabat' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat.Net_Endirim_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_EDV_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat.Net_EDV_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net EDV Toplam' in table 'pQaime_satis_hesabat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat.Net_EDV_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_YekunMebleg_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_satis_hesabat.Net_YekunMebleg_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net YekunMebleg Toplam' in table 'pQaime_satis_hesabat' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_satis_hesabat.Net_YekunMebleg_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMebleg_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat.Mebleg_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMebleg_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat.Mebleg_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEndirim_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat.Endirim_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEndirim_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat.Endirim_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDV_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat.EDV_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDV_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat.EDV_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYekunMeblag_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat.YekunMeblag_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYekunMeblag_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat.YekunMeblag_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIade_Mebleg_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat.Iade_Mebleg_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIade_Mebleg_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat.Iade_Mebleg_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIade_Endirim_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat.Iade_Endirim_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIade_Endirim_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat.Iade_Endirim_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIade_EDV_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat.Iade_EDV_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIade_EDV_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat.Iade_EDV_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIade_YekunMeblag_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat.Iade_YekunMeblag_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIade_YekunMeblag_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat.Iade_YekunMeblag_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_Mebleg_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat.Net_Mebleg_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_Mebleg_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat.Net_Mebleg_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_Kart_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat.Net_Kart_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_Kart_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat.Net_Kart_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_Nagd_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat.Net_Nagd_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_Nagd_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat.Net_Nagd_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_Bonus_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat.Net_Bonus_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_Bonus_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat.Net_Bonus_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_Endirim_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat.Net_Endirim_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_Endirim_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat.Net_Endirim_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_EDV_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat.Net_EDV_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_EDV_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat.Net_EDV_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_YekunMebleg_ToplamNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_satis_hesabat.Net_YekunMebleg_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_YekunMebleg_ToplamNull()
            Me(Me.tablepQaime_satis_hesabat.Net_YekunMebleg_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pQaime_Satici_ToplamRow
        Inherits Global.System.Data.DataRow
        
        Private tablepQaime_Satici_Toplam As pQaime_Satici_ToplamDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepQaime_Satici_Toplam = CType(Me.Table,pQaime_Satici_ToplamDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saticiadsoyad() As String
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_Satici_Toplam.saticiadsoyadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saticiadsoyad' in table 'pQaime_Satici_Toplam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_Satici_Toplam.saticiadsoyadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toplam_Qiymet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_Satici_Toplam.Toplam_QiymetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Toplam Qiymet' in table 'pQaime_Satici_Toplam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_Satici_Toplam.Toplam_QiymetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toplam_Iade_Qiymet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_Satici_Toplam.Toplam_Iade_QiymetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Toplam Iade Qiymet' in table 'pQaime_Satici_Toplam' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_Satici_Toplam.Toplam_Iade_QiymetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toplam_Net_Qiymet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepQaime_Satici_Toplam.Toplam_Net_QiymetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Toplam Net Qiymet' in table 'pQaime_Satici_Toplam' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepQaime_Satici_Toplam.Toplam_Net_QiymetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssaticiadsoyadNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_Satici_Toplam.saticiadsoyadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsaticiadsoyadNull()
            Me(Me.tablepQaime_Satici_Toplam.saticiadsoyadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsToplam_QiymetNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_Satici_Toplam.Toplam_QiymetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetToplam_QiymetNull()
            Me(Me.tablepQaime_Satici_Toplam.Toplam_QiymetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsToplam_Iade_QiymetNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_Satici_Toplam.Toplam_Iade_QiymetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetToplam_Iade_QiymetNull()
            Me(Me.tablepQaime_Satici_Toplam.Toplam_Iade_QiymetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsToplam_Net_QiymetNull() As Boolean
            Return Me.IsNull(Me.tablepQaime_Satici_Toplam.Toplam_Net_QiymetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetToplam_Net_QiymetNull()
            Me(Me.tablepQaime_Satici_Toplam.Toplam_Net_QiymetColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pSatisRapor_en_cok_satanRow
        Inherits Global.System.Data.DataRow
        
        Private tablepSatisRapor_en_cok_satan As pSatisRapor_en_cok_satanDataTable
        
    End Class
    
End Class
