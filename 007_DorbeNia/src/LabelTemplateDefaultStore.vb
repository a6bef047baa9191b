Imports System.IO
Imports DevExpress.XtraEditors

''' <summary>
''' Every call reloads and rewrites the whole XML file under the user's local application data
''' folder. No state is cached, so values saved in one screen are seen by the next lookup anywhere.
''' </summary>
Public Module LabelTemplateDefaultStore
    Private Const StoreFolderName As String = "SelviRo"
    Private Const StoreAppName As String = "Anbar"
    Private Const StoreFileName As String = "LabelTemplateDefaults.xml"

    ''' <summary>
    ''' Returns the Name attribute of the first Default element whose Key matches
    ''' case-insensitively. It returns fallback for a blank key, a missing file, no matching entry
    ''' or a blank name. It also returns fallback for any load or parse error, because the Catch
    ''' swallows it.
    ''' </summary>
    Public Function GetDefault(ByVal key As String, Optional ByVal fallback As String = Nothing) As String
        If String.IsNullOrWhiteSpace(key) Then
            Return fallback
        End If

        Try
            Dim storePath As String = GetStorePath()
            If Not File.Exists(storePath) Then
                Return fallback
            End If

            Dim document As XDocument = XDocument.Load(storePath)
            ' A document without a root throws here, and the Catch turns that into fallback.
            Dim el As XElement = document.Root.Elements("Default").FirstOrDefault(Function(item) String.Equals(CStr(item.Attribute("Key")), key, StringComparison.OrdinalIgnoreCase))
            If el Is Nothing Then
                Return fallback
            End If

            Dim name As String = CStr(el.Attribute("Name"))
            If String.IsNullOrWhiteSpace(name) Then
                Return fallback
            End If

            Return name
        Catch
            Return fallback
        End Try
    End Function

    ''' <summary>
    ''' Adds or updates one Key/Name pair. A blank key or template name is ignored, and any IO or
    ''' XML error is swallowed so saving never interrupts the caller.
    ''' </summary>
    Public Sub SaveDefault(ByVal key As String, ByVal templateName As String)
        If String.IsNullOrWhiteSpace(key) OrElse String.IsNullOrWhiteSpace(templateName) Then
            Return
        End If

        Try
            Dim storePath As String = GetStorePath()
            ' Creates the nested folders on first use. The call does nothing if they already
            ' exist.
            Directory.CreateDirectory(Path.GetDirectoryName(storePath))
            Dim document As XDocument
            If File.Exists(storePath) Then
                document = XDocument.Load(storePath)
            Else
                document = New XDocument(New XElement("Defaults"))
            End If

            If document.Root Is Nothing Then
                document.Add(New XElement("Defaults"))
            End If

            ' Uses the same case-insensitive match as GetDefault, so "Price" and "price" share one
            ' entry. Only the first matching element is updated.
            Dim el As XElement = document.Root.Elements("Default").FirstOrDefault(Function(item) String.Equals(CStr(item.Attribute("Key")), key, StringComparison.OrdinalIgnoreCase))
            If el Is Nothing Then
                document.Root.Add(New XElement("Default", New XAttribute("Key", key), New XAttribute("Name", templateName)))
            Else
                el.SetAttributeValue("Name", templateName)
            End If

            document.Save(storePath)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Example: with items {"A","B"}, a saved "b" selects index 1. If neither the saved name nor
    ''' fallback is present, index 0 is selected.
    ''' </summary>
    Public Sub SelectDefaultTemplate(ByVal listBox As ListBoxControl, ByVal key As String, Optional ByVal fallback As String = Nothing)
        If listBox Is Nothing OrElse listBox.ItemCount = 0 Then
            Return
        End If

        Dim templateName As String = GetDefault(key, fallback)
        If TrySelectTemplate(listBox, templateName) Then
            Return
        End If

        If TrySelectTemplate(listBox, fallback) Then
            Return
        End If

        listBox.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' When nothing is selected, nothing is saved and the previous default stays.
    ''' </summary>
    Public Sub SaveSelectedTemplate(ByVal listBox As ListBoxControl, ByVal key As String)
        Dim templateName As String = GetSelectedTemplateName(listBox)
        If Not String.IsNullOrWhiteSpace(templateName) Then
            SaveDefault(key, templateName)
        End If
    End Sub

    Public Function GetSelectedTemplateName(ByVal listBox As ListBoxControl) As String
        If listBox Is Nothing OrElse listBox.SelectedItem Is Nothing Then
            Return Nothing
        End If

        ' Items are stored and matched by their ToString text, so the name saved here is found
        ' again by TrySelectTemplate.
        Return listBox.SelectedItem.ToString()
    End Function

    Private Function TrySelectTemplate(ByVal listBox As ListBoxControl, ByVal templateName As String) As Boolean
        If String.IsNullOrWhiteSpace(templateName) Then
            Return False
        End If

        ' Stops at the first item whose text matches case-insensitively.
        For i As Integer = 0 To listBox.ItemCount - 1
            If String.Equals(listBox.Items(i).ToString(), templateName, StringComparison.OrdinalIgnoreCase) Then
                listBox.SelectedIndex = i
                Return True
            End If
        Next

        Return False
    End Function

    Private Function GetStorePath() As String
        Dim root As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        Return Path.Combine(root, StoreFolderName, StoreAppName, StoreFileName)
    End Function
End Module
