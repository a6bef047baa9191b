Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "17.14.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        Public Overrides Property Item(ByVal propertyName As String) As Object
            Get
                If MySettings.IsRuntimeDatabaseSetting(propertyName) Then
                    Return DbConnectionStore.ReadConnectionString(Nothing, False)
                End If

                If Not Global.System.ComponentModel.LicenseManager.UsageMode = Global.System.ComponentModel.LicenseUsageMode.Designtime Then
                    Dim runtimeValue As Object
                    Dim handled As Boolean
                    runtimeValue = Nothing
                    Me.ResolveRuntimeLocalSetting(propertyName, runtimeValue, handled)
                    If handled Then
                        Return runtimeValue
                    End If
                End If

                Return MyBase.Item(propertyName)
            End Get
            Set
                If MySettings.IsRuntimeDatabaseSetting(propertyName) Then
                    DbConnectionStore.VerifyRuntimeConnectionAssignment(TryCast(value, String))
                    Return
                End If

                If Not Global.System.ComponentModel.LicenseManager.UsageMode = Global.System.ComponentModel.LicenseUsageMode.Designtime Then
                    Dim handled As Boolean
                    Me.AssignRuntimeLocalSetting(propertyName, value, handled)
                    If handled Then
                        Return
                    End If
                End If

                MyBase.Item(propertyName) = value
            End Set
        End Property

        Private Sub ResolveRuntimeLocalSetting(ByVal propertyName As String, ByRef value As Object, ByRef handled As Boolean)
            If Not String.Equals(propertyName, "termalayar", Global.System.StringComparison.OrdinalIgnoreCase) Then
                Return
            End If

            value = TerminalSettingsDatabase.ConnectionString
            handled = True
        End Sub

        Private Sub AssignRuntimeLocalSetting(ByVal propertyName As String, ByVal value As Object, ByRef handled As Boolean)
            If Not String.Equals(propertyName, "termalayar", Global.System.StringComparison.OrdinalIgnoreCase) Then
                Return
            End If

            TerminalSettingsDatabase.VerifyAssignment(Global.System.Convert.ToString(value))
            handled = True
        End Sub

        Private Shared Function IsRuntimeDatabaseSetting(ByVal propertyName As String) As Boolean
            Return String.Equals(propertyName, "datamagazaConnectionString", Global.System.StringComparison.OrdinalIgnoreCase) AndAlso
                   Not Global.System.ComponentModel.LicenseManager.UsageMode = Global.System.ComponentModel.LicenseUsageMode.Designtime
        End Function
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property cekprinter() As String
            Get
                Return CType(Me("cekprinter"),String)
            End Get
            Set
                Me("cekprinter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ses() As Boolean
            Get
                Return CType(Me("ses"),Boolean)
            End Get
            Set
                Me("ses") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property zetprinter() As String
            Get
                Return CType(Me("zetprinter"),String)
            End Get
            Set
                Me("zetprinter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property baglanma() As Boolean
            Get
                Return CType(Me("baglanma"),Boolean)
            End Get
            Set
                Me("baglanma") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property bitenmehsul() As Boolean
            Get
                Return CType(Me("bitenmehsul"),Boolean)
            End Get
            Set
                Me("bitenmehsul") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property miqdarqaliq() As Boolean
            Get
                Return CType(Me("miqdarqaliq"),Boolean)
            End Get
            Set
                Me("miqdarqaliq") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4.36")>  _
        Public Property versiya() As String
            Get
                Return CType(Me("versiya"),String)
            End Get
            Set
                Me("versiya") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.;Initial Catalog=agdasonuc;Persist Security Info=True;User ID=sa;Passwo"& _ 
            "rd=<password>;TrustServerCertificate=True")>  _
        Public ReadOnly Property datamagazaConnectionString() As String
            Get
                Return CType(Me("datamagazaConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\bin\Debug\terminal.m"& _ 
            "db")>  _
        Public ReadOnly Property termalayar() As String
            Get
                Return CType(Me("termalayar"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property qeydaktiv() As Boolean
            Get
                Return CType(Me("qeydaktiv"),Boolean)
            End Get
            Set
                Me("qeydaktiv") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property barkodoxuyucu() As Boolean
            Get
                Return CType(Me("barkodoxuyucu"),Boolean)
            End Get
            Set
                Me("barkodoxuyucu") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property satissiyahiboyuk() As Boolean
            Get
                Return CType(Me("satissiyahiboyuk"),Boolean)
            End Get
            Set
                Me("satissiyahiboyuk") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property backupsettings() As Boolean
            Get
                Return CType(Me("backupsettings"),Boolean)
            End Get
            Set
                Me("backupsettings") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property backupcount() As String
            Get
                Return CType(Me("backupcount"),String)
            End Get
            Set
                Me("backupcount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cashpos() As Boolean
            Get
                Return CType(Me("cashpos"),Boolean)
            End Get
            Set
                Me("cashpos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property wizarpos() As Boolean
            Get
                Return CType(Me("wizarpos"),Boolean)
            End Get
            Set
                Me("wizarpos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property datapay() As Boolean
            Get
                Return CType(Me("datapay"),Boolean)
            End Get
            Set
                Me("datapay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property omnitech() As Boolean
            Get
                Return CType(Me("omnitech"),Boolean)
            End Get
            Set
                Me("omnitech") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property nba() As Boolean
            Get
                Return CType(Me("nba"),Boolean)
            End Get
            Set
                Me("nba") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property internetweb() As Boolean
            Get
                Return CType(Me("internetweb"),Boolean)
            End Get
            Set
                Me("internetweb") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property registerusernames() As String
            Get
                Return CType(Me("registerusernames"),String)
            End Get
            Set
                Me("registerusernames") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property registerpasswords() As String
            Get
                Return CType(Me("registerpasswords"),String)
            End Get
            Set
                Me("registerpasswords") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property perakendeLogEnabled() As Boolean
            Get
                Return CType(Me("perakendeLogEnabled"), Boolean)
            End Get
            Set
                Me("perakendeLogEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property perakendeLogEmailEnabled() As Boolean
            Get
                Return CType(Me("perakendeLogEmailEnabled"), Boolean)
            End Get
            Set
                Me("perakendeLogEmailEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property perakendeLogEmailTo() As String
            Get
                Return CType(Me("perakendeLogEmailTo"), String)
            End Get
            Set
                Me("perakendeLogEmailTo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("5")>
        Public Property perakendeLogEmailIntervalHours() As Integer
            Get
                Return CType(Me("perakendeLogEmailIntervalHours"), Integer)
            End Get
            Set
                Me("perakendeLogEmailIntervalHours") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property perakendeLogEmailLastSentUtc() As String
            Get
                Return CType(Me("perakendeLogEmailLastSentUtc"), String)
            End Get
            Set
                Me("perakendeLogEmailLastSentUtc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("3")>
        Public Property perakendeLogRetentionDays() As Integer
            Get
                Return CType(Me("perakendeLogRetentionDays"), Integer)
            End Get
            Set
                Me("perakendeLogRetentionDays") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Space")>
        Public Property perakendeCashPaymentShortcut() As String
            Get
                Return CType(Me("perakendeCashPaymentShortcut"), String)
            End Get
            Set
                Me("perakendeCashPaymentShortcut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Space")>
        Public Property perakendeReceiptPaymentShortcut() As String
            Get
                Return CType(Me("perakendeReceiptPaymentShortcut"), String)
            End Get
            Set
                Me("perakendeReceiptPaymentShortcut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Enter")>
        Public Property perakendeReceiptlessPaymentShortcut() As String
            Get
                Return CType(Me("perakendeReceiptlessPaymentShortcut"), String)
            End Get
            Set
                Me("perakendeReceiptlessPaymentShortcut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Legacy")>
        Public Property perakendeReceiptlessSalePolicy() As String
            Get
                Return CType(Me("perakendeReceiptlessSalePolicy"), String)
            End Get
            Set
                Me("perakendeReceiptlessSalePolicy") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.WeldaRio.My.MySettings
            Get
                Return Global.WeldaRio.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
