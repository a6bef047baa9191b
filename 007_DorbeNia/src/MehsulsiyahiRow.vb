Partial Class setambarqaliq
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MehsulsiyahiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Rows are created by the table through a DataRowBuilder rather than by callers directly,
        ''' which ties this row to its table before any property is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds only when the builder's table is a MehsulsiyahiDataTable;
            ' otherwise construction ends with an InvalidCastException.
            Me.tableMehsulsiyahi = CType(Me.Table,MehsulsiyahiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id() As Integer
            Get
                ' Unlike the other getters, no Try block wraps this cast, so a DBNull id surfaces
                ' as a plain InvalidCastException rather than a StrongTypingException.
                Return CType(Me(Me.tableMehsulsiyahi.idColumn),Integer)
            End Get
            Set
                ' Writes go through the DataRow indexer, so the column's type and constraint
                ' checks apply to the new value.
                Me(Me.tableMehsulsiyahi.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mehsul() As String
            Get
                ' Reading a DBNull cell makes CType throw InvalidCastException; the Catch rewraps
                ' it so callers get a StrongTypingException naming the column and table, with the
                ' original kept as the inner exception.
                Try 
                    Return CType(Me(Me.tableMehsulsiyahi.mehsulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mehsul' in table 'Mehsulsiyahi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMehsulsiyahi.mehsulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idqrub() As Integer
            Get
                Try 
                    ' Example: a stored 7 returns 7, while a DBNull cell throws
                    ' StrongTypingException here; there is no fallback default value.
                    Return CType(Me(Me.tableMehsulsiyahi.idqrubColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idqrub' in table 'Mehsulsiyahi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMehsulsiyahi.idqrubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idkateqoriya() As Integer
            Get
                Try 
                    ' Same DBNull rule as idqrub: a missing category link can only be read as an
                    ' exception, never as zero.
                    Return CType(Me(Me.tableMehsulsiyahi.idkateqoriyaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idkateqoriya' in table 'Mehsulsiyahi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMehsulsiyahi.idkateqoriyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kod() As String
            Get
                Try 
                    ' The kod getter follows the same pattern, so code that reads it must first be
                    ' sure the cell is not DBNull.
                    Return CType(Me(Me.tableMehsulsiyahi.kodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kod' in table 'Mehsulsiyahi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMehsulsiyahi.kodColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
