Partial Public Class set_zet
    Inherits Global.System.Data.DataSet

    Partial Public Class QaytarilanmehsulsaticiDataTable
        Inherits Global.System.Data.TypedTableBase(Of QaytarilanmehsulsaticiRow)

        ''' <summary>
        ''' These properties hand out the cached DataColumn objects so callers can index rows, build
        ''' expressions or bind controls without spelling column names as strings. They return
        ''' whatever InitVars or InitClass last stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property nomreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property idqaimetipiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidqaimetipi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property idsaticiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidsatici
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property saticiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsatici
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property saticiadsoyadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaticiadsoyad
            End Get
        End Property

        ''' <summary>
        ''' Browsable(False) keeps Count out of designer property grids. The value is the live
        ''' Rows.Count, and it includes rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the untyped row at that position to the typed row class. An index outside 0 to
        ''' Count-1 makes the Rows indexer throw before the cast runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As QaytarilanmehsulsaticiRow
            Get
                Return CType(Me.Rows(index), QaytarilanmehsulsaticiRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, after the base class
        ''' has raised the matching untyped DataTable event. Each one carries the same row, typed,
        ''' and the same DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event QaytarilanmehsulsaticiRowChanging As QaytarilanmehsulsaticiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event QaytarilanmehsulsaticiRowChanged As QaytarilanmehsulsaticiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event QaytarilanmehsulsaticiRowDeleting As QaytarilanmehsulsaticiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event QaytarilanmehsulsaticiRowDeleted As QaytarilanmehsulsaticiRowChangeEventHandler

        ''' <summary>
        ''' Adds an existing row object. The row should come from NewQaytarilanmehsulsaticiRow on
        ''' this table, because DataRowCollection.Add refuses a row that already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub AddQaytarilanmehsulsaticiRow(ByVal row As QaytarilanmehsulsaticiRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and attaches a row in one call. The arguments follow the column order set
        ''' in InitClass, minus id, so reordering columns there means reordering this parameter list
        ''' and the array below together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function AddQaytarilanmehsulsaticiRow( _
                    ByVal mehsul As String,
                    ByVal barkod As String,
                    ByVal malherekettip As String,
                    ByVal tarix1 As Date,
                    ByVal saat As Date,
                    ByVal cixan As Decimal,
                    ByVal cixanqiymet As Decimal,
                    ByVal endrimsonracixanqiymet As Decimal,
                    ByVal endirimfaiz As Decimal,
                    ByVal endirimmebleg As Decimal,
                    ByVal edv As Decimal,
                    ByVal edvmebleg As Decimal,
                    ByVal qeydler As String,
                    ByVal nomre As String,
                    ByVal idqaimetipi As Integer,
                    ByVal idsatici As Integer,
                    ByVal satici As String,
                    ByVal saticiadsoyad As String) As QaytarilanmehsulsaticiRow
            ' NewRow goes through NewRowFromBuilder, so the returned DataRow really is a
            ' QaytarilanmehsulsaticiRow and this cast cannot fail.
            Dim rowQaytarilanmehsulsaticiRow As QaytarilanmehsulsaticiRow = CType(Me.NewRow, QaytarilanmehsulsaticiRow)
            ' ItemArray is positional: 19 slots for 19 columns. The leading Nothing stands in the
            ' id position, and a Nothing entry leaves that column to its auto-increment value
            ' rather than overwriting it.
            Dim columnValuesArray() As Object = New Object() {Nothing, mehsul, barkod, malherekettip, tarix1,
                saat, cixan, cixanqiymet, endrimsonracixanqiymet, endirimfaiz, endirimmebleg, edv, edvmebleg,
                qeydler, nomre, idqaimetipi, idsatici, satici, saticiadsoyad}
            ' Every column is assigned at once here, so a string over its MaxLength or a wrong
            ' type fails here, before the row is added.
            rowQaytarilanmehsulsaticiRow.ItemArray = columnValuesArray
            ' Adding the row fires RowChanging and RowChanged, and through the overrides below the
            ' typed events, with action Add.
            Me.Rows.Add(rowQaytarilanmehsulsaticiRow)
            Return rowQaytarilanmehsulsaticiRow
        End Function

        ''' <summary>
        ''' Looks the row up through the primary key that InitClass sets on id. It returns Nothing
        ''' when no row has that key, for example FindByid(5) on a table holding only ids -1 and -2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function FindByid(ByVal id As Integer) As QaytarilanmehsulsaticiRow
            Return CType(Me.Rows.Find(New Object() {id}), QaytarilanmehsulsaticiRow)
        End Function

        ''' <summary>
        ''' MyBase.Clone copies the schema into a new instance made by CreateInstance, but the
        ''' clone's column fields are still empty. InitVars rebinds them from the copied columns by
        ''' name, otherwise the clone's column properties would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As QaytarilanmehsulsaticiDataTable = CType(MyBase.Clone, QaytarilanmehsulsaticiDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' DataTable calls this when it needs a fresh table of the same type, as in Clone, so the
        ''' copy is a QaytarilanmehsulsaticiDataTable and the cast in Clone holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New QaytarilanmehsulsaticiDataTable
        End Function

        ''' <summary>
        ''' Rebinds every column field to the column of the same name already in Columns, without
        ''' creating anything. A name not present leaves its field Nothing, so the strings here must
        ''' match those used in InitClass exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnmehsul = MyBase.Columns("mehsul")
            Me.columnbarkod = MyBase.Columns("barkod")
            Me.columnmalherekettip = MyBase.Columns("malherekettip")
            Me.columntarix1 = MyBase.Columns("tarix1")
            Me.columnsaat = MyBase.Columns("saat")
            Me.columncixan = MyBase.Columns("cixan")
            Me.columncixanqiymet = MyBase.Columns("cixanqiymet")
            Me.columnendrimsonracixanqiymet = MyBase.Columns("endrimsonracixanqiymet")
            Me.columnendirimfaiz = MyBase.Columns("endirimfaiz")
            Me.columnendirimmebleg = MyBase.Columns("endirimmebleg")
            Me.columnedv = MyBase.Columns("edv")
            Me.columnedvmebleg = MyBase.Columns("edvmebleg")
            Me.columnqeydler = MyBase.Columns("qeydler")
            Me.columnnomre = MyBase.Columns("nomre")
            Me.columnidqaimetipi = MyBase.Columns("idqaimetipi")
            Me.columnidsatici = MyBase.Columns("idsatici")
            Me.columnsatici = MyBase.Columns("satici")
            Me.columnsaticiadsoyad = MyBase.Columns("saticiadsoyad")
        End Sub

        ''' <summary>
        ''' Defines the schema from scratch: adds the 19 columns in the order
        ''' AddQaytarilanmehsulsaticiRow relies on, then sets the key, auto-numbering and length
        ''' limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnmehsul = New Global.System.Data.DataColumn("mehsul", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmehsul)
            Me.columnbarkod = New Global.System.Data.DataColumn("barkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarkod)
            Me.columnmalherekettip = New Global.System.Data.DataColumn("malherekettip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmalherekettip)
            Me.columntarix1 = New Global.System.Data.DataColumn("tarix1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarix1)
            Me.columnsaat = New Global.System.Data.DataColumn("saat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaat)
            Me.columncixan = New Global.System.Data.DataColumn("cixan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncixan)
            Me.columncixanqiymet = New Global.System.Data.DataColumn("cixanqiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncixanqiymet)
            Me.columnendrimsonracixanqiymet = New Global.System.Data.DataColumn("endrimsonracixanqiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendrimsonracixanqiymet)
            Me.columnendirimfaiz = New Global.System.Data.DataColumn("endirimfaiz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendirimfaiz)
            Me.columnendirimmebleg = New Global.System.Data.DataColumn("endirimmebleg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendirimmebleg)
            Me.columnedv = New Global.System.Data.DataColumn("edv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedv)
            Me.columnedvmebleg = New Global.System.Data.DataColumn("edvmebleg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedvmebleg)
            Me.columnqeydler = New Global.System.Data.DataColumn("qeydler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqeydler)
            Me.columnnomre = New Global.System.Data.DataColumn("nomre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomre)
            Me.columnidqaimetipi = New Global.System.Data.DataColumn("idqaimetipi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidqaimetipi)
            Me.columnidsatici = New Global.System.Data.DataColumn("idsatici", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidsatici)
            Me.columnsatici = New Global.System.Data.DataColumn("satici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsatici)
            Me.columnsaticiadsoyad = New Global.System.Data.DataColumn("saticiadsoyad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaticiadsoyad)
            ' The third argument True makes this unique constraint the table's primary key on id,
            ' and FindByid depends on that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, True))
            ' With seed -1 and step -1, rows numbered by the table get ids -1, -2, -3 and so on.
            ' These negative values cannot collide with positive ids loaded into the table from
            ' elsewhere.
            Me.columnid.AutoIncrement = True
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            ' id may not hold DBNull, and ReadOnly stops it being changed once a row is in the
            ' table, so a key is fixed after it is assigned.
            Me.columnid.AllowDBNull = False
            Me.columnid.ReadOnly = True
            Me.columnid.Unique = True
            ' These MaxLength limits apply only to the String columns. The Decimal, Date and
            ' Integer columns have no length cap.
            Me.columnmehsul.MaxLength = 200
            Me.columnbarkod.MaxLength = 100
            Me.columnmalherekettip.MaxLength = 50
            Me.columnqeydler.MaxLength = 200
            Me.columnnomre.MaxLength = 50
            Me.columnsatici.MaxLength = 50
            Me.columnsaticiadsoyad.MaxLength = 100
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema. It becomes part of the table only after
        ''' AddQaytarilanmehsulsaticiRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewQaytarilanmehsulsaticiRow() As QaytarilanmehsulsaticiRow
            Return CType(Me.NewRow, QaytarilanmehsulsaticiRow)
        End Function

        ''' <summary>
        ''' NewRow calls this to build each row, which is why every row in this table is a
        ''' QaytarilanmehsulsaticiRow and the casts in Item, FindByid and the event overrides
        ''' succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QaytarilanmehsulsaticiRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base class, which uses it when it needs the row type
        ''' rather than a row instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QaytarilanmehsulsaticiRow)
        End Function

        ''' <summary>
        ''' Each of these four overrides first calls the base, which raises the untyped DataTable
        ''' event and keeps the usual handlers working. It then raises the typed event with the same
        ''' row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent QaytarilanmehsulsaticiRowChanged(Me,
                New QaytarilanmehsulsaticiRowChangeEvent(CType(e.Row, QaytarilanmehsulsaticiRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent QaytarilanmehsulsaticiRowChanging(Me,
                New QaytarilanmehsulsaticiRowChangeEvent(CType(e.Row, QaytarilanmehsulsaticiRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent QaytarilanmehsulsaticiRowDeleted(Me,
                New QaytarilanmehsulsaticiRowChangeEvent(CType(e.Row, QaytarilanmehsulsaticiRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent QaytarilanmehsulsaticiRowDeleting(Me,
                New QaytarilanmehsulsaticiRowChangeEvent(CType(e.Row, QaytarilanmehsulsaticiRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and then detaches it at once, so unlike Row.Delete nothing
        ''' is left in the table to carry a pending deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub RemoveQaytarilanmehsulsaticiRow(ByVal row As QaytarilanmehsulsaticiRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Describes this table as an XML schema complex type and makes sure the dataset's own
        ''' schema is present in xs. It adds that schema only when xs has no byte-identical schema
        ''' under the same target namespace, so repeated calls do not register it twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A throwaway dataset instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As set_zet = New set_zet
            ' The first wildcard accepts any number of elements from the XML Schema namespace
            ' (MinOccurs 0, MaxOccurs Decimal.MaxValue meaning unbounded), with Lax validation.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace.
            ' MaxOccurs is left at its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two fixed-value attributes record the dataset namespace and this table's type name,
            ' so readers of the schema can tell which typed table it describes.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "QaytarilanmehsulsaticiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is needed both for the duplicate check below and for the final
            ' xs.Add.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas already registered under the same target namespace can duplicate this
            ' one, so the byte comparison is skipped when that namespace is absent.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serializes the dataset schema once into s1. Each candidate is then
                    ' serialized into s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated before each write
                        ' to avoid leftover bytes from a longer earlier schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules a candidate out without reading any bytes. For
                        ' equal lengths both streams are rewound to position 0 before the byte
                        ' loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads one byte from each stream per pass. The loop ends at the first
                            ' unequal pair or when s1 reaches its end.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 counts as a match, so the method returns the
                            ' type without adding the dataset schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally closes both streams whether the loop returned early, ran out of
                    ' candidates or threw.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs has nothing under the target namespace or no candidate matched, so
            ' the dataset schema is registered exactly here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SatilanmehsullarRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSatilanmehsullar = CType(Me.Table, SatilanmehsullarDataTable)
        End Sub

        ''' <summary>
        ''' id reads the value with a direct CType. The setter writes through the row indexer, so
        ''' the column's own rules, such as type and read-only checks, still apply.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableSatilanmehsullar.idColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSatilanmehsullar.idColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter converts the stored object to String. A DBNull value fails that cast with
        ''' InvalidCastException, which is rethrown as StrongTypingException with the original
        ''' exception as InnerException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property mehsul() As String
            Get
                Try
                    Return CType(Me(Me.tableSatilanmehsullar.mehsulColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mehsul' in table 'Satilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' On a row that belongs to a table, writing through the indexer raises that
                ' table's column and row change events.
                Me(Me.tableSatilanmehsullar.mehsulColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property barkod() As String
            Get
                Try
                    Return CType(Me(Me.tableSatilanmehsullar.barkodColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'barkod' in table 'Satilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSatilanmehsullar.barkodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property malherekettip() As String
            Get
                Try
                    Return CType(Me(Me.tableSatilanmehsullar.malherekettipColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'malherekettip' in table 'Satilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSatilanmehsullar.malherekettipColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' tarix1 follows the same pattern with a Date cast, so a DBNull value again surfaces as
        ''' StrongTypingException rather than a default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property tarix1() As Date
            Get
                Try
                    Return CType(Me(Me.tableSatilanmehsullar.tarix1Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarix1' in table 'Satilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSatilanmehsullar.tarix1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' saat is read and written the same way as tarix1 and keeps its own full Date value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property saat() As Date
            Get
                Try
                    Return CType(Me(Me.tableSatilanmehsullar.saatColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saat' in table 'Satilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSatilanmehsullar.saatColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' cixan follows the same pattern for Decimal. A DBNull value raises StrongTypingException
        ''' instead of returning zero, so callers cannot mistake a missing amount for 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property cixan() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableSatilanmehsullar.cixanColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cixan' in table 'Satilanmehsullar' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableSatilanmehsullar.cixanColumn) = value
            End Set
        End Property

    End Class
End Class
