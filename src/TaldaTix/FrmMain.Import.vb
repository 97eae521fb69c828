' Imports expense reports from a REST service into the typed dtMasraflar table and shows them in
' DdgvTmp. RunImportAsync first loads the user list. It then walks the mapping rows of DgvEsleme:
' for each row it builds SQL against that row's database, gets either the row's report list or the
' single report id typed in, downloads each report and turns its expenses into rows. Cells of each
' mapping row supply firm, period, database name and fallback codes, and these are copied into the
' expense rows that the row produces. After all mapping rows, one UNION query over the EMFICHE
' tables sets a status on each expense, and the table is bound to the grid. Each exit path shown
' restores the button, label and progress bar.
Imports System.Text
Imports Newtonsoft.Json
Imports RestSharp
Imports App.Support


Namespace TaldaTix
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs the whole import as one Async Sub, so callers cannot await it and errors surface only
    ''' through the message boxes inside. BtOku is disabled at the start of the Try, and each exit
    ''' path below enables it again.
    ''' </summary>
    Private Async Sub RunImportAsync()
        MiscHelpers.ShowWaitCursor(Nothing)

        ' Unbinds the grid before _expenseTable is replaced further down. It is bound again only
        ' on the success path.
        Me.DdgvTmp.Invoke(Sub()
                              DdgvTmp.DataSource = Nothing
                          End Sub)
        Me.DdgvTmp.Invoke(Sub()
                              DdgvTmp.Refresh()
                          End Sub)
        ' Reads the API key once, through Invoke. It is sent as the x-api-key header on every
        ' request of this run, so editing the box during the import has no effect.
        Dim SirketKod As String = ""
        Me.txtApiKey.Invoke(Sub()
                                SirketKod = txtApiKey.Text
                            End Sub)

        ' One client serves all requests of the run. Its options object is given the address from
        ' My.Settings.ServisAdresi before each request is built.
        Dim Options = New RestClientOptions() With {.UserAgent = "Masraf"}
        Dim MyClient = New RestClient(Options)

        Dim MyRequest As RestRequest = New RestRequest()
        Dim LogDetay As StringBuilder = New StringBuilder("")

        Dim MyResponse As RestSharp.RestResponse
        Me.DdgvTmp.Invoke(Sub()
                              Me.pbIslem.Value = 0
                          End Sub)
        Dim rapor As Integer = 0

        Me.UpdateProgressLabel("Masraf/Liste" + "/")
        ' Used only to serialize each expense into the VERI column: null properties are dropped
        ' and the output is indented.
        Dim JSONSettings As New JsonSerializerSettings With {.NullValueHandling = NullValueHandling.[Ignore],
                                                             .Formatting = Formatting.Indented}

        Try
            BtOku.Invoke(Sub()
                             BtOku.Enabled = False
                         End Sub)
            Dim RaporJson As ExpenseModels.MrListe = Nothing
            Dim MMasraflar As ExpenseModels.MMasraflar = Nothing
            Dim ApiResponse As String = ""
            Dim MasrafDetay As ExpenseModels.MsDetay
            ' _expenseTable is a field that is replaced at the start of each run, so rows from an
            ' earlier run are discarded. It gathers rows across all mapping rows and reports.
            _expenseTable = New ExpenseDataSet.dtMasraflarDataTable()
            Dim CariKart As String = ""
            ' LFT receives the result of the combined EMFICHE query in AppState.QueryBuilder. The
            ' builder is cleared next, so the query holds only this run's mapping rows.
            Dim LFT As New ExpenseDataSet.dtLFtListeDataTable()
            AppState.QueryBuilder.Clear()
            Dim SqlKomut As New StringBuilder("")
            Dim _kalem As New ExpenseDataSet.dtHizmetlerDataTable()
            Me.txtGelenVeri.Invoke(Sub()
                                       Me.txtGelenVeri.Text = ""
                                   End Sub)
            ' cc is the number of mapping rows the loop below processes, one fewer than the grid's
            ' row count, and serves only as the divisor in the progress text. Example: a grid with
            ' 4 rows gives cc = 3 and i from 0 to 2.
            Dim cc As Integer = DgvEsleme.Rows.Count - 1
            Dim RaporSay As Integer = 0
            Dim l As Integer = 0

            Options.BaseUrl = New Uri(My.Settings.ServisAdresi)
            MyRequest = New RestRequest("Masraf/Liste", [Method].GET)
            ' The resource set here replaces the one given to the constructor, so the request goes
            ' to /kullanici/liste.
            MyRequest.Resource = "/kullanici/liste"
            MyRequest.Method = [Method].GET
            MyRequest.AddHeader("accept-encoding", CSTR_GZIP)
            MyRequest.AddHeader("x-api-key", SirketKod)


            Dim MyUlist = Await MyClient.ExecuteAsync(MyRequest)
            ' Any status other than 200 stops the import before any mapping row is read. The
            ' message carries the HTTP status, the RestSharp response status, the description and
            ' the body, and the UI is put back to idle.
            If MyUlist.StatusCode <> System.Net.HttpStatusCode.OK Then
                LogDetay.Clear()
                LogDetay.AppendLine("Liste Alınamadı")
                LogDetay.AppendLine(MyUlist.StatusCode.ToString())
                LogDetay.AppendLine(MyUlist.ResponseStatus.ToString())
                LogDetay.AppendLine(MyUlist.StatusDescription)
                LogDetay.AppendLine(MyUlist.Content)
                MiscHelpers.ResetCursor()
                MiscHelpers.ShowMessage(LogDetay.ToString(), LOG_HATA)

                Me.lbPBYaz.Invoke(Sub()
                                      Me.lbPBYaz.Text = ""
                                  End Sub)

                Me.pbIslem.Invoke(Sub()
                                      Me.pbIslem.Value = 0
                                  End Sub)
                BtOku.Invoke(Sub()
                                 BtOku.Enabled = True
                             End Sub)

                Exit Sub
            End If

            ApiResponse = MyUlist.Content
            ' Deserialized once and searched for each expense to turn its userId into a display
            ' name.
            Dim KullanicilarJSON As ExpenseModels.KullaniciListesi = JsonConvert.DeserializeObject(Of ExpenseModels.KullaniciListesi)(ApiResponse, AppState.ErrorSerializerSettings)

            ' The last grid row is left out. For each mapping row the steps run in order: build
            ' the key text and SQL names, load the codes, get the report ids, then import each
            ' report.
            For i As Integer = 0 To DgvEsleme.Rows.Count - 2

                ' CariKart joins cells 1, 3, 5, 7, 9, 11 and 13 with a double-quote character
                ' between them and none at the end. Example: A, B, C, D, E, F, G gives
                ' A"B"C"D"E"F"G, which is copied into strLB of each expense row from this mapping
                ' row.
                CariKart = DgvEsleme.Rows(i).Cells(1).Value.ToString + Chr(34)
                ' AppState.FirmNumber and PeriodNumber are shared state that each mapping row
                ' overwrites. They must be set before the table names below are built, since both
                ' appear in them.
                AppState.FirmNumber = Format(Val(DgvEsleme.Rows(i).Cells(1).Value.ToString), FRSTRSQL)

                CariKart = CariKart + DgvEsleme.Rows(i).Cells(3).Value.ToString + Chr(34)
                AppState.PeriodNumber = Format(Val(DgvEsleme.Rows(i).Cells(3).Value.ToString), FT22)

                CariKart = CariKart + DgvEsleme.Rows(i).Cells(5).Value.ToString + Chr(34)

                CariKart = CariKart + DgvEsleme.Rows(i).Cells(7).Value.ToString + Chr(34)

                CariKart = CariKart + DgvEsleme.Rows(i).Cells(9).Value.ToString + Chr(34)

                CariKart = CariKart + DgvEsleme.Rows(i).Cells(11).Value.ToString + Chr(34)

                CariKart = CariKart + DgvEsleme.Rows(i).Cells(13).Value.ToString

                AppState.DatabaseName = DgvEsleme.Rows(i).Cells(16).Value.ToString
                Dim VeriTabani As String = QuoteDbName(AppState.DatabaseName)


                ' Adds one SELECT per mapping row. The firm number goes through Val into a plain
                ' number, so it matches the Val form of LFrmNr used in the filter after the loop.
                AppState.QueryBuilder.AppendLine("SELECT " + Val(AppState.FirmNumber).ToString + " AS LFrmNr,LOGICALREF AS Id,'Dosya Listelendi' AS Durum FROM " + VeriTabani + "..LG_" + AppState.FirmNumber + "_" + AppState.PeriodNumber + "_EMFICHE")
                ' "union" goes only between entries. With rows 0 to 2 it follows rows 0 and 1 but
                ' not 2, so the text ends with a complete SELECT, and a single mapping row adds
                ' none.
                If i < DgvEsleme.Rows.Count - 2 Then
                    AppState.QueryBuilder.AppendLine("union")
                End If


                ' _kalem is rebuilt per mapping row, so account-code lookups see only this firm's
                ' codes. The UNION merges service card codes and account codes into one HRKODU
                ' list without duplicates, and BIRIM is an empty string for every code.
                _kalem = New ExpenseDataSet.dtHizmetlerDataTable()
                SqlKomut.Clear()
                SqlKomut.AppendLine("SELECT HRKODU,BIRIM FROM (")
                SqlKomut.AppendLine("SELECT CODE AS HRKODU,'' AS BIRIM FROM " + VeriTabani + "..LG_" + AppState.FirmNumber + "_SRVCARD")
                SqlKomut.AppendLine("UNION SELECT CODE AS HRKODU,'' AS BIRIM FROM " + VeriTabani + "..LG_" + AppState.FirmNumber + "_EMUHACC")
                SqlKomut.AppendLine(") AS T")
                ' The shared AppState.Reader is closed right after loading, before the next query
                ' reuses it.
                AppState.Reader = MiscHelpers.ExecuteReader(SqlKomut)
                _kalem.Load(AppState.Reader)
                AppState.Reader.Close()

                Dim minx As Integer
                Dim maxx As Integer
                ' Two modes. With TxtReportId empty, the report list comes from the service for
                ' each mapping row; otherwise the typed id is the only report for every mapping
                ' row.
                If Me.TxtReportId.Text = "" Then
                    Options.BaseUrl = New Uri(My.Settings.ServisAdresi)
                    MyRequest = New RestRequest("Masraf/Liste", [Method].GET)
                    ' Cell 0 chooses the list endpoint: the CURRENT_USER value uses /me/reports,
                    ' and any other value is appended as a path segment.
                    If DgvEsleme.Rows(i).Cells(0).Value.ToString = CURRENT_USER Then
                        MyRequest.Resource = "/me/reports"
                    Else
                        MyRequest.Resource = "/" + DgvEsleme.Rows(i).Cells(0).Value.ToString
                    End If

                    MyRequest.Method = [Method].GET
                    MyRequest.AddHeader("accept-encoding", CSTR_GZIP)
                    MyRequest.AddHeader("x-api-key", SirketKod)

                    MyResponse = Await MyClient.ExecuteAsync(MyRequest)
                    If MyResponse.StatusCode <> System.Net.HttpStatusCode.OK Then
                        LogDetay.Clear()
                        LogDetay.AppendLine("Liste Alınamadı")
                        LogDetay.AppendLine(MyResponse.StatusCode.ToString())
                        LogDetay.AppendLine(MyResponse.ResponseStatus.ToString())
                        LogDetay.AppendLine(MyResponse.StatusDescription)
                        LogDetay.AppendLine(MyResponse.Content)
                        MiscHelpers.ResetCursor()
                        MiscHelpers.ShowMessage(LogDetay.ToString(), LOG_HATA)

                        Me.lbPBYaz.Invoke(Sub()
                                              Me.lbPBYaz.Text = ""
                                          End Sub)

                        Me.pbIslem.Invoke(Sub()
                                              Me.pbIslem.Value = 0
                                          End Sub)
                        BtOku.Invoke(Sub()
                                         BtOku.Enabled = True
                                     End Sub)

                        Exit Sub
                    End If


                    ApiResponse = MyResponse.Content

                    If Me.cbGelenVeri.Checked Then
                        Me.txtGelenVeri.Invoke(Sub()
                                                   Me.txtGelenVeri.Text = ApiResponse
                                               End Sub)
                    End If

                    RaporJson = JsonConvert.DeserializeObject(Of ExpenseModels.MrListe)(ApiResponse, AppState.ErrorSerializerSettings)

                    ' RaporSay holds the number of reports in the list and is used only as the
                    ' total in the progress text.
                    RaporSay = RaporJson.reports.Count()
                    ' Range mode turns the 1-based numbers typed into txtBas and txtBit into list
                    ' indexes. Example: 3 and 5 give indexes 2 to 4, the third to fifth report.
                    ' Otherwise the whole list is taken.
                    If Me.cbAra.Checked And RaporSay > 0 Then
                        minx = CInt(Me.txtBas.Text) - 1
                        maxx = CInt(Me.txtBit.Text) - 1
                    Else
                        minx = 0
                        maxx = RaporJson.reports.Count - 1
                    End If
                Else
                    ' Wraps the typed id in a one-element list so the report loop below runs
                    ' unchanged at index 0. RaporSay is not updated in this mode.
                    RaporJson = New ExpenseModels.MrListe With {.count = 1, .reports = {CInt(TxtReportId.Text)}}

                    minx = 0
                    maxx = 0
                End If


                ' One request object serves all reports of this mapping row. The headers are added
                ' once here, and only its Resource changes inside the loop.
                Options.BaseUrl = New Uri(My.Settings.ServisAdresi)
                MyRequest = New RestRequest("Masraf/Liste", [Method].GET)
                MyRequest.Method = [Method].GET

                MyRequest.AddHeader("accept-encoding", CSTR_GZIP)
                MyRequest.AddHeader("x-api-key", SirketKod)

                ' Clamps the upper end to the last index. Example: 10 reports and a typed end of
                ' 15 give maxx 9. When minx is greater than maxx, no report is read.
                If maxx > RaporJson.reports.Count - 1 Then
                    maxx = RaporJson.reports.Count - 1
                End If
                For l = minx To maxx

                    ' Example text: Sıra:3/10 (1/2) for the third of ten reports in the first of
                    ' two mapping rows.
                    Me.UpdateProgressLabel("Sıra:" + (l + 1).ToString + "/" + RaporSay.ToString + " (" + (i + 1).ToString + "/" + cc.ToString + ")")

                    ' rapor is set before the Try so that both error handlers can name the report
                    ' being read.
                    rapor = RaporJson.reports(l)
                    Try

                        MyRequest.Resource = "/19/documents/reports/" + RaporJson.reports(l).ToString

                        MyResponse = Await MyClient.GetAsync(MyRequest)
                        ' A non-200 report response ends the whole import, not just this report.
                        ' Rows already added stay in _expenseTable, but the grid is not bound
                        ' again and the EMFICHE check does not run.
                        If MyResponse.StatusCode <> System.Net.HttpStatusCode.OK Then
                            LogDetay.Clear()
                            LogDetay.AppendLine("Liste Alınamadı")
                            LogDetay.AppendLine("Sira:" & rapor.ToString)
                            LogDetay.AppendLine(MyResponse.StatusCode.ToString())
                            LogDetay.AppendLine(MyResponse.ResponseStatus.ToString())
                            LogDetay.AppendLine(MyResponse.StatusDescription)
                            LogDetay.AppendLine(MyResponse.Content)

                            MiscHelpers.ResetCursor()
                            MiscHelpers.ShowMessage(LogDetay.ToString(), LOG_HATA)

                            Me.lbPBYaz.Invoke(Sub()
                                                  Me.lbPBYaz.Text = ""
                                              End Sub)

                            Me.pbIslem.Invoke(Sub()
                                                  Me.pbIslem.Value = 0
                                              End Sub)
                            BtOku.Invoke(Sub()
                                             BtOku.Enabled = True
                                         End Sub)

                            Exit Sub
                        End If

                        ApiResponse = MyResponse.Content

                        If Me.cbGelenVeri.Checked Then
                            Me.txtGelenVeri.Invoke(Sub()
                                                       Me.txtGelenVeri.Text = ApiResponse
                                                   End Sub)
                        End If


                        ' The report's name is copied to FormAdi of each of its expense rows.
                        MMasraflar = JsonConvert.DeserializeObject(Of ExpenseModels.MMasraflar)(ApiResponse, AppState.ErrorSerializerSettings)


                        For j As Integer = 0 To MMasraflar.expenseList.Count - 1
                            MasrafDetay = MMasraflar.expenseList(j)
                            Dim subComId = MMasraflar.expenseList(j).subcompanyId

                            ' Only when a report id is typed in, expenses of other subcompanies
                            ' are skipped. The subcompany id is compared to mapping cell 0 as an
                            ' integer. In list mode every expense of the report is kept, and cell 0
                            ' is not read as a number.
                            If TxtReportId.Text <> "" AndAlso subComId <> CInt(DgvEsleme.Rows(i).Cells(0).Value) Then
                                Continue For
                            End If


                            Dim r = _expenseTable.NewdtMasraflarRow

                            ' VERI keeps the full expense as JSON, so fields that are not mapped
                            ' to columns are still available.
                            r.VERI = JsonConvert.SerializeObject(MMasraflar.expenseList(j), JSONSettings)
                            r.SEC = False
                            ' ScId and LFrmNr come from the mapping row, not the expense. LFrmNr
                            ' uses the same format as AppState.FirmNumber.
                            r.ScId = DgvEsleme.Rows(i).Cells(0).Value.ToString
                            r.LFrmNr = Format(Val(DgvEsleme.Rows(i).Cells(1).Value.ToString), FRSTRSQL)
                            r.strLB = CariKart
                            r.Id = MasrafDetay.id
                            r.UserId = MasrafDetay.userId


                            ' A userId missing from the user list gives an empty name instead of
                            ' an error.
                            If IsNothing(KullanicilarJSON.users.Find(Function(X) X.id = MasrafDetay.userId)) Then
                                r.Kullanici = ""
                            Else
                                r.Kullanici = KullanicilarJSON.users.Find(Function(X) X.id = MasrafDetay.userId).nameSurname
                            End If

                            r.ReportId = MasrafDetay.reportId
                            r.FormAdi = MMasraflar.name
                            r.Organizasyon = MasrafDetay.subCompanyName
                            r.Kategori = MasrafDetay.expenseTypeName
                            r.CompanyId = MasrafDetay.companyId
                            r.CurrencyType = MasrafDetay.currencyType

                            ' The date text is read as four year digits, then two month digits,
                            ' then two day digits, all 1-based in Mid. A short or non-numeric
                            ' value gives 0 from Val. The DateTime constructor then throws, and
                            ' the Catch at the report level shows the error and drops the rest of
                            ' that report.
                            r.ExpenseDate = New DateTime(Val(Mid(MasrafDetay.expenseDate, 1, 4)), Val(Mid(MasrafDetay.expenseDate, 5, 2)), Val(Mid(MasrafDetay.expenseDate, 7, 2)))
                            r.CreateDate = New DateTime(Val(Mid(MasrafDetay.createDate, 1, 4)), Val(Mid(MasrafDetay.createDate, 5, 2)), Val(Mid(MasrafDetay.createDate, 7, 2)))

                            r.Amount = MasrafDetay.amount

                            ' Optional values are copied only when present; otherwise the column
                            ' keeps the new row's default.
                            If Not IsNothing(MasrafDetay.taxPercentage) Then
                                r.TaxPercentage = MasrafDetay.taxPercentage
                            End If

                            r.TaxPercentageCode = MasrafDetay.taxPercentageCode
                            r.PersonnelCode = MasrafDetay.personnelCode
                            r.ExpenseTypeCode = MasrafDetay.expenseTypeCode
                            If Not IsNothing(MasrafDetay.subcompanyId) Then
                                r.SubcompanyId = MasrafDetay.subcompanyId
                            End If
                            If Not IsNothing(MasrafDetay.receiptId) Then
                                r.ReceiptId = MasrafDetay.receiptId
                            End If
                            If Not IsNothing(MasrafDetay.receiptNumber) Then
                                ' Example with cbFisNoOnEk checked: receipt number 123 becomes
                                ' WS_123.
                                If Me.cbFisNoOnEk.Checked Then
                                    r.ReceiptNumber = "WS_" + MasrafDetay.receiptNumber
                                Else
                                    r.ReceiptNumber = MasrafDetay.receiptNumber
                                End If

                            End If
                            r.SubcompanyCode = MasrafDetay.subcompanyCode
                            If Not IsNothing(MasrafDetay.customCode) Then
                                r.CustomCode = MasrafDetay.customCode
                            End If

                            r.TaxAmount = MasrafDetay.taxAmount
                            r.ExpenseTypeId = MasrafDetay.expenseTypeId
                            r.IntegrationCode = MasrafDetay.integrationCode
                            ' A missing account code is treated as empty so the fallback below
                            ' applies.
                            If IsNothing(MasrafDetay.accountCode) Then
                                r.AccountCode = ""
                            Else
                                r.AccountCode = MasrafDetay.accountCode
                            End If

                            ' An empty code takes the mapping row's code from cell 13 and its unit
                            ' from cell 14. A non-empty code is looked up in _kalem, and a match
                            ' sets Birim, which the query above always leaves empty. Any exception
                            ' in the lookup, such as ts being empty when nothing matches, also
                            ' falls back to cells 13 and 14.
                            If r.AccountCode = "" Then
                                r.AccountCode = DgvEsleme.Rows(i).Cells(13).Value.ToString()
                                r.Birim = DgvEsleme.Rows(i).Cells(14).Value.ToString()
                            Else
                                Try
                                    Dim ts As ExpenseDataSet.dtHizmetlerRow() = _kalem.Select("HRKODU='" + r.AccountCode + "'")
                                    r.Birim = ts(0).BIRIM
                                Catch ex As Exception
                                    r.AccountCode = DgvEsleme.Rows(i).Cells(13).Value.ToString()
                                    r.Birim = DgvEsleme.Rows(i).Cells(14).Value.ToString()
                                End Try

                            End If

                            If IsNothing(MasrafDetay.userArpCode) Then
                                r.UserArpCode = ""
                            Else
                                r.UserArpCode = MasrafDetay.userArpCode
                            End If

                            ' A non-empty cell 11 overrides the user's ARP code given by the
                            ' expense.
                            If DgvEsleme.Rows(i).Cells(11).Value.ToString <> "" Then
                                r.UserArpCode = DgvEsleme.Rows(i).Cells(11).Value.ToString
                            End If


                            If IsNothing(MasrafDetay.userOHPCode) Then
                                r.UserOHPCode = ""
                            Else
                                r.UserOHPCode = MasrafDetay.userOHPCode
                            End If


                            If IsNothing(MasrafDetay.taxAccountCode) Then
                                r.TaxAccoundCode = ""
                            Else
                                r.TaxAccoundCode = MasrafDetay.taxAccountCode
                            End If

                            If IsNothing(MasrafDetay.tagName) Then
                                r.TagName = ""
                            Else
                                r.TagName = MasrafDetay.tagName
                            End If
                            r.TagCode = MasrafDetay.tagCode
                            ' -1 marks a missing payment method type.
                            If IsNothing(MasrafDetay.paymentMethodType) Then
                                r.PaymentMethodType = -1
                            Else
                                r.PaymentMethodType = MasrafDetay.paymentMethodType
                            End If


                            r.Note = MasrafDetay.note

                            ' With cbIHB checked, the merchant name goes through
                            ' MiscHelpers.ToTitleCaseText.
                            If cbIHB.Checked Then
                                r.Merchant = MiscHelpers.ToTitleCaseText(MasrafDetay.merchant)
                            Else
                                r.Merchant = MasrafDetay.merchant
                            End If

                            ' The row is added only after every field is set, so an exception
                            ' while filling it leaves it out.
                            _expenseTable.AdddtMasraflarRow(r)
                        Next
                    Catch ex As Exception
                        ' Report-level errors are shown, and the loop then moves on to the next
                        ' report.
                        LogDetay.Clear()
                        LogDetay.AppendLine("Rapor:" + rapor.ToString())
                        LogDetay.AppendLine(ex.Message)
                        MiscHelpers.ShowMessage(LogDetay.ToString(), LOG_HATA)
                    End Try


                Next


            Next
            ' Runs the UNION of all mapping rows' EMFICHE queries in one call. LFT then holds
            ' LFrmNr, Id and Durum for every fiche in those tables.
            AppState.Reader = MiscHelpers.ExecuteReader(AppState.QueryBuilder)
            LFT.Load(AppState.Reader)
            AppState.Reader.Close()
            Me.UpdateProgressLabel("MSF OKU")

            Dim colO As Integer
            ' colO is the position of the ScId column, used to mark rows that have no account
            ' code.
            colO = _expenseTable.Columns("ScId").Ordinal


            For Each row As ExpenseDataSet.dtMasraflarRow In _expenseTable
                ' A row matches when its firm number, as a plain number, and its Id both equal an
                ' LFT entry, that is, an EMFICHE record in that firm's table whose LOGICALREF
                ' equals the expense id. Matching rows get the first status text and the rest get
                ' the second.
                If LFT.Select("LFrmNr='" + Val(row.LFrmNr).ToString() + "' AND Id='" + row.Id.ToString() + "'").Count > 0 Then
                    Me.DdgvTmp.Invoke(Sub()
                                          row.Durum = "Db'ye Yazılamadı.)(LFT)"
                                      End Sub)
                Else
                    Me.DdgvTmp.Invoke(Sub()
                                          row.Durum = "Db'ye Yazıldı.)(LFT)"
                                      End Sub)
                End If

                ' Overrides the status set above. An empty account code was replaced from cell 13
                ' during import, so this fires only when that mapping row's cell 13 is empty too.
                ' The row then gets a column error on ScId and a row error text.
                If row.AccountCode = "" Then
                    row.Durum = "HSPL"
                    Me.DdgvTmp.Invoke(Sub()
                                          row.SetColumnError(colO, row.Durum)
                                      End Sub)
                    Me.DdgvTmp.Invoke(Sub()
                                          row.RowError = "Hizmet Bulunamadı"
                                      End Sub)
                End If

            Next

            ' The sort is set on the view before binding, so the grid shows rows ordered by
            ' receipt id and then id.
            _expenseTable.DefaultView.Sort = "receiptId,id"
            Me.DdgvTmp.Invoke(Sub()
                                  DdgvTmp.DataSource = _expenseTable
                              End Sub)

            Me.lbSatSay.Invoke(Sub()
                                   lbSatSay.Text = 0
                               End Sub)
            Me.lbPBYaz.Invoke(Sub()
                                  Me.lbPBYaz.Text = ""
                              End Sub)
            Me.pbIslem.Invoke(Sub()
                                  Me.pbIslem.Value = 0
                              End Sub)

            BtOku.Invoke(Sub()
                             BtOku.Enabled = True
                         End Sub)
        Catch ex As Exception
            ' Catches failures from every step above, such as deserialization, database errors and
            ' non-numeric text in the range or report id boxes. The message adds the last report
            ' id (0 if none was reached), any inner exception and the line of the first stack
            ' frame.
            MiscHelpers.ResetCursor()
            Me.lbPBYaz.Invoke(Sub()
                                  Me.lbPBYaz.Text = ""
                              End Sub)
            LogDetay.Clear()
            LogDetay.AppendLine("Rapor:" + rapor.ToString())
            LogDetay.AppendLine(ex.Message)
            If Not IsNothing(ex.InnerException) Then
                LogDetay.AppendLine(ex.InnerException.ToString())
            End If
            Dim st As New StackTrace(ex, True)
            ' GetFileLineNumber returns 0 when no symbol information is available.
            LogDetay.AppendLine("Satır No:" + st.GetFrame(0).GetFileLineNumber().ToString())
            LogDetay.AppendLine(ex.StackTrace)
            MiscHelpers.ShowMessage(LogDetay.ToString(), LOG_HATA)
            Me.pbIslem.Invoke(Sub()
                                  Me.pbIslem.Value = 0
                              End Sub)
            BtOku.Invoke(Sub()
                             BtOku.Enabled = True
                         End Sub)
        End Try

    End Sub

    ''' <summary>
    ''' Wraps a name in square brackets for T-SQL and doubles every closing bracket so the name
    ''' stays inside the identifier. Example: ab]c becomes [ab]]c].
    ''' </summary>
    Private Shared Function QuoteDbName(name As String) As String
        Return "[" + name.Replace("]", "]]") + "]"
    End Function


End Class
End Namespace
