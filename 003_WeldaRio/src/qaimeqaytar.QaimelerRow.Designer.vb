Partial Public Class qaimeqaytar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QaimelerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idkart() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.idkartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idkart' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.idkartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idodenistip() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.idodenistipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idodenistip' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.idodenistipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idambar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.idambarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idambar' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.idambarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tarix1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.tarix1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarix1' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.tarix1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tarix2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.tarix2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarix2' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.tarix2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.saatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saat' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.saatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nomre() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.nomreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomre' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.nomreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mebleg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.meblegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mebleg' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.meblegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property endirim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.endirimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'endirim' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.endirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property endirimfaiz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.endirimfaizColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'endirimfaiz' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.endirimfaizColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property edvtoplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.edvtoplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'edvtoplam' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.edvtoplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property yekunmebleg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.yekunmeblegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'yekunmebleg' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.yekunmeblegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property odendi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.odendiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odendi' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.odendiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qaytarildi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.qaytarildiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qaytarildi' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.qaytarildiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qaimeno() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.qaimenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qaimeno' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.qaimenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qaimegorunenmenbleg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.qaimegorunenmenblegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qaimegorunenmenbleg' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.qaimegorunenmenblegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property documentid() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.documentidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'documentid' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.documentidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property documentnumber() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.documentnumberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'documentnumber' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.documentnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property shiftdocumentnumber() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.shiftdocumentnumberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shiftdocumentnumber' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.shiftdocumentnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property shortdocumentid() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.shortdocumentidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shortdocumentid' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.shortdocumentidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nagdodeme() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.nagdodemeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nagdodeme' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.nagdodemeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kreditodeme() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.kreditodemeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kreditodeme' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.kreditodemeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bonusodeme() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.bonusodemeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bonusodeme' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.bonusodemeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kassaad() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.kassaadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kassaad' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.kassaadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property barkod() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.barkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'barkod' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.barkodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idqaime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.idqaimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idqaime' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.idqaimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idbonustip() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.idbonustipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idbonustip' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.idbonustipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidqaimetipNull() As Boolean
            Return Me.IsNull(Me.tableQaimeler.idqaimetipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidqaimetipNull()
            Me(Me.tableQaimeler.idqaimetipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidcariNull() As Boolean
            Return Me.IsNull(Me.tableQaimeler.idcariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidcariNull()
            Me(Me.tableQaimeler.idcariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidistifadeciNull() As Boolean
            Return Me.IsNull(Me.tableQaimeler.idistifadeciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidistifadeciNull()
            Me(Me.tableQaimeler.idistifadeciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidkassaNull() As Boolean
            Return Me.IsNull(Me.tableQaimeler.idkassaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidkassaNull()
            Me(Me.tableQaimeler.idkassaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidkartNull() As Boolean
            Return Me.IsNull(Me.tableQaimeler.idkartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidkartNull()
            Me(Me.tableQaimeler.idkartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidodenistipNull() As Boolean
            Return Me.IsNull(Me.tableQaimeler.idodenistipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidodenistipNull()
            Me(Me.tableQaimeler.idodenistipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidambarNull() As Boolean
            Return Me.IsNull(Me.tableQaimeler.idambarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidambarNull()
            Me(Me.tableQaimeler.idambarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istarix1Null() As Boolean
            Return Me.IsNull(Me.tableQaimeler.tarix1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settarix1Null()
            Me(Me.tableQaimeler.tarix1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istarix2Null() As Boolean
            Return Me.IsNull(Me.tableQaimeler.tarix2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settarix2Null()
            Me(Me.tableQaimeler.tarix2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssaatNull() As Boolean
            Return Me.IsNull(Me.tableQaimeler.saatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsaatNull()
            Me(Me.tableQaimeler.saatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnomreNull() As Boolean
            Return Me.IsNull(Me.tableQaimeler.nomreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnomreNull()
            Me(Me.tableQaimeler.nomreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmeblegNull() As Boolean
            Return Me.IsNull(Me.tableQaimeler.meblegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmeblegNull()
            Me(Me.tableQaimeler.meblegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsendirimNull() As Boolean
            Return Me.IsNull(Me.tableQaimeler.endirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetendirimNull()
            Me(Me.tableQaimeler.endirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsendirimfaizNull() As Boolean
            Return Me.IsNull(Me.tableQaimeler.endirimfaizColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetendirimfaizNull()
            Me(Me.tableQaimeler.endirimfaizColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
