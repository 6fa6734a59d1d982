' Reads and writes the localization settings kept in the languageConfig folder beside the
' executable, and applies translated captions to Windows Forms controls. GetLanguageList reads
' AppConfig.xml and ReadDefaultLanguage reads LanguageDefine.xml; WriteDefaultLanguage rewrites
' LanguageDefine.xml through a DataSet. getNames loads one form's entries from
' AppResource_<lang>.xml via ReadResource, then walks the control tree with GetSubControls and
' sets Text on each control whose Name is a key. ReadShowTextResource builds the same kind of
' name-to-text table from ShowText sections. Every path is rebuilt from Application.StartupPath on
' each call, and nothing is cached.
Imports System.Windows.Forms
Imports System.Xml
Imports System.Data

Public Class LanguageSwitch

    Public Shared Function GetLanguageList() As DataTable
        ' Each row pairs an Item's Language attribute (languageName) with its value attribute
        ' (languageValue).
        Dim languageList As New DataTable("dtLanguageList")
        languageList.Columns.Add("languageName", GetType(System.String))
        languageList.Columns.Add("languageValue", GetType(System.String))

        Dim xmlr As XmlReader = Nothing
        Dim startupPath As String = Application.StartupPath
        ' Setting XmlResolver to Nothing keeps the reader from resolving external DTDs or
        ' entities.
        xmlr = New XmlTextReader(startupPath + "\languageConfig\AppConfig.xml") With {.XmlResolver = Nothing}

        Dim xmlDoc As New XmlDocument
        xmlDoc.Load(xmlr)

        Dim rootNode As XmlNode = xmlDoc.DocumentElement
        ' The path is relative to the document element, so it only matches Item elements under a
        ' direct LanguageList child.
        Dim childNodes As XmlNodeList = rootNode.SelectNodes("LanguageList/Item")

        Dim childNode As XmlNode
        For Each childNode In childNodes
            Try
                Dim languageName As XmlNode = childNode.SelectSingleNode("@Language")
                Dim nameValue As XmlNode = childNode.SelectSingleNode("@value")

                ' Items whose Language attribute is empty are left out, so the table can come back
                ' with no rows.
                If languageName.InnerText <> "" Then
                    languageList.Rows.Add(New Object() {languageName.InnerText, nameValue.InnerText})
                End If
            Catch e As FormatException
                Console.WriteLine(e.ToString())
            End Try
        Next

        xmlr.Close()
        Return languageList
    End Function

    Public Shared Function ReadDefaultLanguage() As String
        Dim xmlr As XmlReader
        Dim startupPath As String = Application.StartupPath
        ' Windows accepts the mix of backslash and forward slash in this path.
        xmlr = New XmlTextReader(startupPath + "\languageConfig/LanguageDefine.xml") With {.XmlResolver = Nothing}
        Dim xmlDoc As New XmlDocument
        xmlDoc.Load(xmlr)

        Dim rootNode As XmlNode = xmlDoc.DocumentElement
        Dim childNode As XmlNode = rootNode.SelectSingleNode("DefaultLanguage")

        Dim defaultLanguage As String = ""
        ' An empty DefaultLanguage element gives "", the same as the initial value.
        If childNode.InnerText <> "" Then
            defaultLanguage = childNode.InnerText
        End If

        xmlr.Close()
        Return defaultLanguage
    End Function

    Public Shared Sub WriteDefaultLanguage(ByVal lang As String)
        Dim startupPath As String = Application.StartupPath
        Dim languageDefineDs As New DataSet
        ' ReadXml infers the tables from the file, and the DefaultLanguage element becomes a
        ' column of the inferred Language table.
        languageDefineDs.ReadXml(startupPath + "\languageConfig/LanguageDefine.xml")
        Dim languageDefineDt As DataTable = languageDefineDs.Tables("Language")
        ' Only the first row is changed, so the file must yield at least one Language row.
        languageDefineDt.Rows(0)("DefaultLanguage") = lang
        languageDefineDs.AcceptChanges()
        ' This overwrites the file that ReadDefaultLanguage loads, so the next read returns lang.
        languageDefineDs.WriteXml(startupPath + "\languageConfig/LanguageDefine.xml")
    End Sub

    ''' <summary>
    ''' Maps control names to captions for one form. When no file exists for lang, the English
    ''' file is read instead. An entry that repeats a name or has no text is skipped.
    ''' </summary>
    Private Shared Function ReadResource(ByVal frmName As String, ByVal lang As String) As Hashtable
        Dim language_Htable As New Hashtable
        Dim xmlr As XmlReader = Nothing
        Dim startupPath As String = Application.StartupPath
        Dim languageFile As New System.IO.FileInfo(startupPath + "\languageConfig/AppResource_" + lang + ".xml")
        ' Only the file's existence is tested. For example, lang "French" with no
        ' AppResource_French.xml loads the English file.
        If languageFile.Exists = False Then
            xmlr = New XmlTextReader(startupPath + "\languageConfig/AppResource_English.xml") With {.XmlResolver = Nothing}
        Else
            xmlr = New XmlTextReader(startupPath + "\languageConfig/AppResource_" + lang + ".xml") With {.XmlResolver = Nothing}
        End If
        Dim xmlDoc As New XmlDocument
        xmlDoc.Load(xmlr)
        Dim rootNode As XmlNode = xmlDoc.DocumentElement
        ' Name is matched as a child element of Form, not as an attribute. A form with no matching
        ' section gives an empty table.
        Dim childNodes As XmlNodeList = rootNode.SelectNodes("Form[Name='" + frmName + "']/Controls/Control")
        Dim childNode As XmlNode
        For Each childNode In childNodes
            Try
                Dim nameAttribute As XmlNode = childNode.SelectSingleNode("@name")
                Dim textAttribute As XmlNode = childNode.SelectSingleNode("@text")
                If nameAttribute.InnerText <> "" Then
                    language_Htable.Add(nameAttribute.InnerText, textAttribute.InnerText)
                End If
            Catch e As Exception
                Console.WriteLine(e.ToString())
            End Try
        Next
        xmlr.Close()
        Return language_Htable
    End Function
    ' 读取非窗体控中 Text 属性的文本资源

    Public Shared Function ReadShowTextResource(ByVal frmName As String, ByVal lang As String) As Hashtable
        Dim language_Htable As New Hashtable()
        Dim xmlr As XmlReader = Nothing
        Dim startupPath As String = Application.StartupPath
        Dim languageFile As New System.IO.FileInfo(startupPath + "\languageConfig/AppResource_" + lang + ".xml")

        If languageFile.Exists = False Then
            xmlr = New XmlTextReader(startupPath + "\languageConfig/AppResource_English.xml") With {.XmlResolver = Nothing}
        Else
            xmlr = New XmlTextReader(startupPath + "\languageConfig/AppResource_" + lang + ".xml") With {.XmlResolver = Nothing}
        End If
        Dim xmlDoc As New XmlDocument
        xmlDoc.Load(xmlr)
        Dim rootNode As XmlNode = xmlDoc.DocumentElement
        ' This uses the same file choice as ReadResource, but reads ShowText sections and their
        ' Items/Item entries.
        Dim childNodes As XmlNodeList = rootNode.SelectNodes("ShowText[Name='" + frmName + "']/Items/Item")
        Dim childNode As XmlNode
        For Each childNode In childNodes
            Try
                Dim nameAttribute As XmlNode = childNode.SelectSingleNode("@name")
                Dim textAttribute As XmlNode = childNode.SelectSingleNode("@text")
                If nameAttribute.InnerText <> "" Then
                    language_Htable.Add(nameAttribute.InnerText, textAttribute.InnerText)
                End If
            Catch e As Exception
                Console.WriteLine(e.ToString())
            End Try
        Next
        xmlr.Close()
        Return language_Htable
    End Function

    Public Shared Sub getNames(ByVal form As Form, ByVal language As String)
        ' The resource file is loaded once per call, and the table is shared by the whole walk.
        Dim ht As Hashtable = ReadResource(form.Name, language)

        ' A single Try wraps the loop, so one exception leaves the remaining top-level controls
        ' untranslated.
        Try
            For Each searchControl As System.Windows.Forms.Control In form.Controls
                ' The full type name is compared exactly, so a class derived from Panel, GroupBox
                ' or TabControl is not descended.
                If searchControl.GetType.ToString() = "System.Windows.Forms.Panel" Then
                    GetSubControls(searchControl.Controls, ht)
                ElseIf searchControl.GetType.ToString() = "System.Windows.Forms.GroupBox" Then
                    GetSubControls(searchControl.Controls, ht)
                ElseIf searchControl.GetType.ToString() = "System.Windows.Forms.TabControl" Then
                    GetSubControls(searchControl.Controls, ht)
                End If

                ' Children are handled before the container's own Text is set.
                If ht.Contains(searchControl.Name) = True Then
                    searchControl.Text = indexHtValue(ht, searchControl.Name)
                End If
            Next
        Catch ex As Exception
            Console.WriteLine(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' This scans the table linearly and returns Nothing when the key is absent. Both callers test
    ''' Contains first.
    ''' </summary>
    Public Shared Function indexHtValue(ByVal ht As Hashtable, ByVal key As String) As String
        Dim de As DictionaryEntry
        For Each de In ht
            ' Key is typed Object, so the comparison with key is resolved at run time.
            If de.Key = key Then
                Return de.Value
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Below the top level, Panel, GroupBox, TabControl and TabPage are descended.
    ''' </summary>
    Private Shared Sub GetSubControls(ByVal controls As Control.ControlCollection, ByVal Htable As Hashtable)
        For Each searchControl As System.Windows.Forms.Control In controls
            If searchControl.GetType.ToString() = "System.Windows.Forms.Panel" Then
                GetSubControls(searchControl.Controls, Htable)
            ElseIf searchControl.GetType.ToString() = "System.Windows.Forms.GroupBox" Then
                GetSubControls(searchControl.Controls, Htable)
            ElseIf searchControl.GetType.ToString() = "System.Windows.Forms.TabPage" Then
                GetSubControls(searchControl.Controls, Htable)
            ElseIf searchControl.GetType.ToString() = "System.Windows.Forms.TabControl" Then
                GetSubControls(searchControl.Controls, Htable)
            End If

            If Htable.Contains(searchControl.Name) = True Then
                searchControl.Text = indexHtValue(Htable, searchControl.Name)
            End If
        Next
    End Sub

End Class
