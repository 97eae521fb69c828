' Lists the local project codes that the expense web service does not yet know. TagOku reads the
' API key from the form and fetches the open-project tags from the service. It then builds a query
' from the rows of DgvEsleme to get local codes, and keeps only the codes missing from the tag
' list. The results go into _projectListTable, which BindProjectGrid shows; the grid is unbound
' and cleared beforehand. The list button is disabled for the whole run, and every exit path
' re-enables it and resets the cursor.
Imports System.Net
Imports System.Text
Imports App.Support
Imports Newtonsoft.Json
Imports RestSharp

Namespace TaldaTix
    Partial Public Class FrmMain
        Inherits Form

        ''' <summary>
        ''' Async Sub, so callers cannot await it or observe its exceptions; the Try block below
        ''' catches them and reports them in a message box.
        ''' </summary>
        Private Async Sub TagOku()

            MiscHelpers.ShowWaitCursor(Nothing)
            ' Control updates go through Invoke so that each one runs on the thread that owns that
            ' control.
            BtPrjListele.Invoke(New MethodInvoker(AddressOf DisableListButton))
            ProjectGrid.Invoke(New MethodInvoker(AddressOf FitProjectGridColumns))
            ProjectGrid.Invoke(New MethodInvoker(AddressOf UnbindProjectGrid))
            Dim sExp As String = ""
            ' Invoke waits for the delegate to finish, so sExp holds the key text before the
            ' request is built.
            txtApiKey.Invoke(New MethodInvoker(Sub()
                                                       sExp = txtApiKey.Text
                                                   End Sub))

            Dim r As RestResponse
            Dim options = New RestClientOptions With {.UserAgent = "ExpenseSync"}
            Dim client = New RestClient(options)
            Dim request As RestRequest
            Dim sData As New StringBuilder("")
            ProjectGrid.Invoke(New MethodInvoker(AddressOf ClearProjectGrid))


            Try
                Dim TagLst As ExpenseModels.TagLst

                options.BaseUrl = New Uri(My.Settings.ServisAdresi)
                request = New RestRequest("/Eb/AcikProjeler", Method.Get) With {.Method = Method.Get}
                request.AddHeader("accept", "application/json")
                request.AddHeader("ApiKey", sExp)
                r = Await client.ExecuteAsync(request)
                r = Await client.GetAsync(request)

                ' Any status other than 200 shows the status, transport state, description and
                ' body, and lists nothing.
                If r.StatusCode <> HttpStatusCode.OK Then
                    sData.Clear()
                    sData.AppendLine("Web Servis Geri Dönüş Hata Kodu")
                    sData.AppendLine(r.StatusCode.ToString)
                    sData.AppendLine(r.ResponseStatus.ToString)
                    sData.AppendLine(r.StatusDescription)
                    sData.AppendLine(r.Content)
                    BtPrjListele.Invoke(New MethodInvoker(AddressOf EnableListButton))
                    MiscHelpers.ResetCursor()
                    MiscHelpers.ShowMessage(sData.ToString, Application.ProductName)
                    Exit Try
                End If
                ' TagLst.tags is searched below, so an empty body ends the run here with a
                ' not-found message.
                If r.Content = "" Then

                    BtPrjListele.Invoke(New MethodInvoker(AddressOf EnableListButton))
                    MiscHelpers.ResetCursor()
                    MiscHelpers.ShowMessage("Proje Bulunamadı!", Application.ProductName)
                    Exit Try
                End If

                TagLst = JsonConvert.DeserializeObject(Of ExpenseModels.TagLst)(r.Content, AppState.ErrorSerializerSettings)

                ' Count - 2 leaves out the last row of DgvEsleme. Cell 1 gives the firm number and
                ' cell 16 the database name, and each iteration overwrites the shared AppState
                ' values.
                For i = 0 To DgvEsleme.Rows.Count - 2

                    AppState.FirmNumber = Format(Val(DgvEsleme.Rows(i).Cells(1).Value.ToString), FRSTRSQL)
                    AppState.DatabaseName = DgvEsleme.Rows(i).Cells(16).Value.ToString

                    AppState.QueryBuilder.Clear()
                    AppState.QueryBuilder.AppendLine("select ")

                    ' Single quotes are doubled so each value stays a valid SQL literal: A'B
                    ' becomes 'A''B'. RDB$DATABASE is Firebird's one-row system table, so each
                    ' select yields one row of constants.
                    AppState.QueryBuilder.AppendLine("'" & Replace(AppState.DatabaseName, "'", "''") & "' as KOD,'" & Replace(AppState.FirmNumber, "'", "''") & "' as ACIKLAMA")

                    AppState.QueryBuilder.AppendLine("from RDB$DATABASE")
                    ' The union all goes only between selects, never after the one for the final
                    ' row in the loop.
                    If i < (DgvEsleme.Rows.Count - 2) Then
                        AppState.QueryBuilder.AppendLine("union all")
                    End If
                Next


                ' Sorts by the first column, KOD.
                AppState.QueryBuilder.AppendLine("order by 1 ")
                Dim dt As New ExpenseDataSet.dtPrjLstDataTable


                AppState.Reader = MiscHelpers.ExecuteReader(AppState.QueryBuilder)
                dt.Load(AppState.Reader)
                ' dt.Load has already copied the rows, so the shared reader can be closed before
                ' filtering.
                AppState.Reader.Close()
                ' Each run replaces the previous result table rather than adding to it.
                _projectListTable = New ExpenseDataSet.dtPrjLstDataTable
                For Each rw In dt
                    ' Keeps only codes the service does not already list; the match is exact
                    ' string equality on the tag name.
                    If IsNothing(TagLst.tags.Find(Function(p) p.Name = rw.KOD)) Then
                        Dim rn = _projectListTable.NewdtPrjLstRow
                        ' Every row that is kept starts with SEC set to False.
                        rn.SEC = False
                        rn.KOD = rw.KOD
                        rn.ACIKLAMA = rw.ACIKLAMA
                        _projectListTable.AdddtPrjLstRow(rn)
                    End If
                Next
                ProjectGrid.Invoke(New MethodInvoker(AddressOf BindProjectGrid))
                MiscHelpers.ResetCursor()
                BtPrjListele.Invoke(New MethodInvoker(AddressOf EnableListButton))
            Catch ex As Exception
                MiscHelpers.ResetCursor()
                BtPrjListele.Invoke(New MethodInvoker(AddressOf EnableListButton))
                sData.Clear()
                sData.AppendLine(ex.Message)
                If Not IsNothing(ex.InnerException) Then
                    sData.AppendLine(ex.InnerException.ToString)
                End If
                Dim st As New StackTrace(ex, True)
                ' Frame 0 is where the exception was thrown; GetFileLineNumber gives 0 when debug
                ' symbols are unavailable.
                sData.AppendLine("Hata Satır : " & st.GetFrame(0).GetFileLineNumber().ToString())
                sData.AppendLine(ex.StackTrace)
                MiscHelpers.ShowMessage(sData.ToString, Application.ProductName)
            End Try

        End Sub

    End Class
End Namespace
