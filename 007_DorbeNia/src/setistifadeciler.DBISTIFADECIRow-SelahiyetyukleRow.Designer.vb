Partial Public Class setistifadeciler
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DBISTIFADECIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qeydtarix() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDBISTIFADECI.qeydtarixColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qeydtarix' in table 'DBISTIFADECI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDBISTIFADECI.qeydtarixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property aktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDBISTIFADECI.aktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aktiv' in table 'DBISTIFADECI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDBISTIFADECI.aktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsistifadeciNull() As Boolean
            Return Me.IsNull(Me.tableDBISTIFADECI.istifadeciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetistifadeciNull()
            Me(Me.tableDBISTIFADECI.istifadeciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsparolNull() As Boolean
            Return Me.IsNull(Me.tableDBISTIFADECI.parolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetparolNull()
            Me(Me.tableDBISTIFADECI.parolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsadsoyadNull() As Boolean
            Return Me.IsNull(Me.tableDBISTIFADECI.adsoyadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetadsoyadNull()
            Me(Me.tableDBISTIFADECI.adsoyadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqeydtarixNull() As Boolean
            Return Me.IsNull(Me.tableDBISTIFADECI.qeydtarixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqeydtarixNull()
            Me(Me.tableDBISTIFADECI.qeydtarixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsaktivNull() As Boolean
            Return Me.IsNull(Me.tableDBISTIFADECI.aktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetaktivNull()
            Me(Me.tableDBISTIFADECI.aktivColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SelahiyetyukleRow
        Inherits Global.System.Data.DataRow
        
        Private tableSelahiyetyukle As SelahiyetyukleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSelahiyetyukle = CType(Me.Table,SelahiyetyukleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableSelahiyetyukle.idColumn),Integer)
            End Get
            Set
                Me(Me.tableSelahiyetyukle.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idistifadeci() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.idistifadeciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idistifadeci' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.idistifadeciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property carilerekran() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.carilerekranColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'carilerekran' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.carilerekranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mehsulekran() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.mehsulekranColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mehsulekran' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.mehsulekranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kassaekran() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.kassaekranColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kassaekran' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.kassaekranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property psatis() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.psatisColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'psatis' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.psatisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property psimtina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.psimtinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'psimtina' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.psimtinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pendirim() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.pendirimColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pendirim' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.pendirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property puserler() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.puserlerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'puserler' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.puserlerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property piade() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.piadeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piade' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.piadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pmiqdardeyis() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.pmiqdardeyisColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pmiqdardeyis' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.pmiqdardeyisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pqiymetdeyis() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.pqiymetdeyisColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pqiymetdeyis' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.pqiymetdeyisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pazaltma() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.pazaltmaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pazaltma' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.pazaltmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pcariyesatis() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.pcariyesatisColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcariyesatis' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.pcariyesatisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pkassarapor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.pkassaraporColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pkassarapor' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.pkassaraporColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nbxreport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.nbxreportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbxreport' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.nbxreportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pqiymetgor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.pqiymetgorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pqiymetgor' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.pqiymetgorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pqiymetgorqaliq() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.pqiymetgorqaliqColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pqiymetgorqaliq' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.pqiymetgorqaliqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property deporaporgorme() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.deporaporgormeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deporaporgorme' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.deporaporgormeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property deposatissilme() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.deposatissilmeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deposatissilme' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.deposatissilmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property depoalissilme() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.depoalissilmeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depoalissilme' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.depoalissilmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property depoistifadecigorme() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.depoistifadecigormeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depoistifadecigorme' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.depoistifadecigormeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property depomiqdarduzelis() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.depomiqdarduzelisColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depomiqdarduzelis' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.depomiqdarduzelisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property deposatislargorme() As Boolean
            Get
                Return CType(Me(Me.tableSelahiyetyukle.deposatislargormeColumn),Boolean)
            End Get
            Set
                Me(Me.tableSelahiyetyukle.deposatislargormeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property depokassagorme() As Boolean
            Get
                Return CType(Me(Me.tableSelahiyetyukle.depokassagormeColumn),Boolean)
            End Get
            Set
                Me(Me.tableSelahiyetyukle.depokassagormeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property esassehfe() As Boolean
            Get
                Return CType(Me(Me.tableSelahiyetyukle.esassehfeColumn),Boolean)
            End Get
            Set
                Me(Me.tableSelahiyetyukle.esassehfeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alislar() As Boolean
            Get
                Return CType(Me(Me.tableSelahiyetyukle.alislarColumn),Boolean)
            End Get
            Set
                Me(Me.tableSelahiyetyukle.alislarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cariler() As Boolean
            Get
                Return CType(Me(Me.tableSelahiyetyukle.carilerColumn),Boolean)
            End Get
            Set
                Me(Me.tableSelahiyetyukle.carilerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kohnetarixmiqdar() As Boolean
            Get
                Return CType(Me(Me.tableSelahiyetyukle.kohnetarixmiqdarColumn),Boolean)
            End Get
            Set
                Me(Me.tableSelahiyetyukle.kohnetarixmiqdarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tarixce() As Boolean
            Get
                Return CType(Me(Me.tableSelahiyetyukle.tarixceColumn),Boolean)
            End Get
            Set
                Me(Me.tableSelahiyetyukle.tarixceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pperakendeqaliq() As Boolean
            Get
                Return CType(Me(Me.tableSelahiyetyukle.pperakendeqaliqColumn),Boolean)
            End Get
            Set
                Me(Me.tableSelahiyetyukle.pperakendeqaliqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mehsulgorme() As Boolean
            Get
                Return CType(Me(Me.tableSelahiyetyukle.mehsulgormeColumn),Boolean)
            End Get
            Set
                Me(Me.tableSelahiyetyukle.mehsulgormeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qaliqhecyergorme() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelahiyetyukle.qaliqhecyergormeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qaliqhecyergorme' in table 'Selahiyetyukle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelahiyetyukle.qaliqhecyergormeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidistifadeciNull() As Boolean
            Return Me.IsNull(Me.tableSelahiyetyukle.idistifadeciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidistifadeciNull()
            Me(Me.tableSelahiyetyukle.idistifadeciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscarilerekranNull() As Boolean
            Return Me.IsNull(Me.tableSelahiyetyukle.carilerekranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcarilerekranNull()
            Me(Me.tableSelahiyetyukle.carilerekranColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
