' Prepares the main form when it loads. The caption and mode flag depend on test mode, and
' web-request settings are fixed. Two per-user queries then run through the shared AppState
' command, query builder and reader: the first fills the mapping grid, API key and option
' checkboxes, and the second fills the second mapping grid. The transfer thread is then bound to a
' method chosen by SQL mode, and saved column-hiding choices are applied to the expense grid. Each
' reader is closed before the next query reuses the shared objects, and the Closing handler aborts
' the worker threads still alive.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports App.Support

Namespace TaldaTix
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set in Load: True only in test mode, False otherwise.
    ''' </summary>
    Dim _isLogoMode As Boolean = False
    Dim _expenseTable As New ExpenseDataSet.dtMasraflarDataTable

    ReadOnly _syncLock As New Object
    ''' <summary>
    ''' Threads get their entry points when the form is built but are not started here; Closing
    ''' aborts four of them if alive.
    ''' </summary>
    Dim _fetchThread As New Threading.Thread(AddressOf RunImportAsync)
    Dim _reportCompleteThread As New Threading.Thread(AddressOf ReportTransferComplete)
    Dim _projectListTable As New ExpenseDataSet.dtPrjLstDataTable
    Dim _tagReadThread As New Threading.Thread(AddressOf TagOku)
    Dim _tagPostThread As New Threading.Thread(AddressOf PostProjectTags)

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FrmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The list button is shown only in test mode.
        BtMTLLst.Visible = AppState.IsTestMode

        If Not AppState.IsTestMode Then
            ' In normal mode the version is appended to the designer caption; in test mode a
            ' prefix goes in front of it instead.
            Text &= EncodedStrings.ReadString(2157) & My.Application.Info.Version.ToString
            _isLogoMode = False
        Else
            Text = EncodedStrings.ReadString(2168) & Text
            _isLogoMode = True
        End If


        If AppState.IsSqlMode Then BtAktar.Text = EncodedStrings.ReadString(5397)

        ' Both ServicePointManager settings are static, so they apply to later requests made
        ' anywhere in the app domain, including those from the worker threads.
        System.Net.ServicePointManager.Expect100Continue = False
        Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12

        Try
            ' On failure the catch block resets this cursor before showing the error.
            MiscHelpers.ShowWaitCursor(Nothing)
            ' The user name is bound as a VarChar parameter on the shared command; the query text
            ' is built in QueryBuilder and passed to MiscHelpers.ExecuteReader.
            AppState.Command.Parameters.Add(EncodedStrings.ReadString(4857), Data.SqlDbType.VarChar)
            AppState.Command.Parameters(EncodedStrings.ReadString(4857)).Value = AppState.UserName
            AppState.QueryBuilder.Clear()
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(2289))
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(5420))
            AppState.Reader = MiscHelpers.ExecuteReader(AppState.QueryBuilder)
            Dim vars As String()
            If AppState.Reader.HasRows Then
                While AppState.Reader.Read
                    ' Each row is a key/value pair: column 0 is the key and column 1 the value.
                    ' One exact key gives the API key, keys containing one marker become mapping
                    ' rows, and keys containing another marker carry option flags.
                    If AppState.Reader.Item(0).ToString = EncodedStrings.ReadString(5594) Then
                        txtApiKey.Text = AppState.Reader.Item(1).ToString
                    ElseIf AppState.Reader.Item(0).ToString.Contains(EncodedStrings.ReadString(5607)) Then
                        ' The value must split on ';' into at least ten parts; otherwise indexing
                        ' throws and loading ends in the outer catch. The grid row gets 18 cells:
                        ' the key without its marker at cell 0, vars(0) through vars(5) at cells
                        ' 1, 3, 5, 7, 9 and 11, vars(6) and vars(7) at 13 and 14, and vars(8) and
                        ' vars(9) at 16 and 17.
                        vars = AppState.Reader.Item(1).ToString.Split(";")
                        DgvEsleme.Rows.Add(AppState.Reader.Item(0).ToString.Replace(EncodedStrings.ReadString(5607), ""), vars(0), "", vars(1), "", vars(2), "", vars(3), "", vars(4), "", vars(5), "", vars(6), vars(7), "", vars(8), vars(9))
                    ElseIf AppState.Reader.Item(0).ToString.Contains(EncodedStrings.ReadString(5616)) Then
                        vars = AppState.Reader.Item(1).ToString.Split(";")
                        If vars.Length > 0 Then
                            ' Each position is compared with the same marker string, and a match
                            ' only ever checks a box, never clears it. The first three positions
                            ' are read unguarded, so fewer than three parts end the load in the
                            ' outer catch.
                            If vars(0) = EncodedStrings.ReadString(5627) Then cbMMSatirDagit.Checked = True
                            If vars(1) = EncodedStrings.ReadString(5627) Then cbPKSatirDagit.Checked = True
                            If vars(2) = EncodedStrings.ReadString(5627) Then cbOtoMuhIptal.Checked = True
                            ' Positions 3 to 7 each have their own Try, so a shorter stored value
                            ' just leaves the remaining boxes unchanged.
                            Try
                                If vars(3) = EncodedStrings.ReadString(5627) Then cbIHB.Checked = True
                            Catch ex As Exception
                            End Try
                            Try
                                If vars(4) = EncodedStrings.ReadString(5627) Then cbFisNoOnEk.Checked = True
                            Catch ex As Exception
                            End Try
                            Try
                                If vars(5) = EncodedStrings.ReadString(5627) Then cbMMAlacakSet.Checked = True
                            Catch ex As Exception
                            End Try
                            Try
                                If vars(6) = EncodedStrings.ReadString(5627) Then cbEDBT.Checked = True
                            Catch ex As Exception
                            End Try
                            Try
                                If vars(7) = EncodedStrings.ReadString(5627) Then cbFsAc.Checked = True
                            Catch ex As Exception
                            End Try
                        End If
                    End If
                End While
            Else
                ' With no stored rows, one default row is added with the same text in cell 0 and
                ' cell 17 and blanks between them.
                DgvEsleme.Rows.Add(EncodedStrings.ReadString(5630), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", EncodedStrings.ReadString(5630))
            End If
            AppState.Reader.Close()
            AppState.QueryBuilder.Clear()

            AppState.Command.Parameters.Add(EncodedStrings.ReadString(4857), Data.SqlDbType.VarChar)
            AppState.Command.Parameters(EncodedStrings.ReadString(4857)).Value = AppState.UserName
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(2289))
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(5633))
            AppState.Reader = MiscHelpers.ExecuteReader(AppState.QueryBuilder)
            ' These flags record which of four required keys were read, so that any missing one is
            ' appended afterwards with an empty value.
            Dim Talep, Iade, Ofis, Proje As Boolean
            Talep = False : Iade = False : Ofis = False : Proje = False
            If AppState.Reader.HasRows Then
                While AppState.Reader.Read
                    DgvMLEsleme.Rows.Add(AppState.Reader.Item(0), AppState.Reader.Item(1))
                    If AppState.Reader.Item(0).ToString = EncodedStrings.ReadString(5748) Then Talep = True
                    If AppState.Reader.Item(0).ToString = EncodedStrings.ReadString(5777) Then Iade = True
                    If AppState.Reader.Item(0).ToString = EncodedStrings.ReadString(5798) Then Ofis = True
                    If AppState.Reader.Item(0).ToString = EncodedStrings.ReadString(5829) Then Proje = True
                End While
            Else
                DgvMLEsleme.Rows.Add(EncodedStrings.ReadString(5844), "")
                DgvMLEsleme.Rows.Add(EncodedStrings.ReadString(5871), "")
                DgvMLEsleme.Rows.Add(EncodedStrings.ReadString(5894), "")
                DgvMLEsleme.Rows.Add(EncodedStrings.ReadString(5748), "")
                DgvMLEsleme.Rows.Add(EncodedStrings.ReadString(5777), "")
                DgvMLEsleme.Rows.Add(EncodedStrings.ReadString(5798), "")
                DgvMLEsleme.Rows.Add(EncodedStrings.ReadString(5829), "")
                ' The defaults above already include the four required keys, so the flags are set
                ' to avoid adding them twice.
                Talep = True : Iade = True : Ofis = True : Proje = True
            End If

            If Not Talep Then DgvMLEsleme.Rows.Add(EncodedStrings.ReadString(5748), "")
            If Not Iade Then DgvMLEsleme.Rows.Add(EncodedStrings.ReadString(5777), "")
            If Not Ofis Then DgvMLEsleme.Rows.Add(EncodedStrings.ReadString(5798), "")
            If Not Proje Then DgvMLEsleme.Rows.Add(EncodedStrings.ReadString(5829), "")

            AppState.Reader.Close()
            If AppState.IsSqlMode Then
                ' In SQL mode the thread runs AktarDosyaya and otherwise Aktar, matching the
                ' button caption changed earlier for the same mode.
                _transferThread = New Threading.Thread(AddressOf AktarDosyaya)
            Else
                _transferThread = New Threading.Thread(AddressOf Aktar)
            End If

            ' The saved setting is a ';'-separated list of column captions; an empty setting skips
            ' the remaining steps through Exit Try.
            Dim strVars = AppState.Settings.Oku(EncodedStrings.ReadString(5909))
            If strVars = "" Then Exit Try
            Dim gzlVars = strVars.Split(";")
            ' Every checklist item whose text equals a saved caption is checked; captions with no
            ' matching item are ignored.
            For j = 0 To gzlVars.Length - 1
                For p = 0 To clbGizle.Items.Count - 1
                    If clbGizle.Items(p) = gzlVars(j) Then
                        clbGizle.SetItemChecked(p, True)
                    End If
                Next
            Next
            ' For every checklist item, the grid column with the same caption is hidden when the
            ' item is checked and shown when it is not. VisibleIndex -1 also removes a hidden
            ' column from the column order.
            For j = 0 To clbGizle.Items.Count - 1
                For Each cln As DevExpress.XtraGrid.Columns.GridColumn In _expenseGridView.Columns
                    If cln.Caption = clbGizle.Items(j) Then
                        If clbGizle.GetItemChecked(j) Then
                            cln.Visible = False
                            cln.VisibleIndex = -1
                            strVars += clbGizle.Items(j) & EncodedStrings.ReadString(5916)
                        Else
                            cln.Visible = True
                        End If
                    End If
                Next
            Next
        Catch ex As Exception
            MiscHelpers.ResetCursor()
            Dim sb As New System.Text.StringBuilder("")
            sb.Clear()
            sb.AppendLine(ex.Message)
            ' The inner exception is written in full with ToString, while the outer one is written
            ' as its message plus its stack trace.
            If Not IsNothing(ex.InnerException) Then
                sb.AppendLine(ex.InnerException.ToString)
            End If
            Dim st As New StackTrace(ex, True)
            ' With new StackTrace(ex, True), frame 0 is the frame where the exception was thrown,
            ' and its line number is 0 when no symbol file is available.
            sb.AppendLine(EncodedStrings.ReadString(2263) & st.GetFrame(0).GetFileLineNumber().ToString())
            sb.AppendLine(ex.StackTrace)
            MiscHelpers.ShowMessage(sb.ToString, EncodedStrings.ReadString(2286))
        End Try
    End Sub

    ''' <summary>
    ''' Each abort has its own Try, so a failure on one thread does not skip the others. For
    ''' example, _transferThread is Nothing if Load failed before assigning it.
    ''' </summary>
    Private Sub FrmMain_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            If _fetchThread.IsAlive Then _fetchThread.Abort()
        Catch ex As Exception
        End Try
        Try
            If _transferThread.IsAlive Then _transferThread.Abort()
        Catch ex As Exception
        End Try
        Try
            If _reportCompleteThread.IsAlive Then _reportCompleteThread.Abort()
        Catch ex As Exception
        End Try
        Try
            If _tagReadThread.IsAlive Then _tagReadThread.Abort()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' New rows get empty strings in the same cells that Load fills from the stored values, so
    ''' those cells hold "" rather than Nothing.
    ''' </summary>
    Private Sub DgvEsleme_DefaultValuesNeeded(sender As Object, e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DgvEsleme.DefaultValuesNeeded
        e.Row.Cells(1).Value = ""
        e.Row.Cells(3).Value = ""
        e.Row.Cells(5).Value = ""
        e.Row.Cells(7).Value = ""
        e.Row.Cells(9).Value = ""
        e.Row.Cells(11).Value = ""
        e.Row.Cells(13).Value = ""
        e.Row.Cells(14).Value = ""
        e.Row.Cells(16).Value = ""
    End Sub

End Class
End Namespace
