Option Strict Off
Option Explicit On

Partial Public Class setsatisqaime
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SaleResponseDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentId() As String
            Get
                Try 
                    Return CType(Me(Me.tableSaleResponseData.DocumentIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentId' in table 'SaleResponseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaleResponseData.DocumentIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableSaleResponseData.DocumentNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNumber' in table 'SaleResponseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaleResponseData.DocumentNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShiftDocumentNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableSaleResponseData.ShiftDocumentNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShiftDocumentNumber' in table 'SaleResponseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaleResponseData.ShiftDocumentNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortDocumentId() As String
            Get
                Try 
                    Return CType(Me(Me.tableSaleResponseData.ShortDocumentIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShortDocumentId' in table 'SaleResponseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaleResponseData.ShortDocumentIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentIdNull() As Boolean
            Return Me.IsNull(Me.tableSaleResponseData.DocumentIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentIdNull()
            Me(Me.tableSaleResponseData.DocumentIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentNumberNull() As Boolean
            Return Me.IsNull(Me.tableSaleResponseData.DocumentNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentNumberNull()
            Me(Me.tableSaleResponseData.DocumentNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShiftDocumentNumberNull() As Boolean
            Return Me.IsNull(Me.tableSaleResponseData.ShiftDocumentNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShiftDocumentNumberNull()
            Me(Me.tableSaleResponseData.ShiftDocumentNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShortDocumentIdNull() As Boolean
            Return Me.IsNull(Me.tableSaleResponseData.ShortDocumentIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShortDocumentIdNull()
            Me(Me.tableSaleResponseData.ShortDocumentIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class QaimelerqaytarmaRow
        Inherits Global.System.Data.DataRow
        
        Private tableQaimelerqaytarma As QaimelerqaytarmaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQaimelerqaytarma = CType(Me.Table,QaimelerqaytarmaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableQaimelerqaytarma.idColumn),Integer)
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idqaimetip() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.idqaimetipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idqaimetip' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.idqaimetipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idcari() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.idcariColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcari' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.idcariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idistifadeci() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.idistifadeciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idistifadeci' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.idistifadeciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idkassa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.idkassaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idkassa' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.idkassaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idkart() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.idkartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idkart' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.idkartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kartfaiz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.kartfaizColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kartfaiz' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.kartfaizColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idodenistip() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.idodenistipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idodenistip' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.idodenistipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idambar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.idambarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idambar' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.idambarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tarix1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.tarix1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarix1' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.tarix1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tarix2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.tarix2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarix2' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.tarix2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.saatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saat' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.saatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nomre() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.nomreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomre' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.nomreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mebleg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.meblegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mebleg' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.meblegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property endirim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.endirimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'endirim' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.endirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property endirimfaiz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.endirimfaizColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'endirimfaiz' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.endirimfaizColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property edvtoplam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.edvtoplamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'edvtoplam' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.edvtoplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property yekunmebleg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.yekunmeblegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'yekunmebleg' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.yekunmeblegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property odendi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.odendiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odendi' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.odendiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qaytarildi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.qaytarildiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qaytarildi' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.qaytarildiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property girenbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.girenbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'girenbonus' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.girenbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qaimeno() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.qaimenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qaimeno' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.qaimenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iademebleg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.iademeblegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iademebleg' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.iademeblegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qaimegorunenmenbleg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.qaimegorunenmenblegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qaimegorunenmenbleg' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.qaimegorunenmenblegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idkassaqebzucun() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.idkassaqebzucunColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idkassaqebzucun' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.idkassaqebzucunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property girenmebleg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.girenmeblegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'girenmebleg' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.girenmeblegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cixanmebleg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.cixanmeblegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cixanmebleg' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.cixanmeblegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property documentid() As String
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.documentidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'documentid' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.documentidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property documentnumber() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQaimelerqaytarma.documentnumberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'documentnumber' in table 'Qaimelerqaytarma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQaimelerqaytarma.documentnumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
