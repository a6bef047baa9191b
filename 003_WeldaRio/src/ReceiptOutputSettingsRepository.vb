Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' This is a snapshot of one local ayar row. The template is normalized and the printer is trimmed,
''' with Nothing becoming empty, so neither property is ever Nothing.
''' </summary>
Public NotInheritable Class ReceiptOutputSettings
    Public Sub New(id As Integer, template As String, printer As String, enabled As Boolean)
        _TerminalId = id
        _TemplatePath = ReceiptOutputSettingsRepository.NormalizeTemplatePath(template)
        _PrinterName = If(printer, String.Empty).Trim()
        _PrintEnabled = enabled
    End Sub

    Public ReadOnly Property TerminalId As Integer
    Public ReadOnly Property TemplatePath As String
    Public ReadOnly Property PrinterName As String
    Public ReadOnly Property PrintEnabled As Boolean
    ''' <summary>
    ''' True only when the trimmed printer name is not blank.
    ''' </summary>
    Public ReadOnly Property HasPrinterSelection As Boolean
        Get
            Return Not String.IsNullOrWhiteSpace(PrinterName)
        End Get
    End Property
End Class

''' <summary>
''' This class has shared members only; the private constructor prevents instances.
''' </summary>
Public NotInheritable Class ReceiptOutputSettingsRepository
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Only the file name is kept, under the relative Qebzler folder. Example: " D:/sablon/q1.xml "
    ''' becomes D:\sablon\q1.xml, then q1.xml, then Qebzler\q1.xml. A path ending in a separator has
    ''' no file name and yields an empty string.
    ''' </summary>
    Public Shared Function NormalizeTemplatePath(pathValue As String) As String
        If String.IsNullOrWhiteSpace(pathValue) Then Return String.Empty

        Dim fileName As String = Path.GetFileName(pathValue.Trim().Replace("/"c, "\"c))
        If String.IsNullOrWhiteSpace(fileName) Then Return String.Empty

        Return Path.Combine("Qebzler", fileName)
    End Function

    ''' <summary>
    ''' TryMigrateLegacySettings runs before every read. An id of 0 or less reads the lowest-id row
    ''' instead of a specific terminal.
    ''' </summary>
    Public Shared Function Load(Optional terminalSettingsId As Integer = 0) As ReceiptOutputSettings
        TerminalPrinterSettingsRepository.TryMigrateLegacySettings()
        Using connection As New OleDbConnection(TerminalSettingsDatabase.ConnectionString)
            connection.Open()
            Return ReadSettings(connection, Nothing, terminalSettingsId)
        End Using
    End Function

    ''' <summary>
    ''' Validation happens before the database is opened: terminal id, template path, then printer
    ''' name.
    ''' </summary>
    Public Shared Function Save(terminalSettingsId As Integer, templatePath As String, printerName As String) As ReceiptOutputSettings
        If terminalSettingsId <= 0 Then
            Throw New InvalidOperationException("Aktiv terminal ayarı müəyyən edilmədi.")
        End If

        Dim normalizedTemplate As String = NormalizeTemplatePath(templatePath)
        ' The return value is discarded; only an exception from this call can stop the save.
        ReceiptTemplateFileService.ResolveTemplatePath(normalizedTemplate)
        Dim normalizedPrinter As String = If(printerName, String.Empty).Trim()

        If String.IsNullOrWhiteSpace(normalizedPrinter) Then
            Throw New InvalidOperationException("Qəbz printeri seçilməyib.")
        End If

        ' The limit matches the 255-character size of the parameters below.
        If normalizedPrinter.Length > 255 Then
            Throw New InvalidOperationException("Printer adı 255 simvoldan uzun ola bilməz.")
        End If

        Using connection As New OleDbConnection(TerminalSettingsDatabase.ConnectionString)
            connection.Open()

            Using transaction = connection.BeginTransaction()
                ' OLE DB parameters are positional, so they must be added in the same order as the
                ' ? marks.
                Using command As New OleDbCommand("UPDATE ayar SET cek = ?, cekprinter = ? WHERE id = ?", connection, transaction)
                    command.Parameters.Add("@cek", OleDbType.VarWChar, 255).Value = normalizedTemplate
                    command.Parameters.Add("@cekprinter", OleDbType.VarWChar, 255).Value = normalizedPrinter
                    command.Parameters.Add("@id", OleDbType.Integer).Value = terminalSettingsId
                    ' Zero affected rows means no ayar row has this id.
                    If command.ExecuteNonQuery() <> 1 Then
                        Throw New InvalidOperationException("Qəbz ayarı saxlanmadı: terminal sətri tapılmadı.")
                    End If
                End Using

                ' The read-back passes through the same normalization. The template is compared
                ' case-insensitively and the printer exactly. A mismatch throws before Commit, so
                ' the update is rolled back.
                Dim saved As ReceiptOutputSettings = ReadSettings(connection, transaction, terminalSettingsId)
                If Not String.Equals(saved.TemplatePath, normalizedTemplate, StringComparison.OrdinalIgnoreCase) OrElse
                   Not String.Equals(saved.PrinterName, normalizedPrinter, StringComparison.Ordinal) Then
                    Throw New InvalidOperationException("Qəbz və printer seçimləri lokal fayldan geri oxunarkən uyğun gəlmədi.")
                End If

                transaction.Commit()
                Return saved
            End Using
        End Using
    End Function

    ''' <summary>
    ''' A positive id selects that row; otherwise the lowest-id row is returned.
    ''' </summary>
    Private Shared Function ReadSettings(connection As OleDbConnection,
                                         transaction As OleDbTransaction,
                                         id As Integer) As ReceiptOutputSettings
        Dim query = "SELECT id, cek, cekprinter, qebzcixsin FROM ayar"
        If id > 0 Then
            query &= " WHERE id = ?"
        End If
        query &= " ORDER BY id"

        Using command As New OleDbCommand(query, connection, transaction)
            If id > 0 Then
                command.Parameters.Add("@id", OleDbType.Integer).Value = id
            End If

            Using reader As OleDbDataReader = command.ExecuteReader()
                If Not reader.Read() Then
                    Throw New InvalidOperationException("Lokal terminal ayarı tapılmadı: " & TerminalSettingsDatabase.FilePath)
                End If

                ' Convert.ToString turns a DBNull cek or cekprinter into an empty string, and a
                ' NULL qebzcixsin becomes False.
                Return New ReceiptOutputSettings(
                    Convert.ToInt32(reader("id")),
                    Convert.ToString(reader("cek")),
                    Convert.ToString(reader("cekprinter")),
                    Not Convert.IsDBNull(reader("qebzcixsin")) AndAlso Convert.ToBoolean(reader("qebzcixsin")))
            End Using
        End Using
    End Function
End Class
