' Saves the form's options and two mapping grids to the database, sends authenticated HTTP
' requests, and checks the licence before starting the import. Every write in SaveToDatabase goes
' through the shared AppState.Connection and AppState.Command. Its three parameters are added at
' the start of each save and removed on both the success and the failure path, so the next save
' starts with an empty collection. SendHttpRequest reads the API key through Invoke so it can run
' off the UI thread, and leaves each call's outcome in _lastHttpStatus and _lastResponseText.
' CheckLicense starts _fetchThread on RunImportAsync only after the licence service returns the
' API key unchanged.
Imports App.Support
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Net
Imports System.IO
Imports System.ServiceModel
Imports DevExpress.XtraGrid
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Threading
Namespace TaldaTix
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form


    Private Sub SaveToDatabase(ByVal sender As Object, ByVal e As EventArgs) Handles BtKaydetSite.Click
        Try
            MiscHelpers.ShowWaitCursor(Nothing)


            ' The connection is opened once and kept open; the flag stops later saves from
            ' rebuilding the connection string or reopening it.
            If AppState.IsConnectionOpen = False Then
                ' The connection string alternates fixed ReadString pieces with the server,
                ' database, user and password parts from InvoiceExporter.Settings.
                AppState.ConnectionString = EncodedStrings.ReadString(8291) + InvoiceExporter.Settings.serverPart + _
                    EncodedStrings.ReadString(8316) + InvoiceExporter.Settings.databasePart + _
                    EncodedStrings.ReadString(8351) + InvoiceExporter.Settings.userPart + _
                    EncodedStrings.ReadString(8370) + InvoiceExporter.Settings.passwordPart + _
                    EncodedStrings.ReadString(5916)

                AppState.Connection.ConnectionString = AppState.ConnectionString
                AppState.Connection.Open()

                AppState.IsConnectionOpen = True

            End If

            AppState.Command.Connection = AppState.Connection
            ' These three VarChar parameters are reused by every statement below; only their
            ' values change between executions.
            AppState.Command.Parameters.Add(EncodedStrings.ReadString(8391), SqlDbType.VarChar)
            AppState.Command.Parameters.Add(EncodedStrings.ReadString(8398), SqlDbType.VarChar)
            AppState.Command.Parameters.Add(EncodedStrings.ReadString(4857), SqlDbType.VarChar)

            AppState.Command.Parameters(EncodedStrings.ReadString(8391)).Value = EncodedStrings.ReadString(5594)
            AppState.Command.Parameters(EncodedStrings.ReadString(8398)).Value = txtApiKey.Text
            AppState.Command.Parameters(EncodedStrings.ReadString(4857)).Value = AppState.UserName


            AppState.QueryBuilder.Clear()
            ' The first statement has one extra leading line; the three lines after it are the
            ' same for every setting write in this method.
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(8405))
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(8496))
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(8597))
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(8628))
            AppState.Command.CommandText = AppState.QueryBuilder.ToString
            AppState.Command.ExecuteNonQuery()

            Dim sTumu As String = ""

            ' Each option adds one piece to sTumu in a fixed order, so a value's position is what
            ' identifies its option; reordering these blocks changes what stored values mean.
            If cbMMSatirDagit.Checked = True Then
                sTumu = EncodedStrings.ReadString(8733)
            Else
                sTumu = EncodedStrings.ReadString(8738)
            End If


            If cbPKSatirDagit.Checked = True Then
                sTumu += EncodedStrings.ReadString(8733)
            Else
                sTumu += EncodedStrings.ReadString(8738)
            End If

            If cbOtoMuhIptal.Checked = True Then
                sTumu += EncodedStrings.ReadString(8733)
            Else
                sTumu += EncodedStrings.ReadString(8738)
            End If

            If cbIHB.Checked = True Then
                sTumu += EncodedStrings.ReadString(8733)
            Else
                sTumu += EncodedStrings.ReadString(8738)
            End If

            If cbFisNoOnEk.Checked = True Then
                sTumu += EncodedStrings.ReadString(8733)
            Else
                sTumu += EncodedStrings.ReadString(8738)
            End If

            If cbMMAlacakSet.Checked = True Then
                sTumu += EncodedStrings.ReadString(8733)
            Else
                sTumu += EncodedStrings.ReadString(8738)
            End If

            If cbEDBT.Checked = True Then
                sTumu += EncodedStrings.ReadString(8733)
            Else
                sTumu += EncodedStrings.ReadString(8738)
            End If

            ' The last option appends a different pair of pieces from the seven before it.
            If cbFsAc.Checked = True Then
                sTumu += EncodedStrings.ReadString(5627)
            Else
                sTumu += EncodedStrings.ReadString(5630)
            End If



            AppState.Command.Parameters(EncodedStrings.ReadString(8391)).Value = EncodedStrings.ReadString(5616)
            AppState.Command.Parameters(EncodedStrings.ReadString(8398)).Value = sTumu
            AppState.QueryBuilder.Clear()
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(8496))
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(8597))
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(8628))
            AppState.Command.CommandText = AppState.QueryBuilder.ToString
            AppState.Command.ExecuteNonQuery()

            sTumu = ""

            ' The upper bound Count - 2 leaves the grid's final row out; with 5 rows, i runs from
            ' 0 to 3.
            For i As Integer = 0 To DgvEsleme.Rows.Count - 2
                ' Each row is stored under its own key, made from a fixed prefix and the text of
                ' column 0.
                AppState.Command.Parameters(EncodedStrings.ReadString(8391)).Value = EncodedStrings.ReadString(5607) + DgvEsleme.Rows(i).Cells(0).Value.ToString
                ' Only columns 1, 3, 5, 7, 9, 11, 13, 14 and 16 are stored, each followed by
                ' ReadString(5916). An empty cell in any of them throws here, and the save ends in
                ' the Catch after the earlier rows were already written.
                sTumu = DgvEsleme.Rows(i).Cells(1).Value.ToString + EncodedStrings.ReadString(5916)
                sTumu = sTumu + DgvEsleme.Rows(i).Cells(3).Value.ToString + EncodedStrings.ReadString(5916)
                sTumu = sTumu + DgvEsleme.Rows(i).Cells(5).Value.ToString + EncodedStrings.ReadString(5916)
                sTumu = sTumu + DgvEsleme.Rows(i).Cells(7).Value.ToString + EncodedStrings.ReadString(5916)
                sTumu = sTumu + DgvEsleme.Rows(i).Cells(9).Value.ToString + EncodedStrings.ReadString(5916)
                sTumu = sTumu + DgvEsleme.Rows(i).Cells(11).Value.ToString + EncodedStrings.ReadString(5916)
                sTumu = sTumu + DgvEsleme.Rows(i).Cells(13).Value.ToString + EncodedStrings.ReadString(5916)
                sTumu = sTumu + DgvEsleme.Rows(i).Cells(14).Value.ToString + EncodedStrings.ReadString(5916)
                sTumu = sTumu + DgvEsleme.Rows(i).Cells(16).Value.ToString + EncodedStrings.ReadString(5916)

                ' Column 17 is the only stored column allowed to be empty; it gets
                ' ReadString(5630) instead and no trailing separator.
                If IsNothing(DgvEsleme.Rows(i).Cells(17).Value) = True Then
                    sTumu = sTumu + EncodedStrings.ReadString(5630)
                Else
                    sTumu = sTumu + DgvEsleme.Rows(i).Cells(17).Value.ToString
                End If

                AppState.Command.Parameters(EncodedStrings.ReadString(8398)).Value = sTumu

                AppState.QueryBuilder.Clear()
                AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(8496))
                AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(8597))
                AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(8628))
                AppState.Command.CommandText = AppState.QueryBuilder.ToString
                AppState.Command.ExecuteNonQuery()

            Next

            ' Unlike the loop above, this one covers every row. Column 1 may be empty and is saved
            ' as an empty string, but column 0 must hold a value.
            For i As Integer = 0 To DgvMLEsleme.Rows.Count - 1
                AppState.Command.Parameters(EncodedStrings.ReadString(8391)).Value = DgvMLEsleme.Rows(i).Cells(0).Value.ToString

                If IsNothing(DgvMLEsleme.Rows(i).Cells(1).Value) = True Then
                    AppState.Command.Parameters(EncodedStrings.ReadString(8398)).Value = ""
                Else
                    AppState.Command.Parameters(EncodedStrings.ReadString(8398)).Value = DgvMLEsleme.Rows(i).Cells(1).Value.ToString
                End If

                AppState.QueryBuilder.Clear()
                ' These rows use their own statement, whose first and last lines differ from the
                ' setting writes.
                AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(8743))
                AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(8597))
                AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(8854))
                AppState.Command.CommandText = AppState.QueryBuilder.ToString
                AppState.Command.ExecuteNonQuery()

            Next

            ' The upper bound is read once when the loop starts, so removing index 0 that many
            ' times empties the collection; with 3 parameters, i runs 0 to 2 and all three go.
            For i As Integer = 0 To AppState.Command.Parameters.Count - 1
                AppState.Command.Parameters.RemoveAt(0)
            Next

            MiscHelpers.ResetCursor()

        Catch ex As Exception
            MiscHelpers.ResetCursor()
            ' A failed save leaves no parameters behind for the next one.
            AppState.Command.Parameters.Clear()
            Dim sbErr As New StringBuilder("")
            sbErr.Clear()
            sbErr.AppendLine(ex.Message)
            If Not IsNothing(ex.InnerException) Then
                sbErr.AppendLine(ex.InnerException.ToString)
            End If
            Dim st As New StackTrace(ex, True)
            ' GetFileLineNumber returns 0 when the frame has no symbol information.
            sbErr.AppendLine(EncodedStrings.ReadString(2263) + st.GetFrame(0).GetFileLineNumber().ToString)
            sbErr.AppendLine(ex.StackTrace)
            MiscHelpers.ShowMessage(sbErr.ToString, EncodedStrings.ReadString(2286))

        End Try

    End Sub


    Private Function SendHttpRequest(ByVal LnkIn As String, ByVal sMethType As String, ByVal sBody As String) As String


        Dim sResult As String = ""
        Dim sResultStr As String = ""
        Dim respStream As Stream
        Dim sLogLoc As New StringBuilder("")

        Try
            Dim sXAuthrztn As String = ""

            ' Invoke blocks until the lambda has run on the UI thread, so sXAuthrztn holds the key
            ' before the header is added.
            txtApiKey.Invoke(New MethodInvoker(Sub() sXAuthrztn = txtApiKey.Text))
            Dim sRestURL As String = EncodedStrings.ReadString(8969) + LnkIn

            Dim CookieJar As New CookieContainer
            Dim req As HttpWebRequest = WebRequest.Create(sRestURL)

            ' Both ServicePointManager settings are process-wide and stay in force for every later
            ' request the process makes.
            ServicePointManager.Expect100Continue = False
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            req.UseDefaultCredentials = True
            req.CookieContainer = CookieJar
            req.Accept = EncodedStrings.ReadString(9050)

            req.AllowAutoRedirect = True

            req.UserAgent = EncodedStrings.ReadString(9057)
            ' Timeout is in milliseconds: 300000 is five minutes.
            req.Timeout = 300000
            req.Method = sMethType

            req.Headers.Add(EncodedStrings.ReadString(9094), sXAuthrztn)
            req.ContentType = EncodedStrings.ReadString(9121)


            ' Only a method equal to ReadString(9154) sends sBody; for any other method the body
            ' argument is ignored.
            If req.Method = EncodedStrings.ReadString(9154) Then

                Dim fSBuf As Byte() = Encoding.UTF8.GetBytes(sBody)
                ' ContentLength counts UTF-8 bytes, not characters, so a body like "ğ" declares 2.
                req.ContentLength = fSBuf.Length
                Dim rqST As Stream = req.GetRequestStream()

                rqST.Write(fSBuf, 0, fSBuf.Length)
                rqST.Close()


            End If

            Dim resp As WebResponse = req.GetResponse

            respStream = resp.GetResponseStream()
            sResultStr = New StreamReader(respStream).ReadToEnd()
            respStream.Close()

            ' GetResponse throws for error statuses, so reaching this line records OK whatever
            ' success code the server sent. The description is read before the response closes.
            _lastHttpStatus = HttpStatusCode.OK
            _lastResponseText = DirectCast(resp, HttpWebResponse).StatusDescription
            resp.Close()
            sResult = sResultStr


        Catch ex As WebException
            ' Error statuses from the server arrive here with a response. The error body is
            ' returned just as a success body would be, so callers must check _lastHttpStatus to
            ' tell the two apart.
            If Not ex.Response Is Nothing Then
                respStream = ex.Response.GetResponseStream
                sResultStr = New StreamReader(respStream).ReadToEnd()
                sResult = sResultStr
                _lastHttpStatus = DirectCast(ex.Response, HttpWebResponse).StatusCode
                _lastResponseText = DirectCast(ex.Response, HttpWebResponse).StatusDescription
                ex.Response.Close()

            Else
                ' With no response at all, such as a timeout or failed name lookup, the result is
                ' an empty string, and _lastResponseText keeps whatever the previous call left
                ' there.
                _lastHttpStatus = HttpStatusCode.ExpectationFailed
                sResult = sResultStr

            End If


        Catch ex As Exception
            ' No answer came, so the failure is marked as for a request with no response.
            _lastHttpStatus = HttpStatusCode.ExpectationFailed
            ' Any other failure is shown to the user, and the method returns an empty string.
            MiscHelpers.ResetCursor()
            sLogLoc.Clear()
            sLogLoc.AppendLine(ex.Message)
            If Not IsNothing(ex.InnerException) Then
                sLogLoc.AppendLine(ex.InnerException.ToString)
            End If
            Dim st As New StackTrace(ex, True)
            sLogLoc.AppendLine(EncodedStrings.ReadString(2263) + st.GetFrame(0).GetFileLineNumber().ToString)
            sLogLoc.AppendLine(ex.StackTrace)
            MiscHelpers.ShowMessage(sLogLoc.ToString, EncodedStrings.ReadString(2286))

        End Try

        Return sResult

    End Function

    ''' <summary>
    ''' Each Invoke runs on the label's UI thread and blocks until it finishes, so the four steps
    ''' run in order. The label starts hidden, with no handle, so the first step goes through the
    ''' form: under Mono an Invoke on a control with no handle runs on the calling thread and would
    ''' give the label a handle on this worker thread.
    ''' </summary>
    Private Sub UpdateProgressLabel(ByVal sDesc As String)

        Me.Invoke(New MethodInvoker(AddressOf ShowBusyLabel))
        lbPBYaz.Invoke(New MethodInvoker(AddressOf RefreshLabel))
        lbPBYaz.Invoke(New MethodInvoker(Sub() lbPBYaz.Text = sDesc))
        lbPBYaz.Invoke(New MethodInvoker(AddressOf RefreshProgressBar))


    End Sub

    Private Sub CheckLicense(ByVal sender As Object, ByVal e As EventArgs) Handles BtOku.Click

        ' The button is hidden before the check so that a second click cannot start another run
        ' while one is pending.
        Dim eTmp As Object = BtOku.Invoke(New MethodInvoker(Sub() BtOku.Visible = False))

        Try
            Dim wsLS As New wsLisans.LisansKontrolClient
            Dim sContentLS As String

            ' The service's answer is passed through DecodeText and must equal the key text
            ' exactly for the import to proceed.
            sContentLS = MiscHelpers.DecodeText(wsLS.MTLKontrol(txtApiKey.Text))

            If sContentLS <> txtApiKey.Text Then

                MiscHelpers.ShowMessage(EncodedStrings.ReadString(9163), EncodedStrings.ReadString(2286))

                wsLS.Close()

                ' On a mismatch the button is shown again so the user can retry with a different
                ' key.
                Dim eTmp2 As Object = BtOku.Invoke(New MethodInvoker(Sub() BtOku.Visible = True))


                Return

            End If

            wsLS.Close()

        Catch ex As Exception
            MiscHelpers.ShowMessage(ex.Message, EncodedStrings.ReadString(2286))

            ' A failed service call shows its message and restores the button, the same way a
            ' mismatch does.
            Dim eTmp2 As Object = BtOku.Invoke(New MethodInvoker(Sub() BtOku.Visible = True))


            Return

        End Try


        pbIslem.Visible = True

        ' The import runs on a new thread so the form stays responsive; on this path the button
        ' stays hidden, and nothing in this method shows it again.
        _fetchThread = New Thread(AddressOf RunImportAsync)
        _fetchThread.Start()


    End Sub


End Class
End Namespace
