Imports App.Support
Imports UnityObjects

Public Class TransferTests
    Inherits MainWindowTest

    Public Sub New()
        ' Each test starts with no journal file and a new UnityApplication.
        IO.File.Delete(UnityApplication.JournalFile)
        InvoiceExporter.UnityApp = New UnityApplication
    End Sub

    Private Function Journal() As String
        Return If(IO.File.Exists(UnityApplication.JournalFile), IO.File.ReadAllText(UnityApplication.JournalFile), "")
    End Function

    Private Function Count(text As String, part As String) As Integer
        ' Counts occurrences as the length removed divided by the length of part. For example, two
        ' "LINE" shorten the text by 8, and 8 \ 4 gives 2.
        Return (text.Length - text.Replace(part, "").Length) \ part.Length
    End Function

    Private Sub ClickAktar()
        Main.BtAktar.PerformClick()
        ' The progress bar is shown during the transfer and hidden at its end, so its hiding marks
        ' completion.
        Assert.True(Main.pbIslem.Visible)
        Assert.True(WaitFor(Function() Not Main.pbIslem.Visible))
    End Sub

    <Fact>
    Public Sub AktarPostsTheTickedExpensesAsPurchaseDocuments()
        AddExpense(7).SEC = True
        AddExpense(8)
        AddExpense(9).SEC = True
        ClickAktar()
        Dim text = Journal()
        ' Two ticked rows give two purchase documents with one line each. The unticked row,
        ' receipt F-2, does not appear.
        Assert.Equal(2, Count(text, "DOC doPurchInvoice"))
        Assert.Equal(2, Count(text, "LINE"))
        Assert.Contains(EncodedStrings.ReadString(11431) & "=770.01", text)
        Assert.Contains(EncodedStrings.ReadString(11559) & "=100", text)
        Assert.Contains(EncodedStrings.ReadString(10877) & "=F-3", text)
        Assert.DoesNotContain(EncodedStrings.ReadString(10877) & "=F-2", text)
    End Sub

    <Fact>
    Public Sub ARefusedDocumentIsReportedAndTheNextIsPosted()
        ' The first header has no items and is refused, and its message names BOS. The second
        ' header is still posted, which leaves one document in the journal.
        Dim item As New ReportItem With {.Kind = 4, .Code = "770.01"}
        InvoiceExporter.ExportInvoices({New ReportHeader With {.Title = "1", .Phone = "BOS", .Items = {}},
                                        New ReportHeader With {.Title = "1", .Phone = "DOLU", .Items = {item}}})
        Assert.Contains(Messages, Function(m) m.Contains("Document has no lines") AndAlso m.Contains("BOS"))
        Assert.Equal(1, Count(Journal(), "DOC doPurchInvoice"))
    End Sub

    <Fact>
    Public Sub TheFileExportLeavesTheGivenAmountsAsTheyWere()
        Dim headers = {New ReportHeader With {.Title = 7, .Items = {New ReportItem With {.Discount = 100, .Quantity = 20}}}}
        ' Any exception from a write is only recorded. After two writes the discount must still be
        ' 100.
        Record.Exception(Sub() ReportUtilities.WriteReport(headers, IO.Path.GetTempFileName()))
        Record.Exception(Sub() ReportUtilities.WriteReport(headers, IO.Path.GetTempFileName()))
        Assert.Equal(100.0, headers(0).Items(0).Discount)
    End Sub

    <Fact>
    Public Sub InSqlModeTheFileWriteEndsAtItsHiddenEncoding()
        ' In SQL mode the transfer ends with the expected message as the first new one, and
        ' nothing is written to the journal.
        AppState.IsSqlMode = True
        AddExpense(7).SEC = True
        Dim before = MessageCount()
        ClickAktar()
        Assert.Contains(EncodedStrings.ReadString(15399), Messages(before))
        Assert.Equal("", Journal())
    End Sub
End Class
