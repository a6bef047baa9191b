Option Strict Off
Option Explicit On

Namespace setistifadecilerTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class selahiyetlerTableAdapter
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
            tableMapping.DataSetTable = "selahiyetler"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("idistifadeci", "idistifadeci")
            tableMapping.ColumnMappings.Add("carilerekran", "carilerekran")
            tableMapping.ColumnMappings.Add("mehsulekran", "mehsulekran")
            tableMapping.ColumnMappings.Add("kassaekran", "kassaekran")
            tableMapping.ColumnMappings.Add("psatis", "psatis")
            tableMapping.ColumnMappings.Add("psimtina", "psimtina")
            tableMapping.ColumnMappings.Add("pendirim", "pendirim")
            tableMapping.ColumnMappings.Add("puserler", "puserler")
            tableMapping.ColumnMappings.Add("piade", "piade")
            tableMapping.ColumnMappings.Add("pmiqdardeyis", "pmiqdardeyis")
            tableMapping.ColumnMappings.Add("pqiymetdeyis", "pqiymetdeyis")
            tableMapping.ColumnMappings.Add("pazaltma", "pazaltma")
            tableMapping.ColumnMappings.Add("pcariyesatis", "pcariyesatis")
            tableMapping.ColumnMappings.Add("pkassarapor", "pkassarapor")
            tableMapping.ColumnMappings.Add("nbxreport", "nbxreport")
            tableMapping.ColumnMappings.Add("pqiymetgor", "pqiymetgor")
            tableMapping.ColumnMappings.Add("pqiymetgorqaliq", "pqiymetgorqaliq")
            tableMapping.ColumnMappings.Add("deporaporgorme", "deporaporgorme")
            tableMapping.ColumnMappings.Add("deposatissilme", "deposatissilme")
            tableMapping.ColumnMappings.Add("depoalissilme", "depoalissilme")
            tableMapping.ColumnMappings.Add("depoistifadecigorme", "depoistifadecigorme")
            tableMapping.ColumnMappings.Add("depomiqdarduzelis", "depomiqdarduzelis")
            tableMapping.ColumnMappings.Add("deposatislargorme", "deposatislargorme")
            tableMapping.ColumnMappings.Add("depokassagorme", "depokassagorme")
            tableMapping.ColumnMappings.Add("esassehfe", "esassehfe")
            tableMapping.ColumnMappings.Add("alislar", "alislar")
            tableMapping.ColumnMappings.Add("cariler", "cariler")
            tableMapping.ColumnMappings.Add("tarixce", "tarixce")
            tableMapping.ColumnMappings.Add("kohnetarixmiqdar", "kohnetarixmiqdar")
            tableMapping.ColumnMappings.Add("pperakendeqaliq", "pperakendeqaliq")
            tableMapping.ColumnMappings.Add("mehsulgorme", "mehsulgorme")
            tableMapping.ColumnMappings.Add("qaliqhecyergorme", "qaliqhecyergorme")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [selahiyetler] WHERE (([id] = @Original_id) AND ((@IsNull_idisti"& _ 
                "fadeci = 1 AND [idistifadeci] IS NULL) OR ([idistifadeci] = @Original_idistifade"& _ 
                "ci)) AND ((@IsNull_carilerekran = 1 AND [carilerekran] IS NULL) OR ([carilerekra"& _ 
                "n] = @Original_carilerekran)) AND ((@IsNull_mehsulekran = 1 AND [mehsulekran] IS"& _ 
                " NULL) OR ([mehsulekran] = @Original_mehsulekran)) AND ((@IsNull_kassaekran = 1 "& _ 
                "AND [kassaekran] IS NULL) OR ([kassaekran] = @Original_kassaekran)) AND ((@IsNull"& _ 
                "_psatis = 1 AND [psatis] IS NULL) OR ([psatis] = @Original_psatis)) AND ((@IsNull"& _ 
                "_psimtina = 1 AND [psimtina] IS NULL) OR ([psimtina] = @Original_psimtina)) AND ("& _ 
                "(@IsNull_pendirim = 1 AND [pendirim] IS NULL) OR ([pendirim] = @Original_pendirim"& _ 
                ")) AND ((@IsNull_puserler = 1 AND [puserler] IS NULL) OR ([puserler] = @Original_"& _ 
                "puserler)) AND ((@IsNull_piade = 1 AND [piade] IS NULL) OR ([piade] = @Original_p"& _ 
                "iade)) AND ((@IsNull_pmiqdardeyis = 1 AND [pmiqdardeyis] IS NULL) OR ([pmiqdardey"& _ 
                "is] = @Original_pmiqdardeyis)) AND ((@IsNull_pqiymetdeyis = 1 AND [pqiymetdeyis] I"& _ 
                "S NULL) OR ([pqiymetdeyis] = @Original_pqiymetdeyis)) AND ((@IsNull_pcariyesatis "& _ 
                "= 1 AND [pcariyesatis] IS NULL) OR ([pcariyesatis] = @Original_pcariyesatis)) AND"& _ 
                " ((@IsNull_pazaltma = 1 AND [pazaltma] IS NULL) OR ([pazaltma] = @Original_pazalt"& _ 
                "ma)) AND ((@IsNull_pkassarapor = 1 AND [pkassarapor] IS NULL) OR ([pkassarapor] ="& _ 
                " @Original_pkassarapor)) AND ((@IsNull_nbxreport = 1 AND [nbxreport] IS NULL) OR "& _ 
                "([nbxreport] = @Original_nbxreport)) AND ((@IsNull_pqiymetgor = 1 AND [pqiymetgor"& _ 
                "] IS NULL) OR ([pqiymetgor] = @Original_pqiymetgor)) AND ((@IsNull_pqiymetgorqali"& _ 
                "q = 1 AND [pqiymetgorqaliq] IS NULL) OR ([pqiymetgorqaliq] = @Original_pqiymetgor"& _ 
                "qaliq)) AND ((@IsNull_deporaporgorme = 1 AND [deporaporgorme] IS NULL) OR ([depor"& _ 
                "aporgorme] = @Original_deporaporgorme)) AND ((@IsNull_deposatissilme = 1 AND [dep"& _ 
                "osatissilme] IS NULL) OR ([deposatissilme] = @Original_deposatissilme)) AND ((@Is"& _ 
                "Null_depoalissilme = 1 AND [depoalissilme] IS NULL) OR ([depoalissilme] = @Origin"& _ 
                "al_depoalissilme)) AND ((@IsNull_depoistifadecigorme = 1 AND [depoistifadecigorme"& _ 
                "] IS NULL) OR ([depoistifadecigorme] = @Original_depoistifadecigorme)) AND ((@IsN"& _ 
                "ull_depomiqdarduzelis = 1 AND [depomiqdarduzelis] IS NULL) OR ([depomiqdarduzelis"& _ 
                "] = @Original_depomiqdarduzelis)) AND ([deposatislargorme] = @Original_deposatisl"& _ 
                "argorme) AND ([depokassagorme] = @Original_depokassagorme) AND ([esassehfe] = @Or"& _ 
                "iginal_esassehfe) AND ([alislar] = @Original_alislar) AND ([cariler] = @Original_"& _ 
                "cariler) AND ([tarixce] = @Original_tarixce) AND ([kohnetarixmiqdar] = @Original_"& _ 
                "kohnetarixmiqdar) AND ([pperakendeqaliq] = @Original_pperakendeqaliq) AND ([mehsu"& _ 
                "lgorme] = @Original_mehsulgorme) AND ((@IsNull_qaliqhecyergorme = 1 AND [qaliqhec"& _ 
                "yergorme] IS NULL) OR ([qaliqhecyergorme] = @Original_qaliqhecyergorme)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_idistifadeci", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idistifadeci", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idistifadeci", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idistifadeci", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_carilerekran", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "carilerekran", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_carilerekran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "carilerekran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mehsulekran", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mehsulekran", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mehsulekran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mehsulekran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_kassaekran", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kassaekran", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_kassaekran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kassaekran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_psatis", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "psatis", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_psatis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "psatis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_psimtina", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "psimtina", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_psimtina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "psimtina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pendirim", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pendirim", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pendirim", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pendirim", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_puserler", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "puserler", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_puserler", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "puserler", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_piade", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "piade", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_piade", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "piade", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pmiqdardeyis", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pmiqdardeyis", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pmiqdardeyis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pmiqdardeyis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pqiymetdeyis", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetdeyis", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pqiymetdeyis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetdeyis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pcariyesatis", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pcariyesatis", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pcariyesatis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pcariyesatis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pazaltma", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pazaltma", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pazaltma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pazaltma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pkassarapor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pkassarapor", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pkassarapor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pkassarapor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nbxreport", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nbxreport", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nbxreport", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nbxreport", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pqiymetgor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetgor", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pqiymetgor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetgor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pqiymetgorqaliq", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetgorqaliq", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pqiymetgorqaliq", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetgorqaliq", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_deporaporgorme", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deporaporgorme", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_deporaporgorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deporaporgorme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_deposatissilme", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deposatissilme", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_deposatissilme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deposatissilme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_depoalissilme", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depoalissilme", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_depoalissilme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depoalissilme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_depoistifadecigorme", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depoistifadecigorme", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_depoistifadecigorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depoistifadecigorme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_depomiqdarduzelis", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depomiqdarduzelis", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_depomiqdarduzelis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depomiqdarduzelis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_deposatislargorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deposatislargorme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_depokassagorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depokassagorme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_esassehfe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "esassehfe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alislar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alislar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cariler", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cariler", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tarixce", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tarixce", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_kohnetarixmiqdar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kohnetarixmiqdar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pperakendeqaliq", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pperakendeqaliq", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mehsulgorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mehsulgorme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_qaliqhecyergorme", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qaliqhecyergorme", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qaliqhecyergorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qaliqhecyergorme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [selahiyetler] ([idistifadeci], [carilerekran], [mehsulekran], [kass"& _ 
                "aekran], [psatis], [psimtina], [pendirim], [puserler], [piade], [pmiqdardeyis], ["& _ 
                "pqiymetdeyis], [pcariyesatis], [pazaltma], [pkassarapor], [nbxreport], [pqiymetg"& _ 
                "or], [pqiymetgorqaliq], [deporaporgorme], [deposatissilme], [depoalissilme], [de"& _ 
                "poistifadecigorme], [depomiqdarduzelis], [deposatislargorme], [depokassagorme], "& _ 
                "[esassehfe], [alislar], [cariler], [tarixce], [kohnetarixmiqdar], [pperakendeqal"& _ 
                "iq], [mehsulgorme], [qaliqhecyergorme]) VALUES (@idistifadeci, @carilerekran, @m"& _ 
                "ehsulekran, @kassaekran, @psatis, @psimtina, @pendirim, @puserler, @piade, @pmiqd"& _ 
                "ardeyis, @pqiymetdeyis, @pcariyesatis, @pazaltma, @pkassarapor, @nbxreport, @pqiy"& _ 
                "metgor, @pqiymetgorqaliq, @deporaporgorme, @deposatissilme, @depoalissilme, @depo"& _ 
                "istifadecigorme, @depomiqdarduzelis, @deposatislargorme, @depokassagorme, @esas"& _ 
                "sehfe, @alislar, @cariler, @tarixce, @kohnetarixmiqdar, @pperakendeqaliq, @mehsul"& _ 
                "gorme, @qaliqhecyergorme);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, idistifadeci, carilerekran, meh"& _ 
                "sulekran, kassaekran, psatis, psimtina, pendirim, puserler, piade, pmiqdardeyis, "& _ 
                "pqiymetdeyis, pcariyesatis, pazaltma, pkassarapor, nbxreport, pqiymetgor, pqiymet"& _ 
                "gorqaliq, deporaporgorme, deposatissilme, depoalissilme, depoistifadecigorme, dep"& _ 
                "omiqdarduzelis, deposatislargorme, depokassagorme, esassehfe, alislar, cariler, t"& _ 
                "arixce, kohnetarixmiqdar, pperakendeqaliq, mehsulgorme, qaliqhecyergorme FROM se"& _ 
                "lahiyetler WHERE (id = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idistifadeci", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idistifadeci", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@carilerekran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "carilerekran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mehsulekran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mehsulekran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kassaekran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kassaekran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@psatis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "psatis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@psimtina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "psimtina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pendirim", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pendirim", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@puserler", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "puserler", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@piade", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "piade", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pmiqdardeyis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pmiqdardeyis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pqiymetdeyis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetdeyis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pcariyesatis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pcariyesatis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pazaltma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pazaltma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pkassarapor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pkassarapor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nbxreport", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nbxreport", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pqiymetgor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetgor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pqiymetgorqaliq", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetgorqaliq", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@deporaporgorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deporaporgorme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@deposatissilme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deposatissilme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depoalissilme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depoalissilme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depoistifadecigorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depoistifadecigorme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depomiqdarduzelis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depomiqdarduzelis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@deposatislargorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deposatislargorme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depokassagorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depokassagorme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@esassehfe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "esassehfe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alislar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alislar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cariler", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cariler", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tarixce", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tarixce", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kohnetarixmiqdar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kohnetarixmiqdar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pperakendeqaliq", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pperakendeqaliq", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mehsulgorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mehsulgorme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qaliqhecyergorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qaliqhecyergorme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [selahiyetler] SET [idistifadeci] = @idistifadeci, [carilerekran] = @car"& _ 
                "ilerekran, [mehsulekran] = @mehsulekran, [kassaekran] = @kassaekran, [psatis] = @"& _ 
                "psatis, [psimtina] = @psimtina, [pendirim] = @pendirim, [puserler] = @puserler, ["& _ 
                "piade] = @piade, [pmiqdardeyis] = @pmiqdardeyis, [pqiymetdeyis] = @pqiymetdeyis, "& _ 
                "[pcariyesatis] = @pcariyesatis, [pazaltma] = @pazaltma, [pkassarapor] = @pkassara"& _ 
                "por, [nbxreport] = @nbxreport, [pqiymetgor] = @pqiymetgor, [pqiymetgorqaliq] = @p"& _ 
                "qiymetgorqaliq, [deporaporgorme] = @deporaporgorme, [deposatissilme] = @deposatis"& _ 
                "silme, [depoalissilme] = @depoalissilme, [depoistifadecigorme] = @depoistifadecig"& _ 
                "orme, [depomiqdarduzelis] = @depomiqdarduzelis, [deposatislargorme] = @deposatisl"& _ 
                "argorme, [depokassagorme] = @depokassagorme, [esassehfe] = @esassehfe, [alislar] "& _ 
                "= @alislar, [cariler] = @cariler, [tarixce] = @tarixce, [kohnetarixmiqdar] = @koh"& _ 
                "netarixmiqdar, [pperakendeqaliq] = @pperakendeqaliq, [mehsulgorme] = @mehsulgorme"& _ 
                ", [qaliqhecyergorme] = @qaliqhecyergorme WHERE (([id] = @Original_id) AND ((@IsNu"& _ 
                "ll_idistifadeci = 1 AND [idistifadeci] IS NULL) OR ([idistifadeci] = @Original_i"& _ 
                "distifadeci)) AND ((@IsNull_carilerekran = 1 AND [carilerekran] IS NULL) OR ([ca"& _ 
                "rilerekran] = @Original_carilerekran)) AND ((@IsNull_mehsulekran = 1 AND [mehsule"& _ 
                "kran] IS NULL) OR ([mehsulekran] = @Original_mehsulekran)) AND ((@IsNull_kassaekr"& _ 
                "an = 1 AND [kassaekran] IS NULL) OR ([kassaekran] = @Original_kassaekran)) AND (("& _ 
                "@IsNull_psatis = 1 AND [psatis] IS NULL) OR ([psatis] = @Original_psatis)) AND (("& _ 
                "@IsNull_psimtina = 1 AND [psimtina] IS NULL) OR ([psimtina] = @Original_psimtina)"& _ 
                ") AND ((@IsNull_pendirim = 1 AND [pendirim] IS NULL) OR ([pendirim] = @Original_p"& _ 
                "endirim)) AND ((@IsNull_puserler = 1 AND [puserler] IS NULL) OR ([puserler] = @Or"& _ 
                "iginal_puserler)) AND ((@IsNull_piade = 1 AND [piade] IS NULL) OR ([piade] = @Ori"& _ 
                "ginal_piade)) AND ((@IsNull_pmiqdardeyis = 1 AND [pmiqdardeyis] IS NULL) OR ([pmi"& _ 
                "qdardeyis] = @Original_pmiqdardeyis)) AND ((@IsNull_pqiymetdeyis = 1 AND [pqiymet"& _ 
                "deyis] IS NULL) OR ([pqiymetdeyis] = @Original_pqiymetdeyis)) AND ((@IsNull_pcari"& _ 
                "yesatis = 1 AND [pcariyesatis] IS NULL) OR ([pcariyesatis] = @Original_pcariyesat"& _ 
                "is)) AND ((@IsNull_pazaltma = 1 AND [pazaltma] IS NULL) OR ([pazaltma] = @Origina"& _ 
                "l_pazaltma)) AND ((@IsNull_pkassarapor = 1 AND [pkassarapor] IS NULL) OR ([pkassa"& _ 
                "rapor] = @Original_pkassarapor)) AND ((@IsNull_nbxreport = 1 AND [nbxreport] IS N"& _ 
                "ULL) OR ([nbxreport] = @Original_nbxreport)) AND ((@IsNull_pqiymetgor = 1 AND [pq"& _ 
                "iymetgor] IS NULL) OR ([pqiymetgor] = @Original_pqiymetgor)) AND ((@IsNull_pqiyme"& _ 
                "tgorqaliq = 1 AND [pqiymetgorqaliq] IS NULL) OR ([pqiymetgorqaliq] = @Original_pq"& _ 
                "iymetgorqaliq)) AND ((@IsNull_deporaporgorme = 1 AND [deporaporgorme] IS NULL) OR"& _ 
                " ([deporaporgorme] = @Original_deporaporgorme)) AND ((@IsNull_deposatissilme = 1 "& _ 
                "AND [deposatissilme] IS NULL) OR ([deposatissilme] = @Original_deposatissilme)) A"& _ 
                "ND ((@IsNull_depoalissilme = 1 AND [depoalissilme] IS NULL) OR ([depoalissilme] ="& _ 
                " @Original_depoalissilme)) AND ((@IsNull_depoistifadecigorme = 1 AND [depoistifad"& _ 
                "ecigorme] IS NULL) OR ([depoistifadecigorme] = @Original_depoistifadecigorme)) AN"& _ 
                "D ((@IsNull_depomiqdarduzelis = 1 AND [depomiqdarduzelis] IS NULL) OR ([depomiqda"& _ 
                "rduzelis] = @Original_depomiqdarduzelis)) AND ([deposatislargorme] = @Original_de"& _ 
                "posatislargorme) AND ([depokassagorme] = @Original_depokassagorme) AND ([esasseh"& _ 
                "fe] = @Original_esassehfe) AND ([alislar] = @Original_alislar) AND ([cariler] = @"& _ 
                "Original_cariler) AND ([tarixce] = @Original_tarixce) AND ([kohnetarixmiqdar] = @"& _ 
                "Original_kohnetarixmiqdar) AND ([pperakendeqaliq] = @Original_pperakendeqaliq) AN"& _ 
                "D ([mehsulgorme] = @Original_mehsulgorme) AND ((@IsNull_qaliqhecyergorme = 1 AND "& _ 
                "[qaliqhecyergorme] IS NULL) OR ([qaliqhecyergorme] = @Original_qaliqhecyergorme))"& _ 
                ");"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, idistifadeci, carilerekran, mehsulekran, kassaekran,"& _ 
                " psatis, psimtina, pendirim, puserler, piade, pmiqdardeyis, pqiymetdeyis, pcariye"& _ 
                "satis, pazaltma, pkassarapor, nbxreport, pqiymetgor, pqiymetgorqaliq, deporaporgo"& _ 
                "rme, deposatissilme, depoalissilme, depoistifadecigorme, depomiqdarduzelis, depos"& _ 
                "atislargorme, depokassagorme, esassehfe, alislar, cariler, tarixce, kohnetarixmiq"& _ 
                "dar, pperakendeqaliq, mehsulgorme, qaliqhecyergorme FROM selahiyetler WHERE (id ="& _ 
                " @id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idistifadeci", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idistifadeci", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@carilerekran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "carilerekran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mehsulekran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mehsulekran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kassaekran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kassaekran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@psatis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "psatis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@psimtina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "psimtina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pendirim", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pendirim", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@puserler", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "puserler", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@piade", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "piade", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pmiqdardeyis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pmiqdardeyis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pqiymetdeyis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetdeyis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pcariyesatis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pcariyesatis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pazaltma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pazaltma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pkassarapor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pkassarapor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nbxreport", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nbxreport", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pqiymetgor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetgor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pqiymetgorqaliq", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetgorqaliq", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@deporaporgorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deporaporgorme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@deposatissilme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deposatissilme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depoalissilme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depoalissilme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depoistifadecigorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depoistifadecigorme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depomiqdarduzelis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depomiqdarduzelis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@deposatislargorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deposatislargorme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depokassagorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depokassagorme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@esassehfe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "esassehfe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alislar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alislar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cariler", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cariler", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tarixce", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tarixce", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kohnetarixmiqdar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kohnetarixmiqdar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pperakendeqaliq", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pperakendeqaliq", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mehsulgorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mehsulgorme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qaliqhecyergorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qaliqhecyergorme", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_idistifadeci", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idistifadeci", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idistifadeci", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idistifadeci", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_carilerekran", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "carilerekran", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_carilerekran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "carilerekran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mehsulekran", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mehsulekran", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mehsulekran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mehsulekran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_kassaekran", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kassaekran", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_kassaekran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kassaekran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_psatis", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "psatis", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_psatis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "psatis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_psimtina", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "psimtina", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_psimtina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "psimtina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pendirim", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pendirim", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pendirim", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pendirim", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_puserler", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "puserler", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_puserler", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "puserler", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_piade", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "piade", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_piade", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "piade", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pmiqdardeyis", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pmiqdardeyis", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pmiqdardeyis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pmiqdardeyis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pqiymetdeyis", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetdeyis", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pqiymetdeyis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetdeyis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pcariyesatis", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pcariyesatis", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pcariyesatis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pcariyesatis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pazaltma", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pazaltma", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pazaltma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pazaltma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pkassarapor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pkassarapor", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pkassarapor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pkassarapor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nbxreport", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nbxreport", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nbxreport", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nbxreport", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pqiymetgor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetgor", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pqiymetgor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetgor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pqiymetgorqaliq", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetgorqaliq", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pqiymetgorqaliq", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqiymetgorqaliq", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_deporaporgorme", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deporaporgorme", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_deporaporgorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deporaporgorme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_deposatissilme", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deposatissilme", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_deposatissilme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deposatissilme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_depoalissilme", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depoalissilme", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_depoalissilme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depoalissilme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_depoistifadecigorme", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depoistifadecigorme", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_depoistifadecigorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depoistifadecigorme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_depomiqdarduzelis", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depomiqdarduzelis", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_depomiqdarduzelis", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depomiqdarduzelis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_deposatislargorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deposatislargorme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_depokassagorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depokassagorme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_esassehfe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "esassehfe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alislar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alislar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cariler", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cariler", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tarixce", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tarixce", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_kohnetarixmiqdar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kohnetarixmiqdar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pperakendeqaliq", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pperakendeqaliq", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mehsulgorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mehsulgorme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_qaliqhecyergorme", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qaliqhecyergorme", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qaliqhecyergorme", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qaliqhecyergorme", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.datamagazaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        id, idistifadeci, carilerekran, mehsulekran, kassaekran, psatis, p"& _ 
                "simtina, pendirim, puserler, piade, pmiqdardeyis, pqiymetdeyis, pcariyesatis, paz"& _ 
                "altma, pkassarapor, nbxreport, pqiymetgor, pqiymetgorqaliq, deporaporgorme, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "          deposatissilme, depoalissilme, depoistifadecigorme, depomiqdarduzeli"& _ 
                "s, deposatislargorme, depokassagorme, esassehfe, alislar, cariler, tarixce, kohne"& _ 
                "tarixmiqdar, pperakendeqaliq, mehsulgorme, qaliqhecyergorme"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            selahiy"& _ 
                "etler"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT alislar, cariler, carilerekran, depoalissilme, depoistifadecigorme, depoka"& _ 
                "ssagorme, depomiqdarduzelis, deporaporgorme, deposatislargorme, deposatissilme, e"& _ 
                "sassehfe, id, idistifadeci, kassaekran, kohnetarixmiqdar, mehsulekran, mehsulgor"& _ 
                "me, nbxreport, pazaltma, pcariyesatis, pendirim, piade, pkassarapor, pmiqdardeyis"& _ 
                ", pperakendeqaliq, pqiymetdeyis, pqiymetgor, pqiymetgorqaliq, psatis, psimtina, p"& _ 
                "userler, qaliqhecyergorme, tarixce FROM selahiyetler WHERE (idistifadeci = @Param"& _ 
                "1)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Param1", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idistifadeci", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As setistifadeciler.selahiyetlerDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As setistifadeciler.selahiyetlerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As setistifadeciler.selahiyetlerDataTable = New setistifadeciler.selahiyetlerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As setistifadeciler.selahiyetlerDataTable, ByVal Param1 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Param1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1.Value,Integer)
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
        Public Overloads Overridable Function GetDataBy(ByVal Param1 As Global.System.Nullable(Of Integer)) As setistifadeciler.selahiyetlerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Param1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As setistifadeciler.selahiyetlerDataTable = New setistifadeciler.selahiyetlerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As setistifadeciler.selahiyetlerDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As setistifadeciler) As Integer
            Return Me.Adapter.Update(dataSet, "selahiyetler")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_id As Integer, ByVal Original_idistifadeci As Global.System.Nullable(Of Integer), ByVal Original_carilerekran As Global.System.Nullable(Of Boolean), ByVal Original_mehsulekran As Global.System.Nullable(Of Boolean), ByVal Original_kassaekran As Global.System.Nullable(Of Boolean), ByVal Original_psatis As Global.System.Nullable(Of Boolean), ByVal Original_psimtina As Global.System.Nullable(Of Boolean), ByVal Original_pendirim As Global.System.Nullable(Of Boolean), ByVal Original_puserler As Global.System.Nullable(Of Boolean), ByVal Original_piade As Global.System.Nullable(Of Boolean), ByVal Original_pmiqdardeyis As Global.System.Nullable(Of Boolean), ByVal Original_pqiymetdeyis As Global.System.Nullable(Of Boolean), ByVal Original_pcariyesatis As Global.System.Nullable(Of Boolean), ByVal Original_pazaltma As Global.System.Nullable(Of Boolean), ByVal Original_pkassarapor As Global.System.Nullable(Of Boolean), ByVal Original_nbxreport As Global.System.Nullable(Of Boolean), ByVal Original_pqiymetgor As Global.System.Nullable(Of Boolean), ByVal Original_pqiymetgorqaliq As Global.System.Nullable(Of Boolean), ByVal Original_deporaporgorme As Global.System.Nullable(Of Boolean), ByVal Original_deposatissilme As Global.System.Nullable(Of Boolean), ByVal Original_depoalissilme As Global.System.Nullable(Of Boolean), ByVal Original_depoistifadecigorme As Global.System.Nullable(Of Boolean), ByVal Original_depomiqdarduzelis As Global.System.Nullable(Of Boolean), ByVal Original_deposatislargorme As Boolean, ByVal Original_depokassagorme As Boolean, ByVal Original_esassehfe As Boolean, ByVal Original_alislar As Boolean, ByVal Original_cariler As Boolean, ByVal Original_tarixce As Boolean, ByVal Original_kohnetarixmiqdar As Boolean, ByVal Original_pperakendeqaliq As Boolean, ByVal Original_mehsulgorme As Boolean, ByVal Original_qaliqhecyergorme As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id,Integer)
            If (Original_idistifadeci.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_idistifadeci.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_carilerekran.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_carilerekran.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_mehsulekran.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_mehsulekran.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_kassaekran.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_kassaekran.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_psatis.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_psatis.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_psimtina.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_psimtina.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_pendirim.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_pendirim.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_puserler.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_puserler.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_piade.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_piade.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_pmiqdardeyis.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_pmiqdardeyis.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_pqiymetdeyis.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_pqiymetdeyis.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_pcariyesatis.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_pcariyesatis.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_pazaltma.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_pazaltma.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_pkassarapor.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_pkassarapor.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Original_nbxreport.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_nbxreport.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_pqiymetgor.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_pqiymetgor.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_pqiymetgorqaliq.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_pqiymetgorqaliq.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_deporaporgorme.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_deporaporgorme.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_deposatissilme.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_deposatissilme.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_depoalissilme.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_depoalissilme.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_depoistifadecigorme.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_depoistifadecigorme.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_depomiqdarduzelis.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_depomiqdarduzelis.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_deposatislargorme,Boolean)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_depokassagorme,Boolean)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_esassehfe,Boolean)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_alislar,Boolean)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_cariler,Boolean)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_tarixce,Boolean)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_kohnetarixmiqdar,Boolean)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_pperakendeqaliq,Boolean)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_mehsulgorme,Boolean)
            If (Original_qaliqhecyergorme.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_qaliqhecyergorme.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal idistifadeci As Global.System.Nullable(Of Integer), ByVal carilerekran As Global.System.Nullable(Of Boolean), ByVal mehsulekran As Global.System.Nullable(Of Boolean), ByVal kassaekran As Global.System.Nullable(Of Boolean), ByVal psatis As Global.System.Nullable(Of Boolean), ByVal psimtina As Global.System.Nullable(Of Boolean), ByVal pendirim As Global.System.Nullable(Of Boolean), ByVal puserler As Global.System.Nullable(Of Boolean), ByVal piade As Global.System.Nullable(Of Boolean), ByVal pmiqdardeyis As Global.System.Nullable(Of Boolean), ByVal pqiymetdeyis As Global.System.Nullable(Of Boolean), ByVal pcariyesatis As Global.System.Nullable(Of Boolean), ByVal pazaltma As Global.System.Nullable(Of Boolean), ByVal pkassarapor As Global.System.Nullable(Of Boolean), ByVal nbxreport As Global.System.Nullable(Of Boolean), ByVal pqiymetgor As Global.System.Nullable(Of Boolean), ByVal pqiymetgorqaliq As Global.System.Nullable(Of Boolean), ByVal deporaporgorme As Global.System.Nullable(Of Boolean), ByVal deposatissilme As Global.System.Nullable(Of Boolean), ByVal depoalissilme As Global.System.Nullable(Of Boolean), ByVal depoistifadecigorme As Global.System.Nullable(Of Boolean), ByVal depomiqdarduzelis As Global.System.Nullable(Of Boolean), ByVal deposatislargorme As Boolean, ByVal depokassagorme As Boolean, ByVal esassehfe As Boolean, ByVal alislar As Boolean, ByVal cariler As Boolean, ByVal tarixce As Boolean, ByVal kohnetarixmiqdar As Boolean, ByVal pperakendeqaliq As Boolean, ByVal mehsulgorme As Boolean, ByVal qaliqhecyergorme As Global.System.Nullable(Of Boolean)) As Integer
            If (idistifadeci.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(idistifadeci.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (carilerekran.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(carilerekran.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (mehsulekran.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(mehsulekran.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (kassaekran.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(kassaekran.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (psatis.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(psatis.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (psimtina.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(psimtina.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (pendirim.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(pendirim.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (puserler.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(puserler.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (piade.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(piade.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (pmiqdardeyis.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(pmiqdardeyis.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (pqiymetdeyis.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(pqiymetdeyis.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (pcariyesatis.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(pcariyesatis.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (pazaltma.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(pazaltma.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (pkassarapor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(pkassarapor.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (nbxreport.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(nbxreport.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (pqiymetgor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(pqiymetgor.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (pqiymetgorqaliq.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(pqiymetgorqaliq.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (deporaporgorme.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(deporaporgorme.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (deposatissilme.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(deposatissilme.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (depoalissilme.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(depoalissilme.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (depoistifadecigorme.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(depoistifadecigorme.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (depomiqdarduzelis.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(depomiqdarduzelis.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(deposatislargorme,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(depokassagorme,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(esassehfe,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(alislar,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(cariler,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(tarixce,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(kohnetarixmiqdar,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(pperakendeqaliq,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(mehsulgorme,Boolean)
            If (qaliqhecyergorme.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(qaliqhecyergorme.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal idistifadeci As Global.System.Nullable(Of Integer),  _
                    ByVal carilerekran As Global.System.Nullable(Of Boolean),  _
                    ByVal mehsulekran As Global.System.Nullable(Of Boolean),  _
                    ByVal kassaekran As Global.System.Nullable(Of Boolean),  _
                    ByVal psatis As Global.System.Nullable(Of Boolean),  _
                    ByVal psimtina As Global.System.Nullable(Of Boolean),  _
                    ByVal pendirim As Global.System.Nullable(Of Boolean),  _
                    ByVal puserler As Global.System.Nullable(Of Boolean),  _
                    ByVal piade As Global.System.Nullable(Of Boolean),  _
                    ByVal pmiqdardeyis As Global.System.Nullable(Of Boolean),  _
                    ByVal pqiymetdeyis As Global.System.Nullable(Of Boolean),  _
                    ByVal pcariyesatis As Global.System.Nullable(Of Boolean),  _
                    ByVal pazaltma As Global.System.Nullable(Of Boolean),  _
                    ByVal pkassarapor As Global.System.Nullable(Of Boolean),  _
                    ByVal nbxreport As Global.System.Nullable(Of Boolean),  _
                    ByVal pqiymetgor As Global.System.Nullable(Of Boolean),  _
                    ByVal pqiymetgorqaliq As Global.System.Nullable(Of Boolean),  _
                    ByVal deporaporgorme As Global.System.Nullable(Of Boolean),  _
                    ByVal deposatissilme As Global.System.Nullable(Of Boolean),  _
                    ByVal depoalissilme As Global.System.Nullable(Of Boolean),  _
                    ByVal depoistifadecigorme As Global.System.Nullable(Of Boolean),  _
                    ByVal depomiqdarduzelis As Global.System.Nullable(Of Boolean),  _
                    ByVal deposatislargorme As Boolean,  _
                    ByVal depokassagorme As Boolean,  _
                    ByVal esassehfe As Boolean,  _
                    ByVal alislar As Boolean,  _
                    ByVal cariler As Boolean,  _
                    ByVal tarixce As Boolean,  _
                    ByVal kohnetarixmiqdar As Boolean,  _
                    ByVal pperakendeqaliq As Boolean,  _
                    ByVal mehsulgorme As Boolean,  _
                    ByVal qaliqhecyergorme As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_id As Integer,  _
                    ByVal Original_idistifadeci As Global.System.Nullable(Of Integer),  _
                    ByVal Original_carilerekran As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_mehsulekran As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_kassaekran As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_psatis As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_psimtina As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_pendirim As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_puserler As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_piade As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_pmiqdardeyis As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_pqiymetdeyis As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_pcariyesatis As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_pazaltma As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_pkassarapor As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_nbxreport As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_pqiymetgor As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_pqiymetgorqaliq As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_deporaporgorme As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_deposatissilme As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_depoalissilme As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_depoistifadecigorme As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_depomiqdarduzelis As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_deposatislargorme As Boolean,  _
                    ByVal Original_depokassagorme As Boolean,  _
                    ByVal Original_esassehfe As Boolean,  _
                    ByVal Original_alislar As Boolean,  _
                    ByVal Original_cariler As Boolean,  _
                    ByVal Original_tarixce As Boolean,  _
                    ByVal Original_kohnetarixmiqdar As Boolean,  _
                    ByVal Original_pperakendeqaliq As Boolean,  _
                    ByVal Original_mehsulgorme As Boolean,  _
                    ByVal Original_qaliqhecyergorme As Global.System.Nullable(Of Boolean),  _
                    ByVal id As Integer) As Integer
            If (idistifadeci.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(idistifadeci.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (carilerekran.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(carilerekran.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (mehsulekran.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(mehsulekran.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (kassaekran.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(kassaekran.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (psatis.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(psatis.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (psimtina.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(psimtina.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (pendirim.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(pendirim.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (puserler.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(puserler.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (piade.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(piade.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (pmiqdardeyis.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(pmiqdardeyis.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (pqiymetdeyis.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(pqiymetdeyis.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (pcariyesatis.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(pcariyesatis.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (pazaltma.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(pazaltma.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (pkassarapor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(pkassarapor.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (nbxreport.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(nbxreport.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (pqiymetgor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(pqiymetgor.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (pqiymetgorqaliq.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(pqiymetgorqaliq.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (deporaporgorme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(deporaporgorme.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (deposatissilme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(deposatissilme.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (depoalissilme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(depoalissilme.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (depoistifadecigorme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(depoistifadecigorme.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (depomiqdarduzelis.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(depomiqdarduzelis.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(deposatislargorme,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(depokassagorme,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(esassehfe,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(alislar,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(cariler,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(tarixce,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(kohnetarixmiqdar,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(pperakendeqaliq,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(mehsulgorme,Boolean)
            If (qaliqhecyergorme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(qaliqhecyergorme.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_id,Integer)
            If (Original_idistifadeci.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_idistifadeci.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_carilerekran.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_carilerekran.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_mehsulekran.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_mehsulekran.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_kassaekran.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_kassaekran.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_psatis.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_psatis.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_psimtina.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_psimtina.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_pendirim.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_pendirim.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_puserler.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_puserler.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_piade.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_piade.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_pmiqdardeyis.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_pmiqdardeyis.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_pqiymetdeyis.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_pqiymetdeyis.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_pcariyesatis.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_pcariyesatis.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_pazaltma.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_pazaltma.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_pkassarapor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_pkassarapor.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_nbxreport.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_nbxreport.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_pqiymetgor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_pqiymetgor.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_pqiymetgorqaliq.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_pqiymetgorqaliq.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_deporaporgorme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_deporaporgorme.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_deposatissilme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_deposatissilme.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_depoalissilme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_depoalissilme.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_depoistifadecigorme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_depoistifadecigorme.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_depomiqdarduzelis.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_depomiqdarduzelis.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_deposatislargorme,Boolean)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_depokassagorme,Boolean)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_esassehfe,Boolean)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_alislar,Boolean)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_cariler,Boolean)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_tarixce,Boolean)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_kohnetarixmiqdar,Boolean)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_pperakendeqaliq,Boolean)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_mehsulgorme,Boolean)
            If (Original_qaliqhecyergorme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_qaliqhecyergorme.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(id,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal idistifadeci As Global.System.Nullable(Of Integer), ByVal carilerekran As Global.System.Nullable(Of Boolean), ByVal mehsulekran As Global.System.Nullable(Of Boolean), ByVal kassaekran As Global.System.Nullable(Of Boolean), ByVal psatis As Global.System.Nullable(Of Boolean), ByVal psimtina As Global.System.Nullable(Of Boolean), ByVal pendirim As Global.System.Nullable(Of Boolean), ByVal puserler As Global.System.Nullable(Of Boolean), ByVal piade As Global.System.Nullable(Of Boolean), ByVal pmiqdardeyis As Global.System.Nullable(Of Boolean), ByVal pqiymetdeyis As Global.System.Nullable(Of Boolean), ByVal pcariyesatis As Global.System.Nullable(Of Boolean), ByVal pazaltma As Global.System.Nullable(Of Boolean), ByVal pkassarapor As Global.System.Nullable(Of Boolean), ByVal nbxreport As Global.System.Nullable(Of Boolean), ByVal pqiymetgor As Global.System.Nullable(Of Boolean), ByVal pqiymetgorqaliq As Global.System.Nullable(Of Boolean), ByVal deporaporgorme As Global.System.Nullable(Of Boolean), ByVal deposatissilme As Global.System.Nullable(Of Boolean), ByVal depoalissilme As Global.System.Nullable(Of Boolean), ByVal depoistifadecigorme As Global.System.Nullable(Of Boolean), ByVal depomiqdarduzelis As Global.System.Nullable(Of Boolean), ByVal deposatislargorme As Boolean, ByVal depokassagorme As Boolean, ByVal esassehfe As Boolean, ByVal alislar As Boolean, ByVal cariler As Boolean, ByVal tarixce As Boolean, ByVal kohnetarixmiqdar As Boolean, ByVal pperakendeqaliq As Boolean, ByVal mehsulgorme As Boolean, ByVal qaliqhecyergorme As Global.System.Nullable(Of Boolean), ByVal Original_id As Integer, ByVal Original_idistifadeci As Global.System.Nullable(Of Integer), ByVal Original_carilerekran As Global.System.Nullable(Of Boolean), ByVal Original_mehsulekran As Global.System.Nullable(Of Boolean), ByVal Original_kassaekran As Global.System.Nullable(Of Boolean), ByVal Original_psatis As Global.System.Nullable(Of Boolean), ByVal Original_psimtina As Global.System.Nullable(Of Boolean), ByVal Original_pendirim As Global.System.Nullable(Of Boolean), ByVal Original_puserler As Global.System.Nullable(Of Boolean), ByVal Original_piade As Global.System.Nullable(Of Boolean), ByVal Original_pmiqdardeyis As Global.System.Nullable(Of Boolean), ByVal Original_pqiymetdeyis As Global.System.Nullable(Of Boolean), ByVal Original_pcariyesatis As Global.System.Nullable(Of Boolean), ByVal Original_pazaltma As Global.System.Nullable(Of Boolean), ByVal Original_pkassarapor As Global.System.Nullable(Of Boolean), ByVal Original_nbxreport As Global.System.Nullable(Of Boolean), ByVal Original_pqiymetgor As Global.System.Nullable(Of Boolean), ByVal Original_pqiymetgorqaliq As Global.System.Nullable(Of Boolean), ByVal Original_deporaporgorme As Global.System.Nullable(Of Boolean), ByVal Original_deposatissilme As Global.System.Nullable(Of Boolean), ByVal Original_depoalissilme As Global.System.Nullable(Of Boolean), ByVal Original_depoistifadecigorme As Global.System.Nullable(Of Boolean), ByVal Original_depomiqdarduzelis As Global.System.Nullable(Of Boolean), ByVal Original_deposatislargorme As Boolean, ByVal Original_depokassagorme As Boolean, ByVal Original_esassehfe As Boolean, ByVal Original_alislar As Boolean, ByVal Original_cariler As Boolean, ByVal Original_tarixce As Boolean, ByVal Original_kohnetarixmiqdar As Boolean, ByVal Original_pperakendeqaliq As Boolean, ByVal Original_mehsulgorme As Boolean, ByVal Original_qaliqhecyergorme As Global.System.Nullable(Of Boolean)) As Integer
            Return Me.Update(idistifadeci, carilerekran, mehsulekran, kassaekran, psatis, psimtina, pendirim, puserler, piade, pmiqdardeyis, pqiymetdeyis, pcariyesatis, pazaltma, pkassarapor, nbxreport, pqiymetgor, pqiymetgorqaliq, deporaporgorme, deposatissilme, depoalissilme, depoistifadecigorme, depomiqdarduzelis, deposatislargorme, depokassagorme, esassehfe, alislar, cariler, tarixce, kohnetarixmiqdar, pperakendeqaliq, mehsulgorme, qaliqhecyergorme, Original_id, Original_idistifadeci, Original_carilerekran, Original_mehsulekran, Original_kassaekran, Original_psatis, Original_psimtina, Original_pendirim, Original_puserler, Original_piade, Original_pmiqdardeyis, Original_pqiymetdeyis, Original_pcariyesatis, Original_pazaltma, Original_pkassarapor, Original_nbxreport, Original_pqiymetgor, Original_pqiymetgorqaliq, Original_deporaporgorme, Original_deposatissilme, Original_depoalissilme, Original_depoistifadecigorme, Original_depomiqdarduzelis, Original_deposatislargorme, Original_depokassagorme, Original_esassehfe, Original_alislar, Original_cariler, Original_tarixce, Original_kohnetarixmiqdar, Original_pperakendeqaliq, Original_mehsulgorme, Original_qaliqhecyergorme, Original_id)
        End Function
        
        Public Sub ConfigureOptionalPermissionColumns()
            OptionalPermissionCatalog.ConfigureMappings(Me.Adapter.TableMappings(0))

            Dim existingColumns = OptionalPermissionCatalog.GetExistingColumns(Me.Connection)
            ConfigureOptionalPermissionCommands(existingColumns)
            AddOptionalPermissionParameters(Me.Adapter.InsertCommand.Parameters, existingColumns)
            AddOptionalPermissionParameters(Me.Adapter.UpdateCommand.Parameters, existingColumns)
        End Sub

        Public Sub ConfigureMobilePermissionColumns()
            ConfigureOptionalPermissionColumns()
        End Sub

        Private Sub ConfigureOptionalPermissionCommands(existingColumns As ISet(Of String))
            Dim selectColumns = OptionalPermissionCatalog.BuildSelectColumns(existingColumns)
            Dim insertColumns = BuildInsertColumns(existingColumns)
            Dim insertValues = BuildInsertValues(existingColumns)
            Dim updateSet = BuildUpdateSet(existingColumns)

            CommandCollection(0).CommandText = "SELECT " & selectColumns & " FROM dbo.selahiyetler"
            CommandCollection(1).CommandText = "SELECT " & selectColumns & " FROM dbo.selahiyetler WHERE (idistifadeci = @Param1)"

            Adapter.InsertCommand.CommandText = BuildIdempotentInsertCommand(selectColumns, insertColumns, insertValues)
            Adapter.UpdateCommand.CommandText = "UPDATE [dbo].[selahiyetler] SET " & updateSet &
                " WHERE ([id] = @Original_id);" & vbCrLf &
                "SELECT " & selectColumns & " FROM dbo.selahiyetler WHERE (id = @id)"
        End Sub

        Private Shared Function BuildIdempotentInsertCommand(selectColumns As String, insertColumns As String, insertValues As String) As String
            Return "SET NOCOUNT ON;" & vbCrLf &
                "IF (SELECT COUNT_BIG(*) FROM dbo.selahiyetler WHERE idistifadeci = @idistifadeci) > 1" & vbCrLf &
                "    THROW 51188, 'DUPLICATE_LEGACY_PERMISSION_ROWS', 1;" & vbCrLf &
                "SET NOCOUNT OFF;" & vbCrLf &
                "INSERT INTO [dbo].[selahiyetler] (" & insertColumns & ")" & vbCrLf &
                "SELECT " & insertValues & vbCrLf &
                "WHERE NOT EXISTS" & vbCrLf &
                "(" & vbCrLf &
                "    SELECT 1" & vbCrLf &
                "    FROM dbo.selahiyetler WITH (UPDLOCK, HOLDLOCK)" & vbCrLf &
                "    WHERE idistifadeci = @idistifadeci" & vbCrLf &
                ");" & vbCrLf &
                "SELECT " & selectColumns & vbCrLf &
                "FROM dbo.selahiyetler" & vbCrLf &
                "WHERE idistifadeci = @idistifadeci;"
        End Function

        Private Sub AddOptionalPermissionParameters(parameters As Global.System.Data.SqlClient.SqlParameterCollection, existingColumns As ISet(Of String))
            For Each column In OptionalPermissionCatalog.All
                If existingColumns.Contains(column.ColumnName) Then
                    AddBooleanCurrentParameter(parameters, "@" & column.ColumnName, column.ColumnName)
                End If
            Next
        End Sub

        Private Sub AddBooleanCurrentParameter(parameters As Global.System.Data.SqlClient.SqlParameterCollection, parameterName As String, columnName As String)
            If parameters.Contains(parameterName) Then
                Return
            End If

            parameters.Add(New Global.System.Data.SqlClient.SqlParameter(parameterName, _
                Global.System.Data.SqlDbType.Bit, 0, _
                Global.System.Data.ParameterDirection.Input, 0, 0, columnName, _
                Global.System.Data.DataRowVersion.Current, False, Global.System.DBNull.Value, "", "", ""))
        End Sub

        Private Shared Function BuildInsertColumns(existingColumns As ISet(Of String)) As String
            Dim columns As New List(Of String)()
            For Each columnName In OptionalPermissionCatalog.BasePermissionColumns
                If columnName <> "id" Then
                    columns.Add(OptionalPermissionCatalog.QuoteColumn(columnName))
                End If
            Next
            For Each optionalColumn In OptionalPermissionCatalog.All
                If existingColumns.Contains(optionalColumn.ColumnName) Then
                    columns.Add(OptionalPermissionCatalog.QuoteColumn(optionalColumn.ColumnName))
                End If
            Next
            Return String.Join(", ", columns.ToArray())
        End Function

        Private Shared Function BuildInsertValues(existingColumns As ISet(Of String)) As String
            Dim values As New List(Of String)()
            For Each columnName In OptionalPermissionCatalog.BasePermissionColumns
                If columnName <> "id" Then
                    values.Add("@" & columnName)
                End If
            Next
            For Each optionalColumn In OptionalPermissionCatalog.All
                If existingColumns.Contains(optionalColumn.ColumnName) Then
                    values.Add("@" & optionalColumn.ColumnName)
                End If
            Next
            Return String.Join(", ", values.ToArray())
        End Function

        Private Shared Function BuildUpdateSet(existingColumns As ISet(Of String)) As String
            Dim assignments As New List(Of String)()
            For Each columnName In OptionalPermissionCatalog.BasePermissionColumns
                If columnName <> "id" Then
                    assignments.Add(OptionalPermissionCatalog.QuoteColumn(columnName) & " = @" & columnName)
                End If
            Next
            For Each optionalColumn In OptionalPermissionCatalog.All
                If existingColumns.Contains(optionalColumn.ColumnName) Then
                    assignments.Add(OptionalPermissionCatalog.QuoteColumn(optionalColumn.ColumnName) & " = @" & optionalColumn.ColumnName)
                End If
            Next
            Return String.Join(", ", assignments.ToArray())
        End Function
    End Class
    
End Namespace
