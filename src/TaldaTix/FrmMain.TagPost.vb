' Sends the project rows ticked in the project list to the expense service as tags, then reports
' the outcome on the status bar and in a message box. Each ticked row becomes one tag, and all of
' them go out as a single JSON POST to "/tags" under the configured service address, authorised
' with the API key from the form. A 200 reply with a body counts as success and hands off to
' StartTagReadThread. Any other status, an empty body or an exception ends with an error message,
' and the wait cursor is reset on every exit path.
Imports System.ServiceModel

Imports Newtonsoft.Json
Imports RestSharp

Imports System.Net.Http
Imports System.Text
Imports App.Support


Namespace TaldaTix
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "Put Tag To Masraf"

    Private Async Sub PostProjectTags()
        Dim sb1 As New StringBuilder("")
        MiscHelpers.ShowWaitCursor(Nothing)
        ' Form controls are reached through Invoke, so this method can run off the UI thread.
        BtPrjToTag.Invoke(Sub() StsBarYaz("Projeler Okunuyor."))

        Try
            Dim lstTag As New List(Of ExpenseModels.Tag)
            ' Only the ticked rows are sent.
            Dim dr1 As ExpenseDataSet.dtPrjLstRow() = _projectListTable.Select("SEC=True")
            ' With no ticked rows, the service is never called.
            If dr1.Count = 0 Then
                MiscHelpers.ResetCursor()
                BtPrjToTag.Invoke(Sub() StsBarYaz("Taglen."))
                Exit Sub
            End If
            For Each r In dr1
                ' KOD becomes the tag name and ACIKLAMA the description, so three ticked rows
                ' produce a JSON array of three tags.
                lstTag.Add(New ExpenseModels.Tag With {.Name = r.KOD, .Description = r.ACIKLAMA})
            Next

            Dim strApiKey As String = ""
            ' Control.Invoke is synchronous, so strApiKey holds the text before the header below
            ' is built.
            txtApiKey.Invoke(Sub() strApiKey = txtApiKey.Text)

            Dim options = New RestClientOptions With {.UserAgent = "randomUserAgent"}
            Dim client = New RestClient(options)
            Dim request As RestRequest

            options.BaseUrl = New Uri(My.Settings.ServisAdresi)
            request = New RestRequest("/tags") With {
                .Method = Method.Post
            }
            request.AddHeader("accept", "application/json")
            ' The key goes in as the whole header value, with no scheme prefix added.
            request.AddHeader("Authorization", strApiKey)
            request.AddJsonBody(lstTag)

            Dim response = Await client.ExecuteAsync(request)
            client.Dispose()

            ' Only 200 counts as success, so a 201 reply still takes the error path.
            If response.StatusCode <> System.Net.HttpStatusCode.OK Then
                sb1.Clear()
                sb1.AppendLine("Tagleme Sırasında Hata Oluştu Servis mudahale edilmiş olabilir.")
                sb1.AppendLine(response.StatusCode.ToString())
                sb1.AppendLine(response.ResponseStatus.ToString())
                sb1.AppendLine(response.StatusDescription)
                sb1.AppendLine(response.Content)
                BtPrjListele.Invoke(Sub() StsBarYaz(""))
                MiscHelpers.ResetCursor()
                MiscHelpers.ShowMessage(sb1.ToString, LOG_HATA)
                Exit Sub
            Else
                ' A 200 reply with an empty body is still reported as a failure.
                If response.Content = "" Then
                    BtPrjToTag.Invoke(Sub() StsBarYaz("Taglenecek Projelar Yok."))
                    MiscHelpers.ResetCursor()
                    MiscHelpers.ShowMessage("Taglenecek Projeler Okumadı.", LOG_HATA)
                    Exit Sub
                End If
            End If

            MiscHelpers.ShowMessage(response.Content, MsjBaslik)
            BtPrjToTag.Invoke(Sub() StsBarYaz("Projeler Tag İşlemi Başarı ile gerçekleştirildi."))
            MiscHelpers.ResetCursor()

            BtPrjListele.Invoke(Sub() StartTagReadThread(Nothing, Nothing))
        Catch ex As Exception
            MiscHelpers.ResetCursor()
            BtPrjToTag.Invoke(Sub() StsBarYaz("Tagleme Yapılmadı"))
            sb1.Clear()
            sb1.AppendLine(ex.Message)
            If Not IsNothing(ex.InnerException) Then
                sb1.AppendLine(ex.InnerException.ToString())
            End If
            ' GetFileLineNumber returns 0 when no debug symbols are available.
            Dim st As New StackTrace(ex, True)
            sb1.AppendLine("Satır : " & st.GetFrame(0).GetFileLineNumber().ToString())
            sb1.AppendLine(ex.StackTrace)
            MiscHelpers.ShowMessage(sb1.ToString, LOG_HATA)
        End Try

    End Sub


#End Region

End Class
End Namespace
