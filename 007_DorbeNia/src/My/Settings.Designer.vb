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

                Return MyBase.Item(propertyName)
            End Get
            Set
                If MySettings.IsRuntimeDatabaseSetting(propertyName) Then
                    DbConnectionStore.VerifyRuntimeConnectionAssignment(TryCast(value, String))
                    Return
                End If

                MyBase.Item(propertyName) = value
            End Set
        End Property

        Private Shared Function IsRuntimeDatabaseSetting(ByVal propertyName As String) As Boolean
            Return String.Equals(propertyName, "datamagazaConnectionString", Global.System.StringComparison.OrdinalIgnoreCase) AndAlso
                   Not Global.System.ComponentModel.LicenseManager.UsageMode = Global.System.ComponentModel.LicenseUsageMode.Designtime
        End Function
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property barkodprinter() As String
            Get
                Return CType(Me("barkodprinter"),String)
            End Get
            Set
                Me("barkodprinter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property qaimeprinter() As String
            Get
                Return CType(Me("qaimeprinter"),String)
            End Get
            Set
                Me("qaimeprinter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mehsulkateqoriya() As String
            Get
                Return CType(Me("mehsulkateqoriya"),String)
            End Get
            Set
                Me("mehsulkateqoriya") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property sabitetiket() As String
            Get
                Return CType(Me("sabitetiket"),String)
            End Get
            Set
                Me("sabitetiket") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1.0")>  _
        Public Property versiya() As String
            Get
                Return CType(Me("versiya"),String)
            End Get
            Set
                Me("versiya") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property aftobaglanma() As Boolean
            Get
                Return CType(Me("aftobaglanma"),Boolean)
            End Get
            Set
                Me("aftobaglanma") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property users() As String
            Get
                Return CType(Me("users"),String)
            End Get
            Set
                Me("users") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property pass() As String
            Get
                Return CType(Me("pass"),String)
            End Get
            Set
                Me("pass") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property saveuser() As Boolean
            Get
                Return CType(Me("saveuser"),Boolean)
            End Get
            Set
                Me("saveuser") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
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
        Public Property backupcount() As Integer
            Get
                Return CType(Me("backupcount"),Integer)
            End Get
            Set
                Me("backupcount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property multiuser() As Boolean
            Get
                Return CType(Me("multiuser"),Boolean)
            End Get
            Set
                Me("multiuser") = value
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
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property sayimMiqdarMayaSor() As Boolean
            Get
                Return CType(Me("sayimMiqdarMayaSor"),Boolean)
            End Get
            Set
                Me("sayimMiqdarMayaSor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property stokXulasesiAciq() As Boolean
            Get
                Return CType(Me("stokXulasesiAciq"),Boolean)
            End Get
            Set
                Me("stokXulasesiAciq") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300")>  _
        Public Property stokXulasesiEni() As Integer
            Get
                Return CType(Me("stokXulasesiEni"),Integer)
            End Get
            Set
                Me("stokXulasesiEni") = value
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
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property datamagazaConnectionString() As String
            Get
                Return CType(Me("datamagazaConnectionString"),String)
            End Get
        End Property
    End Class
End Namespace


Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.DorbeNia.My.MySettings
            Get
                Return Global.DorbeNia.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
