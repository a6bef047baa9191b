Namespace setalisTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class hereketlerTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

        Private _connection As System.Data.SqlClient.SqlConnection

        Private _transaction As System.Data.SqlClient.SqlTransaction

        Private _commandCollection() As System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Property Connection() As System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(value As System.Data.SqlClient.SqlConnection)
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
                        CType(Me.CommandCollection(i), System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set(value As System.Data.SqlClient.SqlTransaction)
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "hereketler"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("idqaime", "idqaime")
            tableMapping.ColumnMappings.Add("idkart", "idkart")
            tableMapping.ColumnMappings.Add("idteyinat", "idteyinat")
            tableMapping.ColumnMappings.Add("medaxil", "medaxil")
            tableMapping.ColumnMappings.Add("mexaric", "mexaric")
            tableMapping.ColumnMappings.Add("gorunenmebleg", "gorunenmebleg")
            tableMapping.ColumnMappings.Add("idkassa", "idkassa")
            tableMapping.ColumnMappings.Add("idambar", "idambar")
            tableMapping.ColumnMappings.Add("idcari", "idcari")
            tableMapping.ColumnMappings.Add("idodeme", "idodeme")
            tableMapping.ColumnMappings.Add("tarix1", "tarix1")
            tableMapping.ColumnMappings.Add("tarix2", "tarix2")
            tableMapping.ColumnMappings.Add("saat", "saat")
            tableMapping.ColumnMappings.Add("nomre", "nomre")
            tableMapping.ColumnMappings.Add("qaimeno", "qaimeno")
            tableMapping.ColumnMappings.Add("qeydler", "qeydler")
            tableMapping.ColumnMappings.Add("idistifadeci", "idistifadeci")
            tableMapping.ColumnMappings.Add("idmenecer", "idmenecer")
            tableMapping.ColumnMappings.Add("idservis", "idservis")
            tableMapping.ColumnMappings.Add("idqaimetip", "idqaimetip")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [hereketler] WHERE (([id] = @Original_id) AND ((@IsNull_idqaime = 1 A" & _
                "ND [idqaime] IS NULL) OR ([idqaime] = @Original_idqaime)) AND ((@IsNull_idkart = " & _
                "1 AND [idkart] IS NULL) OR ([idkart] = @Original_idkart)) AND ((@IsNull_idteyinat" & _
                " = 1 AND [idteyinat] IS NULL) OR ([idteyinat] = @Original_idteyinat)) AND ((@IsNu" & _
                "ll_medaxil = 1 AND [medaxil] IS NULL) OR ([medaxil] = @Original_medaxil)) AND ((@" & _
                "IsNull_mexaric = 1 AND [mexaric] IS NULL) OR ([mexaric] = @Original_mexaric)) AN" & _
                "D ((@IsNull_gorunenmebleg = 1 AND [gorunenmebleg] IS NULL) OR ([gorunenmebleg] =" & _
                " @Original_gorunenmebleg)) AND ((@IsNull_idkassa = 1 AND [idkassa] IS NULL) OR (" & _
                "[idkassa] = @Original_idkassa)) AND ((@IsNull_idambar = 1 AND [idambar] IS NULL)" & _
                " OR ([idambar] = @Original_idambar)) AND ((@IsNull_idcari = 1 AND [idcari] IS NU" & _
                "LL) OR ([idcari] = @Original_idcari)) AND ((@IsNull_idodeme = 1 AND [idodeme] IS " & _
                "NULL) OR ([idodeme] = @Original_idodeme)) AND ((@IsNull_tarix1 = 1 AND [tarix1] " & _
                "IS NULL) OR ([tarix1] = @Original_tarix1)) AND ((@IsNull_tarix2 = 1 AND [tarix2]" & _
                " IS NULL) OR ([tarix2] = @Original_tarix2)) AND ((@IsNull_saat = 1 AND [saat] IS" & _
                " NULL) OR ([saat] = @Original_saat)) AND ((@IsNull_nomre = 1 AND [nomre] IS NULL" & _
                ") OR ([nomre] = @Original_nomre)) AND ((@IsNull_qaimeno = 1 AND [qaimeno] IS NUL" & _
                "L) OR ([qaimeno] = @Original_qaimeno)) AND ((@IsNull_qeydler = 1 AND [qeydler] I" & _
                "S NULL) OR ([qeydler] = @Original_qeydler)) AND ((@IsNull_idistifadeci = 1 AND [" & _
                "idistifadeci] IS NULL) OR ([idistifadeci] = @Original_idistifadeci)) AND ((@IsNul" & _
                "l_idmenecer = 1 AND [idmenecer] IS NULL) OR ([idmenecer] = @Original_idmenecer))" & _
                " AND ((@IsNull_idservis = 1 AND [idservis] IS NULL) OR ([idservis] = @Original_i" & _
                "dservis)) AND ((@IsNull_idqaimetip = 1 AND [idqaimetip] IS NULL) OR ([idqaimetip" & _
                "] = @Original_idqaimetip)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_id", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "id", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idqaime", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idqaime", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idqaime", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idqaime", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idkart", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idkart", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idkart", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idkart", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idteyinat", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idteyinat", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idteyinat", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idteyinat", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_medaxil", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "medaxil", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_medaxil", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 16, 2, "medaxil", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_mexaric", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "mexaric", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_mexaric", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 16, 2, "mexaric", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_gorunenmebleg", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "gorunenmebleg", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_gorunenmebleg", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 16, 2, "gorunenmebleg", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idkassa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idkassa", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idkassa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idkassa", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idambar", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idambar", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idambar", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idambar", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idcari", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idcari", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idcari", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idcari", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idodeme", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idodeme", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idodeme", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idodeme", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_tarix1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tarix1", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_tarix1", System.Data.SqlDbType.Date, 0, System.Data.ParameterDirection.Input, 0, 0, "tarix1", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_tarix2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tarix2", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_tarix2", System.Data.SqlDbType.Date, 0, System.Data.ParameterDirection.Input, 0, 0, "tarix2", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_saat", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "saat", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_saat", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "saat", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_nomre", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nomre", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_nomre", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "nomre", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_qaimeno", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "qaimeno", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_qaimeno", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "qaimeno", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_qeydler", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "qeydler", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_qeydler", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "qeydler", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idistifadeci", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idistifadeci", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idistifadeci", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idistifadeci", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idmenecer", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idmenecer", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idmenecer", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "idmenecer", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idservis", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idservis", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idservis", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idservis", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idqaimetip", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idqaimetip", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idqaimetip", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idqaimetip", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [hereketler] ([idqaime], [idkart], [idteyinat], [medaxil], [mexaric]" & _
                ", [gorunenmebleg], [idkassa], [idambar], [idcari], [idodeme], [tarix1], [tarix2]" & _
                ", [saat], [nomre], [qaimeno], [qeydler], [idistifadeci], [idmenecer], [idservis]" & _
                ", [idqaimetip]) VALUES (@idqaime, @idkart, @idteyinat, @medaxil, @mexaric, @goru" & _
                "nenmebleg, @idkassa, @idambar, @idcari, @idodeme, @tarix1, @tarix2, @saat, @nomre" & _
                ", @qaimeno, @qeydler, @idistifadeci, @idmenecer, @idservis, @idqaimetip);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT id, idqaime, idkart, idteyinat," & _
                " medaxil, mexaric, gorunenmebleg, idkassa, idambar, idcari, idodeme, tarix1, tar" & _
                "ix2, saat, nomre, qaimeno, qeydler, idistifadeci, idmenecer, idservis, idqaimeti" & _
                "p FROM hereketler WHERE (id = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idqaime", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idqaime", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idkart", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idkart", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idteyinat", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idteyinat", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@medaxil", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 16, 2, "medaxil", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@mexaric", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 16, 2, "mexaric", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@gorunenmebleg", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 16, 2, "gorunenmebleg", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idkassa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idkassa", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idambar", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idambar", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idcari", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idcari", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idodeme", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idodeme", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tarix1", System.Data.SqlDbType.Date, 0, System.Data.ParameterDirection.Input, 0, 0, "tarix1", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tarix2", System.Data.SqlDbType.Date, 0, System.Data.ParameterDirection.Input, 0, 0, "tarix2", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@saat", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "saat", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@nomre", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "nomre", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qaimeno", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "qaimeno", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qeydler", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "qeydler", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idistifadeci", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idistifadeci", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idmenecer", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "idmenecer", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idservis", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idservis", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idqaimetip", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idqaimetip", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [hereketler] SET [idqaime] = @idqaime, [idkart] = @idkart, [idteyinat] = @" & _
                "idteyinat, [medaxil] = @medaxil, [mexaric] = @mexaric, [gorunenmebleg] = @gorune" & _
                "nmebleg, [idkassa] = @idkassa, [idambar] = @idambar, [idcari] = @idcari, [idodeme" & _
                "] = @idodeme, [tarix1] = @tarix1, [tarix2] = @tarix2, [saat] = @saat, [nomre] = " & _
                "@nomre, [qaimeno] = @qaimeno, [qeydler] = @qeydler, [idistifadeci] = @idistifade" & _
                "ci, [idmenecer] = @idmenecer, [idservis] = @idservis, [idqaimetip] = @idqaimetip" & _
                " WHERE (([id] = @Original_id) AND ((@IsNull_idqaime = 1 AND [idqaime] IS NULL) O" & _
                "R ([idqaime] = @Original_idqaime)) AND ((@IsNull_idkart = 1 AND [idkart] IS NULL" & _
                ") OR ([idkart] = @Original_idkart)) AND ((@IsNull_idteyinat = 1 AND [idteyinat] " & _
                "IS NULL) OR ([idteyinat] = @Original_idteyinat)) AND ((@IsNull_medaxil = 1 AND [" & _
                "medaxil] IS NULL) OR ([medaxil] = @Original_medaxil)) AND ((@IsNull_mexaric = 1 A" & _
                "ND [mexaric] IS NULL) OR ([mexaric] = @Original_mexaric)) AND ((@IsNull_gorunenme" & _
                "bleg = 1 AND [gorunenmebleg] IS NULL) OR ([gorunenmebleg] = @Original_gorunenmeb" & _
                "leg)) AND ((@IsNull_idkassa = 1 AND [idkassa] IS NULL) OR ([idkassa] = @Original_" & _
                "idkassa)) AND ((@IsNull_idambar = 1 AND [idambar] IS NULL) OR ([idambar] = @Orig" & _
                "inal_idambar)) AND ((@IsNull_idcari = 1 AND [idcari] IS NULL) OR ([idcari] = @Or" & _
                "iginal_idcari)) AND ((@IsNull_idodeme = 1 AND [idodeme] IS NULL) OR ([idodeme] =" & _
                " @Original_idodeme)) AND ((@IsNull_tarix1 = 1 AND [tarix1] IS NULL) OR ([tarix1]" & _
                " = @Original_tarix1)) AND ((@IsNull_tarix2 = 1 AND [tarix2] IS NULL) OR ([tarix2" & _
                "] = @Original_tarix2)) AND ((@IsNull_saat = 1 AND [saat] IS NULL) OR ([saat] = @" & _
                "Original_saat)) AND ((@IsNull_nomre = 1 AND [nomre] IS NULL) OR ([nomre] = @Orig" & _
                "inal_nomre)) AND ((@IsNull_qaimeno = 1 AND [qaimeno] IS NULL) OR ([qaimeno] = @O" & _
                "riginal_qaimeno)) AND ((@IsNull_qeydler = 1 AND [qeydler] IS NULL) OR ([qeydler]" & _
                " = @Original_qeydler)) AND ((@IsNull_idistifadeci = 1 AND [idistifadeci] IS NULL" & _
                ") OR ([idistifadeci] = @Original_idistifadeci)) AND ((@IsNull_idmenecer = 1 AND " & _
                "[idmenecer] IS NULL) OR ([idmenecer] = @Original_idmenecer)) AND ((@IsNull_idser" & _
                "vis = 1 AND [idservis] IS NULL) OR ([idservis] = @Original_idservis)) AND ((@IsN" & _
                "ull_idqaimetip = 1 AND [idqaimetip] IS NULL) OR ([idqaimetip] = @Original_idqaim" & _
                "etip)));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT id, idqaime, idkart, idteyinat, medaxil, mexaric, go" & _
                "runenmebleg, idkassa, idambar, idcari, idodeme, tarix1, tarix2, saat, nomre, qaim" & _
                "eno, qeydler, idistifadeci, idmenecer, idservis, idqaimetip FROM hereketler WHER" & _
                "E (id = @id)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idqaime", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idqaime", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idkart", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idkart", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idteyinat", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idteyinat", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@medaxil", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 16, 2, "medaxil", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@mexaric", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 16, 2, "mexaric", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@gorunenmebleg", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 16, 2, "gorunenmebleg", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idkassa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idkassa", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idambar", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idambar", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idcari", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idcari", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idodeme", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idodeme", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tarix1", System.Data.SqlDbType.Date, 0, System.Data.ParameterDirection.Input, 0, 0, "tarix1", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tarix2", System.Data.SqlDbType.Date, 0, System.Data.ParameterDirection.Input, 0, 0, "tarix2", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@saat", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "saat", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@nomre", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "nomre", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qaimeno", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "qaimeno", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qeydler", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "qeydler", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idistifadeci", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idistifadeci", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idmenecer", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "idmenecer", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idservis", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idservis", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@idqaimetip", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idqaimetip", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_id", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "id", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idqaime", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idqaime", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idqaime", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idqaime", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idkart", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idkart", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idkart", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idkart", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idteyinat", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idteyinat", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idteyinat", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idteyinat", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_medaxil", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "medaxil", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_medaxil", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 16, 2, "medaxil", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_mexaric", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "mexaric", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_mexaric", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 16, 2, "mexaric", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_gorunenmebleg", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "gorunenmebleg", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_gorunenmebleg", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 16, 2, "gorunenmebleg", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idkassa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idkassa", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idkassa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idkassa", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idambar", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idambar", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idambar", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idambar", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idcari", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idcari", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idcari", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idcari", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idodeme", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idodeme", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idodeme", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idodeme", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_tarix1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tarix1", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_tarix1", System.Data.SqlDbType.Date, 0, System.Data.ParameterDirection.Input, 0, 0, "tarix1", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_tarix2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tarix2", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_tarix2", System.Data.SqlDbType.Date, 0, System.Data.ParameterDirection.Input, 0, 0, "tarix2", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_saat", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "saat", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_saat", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "saat", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_nomre", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nomre", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_nomre", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "nomre", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_qaimeno", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "qaimeno", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_qaimeno", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "qaimeno", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_qeydler", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "qeydler", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_qeydler", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "qeydler", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idistifadeci", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idistifadeci", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idistifadeci", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idistifadeci", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idmenecer", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idmenecer", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idmenecer", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "idmenecer", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idservis", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idservis", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idservis", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idservis", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_idqaimetip", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idqaimetip", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_idqaimetip", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "idqaimetip", System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "id", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.datamagazaConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        id, idqaime, idkart, idteyinat, medaxil, mexaric, gorunenmebleg, " & _
                "idkassa, idambar, idcari, idodeme, tarix1, tarix2, saat, nomre, qaimeno, qeydler," & _
                " idistifadeci, idmenecer, idservis, idqaimetip" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      " & _
                "      hereketler"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT gorunenmebleg, id, idambar, idcari, idistifadeci, idkart, idkassa, idmene" & _
                "cer, idodeme, idqaime, idqaimetip, idservis, idteyinat, medaxil, mexaric, nomre, " & _
                "qaimeno, qeydler, saat, tarix1, tarix2 FROM hereketler WHERE (idqaime = @Param1)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Param1", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "idqaime", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(dataTable As setalis.hereketlerDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As setalis.hereketlerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As setalis.hereketlerDataTable = New setalis.hereketlerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillBy(dataTable As setalis.hereketlerDataTable, Param1 As Integer?) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Param1.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDataBy(Param1 As Integer?) As setalis.hereketlerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Param1.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As setalis.hereketlerDataTable = New setalis.hereketlerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(dataTable As setalis.hereketlerDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(dataSet As setalis) As Integer
            Return Me.Adapter.Update(dataSet, "hereketler")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overloads Overridable Function Delete(Original_id As Integer, Original_idqaime As Integer?, Original_idkart As Integer?, Original_idteyinat As Integer?, Original_medaxil As Decimal?, Original_mexaric As Decimal?, Original_gorunenmebleg As Decimal?, Original_idkassa As Integer?, Original_idambar As Integer?, Original_idcari As Integer?, Original_idodeme As Integer?, Original_tarix1 As Date?, Original_tarix2 As Date?, Original_saat As Date?, Original_nomre As String, Original_qaimeno As String, Original_qeydler As String, Original_idistifadeci As Integer?, Original_idmenecer As String, Original_idservis As Integer?, Original_idqaimetip As Integer?) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id, Integer)
            If (Original_idqaime.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_idqaime.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_idkart.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_idkart.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_idteyinat.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_idteyinat.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_medaxil.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_medaxil.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_mexaric.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_mexaric.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_gorunenmebleg.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_gorunenmebleg.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_idkassa.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_idkassa.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_idambar.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_idambar.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_idcari.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_idcari.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_idodeme.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_idodeme.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_tarix1.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_tarix1.Value, Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_tarix2.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_tarix2.Value, Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_saat.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_saat.Value, Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_nomre Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_nomre, String)
            End If
            If (Original_qaimeno Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_qaimeno, String)
            End If
            If (Original_qeydler Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_qeydler, String)
            End If
            If (Original_idistifadeci.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_idistifadeci.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_idmenecer Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_idmenecer, String)
            End If
            If (Original_idservis.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_idservis.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_idqaimetip.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_idqaimetip.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(idqaime As Integer?, idkart As Integer?, idteyinat As Integer?, medaxil As Decimal?, mexaric As Decimal?, gorunenmebleg As Decimal?, idkassa As Integer?, idambar As Integer?, idcari As Integer?, idodeme As Integer?, tarix1 As Date?, tarix2 As Date?, saat As Date?, nomre As String, qaimeno As String, qeydler As String, idistifadeci As Integer?, idmenecer As String, idservis As Integer?, idqaimetip As Integer?) As Integer
            If (idqaime.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(idqaime.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (idkart.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(idkart.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (idteyinat.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(idteyinat.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (medaxil.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(medaxil.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (mexaric.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(mexaric.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (gorunenmebleg.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(gorunenmebleg.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (idkassa.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(idkassa.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (idambar.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(idambar.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (idcari.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(idcari.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (idodeme.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(idodeme.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (tarix1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(tarix1.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (tarix2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(tarix2.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (saat.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(saat.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (nomre Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(nomre, String)
            End If
            If (qaimeno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(qaimeno, String)
            End If
            If (qeydler Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(qeydler, String)
            End If
            If (idistifadeci.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(idistifadeci.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (idmenecer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(idmenecer, String)
            End If
            If (idservis.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(idservis.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (idqaimetip.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(idqaimetip.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(idqaime As Integer?, idkart As Integer?, idteyinat As Integer?, medaxil As Decimal?, mexaric As Decimal?, gorunenmebleg As Decimal?, idkassa As Integer?, idambar As Integer?, idcari As Integer?, idodeme As Integer?, tarix1 As Date?, tarix2 As Date?, saat As Date?, nomre As String, qaimeno As String, qeydler As String, idistifadeci As Integer?, idmenecer As String, idservis As Integer?, idqaimetip As Integer?, Original_id As Integer, Original_idqaime As Integer?, Original_idkart As Integer?, Original_idteyinat As Integer?, Original_medaxil As Decimal?, Original_mexaric As Decimal?, Original_gorunenmebleg As Decimal?, Original_idkassa As Integer?, Original_idambar As Integer?, Original_idcari As Integer?, Original_idodeme As Integer?, Original_tarix1 As Date?, Original_tarix2 As Date?, Original_saat As Date?, Original_nomre As String, Original_qaimeno As String, Original_qeydler As String, Original_idistifadeci As Integer?, Original_idmenecer As String, Original_idservis As Integer?, Original_idqaimetip As Integer?, id As Integer) As Integer
            If (idqaime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(idqaime.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (idkart.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(idkart.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (idteyinat.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(idteyinat.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (medaxil.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(medaxil.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (mexaric.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(mexaric.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (gorunenmebleg.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(gorunenmebleg.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (idkassa.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(idkassa.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (idambar.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(idambar.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (idcari.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(idcari.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (idodeme.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(idodeme.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (tarix1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(tarix1.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (tarix2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(tarix2.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (saat.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(saat.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (nomre Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(nomre, String)
            End If
            If (qaimeno Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(qaimeno, String)
            End If
            If (qeydler Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(qeydler, String)
            End If
            If (idistifadeci.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(idistifadeci.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (idmenecer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(idmenecer, String)
            End If
            If (idservis.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(idservis.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (idqaimetip.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(idqaimetip.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_id, Integer)
            If (Original_idqaime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_idqaime.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_idkart.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_idkart.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_idteyinat.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_idteyinat.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_medaxil.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_medaxil.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Original_mexaric.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_mexaric.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_gorunenmebleg.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_gorunenmebleg.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_idkassa.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_idkassa.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_idambar.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_idambar.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_idcari.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_idcari.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_idodeme.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_idodeme.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_tarix1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_tarix1.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_tarix2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_tarix2.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_saat.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_saat.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_nomre Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_nomre, String)
            End If
            If (Original_qaimeno Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_qaimeno, String)
            End If
            If (Original_qeydler Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_qeydler, String)
            End If
            If (Original_idistifadeci.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_idistifadeci.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_idmenecer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_idmenecer, String)
            End If
            If (Original_idservis.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_idservis.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_idqaimetip.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_idqaimetip.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(id, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(idqaime As Integer?, idkart As Integer?, idteyinat As Integer?, medaxil As Decimal?, mexaric As Decimal?, gorunenmebleg As Decimal?, idkassa As Integer?, idambar As Integer?, idcari As Integer?, idodeme As Integer?, tarix1 As Date?, tarix2 As Date?, saat As Date?, nomre As String, qaimeno As String, qeydler As String, idistifadeci As Integer?, idmenecer As String, idservis As Integer?, idqaimetip As Integer?, Original_id As Integer, Original_idqaime As Integer?, Original_idkart As Integer?, Original_idteyinat As Integer?, Original_medaxil As Decimal?, Original_mexaric As Decimal?, Original_gorunenmebleg As Decimal?, Original_idkassa As Integer?, Original_idambar As Integer?, Original_idcari As Integer?, Original_idodeme As Integer?, Original_tarix1 As Date?, Original_tarix2 As Date?, Original_saat As Date?, Original_nomre As String, Original_qaimeno As String, Original_qeydler As String, Original_idistifadeci As Integer?, Original_idmenecer As String, Original_idservis As Integer?, Original_idqaimetip As Integer?) As Integer
            Return Me.Update(idqaime, idkart, idteyinat, medaxil, mexaric, gorunenmebleg, idkassa, idambar, idcari, idodeme, tarix1, tarix2, saat, nomre, qaimeno, qeydler, idistifadeci, idmenecer, idservis, idqaimetip, Original_id, Original_idqaime, Original_idkart, Original_idteyinat, Original_medaxil, Original_mexaric, Original_gorunenmebleg, Original_idkassa, Original_idambar, Original_idcari, Original_idodeme, Original_tarix1, Original_tarix2, Original_saat, Original_nomre, Original_qaimeno, Original_qeydler, Original_idistifadeci, Original_idmenecer, Original_idservis, Original_idqaimetip, Original_id)
        End Function
    End Class

End Namespace
