' Handles the main form's UI events: sending selected expense reports, filtering the grid by
' report id, hiding grid columns and saving that choice, guarding cell edits, showing row details,
' picking an API key from a service list, and starting worker threads. Row selection lives in the
' SEC column of _expenseTable. FilterByReportId sets it and ReportTransferComplete reads it, so
' filtering by id before a transfer decides which reports are sent. Code on worker threads reaches
' controls through Invoke with a MethodInvoker.
Imports System.Text
Imports System.Threading
Imports System.ComponentModel
Imports App.Support

Namespace TaldaTix
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form


    'Required by the Windows Form Designer

    Private Sub ReportTransferLinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llbAktarimBildir.LinkClicked
        If MsgBox("Bu Numaradaki Raport Belgeleri Logo'ya aktarılacak, onaylıyor musunuz?", MsgBoxStyle.YesNo, "Aktarım Onayı") = MsgBoxResult.Yes Then
            pbIslem.Visible = True
            ' The transfer runs on its own thread so the form stays responsive, and the progress
            ' bar is shown on the UI thread before it starts.
            _reportCompleteThread = New Thread(AddressOf ReportTransferComplete)
            _reportCompleteThread.Start()
        End If
    End Sub
    Private Sub ReportTransferComplete()
        MiscHelpers.ShowWaitCursor(Nothing)
        Dim sMsg As StringBuilder = New StringBuilder("")
        ' The link stays disabled while requests are sent, and both the success and error paths
        ' enable it again.
        llbAktarimBildir.Invoke(New MethodInvoker(Sub() llbAktarimBildir.Enabled = False))
        Try
            Dim dtRows As ExpenseDataSet.dtMasraflarRow() = _expenseTable.Select("SEC=True")

            ' Each selected row sends its own request with its ReportId placed between two encoded
            ' fragments, so a report spread over several rows is sent once per row.
            For Ind As Integer = 0 To dtRows.Count - 1
                SendHttpRequest(EncodedStrings.ReadString(11798) & CStr(dtRows(Ind).ReportId) & EncodedStrings.ReadString(11813), EncodedStrings.ReadString(9154), "")


            Next Ind

            MiscHelpers.ResetCursor()

            ' On success the bar is set to the total operation count kept by clsLog.LogStat.
            pbIslem.Invoke(New MethodInvoker(Sub() pbIslem.Value = clsLog.LogStat.ToplamIslemSayisi))

            llbAktarimBildir.Invoke(New MethodInvoker(Sub() llbAktarimBildir.Enabled = True))
        Catch ex As Exception

            MiscHelpers.ResetCursor()
            sMsg.Clear()
            sMsg.AppendLine(ex.Message)
            If Not IsNothing(ex.InnerException) Then sMsg.AppendLine(ex.InnerException.ToString)
            Dim st = New Diagnostics.StackTrace(ex, True)
            ' Frame 0's line number is only known when debug symbols are present; otherwise
            ' GetFileLineNumber returns 0.
            sMsg.AppendLine("Satır: " & st.GetFrame(0).GetFileLineNumber().ToString)
            sMsg.AppendLine(ex.StackTrace)
            MiscHelpers.ShowMessage(sMsg.ToString, "Hata")
            ' On failure the bar jumps to clsSistem.MaxPb so it no longer shows work in progress.
            pbIslem.Invoke(New MethodInvoker(Sub() pbIslem.Value = clsSistem.MaxPb))
            llbAktarimBildir.Invoke(New MethodInvoker(Sub() llbAktarimBildir.Enabled = True))

        End Try

    End Sub

    Private Sub FilterByReportId(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llbReportIdSec.LinkClicked
        Try

            _expenseTable.DefaultView.RowFilter = ""
            Dim dtRows As ExpenseDataSet.dtMasraflarRow()
            ' A blank id clears every selection and leaves the grid unfiltered.
            If TxtReportId.Text = "" Then
                dtRows = _expenseTable.Select("SEC=True")
                For Ind As Integer = 0 To dtRows.Count - 1
                    dtRows(Ind).SEC = False
                Next Ind
            Else
                ' Val reads only the leading number, so "12abc" gives 12 and non-numeric text
                ' gives 0; rows already marked stay marked, so the filtered view adds to the
                ' earlier selection.
                dtRows = _expenseTable.Select("ReportId=" & Val(TxtReportId.Text).ToString)
                For Ind As Integer = 0 To dtRows.Count - 1
                    dtRows(Ind).SEC = True
                Next Ind
                _expenseTable.DefaultView.RowFilter = "SEC=True"
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ToggleDatePicker(sender As Object, e As EventArgs) Handles _applyDateCheckBox.CheckedChanged
        If _applyDateCheckBox.Checked Then
            _receiptDatePicker.Visible = True
        Else
            _receiptDatePicker.Visible = False
        End If
    End Sub

    Private Sub ApplyColumnVisibility(sender As Object, e As EventArgs) Handles clbGizle.SelectedIndexChanged
        Dim SatirData As String = ""
        For Ind As Integer = 0 To clbGizle.Items.Count - 1

            For Each col As DevExpress.XtraGrid.Columns.GridColumn In _expenseGridView.Columns
                ' Columns are matched by caption; a checked item hides its column, and the saved
                ' setting lists the hidden captions, e.g. "A | B | " for two checked items.
                If col.Caption = clbGizle.Items(Ind) Then
                    If clbGizle.GetItemChecked(Ind) Then
                        col.Visible = False
                        ' Setting VisibleIndex to -1 takes the column out of the layout order;
                        ' unchecking only sets Visible again.
                        col.VisibleIndex = -1
                        SatirData += clbGizle.Items(Ind) & " | "
                    Else
                        col.Visible = True
                    End If
                End If
            Next
        Next
        AppState.Settings.Yaz("GridKolonlar", SatirData)

    End Sub

    Private Sub ValidateFocusedCell(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _expenseGridView.ShowingEditor
        If _expenseGridView.FocusedColumn.Name = "colBelgeNo" Then
            ' The document number can only be edited while the row's status is "Yeni"; in any
            ' other status the editor is not opened.
            If CStr(_expenseGridView.GetRowCellValue(_expenseGridView.FocusedRowHandle, colDurum)) <> "Yeni" Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub ShowDetail(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles BtDetayGoster.ButtonClick

        Dim frmVeri As New FrmMasrafVeri
        frmVeri.TxtVeriDetay.Text = _expenseGridView.GetRowCellValue(_expenseGridView.FocusedRowHandle, "VERI").ToString
        ' Select(0, 0) puts the caret at the start instead of leaving all the text selected.
        frmVeri.TxtVeriDetay.Select(0, 0)
        frmVeri.ShowDialog(Me)
        ' ShowDialog does not dispose the form, so it is disposed here after the dialog closes.
        frmVeri.Dispose()
    End Sub

    Private Sub ListApiKeys(sender As Object, e As EventArgs) Handles BtMTLLst.Click
        Dim wsLisans As New TaldaTix.wsLisans.LisansKontrolClient
        ' The service returns the key list for an encoded argument, and the dialog records its
        ' result in AppState.
        Dim dt As TaldaTix.wsLisans.dsEB.dtMTLLstDataTable = wsLisans.MTLlst(MiscHelpers.EncodeText(EncodedStrings.ReadString(16745)))
        MiscHelpers.ShowDataTableDialog("Kullanıcıya ait Microsoft API KeyLer", dt, True, Me, "", True)

        ' The text box changes only when AppState.RowPicked is set after the dialog.
        If AppState.RowPicked Then
            txtApiKey.Text = AppState.Fields(0)
        End If
    End Sub
    Private Sub StartTagReadThread(sender As Object, e As EventArgs) Handles BtPrjListele.Click
        ' Each click starts a new thread and overwrites the field, so only the last thread stays
        ' referenced.
        _tagReadThread = New Thread(AddressOf TagOku)
        _tagReadThread.Start()
    End Sub
    Private Sub StartTagPostThread(sender As Object, e As EventArgs) Handles BtPrjToTag.Click
        _tagPostThread = New Thread(AddressOf PostProjectTags)
        _tagPostThread.Start()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Designer components are only released on an explicit dispose, not during
            ' finalization.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
