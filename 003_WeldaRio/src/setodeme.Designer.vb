Option Strict Off
Option Explicit On

Partial Public Class setodeme
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AyarDataTable
        Inherits Global.System.Data.TypedTableBase(Of AyarRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnstokkod As Global.System.Data.DataColumn
        
        Private columnean13 As Global.System.Data.DataColumn
        
        Private columnean8 As Global.System.Data.DataColumn
        
        Private columnkgdepartament As Global.System.Data.DataColumn
        
        Private columneddepartament As Global.System.Data.DataColumn
        
        Private columnsabitedv As Global.System.Data.DataColumn
        
        Private columnplu As Global.System.Data.DataColumn
        
        Private columnalisno As Global.System.Data.DataColumn
        
        Private columnalisqaytar As Global.System.Data.DataColumn
        
        Private columnsatisno As Global.System.Data.DataColumn
        
        Private columnsatisqaytar As Global.System.Data.DataColumn
        
        Private columnmedaxilno As Global.System.Data.DataColumn
        
        Private columnmexaricno As Global.System.Data.DataColumn
        
        Private columncarikodno As Global.System.Data.DataColumn
        
        Private columnperakendetoplama As Global.System.Data.DataColumn
        
        Private columnperakendeqebzno As Global.System.Data.DataColumn
        
        Private columnceldsatis As Global.System.Data.DataColumn
        
        Private columnceldsatisqaytar As Global.System.Data.DataColumn
        
        Private columnperakendebarkod As Global.System.Data.DataColumn
        
        Private columnferqliodemeaktiv As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AyarRowChanged As AyarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AyarRowDeleting As AyarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AyarRowDeleted As AyarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddAyarRow(ByVal row As AyarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddAyarRow( _
                    ByVal stokkod As String,  _
                    ByVal ean13 As String,  _
                    ByVal ean8 As String,  _
                    ByVal kgdepartament As Decimal,  _
                    ByVal eddepartament As Decimal,  _
                    ByVal sabitedv As Decimal,  _
                    ByVal plu As Decimal,  _
                    ByVal alisno As Decimal,  _
                    ByVal alisqaytar As Decimal,  _
                    ByVal satisno As Decimal,  _
                    ByVal satisqaytar As Decimal,  _
                    ByVal medaxilno As Decimal,  _
                    ByVal mexaricno As Decimal,  _
                    ByVal carikodno As Decimal,  _
                    ByVal perakendetoplama As Boolean,  _
                    ByVal perakendeqebzno As Decimal,  _
                    ByVal celdsatis As Decimal,  _
                    ByVal celdsatisqaytar As Decimal,  _
                    ByVal perakendebarkod As String,  _
                    ByVal ferqliodemeaktiv As Boolean) As AyarRow
            Dim rowAyarRow As AyarRow = CType(Me.NewRow,AyarRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, stokkod, ean13, ean8, kgdepartament, eddepartament, sabitedv, plu, alisno, alisqaytar, satisno, satisqaytar, medaxilno, mexaricno, carikodno, perakendetoplama, perakendeqebzno, celdsatis, celdsatisqaytar, perakendebarkod, ferqliodemeaktiv}
            rowAyarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAyarRow)
            Return rowAyarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As AyarRow
            Return CType(Me.Rows.Find(New Object() {id}),AyarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AyarDataTable = CType(MyBase.Clone,AyarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AyarDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnstokkod = MyBase.Columns("stokkod")
            Me.columnean13 = MyBase.Columns("ean13")
            Me.columnean8 = MyBase.Columns("ean8")
            Me.columnkgdepartament = MyBase.Columns("kgdepartament")
            Me.columneddepartament = MyBase.Columns("eddepartament")
            Me.columnsabitedv = MyBase.Columns("sabitedv")
            Me.columnplu = MyBase.Columns("plu")
            Me.columnalisno = MyBase.Columns("alisno")
            Me.columnalisqaytar = MyBase.Columns("alisqaytar")
            Me.columnsatisno = MyBase.Columns("satisno")
            Me.columnsatisqaytar = MyBase.Columns("satisqaytar")
            Me.columnmedaxilno = MyBase.Columns("medaxilno")
            Me.columnmexaricno = MyBase.Columns("mexaricno")
            Me.columncarikodno = MyBase.Columns("carikodno")
            Me.columnperakendetoplama = MyBase.Columns("perakendetoplama")
            Me.columnperakendeqebzno = MyBase.Columns("perakendeqebzno")
            Me.columnceldsatis = MyBase.Columns("celdsatis")
            Me.columnceldsatisqaytar = MyBase.Columns("celdsatisqaytar")
            Me.columnperakendebarkod = MyBase.Columns("perakendebarkod")
            Me.columnferqliodemeaktiv = MyBase.Columns("ferqliodemeaktiv")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnstokkod = New Global.System.Data.DataColumn("stokkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstokkod)
            Me.columnean13 = New Global.System.Data.DataColumn("ean13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnean13)
            Me.columnean8 = New Global.System.Data.DataColumn("ean8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnean8)
            Me.columnkgdepartament = New Global.System.Data.DataColumn("kgdepartament", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkgdepartament)
            Me.columneddepartament = New Global.System.Data.DataColumn("eddepartament", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneddepartament)
            Me.columnsabitedv = New Global.System.Data.DataColumn("sabitedv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsabitedv)
            Me.columnplu = New Global.System.Data.DataColumn("plu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplu)
            Me.columnalisno = New Global.System.Data.DataColumn("alisno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalisno)
            Me.columnalisqaytar = New Global.System.Data.DataColumn("alisqaytar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalisqaytar)
            Me.columnsatisno = New Global.System.Data.DataColumn("satisno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsatisno)
            Me.columnsatisqaytar = New Global.System.Data.DataColumn("satisqaytar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsatisqaytar)
            Me.columnmedaxilno = New Global.System.Data.DataColumn("medaxilno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedaxilno)
            Me.columnmexaricno = New Global.System.Data.DataColumn("mexaricno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmexaricno)
            Me.columncarikodno = New Global.System.Data.DataColumn("carikodno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarikodno)
            Me.columnperakendetoplama = New Global.System.Data.DataColumn("perakendetoplama", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperakendetoplama)
            Me.columnperakendeqebzno = New Global.System.Data.DataColumn("perakendeqebzno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperakendeqebzno)
            Me.columnceldsatis = New Global.System.Data.DataColumn("celdsatis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnceldsatis)
            Me.columnceldsatisqaytar = New Global.System.Data.DataColumn("celdsatisqaytar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnceldsatisqaytar)
            Me.columnperakendebarkod = New Global.System.Data.DataColumn("perakendebarkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperakendebarkod)
            Me.columnferqliodemeaktiv = New Global.System.Data.DataColumn("ferqliodemeaktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnferqliodemeaktiv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnstokkod.MaxLength = 50
            Me.columnean13.MaxLength = 50
            Me.columnean8.MaxLength = 50
            Me.columnperakendebarkod.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAyarRow() As AyarRow
            Return CType(Me.NewRow,AyarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AyarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AyarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AyarRowChangedEvent) Is Nothing) Then
                RaiseEvent AyarRowChanged(Me, New AyarRowChangeEvent(CType(e.Row,AyarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AyarRowChangingEvent) Is Nothing) Then
                RaiseEvent AyarRowChanging(Me, New AyarRowChangeEvent(CType(e.Row,AyarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AyarRowDeletedEvent) Is Nothing) Then
                RaiseEvent AyarRowDeleted(Me, New AyarRowChangeEvent(CType(e.Row,AyarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AyarRowDeletingEvent) Is Nothing) Then
                RaiseEvent AyarRowDeleting(Me, New AyarRowChangeEvent(CType(e.Row,AyarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveAyarRow(ByVal row As AyarRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As setodeme = New setodeme()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AyarDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class hereketlerRow
        Inherits Global.System.Data.DataRow
        
        Private tablehereketler As hereketlerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablehereketler = CType(Me.Table,hereketlerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablehereketler.idColumn),Integer)
            End Get
            Set
                Me(Me.tablehereketler.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property idqaime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablehereketler.idqaimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idqaime' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.idqaimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property idherekettip() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablehereketler.idherekettipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idherekettip' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.idherekettipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property idkart() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablehereketler.idkartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idkart' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.idkartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property idteyinat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablehereketler.idteyinatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idteyinat' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.idteyinatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property medaxil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablehereketler.medaxilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medaxil' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.medaxilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property mexaric() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablehereketler.mexaricColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mexaric' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.mexaricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property gorunenmebleg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablehereketler.gorunenmeblegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gorunenmebleg' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.gorunenmeblegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property idkassa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablehereketler.idkassaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idkassa' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.idkassaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property idambar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablehereketler.idambarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idambar' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.idambarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property idcari() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablehereketler.idcariColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcari' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.idcariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property idodeme() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablehereketler.idodemeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idodeme' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.idodemeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tarix1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablehereketler.tarix1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarix1' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.tarix1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tarix2() As Date
            Get
                Try 
                    Return CType(Me(Me.tablehereketler.tarix2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarix2' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.tarix2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
