Imports System.IO
Imports Newtonsoft.Json

Public Class LocalSettings
    ''' <summary>
    ''' This is the single in-memory settings instance for the process. The properties below read
    ''' and write it, SaveSettings persists it, and LoadSettings replaces it as a whole.
    ''' </summary>
    Private Shared SettingsObject As SettingsObject = New SettingsObject()
    Private Shared ReadOnly AppDataFolder As String = "EvreNia"
    ''' <summary>
    ''' The file sits in the machine-wide common application data folder under EvreNia, so every
    ''' Windows user on the till shares one settings file.
    ''' </summary>
    Private Shared ReadOnly SettingsFilePath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), AppDataFolder, "evreniasettings.json")

    Public Shared ReadOnly Property DataPath As String
        Get
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), AppDataFolder)
        End Get
    End Property

    Public Shared Function GetSettingsFilePath() As String
        Return SettingsFilePath
    End Function

    ''' <summary>
    ''' The folder is created first because File.WriteAllText does not create missing directories. A
    ''' missing file is written from the current in-memory object, which holds the defaults if
    ''' nothing has been loaded yet.
    ''' </summary>
    Public Shared Sub CreateSettingsFileIfNotExist()
        Dim directoryPath As String = DataPath
        If Not Directory.Exists(directoryPath) Then
            Directory.CreateDirectory(directoryPath)
        End If

        If Not File.Exists(SettingsFilePath) Then
            SaveSettings()
        End If
    End Sub

    ''' <summary>
    ''' Call this before reading any property; until then the getters return the defaults.
    ''' Deserialization swaps in a new object, so values set earlier without SaveSettings are lost.
    ''' </summary>
    Public Shared Sub LoadSettings()
        CreateSettingsFileIfNotExist()
        If File.Exists(SettingsFilePath) Then
            Dim json As String = File.ReadAllText(SettingsFilePath)
            SettingsObject = JsonConvert.DeserializeObject(Of SettingsObject)(json)
        End If
    End Sub

    Public Shared Sub SaveSettings()
        Dim json As String = JsonConvert.SerializeObject(SettingsObject, Formatting.Indented)
        File.WriteAllText(SettingsFilePath, json)
    End Sub

    ''' <summary>
    ''' The setters only change memory; SaveSettings must be called for a change to reach the file.
    ''' </summary>
    Public Shared Property ConnectionString() As String
        Get
            Return SettingsObject.ConnectionString
        End Get
        Set(value As String)
            SettingsObject.ConnectionString = value
        End Set
    End Property
    Public Shared Property TerminalName() As String
        Get
            Return SettingsObject.TerminalName
        End Get
        Set(value As String)
            SettingsObject.TerminalName = value
        End Set
    End Property

    Public Shared Property DbBackupFolder() As String
        Get
            Return SettingsObject.DbBackupFolder
        End Get
        Set(value As String)
            SettingsObject.DbBackupFolder = value
        End Set
    End Property
End Class
