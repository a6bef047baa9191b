Option Strict Off
Option Explicit On

Partial Public Class DbsetReports
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pQaime_satis_hesabat_istifadeciDataTable
        Inherits Global.System.Data.TypedTableBase(Of pQaime_satis_hesabat_istifadeciRow)
        
        Private columnistifadeci As Global.System.Data.DataColumn
        
        Private columnMebleg_Toplam As Global.System.Data.DataColumn
        
        Private columnEndirim_Toplam As Global.System.Data.DataColumn
        
        Private columnEDV_Toplam As Global.System.Data.DataColumn
        
        Private columnYekunMeblag_Toplam As Global.System.Data.DataColumn
        
        Private columnIade_Mebleg_Toplam As Global.System.Data.DataColumn
        
        Private columnIade_Endirim_Toplam As Global.System.Data.DataColumn
        
        Private columnIade_EDV_Toplam As Global.System.Data.DataColumn
        
        Private columnIade_YekunMeblag_Toplam As Global.System.Data.DataColumn
        
        Private columnNet_Mebleg_Toplam As Global.System.Data.DataColumn
        
        Private columnNet_Kart_Toplam As Global.System.Data.DataColumn
        
        Private columnNet_Nagd_Toplam As Global.System.Data.DataColumn
        
        Private columnNet_Bonus_Toplam As Global.System.Data.DataColumn
        
        Private columnNet_Endirim_Toplam As Global.System.Data.DataColumn
        
        Private columnNet_EDV_Toplam As Global.System.Data.DataColumn
        
        Private columnNet_YekunMebleg_Toplam As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pQaime_satis_hesabat_istifadeci"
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
        Public ReadOnly Property istifadeciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnistifadeci
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Mebleg_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMebleg_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Endirim_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndirim_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDV_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDV_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property YekunMeblag_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYekunMeblag_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Iade_Mebleg_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIade_Mebleg_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Iade_Endirim_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIade_Endirim_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Iade_EDV_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIade_EDV_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Iade_YekunMeblag_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIade_YekunMeblag_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Net_Mebleg_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_Mebleg_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Net_Kart_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_Kart_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Net_Nagd_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_Nagd_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Net_Bonus_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_Bonus_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Net_Endirim_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_Endirim_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Net_EDV_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_EDV_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Net_YekunMebleg_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_YekunMebleg_Toplam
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As pQaime_satis_hesabat_istifadeciRow
            Get
                Return CType(Me.Rows(index),pQaime_satis_hesabat_istifadeciRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pQaime_satis_hesabat_istifadeciRowChanging As pQaime_satis_hesabat_istifadeciRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pQaime_satis_hesabat_istifadeciRowChanged As pQaime_satis_hesabat_istifadeciRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pQaime_satis_hesabat_istifadeciRowDeleting As pQaime_satis_hesabat_istifadeciRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pQaime_satis_hesabat_istifadeciRowDeleted As pQaime_satis_hesabat_istifadeciRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpQaime_satis_hesabat_istifadeciRow(ByVal row As pQaime_satis_hesabat_istifadeciRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpQaime_satis_hesabat_istifadeciRow( _
                    ByVal istifadeci As String,  _
                    ByVal Mebleg_Toplam As Decimal,  _
                    ByVal Endirim_Toplam As Decimal,  _
                    ByVal EDV_Toplam As Decimal,  _
                    ByVal YekunMeblag_Toplam As Decimal,  _
                    ByVal Iade_Mebleg_Toplam As Decimal,  _
                    ByVal Iade_Endirim_Toplam As Decimal,  _
                    ByVal Iade_EDV_Toplam As Decimal,  _
                    ByVal Iade_YekunMeblag_Toplam As Decimal,  _
                    ByVal Net_Mebleg_Toplam As Decimal,  _
                    ByVal Net_Kart_Toplam As Decimal,  _
                    ByVal Net_Nagd_Toplam As Decimal,  _
                    ByVal Net_Bonus_Toplam As Decimal,  _
                    ByVal Net_Endirim_Toplam As Decimal,  _
                    ByVal Net_EDV_Toplam As Decimal,  _
                    ByVal Net_YekunMebleg_Toplam As Decimal) As pQaime_satis_hesabat_istifadeciRow
            Dim rowpQaime_satis_hesabat_istifadeciRow As pQaime_satis_hesabat_istifadeciRow = CType(Me.NewRow,pQaime_satis_hesabat_istifadeciRow)
            Dim columnValuesArray() As Object = New Object() {istifadeci, Mebleg_Toplam, Endirim_Toplam, EDV_Toplam, YekunMeblag_Toplam, Iade_Mebleg_Toplam, Iade_Endirim_Toplam, Iade_EDV_Toplam, Iade_YekunMeblag_Toplam, Net_Mebleg_Toplam, Net_Kart_Toplam, Net_Nagd_Toplam, Net_Bonus_Toplam, Net_Endirim_Toplam, Net_EDV_Toplam, Net_YekunMebleg_Toplam}
            rowpQaime_satis_hesabat_istifadeciRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpQaime_satis_hesabat_istifadeciRow)
            Return rowpQaime_satis_hesabat_istifadeciRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pQaime_satis_hesabat_istifadeciDataTable = CType(MyBase.Clone,pQaime_satis_hesabat_istifadeciDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pQaime_satis_hesabat_istifadeciDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnistifadeci = MyBase.Columns("istifadeci")
            Me.columnMebleg_Toplam = MyBase.Columns("Mebleg Toplam")
            Me.columnEndirim_Toplam = MyBase.Columns("Endirim Toplam")
            Me.columnEDV_Toplam = MyBase.Columns("EDV Toplam")
            Me.columnYekunMeblag_Toplam = MyBase.Columns("YekunMeblag Toplam")
            Me.columnIade_Mebleg_Toplam = MyBase.Columns("Iade Mebleg Toplam")
            Me.columnIade_Endirim_Toplam = MyBase.Columns("Iade Endirim Toplam")
            Me.columnIade_EDV_Toplam = MyBase.Columns("Iade EDV Toplam")
            Me.columnIade_YekunMeblag_Toplam = MyBase.Columns("Iade YekunMeblag Toplam")
            Me.columnNet_Mebleg_Toplam = MyBase.Columns("Net Mebleg Toplam")
            Me.columnNet_Kart_Toplam = MyBase.Columns("Net Kart Toplam")
            Me.columnNet_Nagd_Toplam = MyBase.Columns("Net Nagd Toplam")
            Me.columnNet_Bonus_Toplam = MyBase.Columns("Net Bonus Toplam")
            Me.columnNet_Endirim_Toplam = MyBase.Columns("Net Endirim Toplam")
            Me.columnNet_EDV_Toplam = MyBase.Columns("Net EDV Toplam")
            Me.columnNet_YekunMebleg_Toplam = MyBase.Columns("Net YekunMebleg Toplam")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnistifadeci = New Global.System.Data.DataColumn("istifadeci", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnistifadeci)
            Me.columnMebleg_Toplam = New Global.System.Data.DataColumn("Mebleg Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMebleg_Toplam)
            Me.columnEndirim_Toplam = New Global.System.Data.DataColumn("Endirim Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndirim_Toplam)
            Me.columnEDV_Toplam = New Global.System.Data.DataColumn("EDV Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDV_Toplam)
            Me.columnYekunMeblag_Toplam = New Global.System.Data.DataColumn("YekunMeblag Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYekunMeblag_Toplam)
            Me.columnIade_Mebleg_Toplam = New Global.System.Data.DataColumn("Iade Mebleg Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIade_Mebleg_Toplam)
            Me.columnIade_Endirim_Toplam = New Global.System.Data.DataColumn("Iade Endirim Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIade_Endirim_Toplam)
            Me.columnIade_EDV_Toplam = New Global.System.Data.DataColumn("Iade EDV Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIade_EDV_Toplam)
            Me.columnIade_YekunMeblag_Toplam = New Global.System.Data.DataColumn("Iade YekunMeblag Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIade_YekunMeblag_Toplam)
            Me.columnNet_Mebleg_Toplam = New Global.System.Data.DataColumn("Net Mebleg Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Mebleg_Toplam)
            Me.columnNet_Kart_Toplam = New Global.System.Data.DataColumn("Net Kart Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Kart_Toplam)
            Me.columnNet_Nagd_Toplam = New Global.System.Data.DataColumn("Net Nagd Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Nagd_Toplam)
            Me.columnNet_Bonus_Toplam = New Global.System.Data.DataColumn("Net Bonus Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Bonus_Toplam)
            Me.columnNet_Endirim_Toplam = New Global.System.Data.DataColumn("Net Endirim Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Endirim_Toplam)
            Me.columnNet_EDV_Toplam = New Global.System.Data.DataColumn("Net EDV Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_EDV_Toplam)
            Me.columnNet_YekunMebleg_Toplam = New Global.System.Data.DataColumn("Net YekunMebleg Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_YekunMebleg_Toplam)
            Me.columnistifadeci.MaxLength = 100
            Me.columnMebleg_Toplam.ReadOnly = true
            Me.columnEndirim_Toplam.ReadOnly = true
            Me.columnEDV_Toplam.ReadOnly = true
            Me.columnYekunMeblag_Toplam.ReadOnly = true
            Me.columnIade_Mebleg_Toplam.ReadOnly = true
            Me.columnIade_Endirim_Toplam.ReadOnly = true
            Me.columnIade_EDV_Toplam.ReadOnly = true
            Me.columnIade_YekunMeblag_Toplam.ReadOnly = true
            Me.columnNet_Mebleg_Toplam.ReadOnly = true
            Me.columnNet_Kart_Toplam.ReadOnly = true
            Me.columnNet_Nagd_Toplam.ReadOnly = true
            Me.columnNet_Bonus_Toplam.ReadOnly = true
            Me.columnNet_Endirim_Toplam.ReadOnly = true
            Me.columnNet_EDV_Toplam.ReadOnly = true
            Me.columnNet_YekunMebleg_Toplam.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpQaime_satis_hesabat_istifadeciRow() As pQaime_satis_hesabat_istifadeciRow
            Return CType(Me.NewRow,pQaime_satis_hesabat_istifadeciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pQaime_satis_hesabat_istifadeciRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pQaime_satis_hesabat_istifadeciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pQaime_satis_hesabat_istifadeciRowChanged(Me, New pQaime_satis_hesabat_istifadeciRowChangeEvent(CType(e.Row,pQaime_satis_hesabat_istifadeciRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pQaime_satis_hesabat_istifadeciRowChanging(Me, New pQaime_satis_hesabat_istifadeciRowChangeEvent(CType(e.Row,pQaime_satis_hesabat_istifadeciRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pQaime_satis_hesabat_istifadeciRowDeleted(Me, New pQaime_satis_hesabat_istifadeciRowChangeEvent(CType(e.Row,pQaime_satis_hesabat_istifadeciRow), e.Action))
        End Sub
        
    End Class
    
End Class
