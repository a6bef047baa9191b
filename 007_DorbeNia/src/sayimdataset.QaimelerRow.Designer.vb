Partial Public Class sayimdataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QaimelerRow
        Inherits Global.System.Data.DataRow
        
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
        Public Property qeydler() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.qeydlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qeydler' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.qeydlerColumn) = value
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
        Public Property bonusbarkod() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.bonusbarkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bonusbarkod' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.bonusbarkodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bonusfaiz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.bonusfaizColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bonusfaiz' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.bonusfaizColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fiscalID() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.fiscalIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fiscalID' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.fiscalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fiscalNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.fiscalNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fiscalNum' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.fiscalNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rrn() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.rrnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rrn' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.rrnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property auth() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.authColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'auth' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.authColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property card_num() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.card_numColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'card_num' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.card_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property checkNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.checkNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'checkNum' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.checkNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Workperiodid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.WorkperiodidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Workperiodid' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.WorkperiodidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kredit() As Decimal
            Get
                Return CType(Me(Me.tableQaimeler.kreditColumn),Decimal)
            End Get
            Set
                Me(Me.tableQaimeler.kreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property satistipid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.satistipidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'satistipid' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.satistipidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alisartiqtoplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.alisartiqtoplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alisartiqtoplam' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.alisartiqtoplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property aliseksiktolam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimeler.aliseksiktolamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aliseksiktolam' in table 'Qaimeler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimeler.aliseksiktolamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QaimetiplerRow() As QaimetiplerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Qaimeler_Qaimetipler")),QaimetiplerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Qaimeler_Qaimetipler"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sayilmiyanlarRow() As sayilmiyanlarRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Qaimeler_cariler")),sayilmiyanlarRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Qaimeler_cariler"))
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
        Public Function IsidqaimeNull() As Boolean
            Return Me.IsNull(Me.tableQaimeler.idqaimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidqaimeNull()
            Me(Me.tableQaimeler.idqaimeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
