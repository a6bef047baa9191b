Option Strict Off
Option Explicit On

Partial Public Class setmehsul
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BarkodlarRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property barkodean13() As String
            Get
                Try 
                    Return CType(Me(Me.tableBarkodlar.barkodean13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'barkodean13' in table 'Barkodlar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBarkodlar.barkodean13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property barkodean8() As String
            Get
                Try 
                    Return CType(Me(Me.tableBarkodlar.barkodean8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'barkodean8' in table 'Barkodlar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBarkodlar.barkodean8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbarkodean13Null() As Boolean
            Return Me.IsNull(Me.tableBarkodlar.barkodean13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbarkodean13Null()
            Me(Me.tableBarkodlar.barkodean13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbarkodean8Null() As Boolean
            Return Me.IsNull(Me.tableBarkodlar.barkodean8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbarkodean8Null()
            Me(Me.tableBarkodlar.barkodean8Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class mehsulhistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tablemehsulhistory As mehsulhistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemehsulhistory = CType(Me.Table,mehsulhistoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablemehsulhistory.idColumn),Integer)
            End Get
            Set
                Me(Me.tablemehsulhistory.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idmehsul() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemehsulhistory.idmehsulColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idmehsul' in table 'mehsulhistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemehsulhistory.idmehsulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property evvelaqiymet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablemehsulhistory.evvelaqiymetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'evvelaqiymet' in table 'mehsulhistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemehsulhistory.evvelaqiymetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property evvelsqiymet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablemehsulhistory.evvelsqiymetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'evvelsqiymet' in table 'mehsulhistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemehsulhistory.evvelsqiymetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alisqiymet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablemehsulhistory.alisqiymetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alisqiymet' in table 'mehsulhistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemehsulhistory.alisqiymetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property satisqiymet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablemehsulhistory.satisqiymetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'satisqiymet' in table 'mehsulhistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemehsulhistory.satisqiymetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tarix() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemehsulhistory.tarixColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarix' in table 'mehsulhistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemehsulhistory.tarixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property notlar() As String
            Get
                Try 
                    Return CType(Me(Me.tablemehsulhistory.notlarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'notlar' in table 'mehsulhistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemehsulhistory.notlarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidmehsulNull() As Boolean
            Return Me.IsNull(Me.tablemehsulhistory.idmehsulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidmehsulNull()
            Me(Me.tablemehsulhistory.idmehsulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsevvelaqiymetNull() As Boolean
            Return Me.IsNull(Me.tablemehsulhistory.evvelaqiymetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetevvelaqiymetNull()
            Me(Me.tablemehsulhistory.evvelaqiymetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsevvelsqiymetNull() As Boolean
            Return Me.IsNull(Me.tablemehsulhistory.evvelsqiymetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetevvelsqiymetNull()
            Me(Me.tablemehsulhistory.evvelsqiymetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalisqiymetNull() As Boolean
            Return Me.IsNull(Me.tablemehsulhistory.alisqiymetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalisqiymetNull()
            Me(Me.tablemehsulhistory.alisqiymetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssatisqiymetNull() As Boolean
            Return Me.IsNull(Me.tablemehsulhistory.satisqiymetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsatisqiymetNull()
            Me(Me.tablemehsulhistory.satisqiymetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstarixNull() As Boolean
            Return Me.IsNull(Me.tablemehsulhistory.tarixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettarixNull()
            Me(Me.tablemehsulhistory.tarixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnotlarNull() As Boolean
            Return Me.IsNull(Me.tablemehsulhistory.notlarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnotlarNull()
            Me(Me.tablemehsulhistory.notlarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class usp_MehsulPivotFullRow
        Inherits Global.System.Data.DataRow
        
        Private tableusp_MehsulPivotFull As usp_MehsulPivotFullDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableusp_MehsulPivotFull = CType(Me.Table,usp_MehsulPivotFullDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mehsul_Ad() As String
            Get
                Try 
                    Return CType(Me(Me.tableusp_MehsulPivotFull.Mehsul_AdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mehsul Ad' in table 'usp_MehsulPivotFull' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusp_MehsulPivotFull.Mehsul_AdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Barkod() As String
            Get
                Try 
                    Return CType(Me(Me.tableusp_MehsulPivotFull.BarkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Barkod' in table 'usp_MehsulPivotFull' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusp_MehsulPivotFull.BarkodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Alış() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableusp_MehsulPivotFull.AlışColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alış' in table 'usp_MehsulPivotFull' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusp_MehsulPivotFull.AlışColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Alış__Qaytama() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableusp_MehsulPivotFull.Alış__QaytamaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alış  Qaytama' in table 'usp_MehsulPivotFull' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusp_MehsulPivotFull.Alış__QaytamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Satış() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableusp_MehsulPivotFull.SatışColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satış' in table 'usp_MehsulPivotFull' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusp_MehsulPivotFull.SatışColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Satis_Qaytarma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableusp_MehsulPivotFull.Satis_QaytarmaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satis Qaytarma' in table 'usp_MehsulPivotFull' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusp_MehsulPivotFull.Satis_QaytarmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Qaiməsiz_Giriş() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableusp_MehsulPivotFull.Qaiməsiz_GirişColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qaiməsiz Giriş' in table 'usp_MehsulPivotFull' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableusp_MehsulPivotFull.Qaiməsiz_GirişColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Qaiməsiz_Çıxış() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableusp_MehsulPivotFull.Qaiməsiz_ÇıxışColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qaiməsiz Çıxış' in table 'usp_MehsulPivotFull' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableusp_MehsulPivotFull.Qaiməsiz_ÇıxışColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sayim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableusp_MehsulPivotFull.SayimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sayim' in table 'usp_MehsulPivotFull' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusp_MehsulPivotFull.SayimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Qalan_Miqdar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableusp_MehsulPivotFull.Qalan_MiqdarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qalan Miqdar' in table 'usp_MehsulPivotFull' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableusp_MehsulPivotFull.Qalan_MiqdarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMehsul_AdNull() As Boolean
            Return Me.IsNull(Me.tableusp_MehsulPivotFull.Mehsul_AdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMehsul_AdNull()
            Me(Me.tableusp_MehsulPivotFull.Mehsul_AdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBarkodNull() As Boolean
            Return Me.IsNull(Me.tableusp_MehsulPivotFull.BarkodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBarkodNull()
            Me(Me.tableusp_MehsulPivotFull.BarkodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAlışNull() As Boolean
            Return Me.IsNull(Me.tableusp_MehsulPivotFull.AlışColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAlışNull()
            Me(Me.tableusp_MehsulPivotFull.AlışColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAlış__QaytamaNull() As Boolean
            Return Me.IsNull(Me.tableusp_MehsulPivotFull.Alış__QaytamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAlış__QaytamaNull()
            Me(Me.tableusp_MehsulPivotFull.Alış__QaytamaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSatışNull() As Boolean
            Return Me.IsNull(Me.tableusp_MehsulPivotFull.SatışColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSatışNull()
            Me(Me.tableusp_MehsulPivotFull.SatışColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSatis_QaytarmaNull() As Boolean
            Return Me.IsNull(Me.tableusp_MehsulPivotFull.Satis_QaytarmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSatis_QaytarmaNull()
            Me(Me.tableusp_MehsulPivotFull.Satis_QaytarmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQaiməsiz_GirişNull() As Boolean
            Return Me.IsNull(Me.tableusp_MehsulPivotFull.Qaiməsiz_GirişColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQaiməsiz_GirişNull()
            Me(Me.tableusp_MehsulPivotFull.Qaiməsiz_GirişColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQaiməsiz_ÇıxışNull() As Boolean
            Return Me.IsNull(Me.tableusp_MehsulPivotFull.Qaiməsiz_ÇıxışColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQaiməsiz_ÇıxışNull()
            Me(Me.tableusp_MehsulPivotFull.Qaiməsiz_ÇıxışColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSayimNull() As Boolean
            Return Me.IsNull(Me.tableusp_MehsulPivotFull.SayimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSayimNull()
            Me(Me.tableusp_MehsulPivotFull.SayimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQalan_MiqdarNull() As Boolean
            Return Me.IsNull(Me.tableusp_MehsulPivotFull.Qalan_MiqdarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQalan_MiqdarNull()
            Me(Me.tableusp_MehsulPivotFull.Qalan_MiqdarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
