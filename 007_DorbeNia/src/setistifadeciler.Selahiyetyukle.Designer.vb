Option Strict Off
Option Explicit On

Partial Public Class setistifadeciler
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SelahiyetyukleDataTable
        Inherits Global.System.Data.TypedTableBase(Of SelahiyetyukleRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pcariyesatisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcariyesatis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pkassaraporColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpkassarapor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nbxreportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbxreport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pqiymetgorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpqiymetgor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pqiymetgorqaliqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpqiymetgorqaliq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property deporaporgormeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeporaporgorme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property deposatissilmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeposatissilme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property depoalissilmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepoalissilme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property depoistifadecigormeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepoistifadecigorme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property depomiqdarduzelisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepomiqdarduzelis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property deposatislargormeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeposatislargorme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property depokassagormeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepokassagorme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property esassehfeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnesassehfe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property alislarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalislar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property carilerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncariler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kohnetarixmiqdarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkohnetarixmiqdar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tarixceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntarixce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pperakendeqaliqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpperakendeqaliq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mehsulgormeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmehsulgorme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qaliqhecyergormeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqaliqhecyergorme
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SelahiyetyukleRow
            Get
                Return CType(Me.Rows(index),SelahiyetyukleRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SelahiyetyukleRowChanging As SelahiyetyukleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SelahiyetyukleRowChanged As SelahiyetyukleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SelahiyetyukleRowDeleting As SelahiyetyukleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SelahiyetyukleRowDeleted As SelahiyetyukleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSelahiyetyukleRow(ByVal row As SelahiyetyukleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSelahiyetyukleRow( _
                    ByVal idistifadeci As Integer,  _
                    ByVal carilerekran As Boolean,  _
                    ByVal mehsulekran As Boolean,  _
                    ByVal kassaekran As Boolean,  _
                    ByVal psatis As Boolean,  _
                    ByVal psimtina As Boolean,  _
                    ByVal pendirim As Boolean,  _
                    ByVal puserler As Boolean,  _
                    ByVal piade As Boolean,  _
                    ByVal pmiqdardeyis As Boolean,  _
                    ByVal pqiymetdeyis As Boolean,  _
                    ByVal pazaltma As Boolean,  _
                    ByVal pcariyesatis As Boolean,  _
                    ByVal pkassarapor As Boolean,  _
                    ByVal nbxreport As Boolean,  _
                    ByVal pqiymetgor As Boolean,  _
                    ByVal pqiymetgorqaliq As Boolean,  _
                    ByVal deporaporgorme As Boolean,  _
                    ByVal deposatissilme As Boolean,  _
                    ByVal depoalissilme As Boolean,  _
                    ByVal depoistifadecigorme As Boolean,  _
                    ByVal depomiqdarduzelis As Boolean,  _
                    ByVal deposatislargorme As Boolean,  _
                    ByVal depokassagorme As Boolean,  _
                    ByVal esassehfe As Boolean,  _
                    ByVal alislar As Boolean,  _
                    ByVal cariler As Boolean,  _
                    ByVal kohnetarixmiqdar As Boolean,  _
                    ByVal tarixce As Boolean,  _
                    ByVal pperakendeqaliq As Boolean,  _
                    ByVal mehsulgorme As Boolean,  _
                    ByVal qaliqhecyergorme As Boolean) As SelahiyetyukleRow
            Dim rowSelahiyetyukleRow As SelahiyetyukleRow = CType(Me.NewRow,SelahiyetyukleRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idistifadeci, carilerekran, mehsulekran, kassaekran, psatis, psimtina, pendirim, puserler, piade, pmiqdardeyis, pqiymetdeyis, pazaltma, pcariyesatis, pkassarapor, nbxreport, pqiymetgor, pqiymetgorqaliq, deporaporgorme, deposatissilme, depoalissilme, depoistifadecigorme, depomiqdarduzelis, deposatislargorme, depokassagorme, esassehfe, alislar, cariler, kohnetarixmiqdar, tarixce, pperakendeqaliq, mehsulgorme, qaliqhecyergorme}
            rowSelahiyetyukleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSelahiyetyukleRow)
            Return rowSelahiyetyukleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As SelahiyetyukleRow
            Return CType(Me.Rows.Find(New Object() {id}),SelahiyetyukleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SelahiyetyukleDataTable = CType(MyBase.Clone,SelahiyetyukleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SelahiyetyukleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnidistifadeci = MyBase.Columns("idistifadeci")
            Me.columncarilerekran = MyBase.Columns("carilerekran")
            Me.columnmehsulekran = MyBase.Columns("mehsulekran")
            Me.columnkassaekran = MyBase.Columns("kassaekran")
            Me.columnpsatis = MyBase.Columns("psatis")
            Me.columnpsimtina = MyBase.Columns("psimtina")
            Me.columnpendirim = MyBase.Columns("pendirim")
            Me.columnpuserler = MyBase.Columns("puserler")
            Me.columnpiade = MyBase.Columns("piade")
            Me.columnpmiqdardeyis = MyBase.Columns("pmiqdardeyis")
            Me.columnpqiymetdeyis = MyBase.Columns("pqiymetdeyis")
            Me.columnpazaltma = MyBase.Columns("pazaltma")
            Me.columnpcariyesatis = MyBase.Columns("pcariyesatis")
            Me.columnpkassarapor = MyBase.Columns("pkassarapor")
            Me.columnnbxreport = MyBase.Columns("nbxreport")
            Me.columnpqiymetgor = MyBase.Columns("pqiymetgor")
            Me.columnpqiymetgorqaliq = MyBase.Columns("pqiymetgorqaliq")
            Me.columndeporaporgorme = MyBase.Columns("deporaporgorme")
            Me.columndeposatissilme = MyBase.Columns("deposatissilme")
            Me.columndepoalissilme = MyBase.Columns("depoalissilme")
            Me.columndepoistifadecigorme = MyBase.Columns("depoistifadecigorme")
            Me.columndepomiqdarduzelis = MyBase.Columns("depomiqdarduzelis")
            Me.columndeposatislargorme = MyBase.Columns("deposatislargorme")
            Me.columndepokassagorme = MyBase.Columns("depokassagorme")
            Me.columnesassehfe = MyBase.Columns("esassehfe")
            Me.columnalislar = MyBase.Columns("alislar")
            Me.columncariler = MyBase.Columns("cariler")
            Me.columnkohnetarixmiqdar = MyBase.Columns("kohnetarixmiqdar")
            Me.columntarixce = MyBase.Columns("tarixce")
            Me.columnpperakendeqaliq = MyBase.Columns("pperakendeqaliq")
            Me.columnmehsulgorme = MyBase.Columns("mehsulgorme")
            Me.columnqaliqhecyergorme = MyBase.Columns("qaliqhecyergorme")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnidistifadeci = New Global.System.Data.DataColumn("idistifadeci", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidistifadeci)
            Me.columncarilerekran = New Global.System.Data.DataColumn("carilerekran", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarilerekran)
            Me.columnmehsulekran = New Global.System.Data.DataColumn("mehsulekran", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmehsulekran)
            Me.columnkassaekran = New Global.System.Data.DataColumn("kassaekran", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkassaekran)
            Me.columnpsatis = New Global.System.Data.DataColumn("psatis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpsatis)
            Me.columnpsimtina = New Global.System.Data.DataColumn("psimtina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpsimtina)
            Me.columnpendirim = New Global.System.Data.DataColumn("pendirim", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpendirim)
            Me.columnpuserler = New Global.System.Data.DataColumn("puserler", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpuserler)
            Me.columnpiade = New Global.System.Data.DataColumn("piade", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiade)
            Me.columnpmiqdardeyis = New Global.System.Data.DataColumn("pmiqdardeyis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpmiqdardeyis)
            Me.columnpqiymetdeyis = New Global.System.Data.DataColumn("pqiymetdeyis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpqiymetdeyis)
            Me.columnpazaltma = New Global.System.Data.DataColumn("pazaltma", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpazaltma)
            Me.columnpcariyesatis = New Global.System.Data.DataColumn("pcariyesatis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcariyesatis)
            Me.columnpkassarapor = New Global.System.Data.DataColumn("pkassarapor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkassarapor)
            Me.columnnbxreport = New Global.System.Data.DataColumn("nbxreport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbxreport)
            Me.columnpqiymetgor = New Global.System.Data.DataColumn("pqiymetgor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpqiymetgor)
            Me.columnpqiymetgorqaliq = New Global.System.Data.DataColumn("pqiymetgorqaliq", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpqiymetgorqaliq)
            Me.columndeporaporgorme = New Global.System.Data.DataColumn("deporaporgorme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeporaporgorme)
            Me.columndeposatissilme = New Global.System.Data.DataColumn("deposatissilme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeposatissilme)
            Me.columndepoalissilme = New Global.System.Data.DataColumn("depoalissilme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepoalissilme)
            Me.columndepoistifadecigorme = New Global.System.Data.DataColumn("depoistifadecigorme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepoistifadecigorme)
            Me.columndepomiqdarduzelis = New Global.System.Data.DataColumn("depomiqdarduzelis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepomiqdarduzelis)
            Me.columndeposatislargorme = New Global.System.Data.DataColumn("deposatislargorme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeposatislargorme)
            Me.columndepokassagorme = New Global.System.Data.DataColumn("depokassagorme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepokassagorme)
            Me.columnesassehfe = New Global.System.Data.DataColumn("esassehfe", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnesassehfe)
            Me.columnalislar = New Global.System.Data.DataColumn("alislar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalislar)
            Me.columncariler = New Global.System.Data.DataColumn("cariler", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncariler)
            Me.columnkohnetarixmiqdar = New Global.System.Data.DataColumn("kohnetarixmiqdar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkohnetarixmiqdar)
            Me.columntarixce = New Global.System.Data.DataColumn("tarixce", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarixce)
            Me.columnpperakendeqaliq = New Global.System.Data.DataColumn("pperakendeqaliq", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpperakendeqaliq)
            Me.columnmehsulgorme = New Global.System.Data.DataColumn("mehsulgorme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmehsulgorme)
            Me.columnqaliqhecyergorme = New Global.System.Data.DataColumn("qaliqhecyergorme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaliqhecyergorme)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columncarilerekran.DefaultValue = false
            Me.columnmehsulekran.DefaultValue = false
            Me.columnkassaekran.DefaultValue = false
            Me.columnpsatis.DefaultValue = false
            Me.columnpsimtina.DefaultValue = false
            Me.columnpendirim.DefaultValue = false
            Me.columnpuserler.DefaultValue = false
            Me.columnpiade.DefaultValue = false
            Me.columnpmiqdardeyis.DefaultValue = false
            Me.columnpqiymetdeyis.DefaultValue = false
            Me.columnpazaltma.DefaultValue = false
            Me.columnpcariyesatis.DefaultValue = false
            Me.columnpkassarapor.DefaultValue = false
            Me.columnnbxreport.DefaultValue = false
            Me.columnpqiymetgor.DefaultValue = false
            Me.columnpqiymetgorqaliq.DefaultValue = false
            Me.columndeporaporgorme.DefaultValue = true
            Me.columndeposatissilme.DefaultValue = true
            Me.columndepoalissilme.DefaultValue = true
            Me.columndepoistifadecigorme.DefaultValue = true
            Me.columndepomiqdarduzelis.DefaultValue = true
            Me.columndeposatislargorme.AllowDBNull = false
            Me.columndeposatislargorme.DefaultValue = true
            Me.columndepokassagorme.AllowDBNull = false
            Me.columndepokassagorme.DefaultValue = true
            Me.columnesassehfe.AllowDBNull = false
            Me.columnesassehfe.DefaultValue = true
            Me.columnalislar.AllowDBNull = false
            Me.columnalislar.DefaultValue = true
            Me.columncariler.AllowDBNull = false
            Me.columncariler.DefaultValue = true
            Me.columnkohnetarixmiqdar.AllowDBNull = false
            Me.columnkohnetarixmiqdar.DefaultValue = true
            Me.columntarixce.AllowDBNull = false
            Me.columntarixce.DefaultValue = true
            Me.columnpperakendeqaliq.AllowDBNull = false
            Me.columnpperakendeqaliq.DefaultValue = true
            Me.columnmehsulgorme.AllowDBNull = false
            Me.columnmehsulgorme.DefaultValue = true
            Me.columnqaliqhecyergorme.DefaultValue = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSelahiyetyukleRow() As SelahiyetyukleRow
            Return CType(Me.NewRow,SelahiyetyukleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SelahiyetyukleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SelahiyetyukleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SelahiyetyukleRowChangedEvent) Is Nothing) Then
                RaiseEvent SelahiyetyukleRowChanged(Me, New SelahiyetyukleRowChangeEvent(CType(e.Row,SelahiyetyukleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SelahiyetyukleRowChangingEvent) Is Nothing) Then
                RaiseEvent SelahiyetyukleRowChanging(Me, New SelahiyetyukleRowChangeEvent(CType(e.Row,SelahiyetyukleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SelahiyetyukleRowDeletedEvent) Is Nothing) Then
                RaiseEvent SelahiyetyukleRowDeleted(Me, New SelahiyetyukleRowChangeEvent(CType(e.Row,SelahiyetyukleRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
