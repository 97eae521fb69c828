Imports App.Support

Namespace TaldaTix
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    Private Sub ShowBusyLabel()
        lbPBYaz.Visible = True
    End Sub

    Private Sub RefreshLabel()
        lbPBYaz.Refresh()
    End Sub

    Private Sub RefreshProgressBar()
        pbIslem.Refresh()
    End Sub

    Private Sub StsBarYaz(sText As String)
        lbPBYaz.Text = sText
    End Sub

    Private Sub DisableListButton()
        BtPrjListele.Enabled = False
    End Sub

    Private Sub FitProjectGridColumns()
        colACIKLAMA.Width = ProjectGrid.Width - colSEC1.Width - colKOD.Width
    End Sub

    Private Sub UnbindProjectGrid()
        ProjectGrid.DataSource = Nothing
    End Sub

    Private Sub ClearProjectGrid()
        _projectListTable.Clear()
    End Sub

    Private Sub BindProjectGrid()
        ProjectGrid.DataSource = _projectListTable
    End Sub

    Private Sub EnableListButton()
        BtPrjListele.Enabled = True
    End Sub

    Private Sub SelectAllProjects()
        For Each row As ExpenseDataSet.dtPrjLstRow In _projectListTable
            row.SEC = True
        Next
    End Sub

    ''' <summary>
    ''' Posts the ticked expenses through the ERP objects.
    ''' </summary>
    Private Sub Aktar()
        RunTransfer(Sub(headers) InvoiceExporter.ExportInvoices(headers))
    End Sub

    ''' <summary>
    ''' Writes the ticked expenses as an import file in the export folder.
    ''' </summary>
    Private Sub AktarDosyaya()
        RunTransfer(Sub(headers) ReportUtilities.WriteReport(headers, IO.Path.Combine(AppState.ExportFolder, "Masraf_" & Now.ToString("yyyyMMddHHmmss") & ".xml")))
    End Sub

    ''' <summary>
    ''' Runs on the transfer thread. Each ticked expense becomes a purchase document (Title 1)
    ''' with one service line; strLB holds the row's mapping codes: firm, period, warehouse,
    ''' division, cash, account and service, joined by a double quote. With no ticked row nothing
    ''' is handed on.
    ''' </summary>
    Private Sub RunTransfer(send As Action(Of ReportHeader()))
        Try
            Dim headers As New List(Of ReportHeader)
            For Each row As ExpenseDataSet.dtMasraflarRow In _expenseTable.Select("SEC=True")
                Dim codes As String() = row.strLB.Split(Chr(34))
                Dim item As New ReportItem With {.Kind = 4, .Code = row.AccountCode, .Unit = row.Birim,
                                                 .Name = If(row.IsMerchantNull, "", row.Merchant), .Description = If(row.IsNoteNull, "", row.Note),
                                                 .Currency = If(row.IsCurrencyTypeNull, "", row.CurrencyType), .IsTaxable = True,
                                                 .Discount = row.Amount, .Quantity = If(row.IsTaxPercentageNull, 0, row.TaxPercentage),
                                                 .LineNumber = CInt(Val(codes(2))), .Level = CInt(Val(codes(3)))}
                headers.Add(New ReportHeader With {.Title = "1", .CreatedAt = row.ExpenseDate, .Phone = If(row.IsReceiptNumberNull, "", row.ReceiptNumber),
                                                   .Owner = row.UserArpCode, .LineNumber = item.LineNumber, .Level = item.Level,
                                                   .Items = {item}})
            Next
            If headers.Count > 0 Then send(headers.ToArray)
        Catch ex As Exception
            MiscHelpers.ResetCursor()
            Dim sb As New System.Text.StringBuilder("")
            sb.AppendLine(ex.Message)
            If Not IsNothing(ex.InnerException) Then sb.AppendLine(ex.InnerException.ToString)
            sb.AppendLine(ex.StackTrace)
            MiscHelpers.ShowMessage(sb.ToString, EncodedStrings.ReadString(2286))
        End Try
        pbIslem.Invoke(New MethodInvoker(Sub() pbIslem.Visible = False))
    End Sub

End Class
End Namespace
