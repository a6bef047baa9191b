Partial Public Class setperakende
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMehsul = CType(MyBase.Tables("Mehsul"),MehsulDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMehsul) Is Nothing) Then
                Me.tableMehsul.InitVars
            End If
        End If
        Me.tablePerakendecailer = CType(MyBase.Tables("Perakendecailer"),PerakendecailerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerakendecailer) Is Nothing) Then
                Me.tablePerakendecailer.InitVars
            End If
        End If
        Me.tablePerakendemalhereket = CType(MyBase.Tables("Perakendemalhereket"),PerakendemalhereketDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerakendemalhereket) Is Nothing) Then
                Me.tablePerakendemalhereket.InitVars
            End If
        End If
        Me.tablemehsulaxtar = CType(MyBase.Tables("mehsulaxtar"),mehsulaxtarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemehsulaxtar) Is Nothing) Then
                Me.tablemehsulaxtar.InitVars
            End If
        End If
        Me.tablePegozlemebasliq = CType(MyBase.Tables("Pegozlemebasliq"),PegozlemebasliqDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePegozlemebasliq) Is Nothing) Then
                Me.tablePegozlemebasliq.InitVars
            End If
        End If
        Me.tablePerakendegozleyenmallar = CType(MyBase.Tables("Perakendegozleyenmallar"),PerakendegozleyenmallarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerakendegozleyenmallar) Is Nothing) Then
                Me.tablePerakendegozleyenmallar.InitVars
            End If
        End If
        Me.tableAyar = CType(MyBase.Tables("Ayar"),AyarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAyar) Is Nothing) Then
                Me.tableAyar.InitVars
            End If
        End If
        Me.tableSilinmeparol = CType(MyBase.Tables("Silinmeparol"),SilinmeparolDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSilinmeparol) Is Nothing) Then
                Me.tableSilinmeparol.InitVars
            End If
        End If
        Me.tableselahiyetler = CType(MyBase.Tables("selahiyetler"),selahiyetlerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableselahiyetler) Is Nothing) Then
                Me.tableselahiyetler.InitVars
            End If
        End If
        Me.tableistifadeciler = CType(MyBase.Tables("istifadeciler"),istifadecilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableistifadeciler) Is Nothing) Then
                Me.tableistifadeciler.InitVars
            End If
        End If
        Me.tableambarlar = CType(MyBase.Tables("ambarlar"),ambarlarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableambarlar) Is Nothing) Then
                Me.tableambarlar.InitVars
            End If
        End If
        Me.tablekassalar = CType(MyBase.Tables("kassalar"),kassalarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekassalar) Is Nothing) Then
                Me.tablekassalar.InitVars
            End If
        End If
        Me.tableEmekdasliq = CType(MyBase.Tables("Emekdasliq"),EmekdasliqDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmekdasliq) Is Nothing) Then
                Me.tableEmekdasliq.InitVars
            End If
        End If
        Me.tableQebznomre = CType(MyBase.Tables("Qebznomre"),QebznomreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQebznomre) Is Nothing) Then
                Me.tableQebznomre.InitVars
            End If
        End If
        Me.tableDataTable1 = CType(MyBase.Tables("DataTable1"),DataTable1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable1) Is Nothing) Then
                Me.tableDataTable1.InitVars
            End If
        End If
        Me.tablemehsulolcu = CType(MyBase.Tables("mehsulolcu"),mehsulolcuDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemehsulolcu) Is Nothing) Then
                Me.tablemehsulolcu.InitVars
            End If
        End If
        Me.tablehereketler = CType(MyBase.Tables("hereketler"),hereketlerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehereketler) Is Nothing) Then
                Me.tablehereketler.InitVars
            End If
        End If
        Me.tablecariler = CType(MyBase.Tables("cariler"),carilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecariler) Is Nothing) Then
                Me.tablecariler.InitVars
            End If
        End If
        Me.tablemehsulqaliq = CType(MyBase.Tables("mehsulqaliq"),mehsulqaliqDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemehsulqaliq) Is Nothing) Then
                Me.tablemehsulqaliq.InitVars
            End If
        End If
        Me.tableSaticilar = CType(MyBase.Tables("Saticilar"),SaticilarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSaticilar) Is Nothing) Then
                Me.tableSaticilar.InitVars
            End If
        End If
        Me.tableMehsul1 = CType(MyBase.Tables("Mehsul1"),Mehsul1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMehsul1) Is Nothing) Then
                Me.tableMehsul1.InitVars
            End If
        End If
        Me.tablemehsulaxtar1 = CType(MyBase.Tables("mehsulaxtar1"),mehsulaxtar1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablemehsulaxtar1) Is Nothing) Then
                Me.tablemehsulaxtar1.InitVars
            End If
        End If
        Me.relationPegozlemebasliq_Perakendegozleyenmallar = Me.Relations("Pegozlemebasliq_Perakendegozleyenmallar")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "setperakende"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/setperakende.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMehsul = New MehsulDataTable()
        MyBase.Tables.Add(Me.tableMehsul)
        Me.tablePerakendecailer = New PerakendecailerDataTable()
        MyBase.Tables.Add(Me.tablePerakendecailer)
        Me.tablePerakendemalhereket = New PerakendemalhereketDataTable()
        MyBase.Tables.Add(Me.tablePerakendemalhereket)
        Me.tablemehsulaxtar = New mehsulaxtarDataTable()
        MyBase.Tables.Add(Me.tablemehsulaxtar)
        Me.tablePegozlemebasliq = New PegozlemebasliqDataTable()
        MyBase.Tables.Add(Me.tablePegozlemebasliq)
        Me.tablePerakendegozleyenmallar = New PerakendegozleyenmallarDataTable()
        MyBase.Tables.Add(Me.tablePerakendegozleyenmallar)
        Me.tableAyar = New AyarDataTable()
        MyBase.Tables.Add(Me.tableAyar)
        Me.tableSilinmeparol = New SilinmeparolDataTable()
        MyBase.Tables.Add(Me.tableSilinmeparol)
        Me.tableselahiyetler = New selahiyetlerDataTable()
        MyBase.Tables.Add(Me.tableselahiyetler)
        Me.tableistifadeciler = New istifadecilerDataTable()
        MyBase.Tables.Add(Me.tableistifadeciler)
        Me.tableambarlar = New ambarlarDataTable()
        MyBase.Tables.Add(Me.tableambarlar)
        Me.tablekassalar = New kassalarDataTable()
        MyBase.Tables.Add(Me.tablekassalar)
        Me.tableEmekdasliq = New EmekdasliqDataTable()
        MyBase.Tables.Add(Me.tableEmekdasliq)
        Me.tableQebznomre = New QebznomreDataTable()
        MyBase.Tables.Add(Me.tableQebznomre)
        Me.tableDataTable1 = New DataTable1DataTable()
        MyBase.Tables.Add(Me.tableDataTable1)
        Me.tablemehsulolcu = New mehsulolcuDataTable()
        MyBase.Tables.Add(Me.tablemehsulolcu)
        Me.tablehereketler = New hereketlerDataTable()
        MyBase.Tables.Add(Me.tablehereketler)
        Me.tablecariler = New carilerDataTable()
        MyBase.Tables.Add(Me.tablecariler)
        Me.tablemehsulqaliq = New mehsulqaliqDataTable()
        MyBase.Tables.Add(Me.tablemehsulqaliq)
        Me.tableSaticilar = New SaticilarDataTable()
        MyBase.Tables.Add(Me.tableSaticilar)
        Me.tableMehsul1 = New Mehsul1DataTable()
        MyBase.Tables.Add(Me.tableMehsul1)
        Me.tablemehsulaxtar1 = New mehsulaxtar1DataTable()
        MyBase.Tables.Add(Me.tablemehsulaxtar1)
        Me.relationPegozlemebasliq_Perakendegozleyenmallar = New Global.System.Data.DataRelation("Pegozlemebasliq_Perakendegozleyenmallar", New Global.System.Data.DataColumn() {Me.tablePegozlemebasliq.idColumn}, New Global.System.Data.DataColumn() {Me.tablePerakendegozleyenmallar.idbasliqColumn}, false)
        Me.Relations.Add(Me.relationPegozlemebasliq_Perakendegozleyenmallar)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMehsul() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePerakendecailer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePerakendemalhereket() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemehsulaxtar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePegozlemebasliq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePerakendegozleyenmallar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAyar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSilinmeparol() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeselahiyetler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeistifadeciler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeambarlar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializekassalar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeEmekdasliq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeQebznomre() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDataTable1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemehsulolcu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializehereketler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecariler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemehsulqaliq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSaticilar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMehsul1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemehsulaxtar1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As setperakende = New setperakende()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MehsulDataTable
        Inherits Global.System.Data.TypedTableBase(Of MehsulRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnmehsul As Global.System.Data.DataColumn
        
        Private columnidqrub As Global.System.Data.DataColumn
        
        Private columnidkateqoriya As Global.System.Data.DataColumn
        
        Private columnkod As Global.System.Data.DataColumn
        
        Private columnbarkod As Global.System.Data.DataColumn
        
        Private columnref As Global.System.Data.DataColumn
        
        Private columnaqiymet As Global.System.Data.DataColumn
        
        Private columnsqiymet As Global.System.Data.DataColumn
        
        Private columnperakendeqiymet As Global.System.Data.DataColumn
        
        Private columnplu As Global.System.Data.DataColumn
        
        Private columnedv As Global.System.Data.DataColumn
        
        Private columnmarka As Global.System.Data.DataColumn
        
        Private columnmodel As Global.System.Data.DataColumn
        
        Private columnidolcu As Global.System.Data.DataColumn
        
        Private columnolcu As Global.System.Data.DataColumn
        
        Private columnkateqoriyad As Global.System.Data.DataColumn
        
        Private columnqrubad As Global.System.Data.DataColumn
        
        Private columnqaliq As Global.System.Data.DataColumn
        
        Private columnqeyd As Global.System.Data.DataColumn
        
        Private columnAktivlikDurumu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Mehsul"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mehsulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmehsul
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idqrubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidqrub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idkateqoriyaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidkateqoriya
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property barkodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbarkod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property refColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property aqiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaqiymet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sqiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsqiymet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property perakendeqiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperakendeqiymet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pluColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property edvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnedv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property markaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property modelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idolcuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidolcu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property olcuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnolcu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kateqoriyadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkateqoriyad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qrubadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqrubad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qaliqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqaliq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qeydColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqeyd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AktivlikDurumuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktivlikDurumu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MehsulRow
            Get
                Return CType(Me.Rows(index),MehsulRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MehsulRowChanging As MehsulRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MehsulRowChanged As MehsulRowChangeEventHandler
        
    End Class
    
End Class
