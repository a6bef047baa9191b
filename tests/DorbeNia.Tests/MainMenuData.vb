Imports System.Data
Imports DorbeNia

' The program's forms and its one connection file (C:\Miterodb\miterodata.txt) are shared by every
' test class: the classes run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The database of the main menu's dialog tests: the same catalog and connection file the start uses,
''' migrated as for the forms' tests (JobsDatabase) and prepared by the program's own call; the rows each test
''' needs are written by it with new names. Message boxes the program raises on any test thread
''' (MsgBox after an export, the main form the audit context opens) are closed as they appear.
''' </summary>
Public Class MainMenuData
    Implements IDisposable

    Private ReadOnly closer As New Threading.Timer(AddressOf CloseModalDialogs, Nothing, 300, 300)

    Public Sub New()
        Dim migrated As New JobsDatabase()   ' 001's migrations (mobile permissions, campaigns, SQL tasks) on the catalog
        DatabaseConnectionConfiguration.PrepareDatabaseAsync(StartDatabase.ConnectionString()).Wait()
    End Sub

    Private Shared Sub CloseModalDialogs(state As Object)
        ' Only boxes and the main form: the forms a test drives (FormDriver) stay open for it, and the boxes it answers.
        If FormDriver.IsAnswering Then Return
        For Each dialog In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().Where(Function(f) f.Modal AndAlso f.IsHandleCreated AndAlso
                {"MessageBoxForm", "CustomMessageBox", "CustomMessageError", "Esasform"}.Contains(f.GetType().Name)).ToList()
            dialog.BeginInvoke(New Action(AddressOf dialog.Close))
        Next
    End Sub

    ''' <summary>The main form the dialogs reach is let go, so the start tests' login makes its own.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        FormDriver.Answering(Sub() DorbeNia.My.MyProject.Forms.Esasform = Nothing, Windows.Forms.DialogResult.OK)
    End Sub

    ''' <summary>The main form whose menus open the dialogs (behind the licence lock, as the menus are).</summary>
    Public Shared Function MainForm() As Esasform
        Dim main As Esasform = Nothing
        FormDriver.Answering(Sub() main = DorbeNia.My.MyProject.Forms.Esasform, Windows.Forms.DialogResult.OK)
        Return main
    End Function

    ''' <summary>Lets the form's awaited work go on (UI turns) until the condition holds, at most two minutes.</summary>
    Public Shared Sub Until(condition As Func(Of Boolean))
        Dim limit = Date.Now.AddMinutes(2)
        Do Until condition() OrElse Date.Now > limit
            Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    Public Shared Function Unique(prefix As String) As String
        Return prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Public Shared Function AddUser(name As String) As Integer
        Return CInt(JobsDatabase.Scalar("INSERT INTO istifadeciler (istifadeci, parol, adsoyad, aktiv, idambar, idkassa) VALUES (@p0, '1111', @p0, 1, 1, 1); SELECT CAST(SCOPE_IDENTITY() AS int)", name))
    End Function

    Public Shared Function AddGroup(name As String) As Integer
        Return CInt(JobsDatabase.Scalar("INSERT INTO mehsulqrub (qrubad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", name))
    End Function

    Public Shared Function AddProduct(name As String, groupId As Integer, purchase As Decimal, sale As Decimal) As Integer
        Return CInt(JobsDatabase.Scalar("INSERT INTO mehsul (mehsul, barkod, idqrub, aqiymet, sqiymet, sqiymet2, aktiv, edv, edvderece) VALUES (@p0, @p1, @p2, @p3, @p4, 0, 1, 0, 0); SELECT CAST(SCOPE_IDENTITY() AS int)",
                           name, Guid.NewGuid().ToString("N").Substring(0, 12), groupId, purchase, sale))
    End Function
End Class
