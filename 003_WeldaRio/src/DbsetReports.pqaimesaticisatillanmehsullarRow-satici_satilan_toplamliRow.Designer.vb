Partial Public Class DbsetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pqaimesaticisatillanmehsullarRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saticiadsoyad() As String
            Get
                Try 
                    Return CType(Me(Me.tablepqaimesaticisatillanmehsullar.saticiadsoyadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saticiadsoyad' in table 'pqaimesaticisatillanmehsullar' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablepqaimesaticisatillanmehsullar.saticiadsoyadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmehsulNull() As Boolean
            Return Me.IsNull(Me.tablepqaimesaticisatillanmehsullar.mehsulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmehsulNull()
            Me(Me.tablepqaimesaticisatillanmehsullar.mehsulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbarkodNull() As Boolean
            Return Me.IsNull(Me.tablepqaimesaticisatillanmehsullar.barkodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbarkodNull()
            Me(Me.tablepqaimesaticisatillanmehsullar.barkodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnet_cixanNull() As Boolean
            Return Me.IsNull(Me.tablepqaimesaticisatillanmehsullar.net_cixanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnet_cixanNull()
            Me(Me.tablepqaimesaticisatillanmehsullar.net_cixanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnet_cixanqiymetNull() As Boolean
            Return Me.IsNull(Me.tablepqaimesaticisatillanmehsullar.net_cixanqiymetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnet_cixanqiymetNull()
            Me(Me.tablepqaimesaticisatillanmehsullar.net_cixanqiymetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istarix1Null() As Boolean
            Return Me.IsNull(Me.tablepqaimesaticisatillanmehsullar.tarix1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settarix1Null()
            Me(Me.tablepqaimesaticisatillanmehsullar.tarix1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssaatNull() As Boolean
            Return Me.IsNull(Me.tablepqaimesaticisatillanmehsullar.saatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsaatNull()
            Me(Me.tablepqaimesaticisatillanmehsullar.saatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssaticiadsoyadNull() As Boolean
            Return Me.IsNull(Me.tablepqaimesaticisatillanmehsullar.saticiadsoyadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsaticiadsoyadNull()
            Me(Me.tablepqaimesaticisatillanmehsullar.saticiadsoyadColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class psaticisatilanmehsullarRow
        Inherits Global.System.Data.DataRow
        
        Private tablepsaticisatilanmehsullar As psaticisatilanmehsullarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepsaticisatilanmehsullar = CType(Me.Table,psaticisatilanmehsullarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mehsul() As String
            Get
                Try 
                    Return CType(Me(Me.tablepsaticisatilanmehsullar.mehsulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mehsul' in table 'psaticisatilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepsaticisatilanmehsullar.mehsulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property barkod() As String
            Get
                Try 
                    Return CType(Me(Me.tablepsaticisatilanmehsullar.barkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'barkod' in table 'psaticisatilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepsaticisatilanmehsullar.barkodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idmal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepsaticisatilanmehsullar.idmalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idmal' in table 'psaticisatilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepsaticisatilanmehsullar.idmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property satici() As String
            Get
                Try 
                    Return CType(Me(Me.tablepsaticisatilanmehsullar.saticiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'satici' in table 'psaticisatilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepsaticisatilanmehsullar.saticiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idsatici() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepsaticisatilanmehsullar.idsaticiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idsatici' in table 'psaticisatilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepsaticisatilanmehsullar.idsaticiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idqaimetipi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepsaticisatilanmehsullar.idqaimetipiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idqaimetipi' in table 'psaticisatilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepsaticisatilanmehsullar.idqaimetipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miqdar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepsaticisatilanmehsullar.miqdarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'miqdar' in table 'psaticisatilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepsaticisatilanmehsullar.miqdarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qiymet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepsaticisatilanmehsullar.qiymetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qiymet' in table 'psaticisatilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepsaticisatilanmehsullar.qiymetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saat() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepsaticisatilanmehsullar.saatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saat' in table 'psaticisatilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepsaticisatilanmehsullar.saatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property hareket_tipi() As String
            Get
                Try 
                    Return CType(Me(Me.tablepsaticisatilanmehsullar.hareket_tipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hareket_tipi' in table 'psaticisatilanmehsullar' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablepsaticisatilanmehsullar.hareket_tipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property toplam_tutar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepsaticisatilanmehsullar.toplam_tutarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toplam_tutar' in table 'psaticisatilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepsaticisatilanmehsullar.toplam_tutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmehsulNull() As Boolean
            Return Me.IsNull(Me.tablepsaticisatilanmehsullar.mehsulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmehsulNull()
            Me(Me.tablepsaticisatilanmehsullar.mehsulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbarkodNull() As Boolean
            Return Me.IsNull(Me.tablepsaticisatilanmehsullar.barkodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbarkodNull()
            Me(Me.tablepsaticisatilanmehsullar.barkodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidmalNull() As Boolean
            Return Me.IsNull(Me.tablepsaticisatilanmehsullar.idmalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidmalNull()
            Me(Me.tablepsaticisatilanmehsullar.idmalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssaticiNull() As Boolean
            Return Me.IsNull(Me.tablepsaticisatilanmehsullar.saticiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsaticiNull()
            Me(Me.tablepsaticisatilanmehsullar.saticiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidsaticiNull() As Boolean
            Return Me.IsNull(Me.tablepsaticisatilanmehsullar.idsaticiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidsaticiNull()
            Me(Me.tablepsaticisatilanmehsullar.idsaticiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidqaimetipiNull() As Boolean
            Return Me.IsNull(Me.tablepsaticisatilanmehsullar.idqaimetipiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidqaimetipiNull()
            Me(Me.tablepsaticisatilanmehsullar.idqaimetipiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmiqdarNull() As Boolean
            Return Me.IsNull(Me.tablepsaticisatilanmehsullar.miqdarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmiqdarNull()
            Me(Me.tablepsaticisatilanmehsullar.miqdarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqiymetNull() As Boolean
            Return Me.IsNull(Me.tablepsaticisatilanmehsullar.qiymetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqiymetNull()
            Me(Me.tablepsaticisatilanmehsullar.qiymetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssaatNull() As Boolean
            Return Me.IsNull(Me.tablepsaticisatilanmehsullar.saatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsaatNull()
            Me(Me.tablepsaticisatilanmehsullar.saatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ishareket_tipiNull() As Boolean
            Return Me.IsNull(Me.tablepsaticisatilanmehsullar.hareket_tipiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Sethareket_tipiNull()
            Me(Me.tablepsaticisatilanmehsullar.hareket_tipiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istoplam_tutarNull() As Boolean
            Return Me.IsNull(Me.tablepsaticisatilanmehsullar.toplam_tutarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settoplam_tutarNull()
            Me(Me.tablepsaticisatilanmehsullar.toplam_tutarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class satici_satilan_toplamliRow
        Inherits Global.System.Data.DataRow
        
        Private tablesatici_satilan_toplamli As satici_satilan_toplamliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesatici_satilan_toplamli = CType(Me.Table,satici_satilan_toplamliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablesatici_satilan_toplamli.idColumn),Integer)
            End Get
            Set
                Me(Me.tablesatici_satilan_toplamli.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mehsul() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatici_satilan_toplamli.mehsulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mehsul' in table 'satici_satilan_toplamli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatici_satilan_toplamli.mehsulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idsatici() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesatici_satilan_toplamli.idsaticiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idsatici' in table 'satici_satilan_toplamli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatici_satilan_toplamli.idsaticiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property satici() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatici_satilan_toplamli.saticiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'satici' in table 'satici_satilan_toplamli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatici_satilan_toplamli.saticiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property toplam_miqdar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesatici_satilan_toplamli.toplam_miqdarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toplam_miqdar' in table 'satici_satilan_toplamli' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablesatici_satilan_toplamli.toplam_miqdarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property toplam_qiymet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesatici_satilan_toplamli.toplam_qiymetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toplam_qiymet' in table 'satici_satilan_toplamli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatici_satilan_toplamli.toplam_qiymetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmehsulNull() As Boolean
            Return Me.IsNull(Me.tablesatici_satilan_toplamli.mehsulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmehsulNull()
            Me(Me.tablesatici_satilan_toplamli.mehsulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidsaticiNull() As Boolean
            Return Me.IsNull(Me.tablesatici_satilan_toplamli.idsaticiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidsaticiNull()
            Me(Me.tablesatici_satilan_toplamli.idsaticiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssaticiNull() As Boolean
            Return Me.IsNull(Me.tablesatici_satilan_toplamli.saticiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsaticiNull()
            Me(Me.tablesatici_satilan_toplamli.saticiColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
