Option Strict Off
Option Explicit On

Namespace setsatisqaimeTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class QaimelerqaytarmaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Qaimelerqaytarma"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("idqaimetip", "idqaimetip")
            tableMapping.ColumnMappings.Add("idcari", "idcari")
            tableMapping.ColumnMappings.Add("idistifadeci", "idistifadeci")
            tableMapping.ColumnMappings.Add("idkassa", "idkassa")
            tableMapping.ColumnMappings.Add("idkart", "idkart")
            tableMapping.ColumnMappings.Add("kartfaiz", "kartfaiz")
            tableMapping.ColumnMappings.Add("idodenistip", "idodenistip")
            tableMapping.ColumnMappings.Add("idambar", "idambar")
            tableMapping.ColumnMappings.Add("tarix1", "tarix1")
            tableMapping.ColumnMappings.Add("tarix2", "tarix2")
            tableMapping.ColumnMappings.Add("saat", "saat")
            tableMapping.ColumnMappings.Add("nomre", "nomre")
            tableMapping.ColumnMappings.Add("mebleg", "mebleg")
            tableMapping.ColumnMappings.Add("endirim", "endirim")
            tableMapping.ColumnMappings.Add("endirimfaiz", "endirimfaiz")
            tableMapping.ColumnMappings.Add("edvtoplam", "edvtoplam")
            tableMapping.ColumnMappings.Add("yekunmebleg", "yekunmebleg")
            tableMapping.ColumnMappings.Add("odendi", "odendi")
            tableMapping.ColumnMappings.Add("qaytarildi", "qaytarildi")
            tableMapping.ColumnMappings.Add("girenbonus", "girenbonus")
            tableMapping.ColumnMappings.Add("qaimeno", "qaimeno")
            tableMapping.ColumnMappings.Add("iademebleg", "iademebleg")
            tableMapping.ColumnMappings.Add("qaimegorunenmenbleg", "qaimegorunenmenbleg")
            tableMapping.ColumnMappings.Add("idkassaqebzucun", "idkassaqebzucun")
            tableMapping.ColumnMappings.Add("girenmebleg", "girenmebleg")
            tableMapping.ColumnMappings.Add("cixanmebleg", "cixanmebleg")
            tableMapping.ColumnMappings.Add("documentid", "documentid")
            tableMapping.ColumnMappings.Add("documentnumber", "documentnumber")
            tableMapping.ColumnMappings.Add("shiftdocumentnumber", "shiftdocumentnumber")
            tableMapping.ColumnMappings.Add("shortdocumentid", "shortdocumentid")
            tableMapping.ColumnMappings.Add("nagdodeme", "nagdodeme")
            tableMapping.ColumnMappings.Add("kreditodeme", "kreditodeme")
            tableMapping.ColumnMappings.Add("bonusodeme", "bonusodeme")
            tableMapping.ColumnMappings.Add("kassaad", "kassaad")
            tableMapping.ColumnMappings.Add("odemetip", "odemetip")
            tableMapping.ColumnMappings.Add("qaimetipi", "qaimetipi")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.WeldaRio.My.MySettings.Default.datamagazaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Qaimeler.id, Qaimeler.idqaimetip, Qaimeler.idcari, Qaimeler.idistifade"& _ 
                "ci, Qaimeler.idkassa, Qaimeler.idkart, Qaimeler.kartfaiz, Qaimeler.idodenistip, "& _ 
                "Qaimeler.idambar, Qaimeler.tarix1, Qaimeler.tarix2, Qaimeler.saat, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Qaimeler.nomre, Qaimeler.qaimeno, Qaimeler.mebleg, Qaimeler.endirim, Qaimeler.end"& _ 
                "irimfaiz, Qaimeler.edvtoplam, Qaimeler.yekunmebleg, Qaimeler.iademebleg, Qaimele"& _ 
                "r.qaimegorunenmenbleg, Qaimeler.odendi, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Qaimeler.qaytarildi, Qaimeler.girenbonus, Qaimeler.idkassaqebzucun, Qaimeler.gir"& _ 
                "enmebleg, Qaimeler.cixanmebleg, Qaimeler.documentid, Qaimeler.documentnumber, Qa"& _ 
                "imeler.shiftdocumentnumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Qaimeler.shortdocumentid, Qaimeler.nagdodeme, Qaimeler.kreditodeme, Qaimeler.bon"& _ 
                "usodeme, kassalar.kassaad, odemetipler.odemetip, Qaimetipler.qaimetipi"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Qaimeler IN"& _ 
                "NER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         kassalar ON Qaimeler.idkassa = kassal"& _ 
                "ar.id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         odemetipler ON Qaimeler.idodenistip"& _ 
                " = odemetipler.id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Qaimetipler ON Qaimeler.id"& _ 
                "qaimetip = Qaimetipler.id"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        Qaimeler.bonusodeme, Qaimeler.cixanmebleg, Qaimeler.documentid, Qaim"& _ 
                "eler.documentnumber, Qaimeler.edvtoplam, Qaimeler.endirim, Qaimeler.endirimfaiz,"& _ 
                " Qaimeler.girenbonus, Qaimeler.girenmebleg, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Qaimeler.iademebleg, Q"& _ 
                "aimeler.id, Qaimeler.idambar, Qaimeler.idcari, Qaimeler.idistifadeci, Qaimeler.id"& _ 
                "kart, Qaimeler.idkassa, Qaimeler.idkassaqebzucun, Qaimeler.idodenistip, Qaimeler"& _ 
                ".idqaimetip, Qaimeler.kartfaiz, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Qaimeler.kreditodeme, Qaim"& _ 
                "eler.mebleg, Qaimeler.nagdodeme, Qaimeler.nomre, Qaimeler.odendi, Qaimeler.qaimeg"& _ 
                "orunenmenbleg, Qaimeler.qaimeno, Qaimeler.qaytarildi, Qaimeler.saat, Qaimeler.shi"& _ 
                "ftdocumentnumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Qaimeler.shortdocumentid, Qaimeler.tarix1, Qai"& _ 
                "meler.tarix2, Qaimeler.yekunmebleg, kassalar.kassaad, odemetipler.odemetip, Qaime"& _ 
                "tipler.qaimetipi"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Qaimeler INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         kassa"& _ 
                "lar ON Qaimeler.idkassa = kassalar.id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         odemet"& _ 
                "ipler ON Qaimeler.idodenistip = odemetipler.id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "                 Qaimetipler ON Qaimeler.idqaimetip = Qaimetipler.id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Qaimeler"& _ 
                ".nomre = @Param2)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Param2", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "nomre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        Qaimeler.bonusodeme, Qaimeler.cixanmebleg, Qaimeler.documentid, Qaim"& _ 
                "eler.documentnumber, Qaimeler.edvtoplam, Qaimeler.endirim, Qaimeler.endirimfaiz,"& _ 
                " Qaimeler.girenbonus, Qaimeler.girenmebleg, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Qaimeler.iademebleg, Q"& _ 
                "aimeler.id, Qaimeler.idambar, Qaimeler.idcari, Qaimeler.idistifadeci, Qaimeler.id"& _ 
                "kart, Qaimeler.idkassa, Qaimeler.idkassaqebzucun, Qaimeler.idodenistip, Qaimeler"& _ 
                ".idqaimetip, Qaimeler.kartfaiz, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Qaimeler.kreditodeme, Qaim"& _ 
                "eler.mebleg, Qaimeler.nagdodeme, Qaimeler.nomre, Qaimeler.odendi, Qaimeler.qaimeg"& _ 
                "orunenmenbleg, Qaimeler.qaimeno, Qaimeler.qaytarildi, Qaimeler.saat, Qaimeler.shi"& _ 
                "ftdocumentnumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Qaimeler.shortdocumentid, Qaimeler.tarix1, Qai"& _ 
                "meler.tarix2, Qaimeler.yekunmebleg, kassalar.kassaad, odemetipler.odemetip, Qaime"& _ 
                "tipler.qaimetipi"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Qaimeler INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         kassa"& _ 
                "lar ON Qaimeler.idkassa = kassalar.id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Qaime"& _ 
                "tipler ON Qaimeler.idqaimetip = Qaimetipler.id "& _ 
                "INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         odemetipler ON Qaimeler.idodenistip = od"& _ 
                "emetipler.id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Qaimeler.id = @Param1)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Param1", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        Qaimeler.bonusodeme, Qaimeler.cixanmebleg, Qaimeler.documentid, Qaim"& _ 
                "eler.documentnumber, Qaimeler.edvtoplam, Qaimeler.endirim, Qaimeler.endirimfaiz,"& _ 
                " Qaimeler.girenbonus, Qaimeler.girenmebleg, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Qaimeler.iademebleg, Q"& _ 
                "aimeler.id, Qaimeler.idambar, Qaimeler.idcari, Qaimeler.idistifadeci, Qaimeler.id"& _ 
                "kart, Qaimeler.idkassa, Qaimeler.idkassaqebzucun, Qaimeler.idodenistip, Qaimeler"& _ 
                ".idqaimetip, Qaimeler.kartfaiz, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Qaimeler.kreditodeme, Qaim"& _ 
                "eler.mebleg, Qaimeler.nagdodeme, Qaimeler.nomre, Qaimeler.odendi, Qaimeler.qaimeg"& _ 
                "orunenmenbleg, Qaimeler.qaimeno, Qaimeler.qaytarildi, Qaimeler.saat, Qaimeler.shi"& _ 
                "ftdocumentnumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Qaimeler.shortdocumentid, Qaimeler.tarix1, Qai"& _ 
                "meler.tarix2, Qaimeler.yekunmebleg, kassalar.kassaad, odemetipler.odemetip, Qaime"& _ 
                "tipler.qaimetipi"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Qaimeler INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         kassa"& _ 
                "lar ON Qaimeler.idkassa = kassalar.id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Qaime"& _ 
                "tipler ON Qaimeler.idqaimetip = Qaimetipler.id "& _ 
                "INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         odemetipler ON Qaimeler.idodenistip = od"& _ 
                "emetipler.id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Qaimeler.documentnumber = @Param2)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Param2", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "documentnumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As setsatisqaime.QaimelerqaytarmaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As setsatisqaime.QaimelerqaytarmaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As setsatisqaime.QaimelerqaytarmaDataTable = New setsatisqaime.QaimelerqaytarmaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As setsatisqaime.QaimelerqaytarmaDataTable, ByVal Param2 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Param2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param2,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal Param2 As String) As setsatisqaime.QaimelerqaytarmaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Param2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param2,String)
            End If
            Dim dataTable As setsatisqaime.QaimelerqaytarmaDataTable = New setsatisqaime.QaimelerqaytarmaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy1(ByVal dataTable As setsatisqaime.QaimelerqaytarmaDataTable, ByVal Param1 As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy1(ByVal Param1 As Integer) As setsatisqaime.QaimelerqaytarmaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1,Integer)
            Dim dataTable As setsatisqaime.QaimelerqaytarmaDataTable = New setsatisqaime.QaimelerqaytarmaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy2(ByVal dataTable As setsatisqaime.QaimelerqaytarmaDataTable, ByVal Param2 As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Param2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param2.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy2(ByVal Param2 As Global.System.Nullable(Of Decimal)) As setsatisqaime.QaimelerqaytarmaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Param2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param2.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As setsatisqaime.QaimelerqaytarmaDataTable = New setsatisqaime.QaimelerqaytarmaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
