Partial Public Class set_zet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SatisqebzgunRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property toplamendirim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.toplamendirimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toplamendirim' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.toplamendirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property toplamfaiz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.toplamfaizColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toplamfaiz' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.toplamfaizColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property toplamedv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.toplamedvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toplamedv' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.toplamedvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property toplamyekun() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.toplamyekunColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toplamyekun' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.toplamyekunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property toplamnagd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.toplamnagdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toplamnagd' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.toplamnagdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property toplamkredit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.toplamkreditColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toplamkredit' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.toplamkreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property toplambonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzgun.toplambonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toplambonus' in table 'Satisqebzgun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzgun.toplambonusColumn) = value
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
        Public Function IsqaimetipiNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.qaimetipiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqaimetipiNull()
            Me(Me.tableSatisqebzgun.qaimetipiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidqaimetipNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.idqaimetipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidqaimetipNull()
            Me(Me.tableSatisqebzgun.idqaimetipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstoplamNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.toplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettoplamNull()
            Me(Me.tableSatisqebzgun.toplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstoplamendirimNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.toplamendirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettoplamendirimNull()
            Me(Me.tableSatisqebzgun.toplamendirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstoplamfaizNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.toplamfaizColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettoplamfaizNull()
            Me(Me.tableSatisqebzgun.toplamfaizColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstoplamedvNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.toplamedvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettoplamedvNull()
            Me(Me.tableSatisqebzgun.toplamedvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstoplamyekunNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.toplamyekunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettoplamyekunNull()
            Me(Me.tableSatisqebzgun.toplamyekunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstoplamnagdNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.toplamnagdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettoplamnagdNull()
            Me(Me.tableSatisqebzgun.toplamnagdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstoplamkreditNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.toplamkreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettoplamkreditNull()
            Me(Me.tableSatisqebzgun.toplamkreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstoplambonusNull() As Boolean
            Return Me.IsNull(Me.tableSatisqebzgun.toplambonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettoplambonusNull()
            Me(Me.tableSatisqebzgun.toplambonusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SatisqebzraporRow
        Inherits Global.System.Data.DataRow
        
        Private tableSatisqebzrapor As SatisqebzraporDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSatisqebzrapor = CType(Me.Table,SatisqebzraporDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableSatisqebzrapor.idColumn),Integer)
            End Get
            Set
                Me(Me.tableSatisqebzrapor.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tarix1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.tarix1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarix1' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.tarix1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.saatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saat' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.saatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qaimetipi() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.qaimetipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qaimetipi' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.qaimetipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nomre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.nomreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomre' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.nomreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mebleg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.meblegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mebleg' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.meblegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property endirim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.endirimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'endirim' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.endirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property endirimfaiz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.endirimfaizColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'endirimfaiz' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.endirimfaizColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property edvtoplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.edvtoplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'edvtoplam' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.edvtoplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property yekunmebleg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.yekunmeblegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'yekunmebleg' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.yekunmeblegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property odendi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.odendiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odendi' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.odendiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qaytarildi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.qaytarildiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qaytarildi' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.qaytarildiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kassaad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.kassaadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kassaad' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.kassaadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property istifadeci() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.istifadeciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'istifadeci' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.istifadeciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cariad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.cariadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cariad' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.cariadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property adsoyad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.adsoyadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adsoyad' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.adsoyadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.firmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.firmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.tel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tel1' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.tel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.tel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tel2' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.tel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qeydler() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.qeydlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qeydler' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.qeydlerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property barkod() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatisqebzrapor.barkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'barkod' in table 'Satisqebzrapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatisqebzrapor.barkodColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
