' Keeps string settings as key and value attributes on "oge" elements under a "veriler" root in
' one XML file whose path is held in the shared AppState.BaseDirectory. The constructor turns that
' folder into a file path and writes an empty skeleton file if none exists. Every read or write
' then loads the whole file, finds the entry by an XPath key match, and writes save the full
' document back, so nothing is cached between calls. The TextBox variants work like Oku and Yaz
' but trim the text both ways.
Imports System.Xml
Imports App.Support

Namespace TaldaTix

    Public Class Ayarlar

        Public Sub New()
            ' From here on BaseDirectory holds the full file path rather than the folder, and
            ' every other member loads and saves that path. A later instance finds it set.
            If Not AppState.BaseDirectory.EndsWith("\TaldaTix.xml") Then
                ' The folder is created first so that opening the file in Ilk_oluştur has a
                ' directory to write into.
                Dim dir As New System.IO.DirectoryInfo(AppState.BaseDirectory)

                If Not dir.Exists Then dir.Create()
                ' For example "C:\Data" becomes "C:\Data\TaldaTix.xml".
                AppState.BaseDirectory &= "\TaldaTix.xml"
            End If

            ' Runs on every construction but only writes when the file is missing, so existing
            ' settings are kept.
            Ilk_oluştur()
        End Sub

        Private Sub Ilk_oluştur()
            If Not System.IO.File.Exists(AppState.BaseDirectory) Then
                ' Writes a "veriler" root with no entries, which is the root the lookups below
                ' query.
                Dim XLstream As New System.IO.StreamWriter(System.IO.File.Open(AppState.BaseDirectory, System.IO.FileMode.Create))
                XLstream.WriteLine("<?xml version='1.0' encoding='utf-8' ?>")
                XLstream.WriteLine("<veriler>")
                XLstream.WriteLine("")
                XLstream.WriteLine("")
                XLstream.WriteLine("</veriler>")
                XLstream.Close()
            End If
        End Sub

        Public Function GetConfigFileLocation() As String
            Return AppState.BaseDirectory
        End Function

        ''' <summary>
        ''' Returns an empty string both when the file cannot be loaded and when the key is absent,
        ''' so callers cannot tell a missing key from an empty value.
        ''' </summary>
        Public Function Oku(ByVal key As String) As String
            Dim XMLDoc As New XmlDocument
            Try
                XMLDoc.Load(AppState.BaseDirectory)
            Catch ex As Exception
                Return ""
            End Try

            ' The key goes inside single quotes in the XPath, and SelectSingleNode returns only
            ' the first match, so with duplicate keys the first one wins.
            Dim node As XmlNode = XMLDoc.DocumentElement.SelectSingleNode("/veriler/oge[@key='" & key & "']")
            If Not IsNothing(node) Then
                'item text
                Return node.Attributes.GetNamedItem("value").Value
            Else
                Return ""
            End If
        End Function

        ''' <summary>
        ''' Unlike Oku, a load failure here is not caught and reaches the caller. An existing entry
        ''' is updated in place; otherwise a new one is appended.
        ''' </summary>
        Public Sub Yaz(ByVal key As String, ByVal value As String)
            Dim XMLDoc As New XmlDocument
            XMLDoc.Load(AppState.BaseDirectory)

            Dim nNode As XmlElement = XMLDoc.DocumentElement.SelectSingleNode("/veriler/oge[@key='" & key & "']")
            If Not IsNothing(nNode) Then
                nNode.Attributes.GetNamedItem("value").Value = value
            Else
                nNode = XMLDoc.CreateElement("oge")
                nNode.SetAttribute("key", key)
                nNode.SetAttribute("value", value)

                ' Reached only when the key was not found under a "veriler" root.
                Dim ENode As XmlNode = XMLDoc.DocumentElement.SelectSingleNode("/veriler")
                If Not IsNothing(ENode) Then
                    ENode.AppendChild(nNode)
                Else
                    ' If the root is neither "veriler" nor "configuration", the lookup returns
                    ' Nothing, AppendChild throws, and the error is rewrapped with a message.
                    Try
                        ENode = XMLDoc.DocumentElement.SelectSingleNode("/configuration")
                        'add
                        ENode.AppendChild(XMLDoc.CreateElement("veriler"))
                        ENode = XMLDoc.DocumentElement.SelectSingleNode("/configuration/veriler")
                        'add item
                        ENode.AppendChild(nNode)
                    Catch ex As Exception
                        Throw New Exception("Ayar dosyası için bir üst düğüm oluşturulamadı.", ex)
                    End Try
                End If
            End If
            ' Saving rewrites the whole file with the changed document.
            XMLDoc.Save(AppState.BaseDirectory)
        End Sub

        ''' <summary>
        ''' Blanks the TextBox on load failure or a missing key, matching Oku's empty result.
        ''' </summary>
        Public Sub OkuT(ByVal key As String, ByVal txtB As TextBox)
            Dim XMLDoc As New XmlDocument
            Try
                XMLDoc.Load(AppState.BaseDirectory)
            Catch ex As Exception
                txtB.Text = ""
                Exit Sub
            End Try

            Dim node As XmlNode = XMLDoc.DocumentElement.SelectSingleNode("/veriler/oge[@key='" & key & "']")
            If Not IsNothing(node) Then
                'item text
                txtB.Text = node.Attributes.GetNamedItem("value").Value.ToString.Trim
            Else
                txtB.Text = ""
            End If
        End Sub

        ''' <summary>
        ''' Same steps as Yaz, but the value is the trimmed text, so "  abc " is stored as "abc".
        ''' </summary>
        Public Sub YazT(ByVal key As String, ByVal txtB As TextBox)
            Dim XMLDoc As New XmlDocument
            XMLDoc.Load(AppState.BaseDirectory)

            Dim nNode As XmlElement = XMLDoc.DocumentElement.SelectSingleNode("/veriler/oge[@key='" & key & "']")
            If Not IsNothing(nNode) Then
                nNode.Attributes.GetNamedItem("value").Value = txtB.Text.Trim
            Else
                nNode = XMLDoc.CreateElement("oge")
                nNode.SetAttribute("key", key)
                nNode.SetAttribute("value", txtB.Text.Trim)

                Dim ENode As XmlNode = XMLDoc.DocumentElement.SelectSingleNode("/veriler")
                If Not IsNothing(ENode) Then
                    ENode.AppendChild(nNode)
                Else
                    Try
                        ENode = XMLDoc.DocumentElement.SelectSingleNode("/configuration")
                        'add
                        ENode.AppendChild(XMLDoc.CreateElement("veriler"))
                        ENode = XMLDoc.DocumentElement.SelectSingleNode("/configuration/veriler")
                        'add item
                        ENode.AppendChild(nNode)
                    Catch ex As Exception
                        Throw New Exception("Ayar dosyası için bir üst düğüm oluşturulamadı.", ex)
                    End Try
                End If
            End If
            XMLDoc.Save(AppState.BaseDirectory)
        End Sub

        ''' <summary>
        ''' Removes only the first entry with the key from a "veriler" root; a missing key still
        ''' saves the file unchanged.
        ''' </summary>
        Public Sub Sil(ByVal key As String)
            Dim XMLDoc As New XmlDocument
            XMLDoc.Load(AppState.BaseDirectory)

            Dim nNode As XmlElement = XMLDoc.DocumentElement.SelectSingleNode("/veriler/oge[@key='" & key & "']")
            If Not IsNothing(nNode) Then
                Dim ENode As XmlNode = XMLDoc.DocumentElement.SelectSingleNode("/veriler")
                If Not IsNothing(ENode) Then
                    ENode.RemoveChild(nNode)
                End If
            End If
            XMLDoc.Save(AppState.BaseDirectory)
        End Sub

    End Class

End Namespace
