Option Strict Off
Option Explicit On

Partial Public Class setambarqaliq
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Signature for handlers of ambarlarRow changes. The sender arrives as Object. The row and its
    ''' DataRowAction come packed in one ambarlarRowChangeEvent, so a subscriber reads both from e
    ''' rather than from separate parameters.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ambarlarRowChangeEventHandler(ByVal sender As Object, ByVal e As ambarlarRowChangeEvent)
    
    ''' <summary>
    ''' Same shape as the handler above, but bound to MehsulsiyahiRowChangeEvent. A method written
    ''' for one row type cannot be attached where the other is expected without a compile-time type
    ''' mismatch.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub MehsulsiyahiRowChangeEventHandler(ByVal sender As Object, ByVal e As MehsulsiyahiRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature paired with usp_MehsulQaliq_ListeleRowChangeEvent. It carries the typed
    ''' row declared below together with the action that changed it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub usp_MehsulQaliq_ListeleRowChangeEventHandler(ByVal sender As Object, ByVal e As usp_MehsulQaliq_ListeleRowChangeEvent)
    
    Partial Public Class usp_MehsulQaliq_ListeleRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Decimal view of the BrutMenfeet column. Reads go through the table's column object
        ''' rather than a name string. A null cell makes the getter throw, so callers that may meet
        ''' one should test IsBrutMenfeetNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrutMenfeet() As Decimal
            Get
                ' The Try exists only to turn the cast failure caused by a DBNull cell into a
                ' typed-data-set exception.
                Try 
                    ' The row indexer returns the cell as Object and CType unboxes it to Decimal.
                    ' A stored 125.50 comes back as 125.50D, while DBNull.Value cannot be
                    ' converted and raises InvalidCastException.
                    Return CType(Me(Me.tableusp_MehsulQaliq_Listele.BrutMenfeetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the cast failure as StrongTypingException and keeps the original as
                    ' the inner exception. Callers can then catch one exception type for a null
                    ' cell in this column.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrutMenfeet' in table 'usp_MehsulQaliq_Listele' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the DataRow indexer checks the value against the column's data
                ' type and raises the table's column-change events. Writing 0 stores zero, not
                ' null, so IsBrutMenfeetNull stays False afterwards.
                Me(Me.tableusp_MehsulQaliq_Listele.BrutMenfeetColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for QalanAlisMaliyeti, built like BrutMenfeet. Assigning Nothing to
        ''' this property stores 0D, because VB converts Nothing to the Decimal default before the
        ''' setter runs. SetQalanAlisMaliyetiNull is what puts DBNull into the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QalanAlisMaliyeti() As Decimal
            Get
                Try 
                    ' Same unboxing path as above. A stored value converts directly, while
                    ' DBNull.Value throws InvalidCastException, which the Catch below rewraps.
                    Return CType(Me(Me.tableusp_MehsulQaliq_Listele.QalanAlisMaliyetiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two string literals joined with &. The exception
                    ' still carries the original cast failure as its inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QalanAlisMaliyeti' in table 'usp_MehsulQaliq_Listele' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Stores the value in the row's current version. If the row is attached to a table
                ' and was Unchanged, its RowState becomes Modified, so a later AcceptChanges or
                ' RejectChanges acts on this edit.
                Me(Me.tableusp_MehsulQaliq_Listele.QalanAlisMaliyetiColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for icsay. Reading a null cell throws StrongTypingException, so rows
        ''' that may lack a value should be checked with IsicsayNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property icsay() As Decimal
            Get
                Try 
                    ' For a cell holding 12 this returns 12D. For DBNull the conversion fails and
                    ' control passes to the Catch.
                    Return CType(Me(Me.tableusp_MehsulQaliq_Listele.icsayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The wrapped message names both the column and the table. It is the main clue
                    ' when a binding or loop fails on one row.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'icsay' in table 'usp_MehsulQaliq_Listele' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the setter raises the table's column-changing and column-changed
                ' events before the value is committed.
                Me(Me.tableusp_MehsulQaliq_Listele.icsayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for sqiymet2. Unlike the other getters in this class it has no Try
        ''' block, so a DBNull cell surfaces as the raw InvalidCastException rather than
        ''' StrongTypingException. A Catch for StrongTypingException around reads of this column
        ''' will not intercept it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sqiymet2() As Decimal
            Get
                ' CType on DBNull.Value fails here, so the cell must be populated before this
                ' getter runs.
                Return CType(Me(Me.tableusp_MehsulQaliq_Listele.sqiymet2Column),Decimal)
            End Get
            Set
                ' Stores the Decimal as given. This accessor does no rounding or range check, so
                ' any constraint comes from the DataColumn itself.
                Me(Me.tableusp_MehsulQaliq_Listele.sqiymet2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null test for the mehsul cell. DataRow.IsNull reads the row's default version and
        ''' returns True only for DBNull, so a stored zero or any other value counts as present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmehsulNull() As Boolean
            ' Passing the column object avoids a name lookup on each call. Code that uses the
            ' column property fails to compile if the property is removed.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.mehsulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmehsulNull()
            ' Convert.DBNull is DBNull.Value. Writing it goes through the same indexer as a normal
            ' assignment, so it raises the same change events and makes the same row-state update.
            Me(Me.tableusp_MehsulQaliq_Listele.mehsulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqaliqNull() As Boolean
            ' Null test for qaliq, working like IsmehsulNull: only a DBNull cell returns True.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.qaliqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqaliqNull()
            ' After this call IsqaliqNull returns True until a value is written to that column
            ' again.
            Me(Me.tableusp_MehsulQaliq_Listele.qaliqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IskodNull() As Boolean
            ' Returns True only while the kod cell holds DBNull. Writing any value makes it return
            ' False again.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.kodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetkodNull()
            ' Clears kod by writing DBNull.Value, which also marks an attached, unchanged row as
            ' Modified.
            Me(Me.tableusp_MehsulQaliq_Listele.kodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbarkodNull() As Boolean
            ' Null test for barkod on the row's default version. A cell cleared by SetbarkodNull
            ' reports True at once, before AcceptChanges is called.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.barkodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbarkodNull()
            ' Marks barkod empty. The row's original version keeps the old value until
            ' AcceptChanges, so RejectChanges can restore it.
            Me(Me.tableusp_MehsulQaliq_Listele.barkodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsaqiymetNull() As Boolean
            ' Null test for aqiymet. It returns True for DBNull only, so a stored 0 gives False.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.aqiymetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetaqiymetNull()
            ' Writes DBNull.Value into aqiymet. The column-change events carry DBNull as the
            ' proposed value, so handlers that cast it must test for DBNull first.
            Me(Me.tableusp_MehsulQaliq_Listele.aqiymetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssqiymetNull() As Boolean
            ' Null test for sqiymet. It is a different column from sqiymet2, which the property
            ' above reads. Each name maps to its own column object on the table.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.sqiymetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsqiymetNull()
            ' Clears sqiymet only; sqiymet2 is a separate column and keeps its value.
            Me(Me.tableusp_MehsulQaliq_Listele.sqiymetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsedvNull() As Boolean
            ' Null test for edv. Like the other helpers, it checks only for DBNull and never looks
            ' at the stored value.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.edvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetedvNull()
            ' Clears edv through the same indexer path as every other Set...Null helper in this
            ' class.
            Me(Me.tableusp_MehsulQaliq_Listele.edvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmarkaNull() As Boolean
            ' Null test for marka on the row's default version.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.markaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmarkaNull()
            ' Writes DBNull.Value to marka. Calling it on a cell that is already null leaves the
            ' cell null.
            Me(Me.tableusp_MehsulQaliq_Listele.markaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmodelNull() As Boolean
            ' Null test for model: True only for DBNull.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.modelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmodelNull()
            ' Clears model. As with the other clear helpers, the original version keeps the
            ' previous value until AcceptChanges.
            Me(Me.tableusp_MehsulQaliq_Listele.modelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsolcuNull() As Boolean
            ' Null test for olcu. A stored value of any kind returns False.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.olcuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetolcuNull()
            ' Clears olcu by storing DBNull.Value through the row indexer.
            Me(Me.tableusp_MehsulQaliq_Listele.olcuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IskateqoriyadNull() As Boolean
            ' Null test for kateqoriyad. A cell holding DBNull returns True; any stored value
            ' returns False.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.kateqoriyadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetkateqoriyadNull()
            ' Clears kateqoriyad and raises the same change events as an ordinary assignment.
            Me(Me.tableusp_MehsulQaliq_Listele.kateqoriyadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqrubadNull() As Boolean
            ' Null test for qrubad, following the same rule as the other Is...Null helpers.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.qrubadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqrubadNull()
            ' Marks qrubad empty through the row indexer.
            Me(Me.tableusp_MehsulQaliq_Listele.qrubadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscariadNull() As Boolean
            ' Null test for cariad.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.cariadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcariadNull()
            ' Clears cariad. A later IscariadNull returns True until the cell is written again.
            Me(Me.tableusp_MehsulQaliq_Listele.cariadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsaktivNull() As Boolean
            ' Null test for aktiv. True means DBNull is stored, which is distinct from any stored
            ' value, including False or 0.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.aktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetaktivNull()
            ' Clears aktiv. After this, readers must treat the cell as having no value at all
            ' rather than a false one.
            Me(Me.tableusp_MehsulQaliq_Listele.aktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsgirisNull() As Boolean
            ' Null test for giris.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.girisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetgirisNull()
            ' Clears giris by writing DBNull.Value.
            Me(Me.tableusp_MehsulQaliq_Listele.girisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscixisNull() As Boolean
            ' Null test for cixis. It is independent of IsgirisNull, so either cell can be empty
            ' while the other holds a value.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.cixisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcixisNull()
            ' Clears cixis.
            Me(Me.tableusp_MehsulQaliq_Listele.cixisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAlis_olunubNull() As Boolean
            ' Null test for Alis_olunub: True only when the cell holds DBNull.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.Alis_olunubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAlis_olunubNull()
            ' Clears Alis_olunub; RejectChanges on the row can still bring back the original
            ' value.
            Me(Me.tableusp_MehsulQaliq_Listele.Alis_olunubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAlinan_qaytarilibNull() As Boolean
            ' Null test for Alinan_qaytarilib.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.Alinan_qaytarilibColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAlinan_qaytarilibNull()
            ' Clears Alinan_qaytarilib through the row indexer.
            Me(Me.tableusp_MehsulQaliq_Listele.Alinan_qaytarilibColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSatis_olunubNull() As Boolean
            ' Null test for Satis_olunub. It reads the default version, so an uncommitted clear
            ' already reports True.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.Satis_olunubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSatis_olunubNull()
            ' Clears Satis_olunub.
            Me(Me.tableusp_MehsulQaliq_Listele.Satis_olunubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSatis_qaytarilibNull() As Boolean
            ' Null test for Satis_qaytarilib.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.Satis_qaytarilibColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSatis_qaytarilibNull()
            ' Clears Satis_qaytarilib and marks an attached, unchanged row as Modified.
            Me(Me.tableusp_MehsulQaliq_Listele.Satis_qaytarilibColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQaimesiz_girisNull() As Boolean
            ' Null test for Qaimesiz_giris.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.Qaimesiz_girisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQaimesiz_girisNull()
            ' Clears Qaimesiz_giris.
            Me(Me.tableusp_MehsulQaliq_Listele.Qaimesiz_girisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQaimesiz_cixisNull() As Boolean
            ' Null test for Qaimesiz_cixis. Like Qaimesiz_giris, it is tracked per column, so one
            ' can be null while the other holds a value.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.Qaimesiz_cixisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQaimesiz_cixisNull()
            ' Clears Qaimesiz_cixis.
            Me(Me.tableusp_MehsulQaliq_Listele.Qaimesiz_cixisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAlisMaliyetiNull() As Boolean
            ' Null test for AlisMaliyeti. It returns False for a stored 0, so a zero and a missing
            ' cell stay distinguishable.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.AlisMaliyetiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAlisMaliyetiNull()
            ' Clears AlisMaliyeti by writing DBNull.Value.
            Me(Me.tableusp_MehsulQaliq_Listele.AlisMaliyetiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSatisGeliriNull() As Boolean
            ' Null test for SatisGeliri.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.SatisGeliriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSatisGeliriNull()
            ' Clears SatisGeliri; the column-change events fire with DBNull as the proposed value.
            Me(Me.tableusp_MehsulQaliq_Listele.SatisGeliriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSonAlisQiymetiNull() As Boolean
            ' Null test for SonAlisQiymeti.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.SonAlisQiymetiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSonAlisQiymetiNull()
            ' Clears SonAlisQiymeti.
            Me(Me.tableusp_MehsulQaliq_Listele.SonAlisQiymetiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSonSatisQiymetiNull() As Boolean
            ' Null test for SonSatisQiymeti.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.SonSatisQiymetiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSonSatisQiymetiNull()
            ' Clears SonSatisQiymeti through the same indexer path as the other helpers.
            Me(Me.tableusp_MehsulQaliq_Listele.SonSatisQiymetiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrutMenfeetNull() As Boolean
            ' Guard for the BrutMenfeet property. When this returns True, the getter would throw
            ' StrongTypingException.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.BrutMenfeetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrutMenfeetNull()
            ' After this call IsBrutMenfeetNull returns True, and reading BrutMenfeet throws until
            ' a Decimal is assigned again.
            Me(Me.tableusp_MehsulQaliq_Listele.BrutMenfeetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQalanAlisMaliyetiNull() As Boolean
            ' Guard for the QalanAlisMaliyeti getter. True here means reading the property would
            ' throw.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.QalanAlisMaliyetiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQalanAlisMaliyetiNull()
            ' Puts DBNull into QalanAlisMaliyeti. Assigning Nothing to the Decimal property would
            ' store 0D instead, so this helper is how the cell becomes null.
            Me(Me.tableusp_MehsulQaliq_Listele.QalanAlisMaliyetiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsicsayNull() As Boolean
            ' Guard for the icsay getter, checked against the same column object the property
            ' reads.
            Return Me.IsNull(Me.tableusp_MehsulQaliq_Listele.icsayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SeticsayNull()
            ' Clears icsay. A later read of the icsay property throws StrongTypingException until
            ' a value is assigned.
            Me(Me.tableusp_MehsulQaliq_Listele.icsayColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class ambarlarRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row the change applies to. The constructor sets it once, and it is exposed read-only.
        ''' </summary>
        Private eventRow As ambarlarRow
        
        ''' <summary>
        ''' The DataRowAction reported for the change, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As ambarlarRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs' constructor carries no data, so all of this object's state lives in the
            ' two fields.
            MyBase.New
            ' The row is kept by reference, so handlers see any later edits made to the same row
            ' object.
            Me.eventRow = row
            ' Stored without a check. Passing Nothing gives DataRowAction.Nothing, the enum's zero
            ' member.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As ambarlarRow
            Get
                ' Returns the same reference the constructor received, which is Nothing if Nothing
                ' was passed.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Read-only, so one handler cannot change the action that later handlers of the
                ' same event see.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class MehsulsiyahiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row the change applies to, fixed at construction.
        ''' </summary>
        Private eventRow As MehsulsiyahiRow
        
        ''' <summary>
        ''' Action reported alongside the row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As MehsulsiyahiRow, ByVal action As Global.System.Data.DataRowAction)
            ' The base EventArgs keeps no data of its own.
            MyBase.New
            ' Keeps a reference to the row, not a snapshot of its values.
            Me.eventRow = row
            ' The action is stored as given; no check ties it to the row's actual RowState.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As MehsulsiyahiRow
            Get
                ' Returns the row reference given to the constructor.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action unchanged; there is no setter.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class usp_MehsulQaliq_ListeleRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed row the change applies to, fixed at construction.
        ''' </summary>
        Private eventRow As usp_MehsulQaliq_ListeleRow
        
        ''' <summary>
        ''' Action reported for the row, stored alongside it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As usp_MehsulQaliq_ListeleRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs holds no data, so everything a handler needs comes from the two fields.
            MyBase.New
            ' The row is held by reference, so its Decimal accessors read the row's live cells
            ' when a handler calls them.
            Me.eventRow = row
            ' Stored unchecked, like the action in the other two event classes.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As usp_MehsulQaliq_ListeleRow
            Get
                ' Returns the typed row, so handlers reach the Decimal accessors and null helpers
                ' without a cast.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action recorded at construction; it does not change afterwards.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
