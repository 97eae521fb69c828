' Stand-in for the licence service (contract wsLisans.ILisansKontrol), which always refuses: the
' answer to MTLKontrol never decodes to the key that was sent, and MTLlst lists no key.
Imports System.Data
Imports System.Net
Imports System.Xml
Imports System.Xml.Serialization

Namespace Services
    Public Class LicenceService
        Inherits HttpStub

        Public Sub New(address As String)
            MyBase.New(address)
        End Sub

        Protected Overrides Function Answer(request As HttpListenerRequest, body As String, ByRef status As Integer, ByRef contentType As String) As String
            contentType = "text/xml; charset=utf-8"
            Dim doc As New XmlDocument
            doc.LoadXml(body)
            Dim key = doc.GetElementsByTagName("Anahtar", "http://tempuri.org/")
            Dim sent = If(key.Count > 0, key(0).InnerText, "")
            Dim result As String
            Select Case request.Headers("SOAPAction").Trim(""""c)
                Case "http://tempuri.org/ILisansKontrol/MTLKontrol"
                    ' Three digits a character, one character more than the key: never the key.
                    result = "<MTLKontrolResponse xmlns=""http://tempuri.org/""><MTLKontrolResult>" &
                             String.Concat(Enumerable.Repeat("000", sent.Length + 1)) & "</MTLKontrolResult></MTLKontrolResponse>"
                Case "http://tempuri.org/ILisansKontrol/MTLlst"
                    Dim keys As New DataTable("dtMTLLst")
                    keys.Columns.Add("ApiKey", GetType(String))
                    Dim text As New IO.StringWriter
                    Using writer = XmlWriter.Create(text, New XmlWriterSettings With {.OmitXmlDeclaration = True})
                        writer.WriteStartElement("MTLlstResponse", "http://tempuri.org/")
                        writer.WriteStartElement("MTLlstResult", "http://tempuri.org/")
                        CType(keys, IXmlSerializable).WriteXml(writer)
                        writer.WriteEndElement()
                        writer.WriteEndElement()
                    End Using
                    result = text.ToString
                Case Else
                    status = 500
                    Return "Unknown action"
            End Select
            Return "<s:Envelope xmlns:s=""http://schemas.xmlsoap.org/soap/envelope/""><s:Body>" & result & "</s:Body></s:Envelope>"
        End Function
    End Class
End Namespace
