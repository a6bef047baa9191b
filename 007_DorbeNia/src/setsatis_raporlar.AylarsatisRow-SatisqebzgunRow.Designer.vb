Option Strict Off
Option Explicit On

Partial Public Class setsatis_raporlar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AylarsatisRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_yekun_qaliqNull()
            Me(Me.tableAylarsatis._yekun_qaliqColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class v_qaimetoplamlarRow
        Inherits Global.System.Data.DataRow
        
        Private tablev_qaimetoplamlar As v_qaimetoplamlarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablev_qaimetoplamlar = CType(Me.Table,v_qaimetoplamlarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property yil() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablev_qaimetoplamlar.yilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'yil' in table 'v_qaimetoplamlar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_qaimetoplamlar.yilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_qaimetoplamlar.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'v_qaimetoplamlar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_qaimetoplamlar.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Satış() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablev_qaimetoplamlar.SatışColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satış' in table 'v_qaimetoplamlar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_qaimetoplamlar.SatışColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qaytarma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablev_qaimetoplamlar.qaytarmaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qaytarma' in table 'v_qaimetoplamlar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_qaimetoplamlar.qaytarmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _yekun_qaliq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablev_qaimetoplamlar._yekun_qaliqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'yekun-qaliq' in table 'v_qaimetoplamlar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_qaimetoplamlar._yekun_qaliqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsyilNull() As Boolean
            Return Me.IsNull(Me.tablev_qaimetoplamlar.yilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetyilNull()
            Me(Me.tablev_qaimetoplamlar.yilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablev_qaimetoplamlar.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnameNull()
            Me(Me.tablev_qaimetoplamlar.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSatışNull() As Boolean
            Return Me.IsNull(Me.tablev_qaimetoplamlar.SatışColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSatışNull()
            Me(Me.tablev_qaimetoplamlar.SatışColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqaytarmaNull() As Boolean
            Return Me.IsNull(Me.tablev_qaimetoplamlar.qaytarmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqaytarmaNull()
            Me(Me.tablev_qaimetoplamlar.qaytarmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_yekun_qaliqNull() As Boolean
            Return Me.IsNull(Me.tablev_qaimetoplamlar._yekun_qaliqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_yekun_qaliqNull()
            Me(Me.tablev_qaimetoplamlar._yekun_qaliqColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SatisqebzgunRow
        Inherits Global.System.Data.DataRow
        
        Private tableSatisqebzgun As SatisqebzgunDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSatisqebzgun = CType(Me.Table,SatisqebzgunDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tarix1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.tarix1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarix1' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.tarix1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mebleg_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.Mebleg_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mebleg Toplam' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.Mebleg_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Endirim_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.Endirim_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Endirim Toplam' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.Endirim_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDV_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.EDV_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDV Toplam' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.EDV_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YekunMeblag_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.YekunMeblag_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YekunMeblag Toplam' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.YekunMeblag_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Iade_Mebleg_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.Iade_Mebleg_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iade Mebleg Toplam' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.Iade_Mebleg_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Iade_Endirim_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.Iade_Endirim_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iade Endirim Toplam' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.Iade_Endirim_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Iade_EDV_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.Iade_EDV_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iade EDV Toplam' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.Iade_EDV_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Iade_YekunMeblag_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.Iade_YekunMeblag_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iade YekunMeblag Toplam' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.Iade_YekunMeblag_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Mebleg_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.Net_Mebleg_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Mebleg Toplam' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.Net_Mebleg_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Kart_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.Net_Kart_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Kart Toplam' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.Net_Kart_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Nagd_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.Net_Nagd_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Nagd Toplam' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.Net_Nagd_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Bonus_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.Net_Bonus_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Bonus Toplam' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.Net_Bonus_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Endirim_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.Net_Endirim_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Endirim Toplam' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.Net_Endirim_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_EDV_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.Net_EDV_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net EDV Toplam' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.Net_EDV_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_YekunMebleg_Toplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.Net_YekunMebleg_ToplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net YekunMebleg Toplam' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.Net_YekunMebleg_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istarix1Null() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.tarix1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settarix1Null()
            Me(Me.tableSatisqebzgun.tarix1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMebleg_ToplamNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.Mebleg_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMebleg_ToplamNull()
            Me(Me.tableSatisqebzgun.Mebleg_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEndirim_ToplamNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.Endirim_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEndirim_ToplamNull()
            Me(Me.tableSatisqebzgun.Endirim_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDV_ToplamNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.EDV_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDV_ToplamNull()
            Me(Me.tableSatisqebzgun.EDV_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYekunMeblag_ToplamNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.YekunMeblag_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYekunMeblag_ToplamNull()
            Me(Me.tableSatisqebzgun.YekunMeblag_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIade_Mebleg_ToplamNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.Iade_Mebleg_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIade_Mebleg_ToplamNull()
            Me(Me.tableSatisqebzgun.Iade_Mebleg_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIade_Endirim_ToplamNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.Iade_Endirim_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIade_Endirim_ToplamNull()
            Me(Me.tableSatisqebzgun.Iade_Endirim_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIade_EDV_ToplamNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.Iade_EDV_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIade_EDV_ToplamNull()
            Me(Me.tableSatisqebzgun.Iade_EDV_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIade_YekunMeblag_ToplamNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.Iade_YekunMeblag_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIade_YekunMeblag_ToplamNull()
            Me(Me.tableSatisqebzgun.Iade_YekunMeblag_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_Mebleg_ToplamNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.Net_Mebleg_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_Mebleg_ToplamNull()
            Me(Me.tableSatisqebzgun.Net_Mebleg_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_Kart_ToplamNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.Net_Kart_ToplamColumn)
        End Function
        
    End Class
    
End Class
