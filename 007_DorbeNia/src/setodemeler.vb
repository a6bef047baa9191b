Imports System.IO
Imports System.Xml.Schema

Partial Public Class setodemeler
    Inherits Global.System.Data.DataSet


    ''' <summary>
    ''' Holds customer-account records in memory as a strongly typed table, and begins the typed
    ''' payments table, inside the setodemeler data set. A new carilerDataTable builds its 14
    ''' columns, the primary key on id and the string length limits in InitClass. Deserialization
    ''' and Clone go through the base class and then InitVars, which rebinds the cached column
    ''' fields by name, so InitClass and InitVars must agree on every column name. Rows are added
    ''' ready-made or from values given in InitClass column order, and are found by id through the
    ''' primary key. Base row events are re-raised as typed events, and GetTypedTableSchema supplies
    ''' the XML schema.
    ''' </summary>
    <System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class carilerDataTable
        Inherits TypedTableBase(Of carilerRow)

        ''' <summary>
        ''' Cached column references read by the accessor properties. InitClass creates them for a
        ''' new table, and InitVars looks them up again by name after deserialization or Clone;
        ''' until one of these runs they are Nothing.
        ''' </summary>
        Private columnid As DataColumn
        Private columnidqrub As DataColumn
        Private columnkodu As DataColumn
        Private columncariad As DataColumn
        Private columnadsoyad As DataColumn
        Private columnfirma As DataColumn
        Private columntel1 As DataColumn
        Private columntel2 As DataColumn
        Private columnemail1 As DataColumn
        Private columnemail2 As DataColumn
        Private columnunvan As DataColumn
        Private columnqeydler As DataColumn
        Private columnaktiv As DataColumn
        Private columnqeydtarix As DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "cariler"
            ' BeginInit and EndInit wrap InitClass, so the columns, the key constraint and the
            ' limits are all added while the table is in its initializing state; the table name is
            ' set before that.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies naming and storage settings from an existing table without creating any columns
        ''' or calling InitVars, so the column fields stay Nothing here. CaseSensitive, Locale and
        ''' Namespace are taken only when they differ from the source table's data set, so a table
        ''' that inherits them from its data set keeps doing so.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' table.DataSet is read in all three checks, so the source table must belong to a data
            ' set.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name: if the source table and its data set both
            ' report the same culture name, the strings match and this table keeps its own default
            ' Locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, unlike the three conditional settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor restores columns, constraints and rows from the serialized stream;
        ''' InitVars then points the typed fields at those restored columns, since InitClass is not
        ''' run on this path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' The column accessors return the DataColumn objects themselves, for use in expressions,
        ''' sorting or binding, and not any row's value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property idColumn() As DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property idqrubColumn() As DataColumn
            Get
                Return Me.columnidqrub
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property koduColumn() As DataColumn
            Get
                Return Me.columnkodu
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property cariadColumn() As DataColumn
            Get
                Return Me.columncariad
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property adsoyadColumn() As DataColumn
            Get
                Return Me.columnadsoyad
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property firmaColumn() As DataColumn
            Get
                Return Me.columnfirma
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property tel1Column() As DataColumn
            Get
                Return Me.columntel1
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property tel2Column() As DataColumn
            Get
                Return Me.columntel2
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property email1Column() As DataColumn
            Get
                Return Me.columnemail1
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property email2Column() As DataColumn
            Get
                Return Me.columnemail2
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property unvanColumn() As DataColumn
            Get
                Return Me.columnunvan
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property qeydlerColumn() As DataColumn
            Get
                Return Me.columnqeydler
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property aktivColumn() As DataColumn
            Get
                Return Me.columnaktiv
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property qeydtarixColumn() As DataColumn
            Get
                Return Me.columnqeydtarix
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, which includes rows marked Deleted until their changes are
        ''' accepted; Browsable(False) keeps it out of designer property lists.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position and casts the result; an index outside 0 to Count - 1 throws
        ''' from the Rows collection, and the cast holds because NewRowFromBuilder makes every row a
        ''' carilerRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As carilerRow
            Get
                Return CType(Me.Rows(index), carilerRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed forms of the base row events, raised by the OnRow overrides below after the base
        ''' handlers, with the row already cast to carilerRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event carilerRowChanging As carilerRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event carilerRowChanged As carilerRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event carilerRowDeleting As carilerRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event carilerRowDeleted As carilerRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewcarilerRow; a row that already belongs to a table, or one whose id
        ''' breaks the unique key, makes Rows.Add throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddcarilerRow(ByVal row As carilerRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds a row positionally: the values must follow the column order created in InitClass,
        ''' and slot 0 is Nothing so id comes from the auto-increment sequence. On a table with no
        ''' added rows, the first call gets id -1 and the next gets id -2.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddcarilerRow(ByVal idqrub As Integer, ByVal kodu As String, ByVal cariad As String, ByVal adsoyad As String, ByVal firma As String, ByVal tel1 As String, ByVal tel2 As String, ByVal email1 As String, ByVal email2 As String, ByVal unvan As String, ByVal qeydler As String, ByVal aktiv As Boolean, ByVal qeydtarix As Date) As carilerRow
            Dim rowcarilerRow As carilerRow = CType(Me.NewRow, carilerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idqrub, kodu, cariad, adsoyad, firma, tel1, tel2, email1, email2, unvan, qeydler, aktiv, qeydtarix}
            ' Assigning ItemArray stores all the values at once; a string longer than its column
            ' allows, such as a 51-character kodu against the limit of 50, is rejected before the
            ' row is added.
            rowcarilerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcarilerRow)
            Return rowcarilerRow
        End Function

        ''' <summary>
        ''' Looks the id up through the primary key set in InitClass and returns Nothing when no row
        ''' has that id.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByid(ByVal id As Integer) As carilerRow
            Return CType(Me.Rows.Find(New Object() {id}), carilerRow)
        End Function

        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance and gives it this table's schema
        ''' but not its rows; InitVars then rebinds the typed fields so the copy's accessors return
        ''' the copy's own columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As DataTable
            Dim cln As carilerDataTable = CType(MyBase.Clone, carilerDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base operations that need a fresh table of the same kind, such as Clone, produce a
        ''' carilerDataTable, so the cast in Clone succeeds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As DataTable
            Return New carilerDataTable
        End Function

        ''' <summary>
        ''' Only looks columns up by name and creates none; a name not found in Columns leaves its
        ''' field Nothing, so each name here must match the one used in InitClass exactly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnidqrub = MyBase.Columns("idqrub")
            Me.columnkodu = MyBase.Columns("kodu")
            Me.columncariad = MyBase.Columns("cariad")
            Me.columnadsoyad = MyBase.Columns("adsoyad")
            Me.columnfirma = MyBase.Columns("firma")
            Me.columntel1 = MyBase.Columns("tel1")
            Me.columntel2 = MyBase.Columns("tel2")
            Me.columnemail1 = MyBase.Columns("email1")
            Me.columnemail2 = MyBase.Columns("email2")
            Me.columnunvan = MyBase.Columns("unvan")
            Me.columnqeydler = MyBase.Columns("qeydler")
            Me.columnaktiv = MyBase.Columns("aktiv")
            Me.columnqeydtarix = MyBase.Columns("qeydtarix")
        End Sub

        ''' <summary>
        ''' Creates the 14 columns in the fixed order that the positional AddcarilerRow relies on,
        ''' then adds the key and the limits; a new column must be added here, in InitVars and in
        ''' that values array together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            Me.columnid = New DataColumn("id", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnidqrub = New DataColumn("idqrub", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidqrub)
            Me.columnkodu = New DataColumn("kodu", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkodu)
            Me.columncariad = New DataColumn("cariad", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncariad)
            Me.columnadsoyad = New DataColumn("adsoyad", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadsoyad)
            Me.columnfirma = New DataColumn("firma", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma)
            Me.columntel1 = New DataColumn("tel1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel1)
            Me.columntel2 = New DataColumn("tel2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel2)
            Me.columnemail1 = New DataColumn("email1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail1)
            Me.columnemail2 = New DataColumn("email2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail2)
            Me.columnunvan = New DataColumn("unvan", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunvan)
            Me.columnqeydler = New DataColumn("qeydler", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqeydler)
            Me.columnaktiv = New DataColumn("aktiv", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaktiv)
            Me.columnqeydtarix = New DataColumn("qeydtarix", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqeydtarix)
            ' The True argument makes this unique constraint the table's primary key, which
            ' Rows.Find in FindByid requires.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnid}, True))
            ' Seed -1 with step -1 makes ids count down, so rows created in memory get -1, -2, -3
            ' and so on.
            Me.columnid.AutoIncrement = True
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            ' id can never be Nothing or repeated, and ReadOnly blocks changing it once the row
            ' exists, so only the auto-increment sequence or loaded data supplies it.
            Me.columnid.AllowDBNull = False
            Me.columnid.ReadOnly = True
            Me.columnid.Unique = True
            ' Limits apply only to these string columns and count characters: a 150-character
            ' cariad is accepted and a 151-character one is rejected.
            Me.columnkodu.MaxLength = 50
            Me.columncariad.MaxLength = 150
            Me.columnadsoyad.MaxLength = 150
            Me.columnfirma.MaxLength = 150
            Me.columntel1.MaxLength = 50
            Me.columntel2.MaxLength = 50
            Me.columnemail1.MaxLength = 50
            Me.columnemail2.MaxLength = 50
            Me.columnunvan.MaxLength = 200
            Me.columnqeydler.MaxLength = 200
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema and defaults; it is not in Rows, and
        ''' raises no add events, until it is passed to AddcarilerRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewcarilerRow() As carilerRow
            Return CType(Me.NewRow, carilerRow)
        End Function

        ''' <summary>
        ''' NewRow and row loading create rows through this, so every row of the table is a
        ''' carilerRow, which the casts in Item, NewcarilerRow and the event overrides depend on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New carilerRow(builder)
        End Function

        ''' <summary>
        ''' Reports carilerRow to the base class as the row type of this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(carilerRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, then the typed event; e.Action tells which kind of change
        ''' finished, such as an add, a change or a commit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent carilerRowChanged(Me, New carilerRowChangeEvent(CType(e.Row, carilerRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent carilerRowChanging(Me, New carilerRowChangeEvent(CType(e.Row, carilerRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row is already in the Deleted state here, so reading its current values throws;
        ''' handlers must ask for the Original version instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent carilerRowDeleted(Me, New carilerRowChangeEvent(CType(e.Row, carilerRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent carilerRowDeleting(Me, New carilerRowChangeEvent(CType(e.Row, carilerRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so it
        ''' leaves no pending deletion among the table's changes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemovecarilerRow(ByVal row As carilerRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Called through the XmlSchemaProvider attribute when XML serialization needs this type's
        ''' schema. It returns a complex type holding any XML Schema content followed by one
        ''' DiffGram element, with fixed attributes naming the data set namespace and this table
        ''' type, and it adds the whole data set schema to xs unless a byte-identical copy is
        ''' already there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
            ' A new data set is created only to read its Namespace and its serializable schema.
            Dim ds As setodemeler = New setodemeler
            Dim any1 As XmlSchemaAny = New XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to unbounded XML Schema elements may come first; Decimal.MaxValue is how
            ' MaxOccurs expresses unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one DiffGram element
            ' after the schema content.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "carilerDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' A schema with the same target namespace may already be in xs; it counts as the same
            ' schema only if its written bytes match the data set schema exactly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream
                Dim s2 As MemoryStream = New MemoryStream
                Try
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, XmlSchema)
                        ' s1 holds the data set schema, written once; s2 is reused for each
                        ' candidate, so it is emptied before each write.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are checked first, so only likely matches reach the byte
                        ' loop: lengths 4000 and 4000 go on to the compare, while 4000 and 3990
                        ' move to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Stops at the first unequal byte or at the end of s1; the position
                            ' check after it tells the two cases apart.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already present and xs is left as it is.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The streams are closed on every path, including the early Return inside the
                    ' loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or none matched byte for byte; the
            ' data set schema is added and the type returned either way.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DBODEMELERDataTable
        Inherits Global.System.Data.TypedTableBase(Of DBODEMELERRow)
        
        ''' <summary>
        ''' Same order as the cariler constructor: the table name is fixed first, then InitClass
        ''' runs between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DBODEMELER"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from another table under the same rules as the cariler copy constructor:
        ''' CaseSensitive, Locale and Namespace only when they differ from the source data set, and
        ''' no columns are made.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' As above, the source table must belong to a data set, because table.DataSet is read
            ' in each of these checks.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base restores columns and rows from the stream, then InitVars rebinds the typed
        ''' fields, since InitClass does not run here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column object, not a row value, so it is Nothing until the fields are
        ''' bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cariadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncariad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property herekettipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnherekettip
            End Get
        End Property
        
    End Class
    
End Class
