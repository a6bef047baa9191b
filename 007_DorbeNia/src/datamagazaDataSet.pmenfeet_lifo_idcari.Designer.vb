Option Strict Off
Option Explicit On

Partial Public Class datamagazaDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pmenfeet_lifo_idcariDataTable
        Inherits Global.System.Data.TypedTableBase(Of pmenfeet_lifo_idcariRow)
        
        Private columntarix1 As Global.System.Data.DataColumn
        
        Private columnidmal As Global.System.Data.DataColumn
        
        Private columnidqaimetipi As Global.System.Data.DataColumn
        
        Private columnNet_Qiymet As Global.System.Data.DataColumn
        
        Private columnGiren As Global.System.Data.DataColumn
        
        Private columnCixan As Global.System.Data.DataColumn
        
        Private _columnGiren_Cixan As Global.System.Data.DataColumn
        
        Private columnGiren_Qiymet As Global.System.Data.DataColumn
        
        Private columnCixan_Qiymet As Global.System.Data.DataColumn
        
        Private columnGiren_Tutar As Global.System.Data.DataColumn
        
        Private columnCixan_Tutar As Global.System.Data.DataColumn
        
        Private columnSatis_Oncesi_Alis_Qiymet As Global.System.Data.DataColumn
        
        Private columnSatis_Oncesi_Alis_Tutar As Global.System.Data.DataColumn
        
        Private _columnBirim_Kar_Zarar As Global.System.Data.DataColumn
        
        Private _columnKar_Zarar As Global.System.Data.DataColumn
        
        Private columnKar_Zarar_Yuzde As Global.System.Data.DataColumn
        
        Private columnVardiya As Global.System.Data.DataColumn
        
        Private columnmehsul As Global.System.Data.DataColumn
        
        Private columnbarkod As Global.System.Data.DataColumn
        
        Private columncariad As Global.System.Data.DataColumn
        
        Private columnSatış_Toplam As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pmenfeet_lifo_idcari"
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
        Public ReadOnly Property tarix1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntarix1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idmalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidmal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idqaimetipiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidqaimetipi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Net_QiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_Qiymet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GirenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiren
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CixanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCixan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Giren_CixanColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnGiren_Cixan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Giren_QiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiren_Qiymet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Cixan_QiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCixan_Qiymet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Giren_TutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiren_Tutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Cixan_TutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCixan_Tutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Satis_Oncesi_Alis_QiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatis_Oncesi_Alis_Qiymet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Satis_Oncesi_Alis_TutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatis_Oncesi_Alis_Tutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Birim_Kar_ZararColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBirim_Kar_Zarar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Kar_ZararColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnKar_Zarar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Kar_Zarar_YuzdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKar_Zarar_Yuzde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VardiyaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVardiya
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
        Public ReadOnly Property barkodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbarkod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cariadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncariad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Satış_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatış_Toplam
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As pmenfeet_lifo_idcariRow
            Get
                Return CType(Me.Rows(index),pmenfeet_lifo_idcariRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pmenfeet_lifo_idcariRowChanging As pmenfeet_lifo_idcariRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pmenfeet_lifo_idcariRowChanged As pmenfeet_lifo_idcariRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pmenfeet_lifo_idcariRowDeleting As pmenfeet_lifo_idcariRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pmenfeet_lifo_idcariRowDeleted As pmenfeet_lifo_idcariRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addpmenfeet_lifo_idcariRow(ByVal row As pmenfeet_lifo_idcariRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addpmenfeet_lifo_idcariRow( _
                    ByVal tarix1 As Date,  _
                    ByVal idmal As Integer,  _
                    ByVal idqaimetipi As Integer,  _
                    ByVal Net_Qiymet As Decimal,  _
                    ByVal Giren As Decimal,  _
                    ByVal Cixan As Decimal,  _
                    ByVal _Giren_Cixan As Decimal,  _
                    ByVal Giren_Qiymet As Decimal,  _
                    ByVal Cixan_Qiymet As Decimal,  _
                    ByVal Giren_Tutar As Decimal,  _
                    ByVal Cixan_Tutar As Decimal,  _
                    ByVal Satis_Oncesi_Alis_Qiymet As Decimal,  _
                    ByVal Satis_Oncesi_Alis_Tutar As Decimal,  _
                    ByVal _Birim_Kar_Zarar As Decimal,  _
                    ByVal _Kar_Zarar As Decimal,  _
                    ByVal Kar_Zarar_Yuzde As Decimal,  _
                    ByVal Vardiya As Integer,  _
                    ByVal mehsul As String,  _
                    ByVal barkod As String,  _
                    ByVal cariad As String,  _
                    ByVal Satış_Toplam As Decimal) As pmenfeet_lifo_idcariRow
            Dim rowpmenfeet_lifo_idcariRow As pmenfeet_lifo_idcariRow = CType(Me.NewRow,pmenfeet_lifo_idcariRow)
            Dim columnValuesArray() As Object = New Object() {tarix1, idmal, idqaimetipi, Net_Qiymet, Giren, Cixan, _Giren_Cixan, Giren_Qiymet, Cixan_Qiymet, Giren_Tutar, Cixan_Tutar, Satis_Oncesi_Alis_Qiymet, Satis_Oncesi_Alis_Tutar, _Birim_Kar_Zarar, _Kar_Zarar, Kar_Zarar_Yuzde, Vardiya, mehsul, barkod, cariad, Satış_Toplam}
            rowpmenfeet_lifo_idcariRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpmenfeet_lifo_idcariRow)
            Return rowpmenfeet_lifo_idcariRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pmenfeet_lifo_idcariDataTable = CType(MyBase.Clone,pmenfeet_lifo_idcariDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pmenfeet_lifo_idcariDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntarix1 = MyBase.Columns("tarix1")
            Me.columnidmal = MyBase.Columns("idmal")
            Me.columnidqaimetipi = MyBase.Columns("idqaimetipi")
            Me.columnNet_Qiymet = MyBase.Columns("Net Qiymet")
            Me.columnGiren = MyBase.Columns("Giren")
            Me.columnCixan = MyBase.Columns("Cixan")
            Me._columnGiren_Cixan = MyBase.Columns("Giren-Cixan")
            Me.columnGiren_Qiymet = MyBase.Columns("Giren Qiymet")
            Me.columnCixan_Qiymet = MyBase.Columns("Cixan Qiymet")
            Me.columnGiren_Tutar = MyBase.Columns("Giren Tutar")
            Me.columnCixan_Tutar = MyBase.Columns("Cixan Tutar")
            Me.columnSatis_Oncesi_Alis_Qiymet = MyBase.Columns("Satis Oncesi Alis Qiymet")
            Me.columnSatis_Oncesi_Alis_Tutar = MyBase.Columns("Satis Oncesi Alis Tutar")
            Me._columnBirim_Kar_Zarar = MyBase.Columns("Birim Kar-Zarar")
            Me._columnKar_Zarar = MyBase.Columns("Kar-Zarar")
            Me.columnKar_Zarar_Yuzde = MyBase.Columns("Kar Zarar Yuzde")
            Me.columnVardiya = MyBase.Columns("Vardiya")
            Me.columnmehsul = MyBase.Columns("mehsul")
            Me.columnbarkod = MyBase.Columns("barkod")
            Me.columncariad = MyBase.Columns("cariad")
            Me.columnSatış_Toplam = MyBase.Columns("Satış Toplam")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columntarix1 = New Global.System.Data.DataColumn("tarix1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarix1)
            Me.columnidmal = New Global.System.Data.DataColumn("idmal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidmal)
            Me.columnidqaimetipi = New Global.System.Data.DataColumn("idqaimetipi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidqaimetipi)
            Me.columnNet_Qiymet = New Global.System.Data.DataColumn("Net Qiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Qiymet)
            Me.columnGiren = New Global.System.Data.DataColumn("Giren", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiren)
            Me.columnCixan = New Global.System.Data.DataColumn("Cixan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCixan)
            Me._columnGiren_Cixan = New Global.System.Data.DataColumn("Giren-Cixan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me._columnGiren_Cixan.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnGiren_Cixan")
            Me._columnGiren_Cixan.ExtendedProperties.Add("Generator_UserColumnName", "Giren-Cixan")
            MyBase.Columns.Add(Me._columnGiren_Cixan)
            Me.columnGiren_Qiymet = New Global.System.Data.DataColumn("Giren Qiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiren_Qiymet)
            Me.columnCixan_Qiymet = New Global.System.Data.DataColumn("Cixan Qiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCixan_Qiymet)
            Me.columnGiren_Tutar = New Global.System.Data.DataColumn("Giren Tutar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiren_Tutar)
            Me.columnCixan_Tutar = New Global.System.Data.DataColumn("Cixan Tutar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCixan_Tutar)
            Me.columnSatis_Oncesi_Alis_Qiymet = New Global.System.Data.DataColumn("Satis Oncesi Alis Qiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatis_Oncesi_Alis_Qiymet)
            Me.columnSatis_Oncesi_Alis_Tutar = New Global.System.Data.DataColumn("Satis Oncesi Alis Tutar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatis_Oncesi_Alis_Tutar)
            Me._columnBirim_Kar_Zarar = New Global.System.Data.DataColumn("Birim Kar-Zarar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me._columnBirim_Kar_Zarar.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBirim_Kar_Zarar")
            Me._columnBirim_Kar_Zarar.ExtendedProperties.Add("Generator_UserColumnName", "Birim Kar-Zarar")
            MyBase.Columns.Add(Me._columnBirim_Kar_Zarar)
            Me._columnKar_Zarar = New Global.System.Data.DataColumn("Kar-Zarar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me._columnKar_Zarar.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnKar_Zarar")
            Me._columnKar_Zarar.ExtendedProperties.Add("Generator_UserColumnName", "Kar-Zarar")
            MyBase.Columns.Add(Me._columnKar_Zarar)
            Me.columnKar_Zarar_Yuzde = New Global.System.Data.DataColumn("Kar Zarar Yuzde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKar_Zarar_Yuzde)
            Me.columnVardiya = New Global.System.Data.DataColumn("Vardiya", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVardiya)
            Me.columnmehsul = New Global.System.Data.DataColumn("mehsul", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmehsul)
            Me.columnbarkod = New Global.System.Data.DataColumn("barkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarkod)
            Me.columncariad = New Global.System.Data.DataColumn("cariad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncariad)
            Me.columnSatış_Toplam = New Global.System.Data.DataColumn("Satış Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatış_Toplam)
            Me.columnNet_Qiymet.ReadOnly = true
            Me.columnGiren.ReadOnly = true
            Me.columnCixan.ReadOnly = true
            Me._columnGiren_Cixan.ReadOnly = true
            Me.columnGiren_Qiymet.ReadOnly = true
            Me.columnCixan_Qiymet.ReadOnly = true
            Me.columnGiren_Tutar.ReadOnly = true
            Me.columnCixan_Tutar.ReadOnly = true
            Me.columnSatis_Oncesi_Alis_Qiymet.ReadOnly = true
            Me.columnSatis_Oncesi_Alis_Tutar.ReadOnly = true
            Me._columnBirim_Kar_Zarar.ReadOnly = true
            Me._columnKar_Zarar.ReadOnly = true
            Me.columnKar_Zarar_Yuzde.ReadOnly = true
            Me.columnVardiya.ReadOnly = true
            Me.columnmehsul.MaxLength = 200
            Me.columnbarkod.MaxLength = 100
            Me.columncariad.MaxLength = 150
            Me.columnSatış_Toplam.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newpmenfeet_lifo_idcariRow() As pmenfeet_lifo_idcariRow
            Return CType(Me.NewRow,pmenfeet_lifo_idcariRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pmenfeet_lifo_idcariRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pmenfeet_lifo_idcariRow)
        End Function
        
    End Class
    
End Class
