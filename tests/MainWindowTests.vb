Imports App.Support
Imports TaldaTix

Public Class MainWindowTests
    Inherits MainWindowTest

    <Fact>
    Public Sub OpensWithItsFiveTabsAndItsSqlLoadEndsAtTheConnection()
        ' Opening the main window already starts its SQL load, and the base timer captures the
        ' message that load ends with.
        Assert.Equal(5, Main.TabControl1.TabPages.Count)
        Assert.Contains(Messages, Function(m) m.Contains("initialization string"))
    End Sub

    <Fact>
    Public Sub GizleHidesAndShowsAColumnAndStoresTheHiddenCaptions()
        ' Ticking an item and then selecting it applies the change. Hidden captions are stored
        ' joined with " | ", so one hidden column gives "Kategori | ".
        Dim index = Main.clbGizle.Items.IndexOf("Kategori")
        Main.clbGizle.SetItemChecked(index, True)
        Main.clbGizle.SelectedIndex = index
        Assert.False(Main.colKategori.Visible)
        Assert.Equal("Kategori | ", AppState.Settings.Oku("GridKolonlar"))
        Main.clbGizle.SetItemChecked(index, False)
        ' The selection goes to -1 first so that the same index counts as a new selection. With
        ' nothing hidden, the stored value is an empty string.
        Main.clbGizle.SelectedIndex = -1
        Main.clbGizle.SelectedIndex = index
        Assert.True(Main.colKategori.Visible)
        Assert.Equal("", AppState.Settings.Oku("GridKolonlar"))
    End Sub

    <Fact>
    Public Sub SecTicksTheRowsOfOneReportAndAnEmptyBoxUnticksAll()
        ' AddExpense gives these rows Ids 1, 2 and 3 with reports 7, 8 and 7.
        AddExpense(7)
        AddExpense(8)
        AddExpense(7)
        Main.TxtReportId.Text = "7"
        ' With 7 in the box, the view keeps the two report-7 rows and ticks them. Handle 1 is the
        ' second of those rows.
        Invoke(Main, "FilterByReportId", Main.llbReportIdSec, Nothing)
        Assert.Equal(2, Expenses.DefaultView.Count)
        Assert.Equal(True, Main._expenseGridView.GetRowCellValue(1, "SEC"))
        Assert.Equal(7, Main._expenseGridView.GetRowCellValue(1, Main.colReportId))
        ' An empty box lifts the filter, so all three rows return, and it unticks every row.
        Main.TxtReportId.Text = ""
        Invoke(Main, "FilterByReportId", Main.llbReportIdSec, Nothing)
        Assert.Empty(Expenses.Select("SEC=True"))
        Assert.Equal(3, Expenses.DefaultView.Count)
    End Sub

    <Fact>
    Public Sub DetayShowsTheReceivedData()
        AddExpense(7, "{ ""id"": 1 }")
        AddExpense(7, "{ ""id"": 2 }")
        Dim shown As String = Nothing
        OnDialog(Of FrmMasrafVeri)(Sub(f)
                                       shown = f.TxtVeriDetay.Text
                                       f.Close()
                                   End Sub)
        ' Focusing handle 1 selects the second row, so the dialog must show that row's JSON and
        ' not the first row's.
        Main._expenseGridView.FocusedRowHandle = 1
        Invoke(Main, "ShowDetail", Main.BtDetayGoster, Nothing)
        Assert.Equal("{ ""id"": 2 }", shown)
    End Sub

    <Fact>
    Public Sub ListDialogSearchesAndPicksAlsoWhenOpenedAgain()
        Dim list As New DataTable
        list.Columns.Add("KOD", GetType(String))
        list.Columns.Add("ACIKLAMA", GetType(String))
        list.Rows.Add("100", "Kasa")
        list.Rows.Add("120", "Alıcılar")
        list.Rows.Add("320", "Satıcılar")
        Dim found As Integer
        ' The three ways of confirming a pick are the button, a double-click and Enter on the
        ' grid. Each loop pass uses one of them on a newly shown dialog.
        Dim picks As New List(Of Action(Of FrmListe)) From {
            Sub(f) f.Button1.PerformClick(),
            Sub(f) Invoke(f, "DgvListe_DoubleClick", f.DgvListe, EventArgs.Empty),
            Sub(f) Invoke(f, "DgvListe_KeyUp", f.DgvListe, New KeyEventArgs(Keys.Enter))}
        For k = 0 To picks.Count - 1
            Dim pick = picks(k)
            ' Row 2's code becomes 320, 321 and 322 on successive passes, so a result left over
            ' from an earlier pass fails the final check.
            list.Rows(2)(0) = "32" & k
            OnDialog(Of FrmListe)(Sub(f)
                                      ' "cı" matches Alıcılar and Satıcılar but not Kasa, so two
                                      ' rows remain. found becomes -1 if the code column is still
                                      ' shown, which fails the check.
                                      f.TxtAra.Text = "cı"
                                      f.BtARA.PerformClick()
                                      found = If(f.DgvListe.Columns(0).Visible, -1, f.DgvListe.RowCount)
                                      ' Row 1 of the filtered grid is Satıcılar, so the picked
                                      ' fields must be its code and its name.
                                      f.DgvListe.CurrentCell = f.DgvListe.Rows(1).Cells(1)
                                      pick(f)
                                  End Sub)
            ' Fields is cleared and the table copied on each pass, so only this dialog's pick can
            ' fill Fields.
            AppState.Fields = Nothing
            MiscHelpers.ShowDataTableDialog("Liste", list.Copy(), True, Main)
            Assert.Equal(2, found)
            Assert.True(AppState.RowPicked)
            Assert.Equal({"32" & k, "Satıcılar"}, AppState.Fields)
        Next
    End Sub

    <Fact>
    Public Sub AktarimiTamamlaSendsOneRequestPerTickedRow()
        ' Reports 7 and 9 are ticked and report 8 is not.
        AddExpense(7).SEC = True
        AddExpense(8)
        AddExpense(9).SEC = True
        Dim before = MessageCount()
        Answer = DialogResult.Yes
        Invoke(Main, "ReportTransferLinkClicked", Main.llbAktarimBildir, Nothing)
        ' The first new message is the confirmation answered with Yes. Of the messages after it,
        ' two must mention URI, one for each ticked row.
        Assert.True(WaitFor(Function() Main.llbAktarimBildir.Enabled AndAlso MessageCount() = before + 3))
        Assert.Equal(2, Messages.Skip(before + 1).Count(Function(m) m.Contains("URI")))
    End Sub

    <Fact>
    Public Sub TarihAtaShowsAndHidesItsDatePicker()
        Main._applyDateCheckBox.Checked = True
        Assert.True(Main._receiptDatePicker.Visible)
        Main._applyDateCheckBox.Checked = False
        Assert.False(Main._receiptDatePicker.Visible)
    End Sub

    <Fact>
    Public Sub KaydetEndsAtTheConnection()
        Dim before = MessageCount()
        ' The handler is private and called by reflection. The first message it raises must be the
        ' connection error.
        Invoke(Main, "SaveToDatabase", Main.BtKaydetSite, EventArgs.Empty)
        Assert.True(WaitFor(Function() MessageCount() > before))
        Assert.Contains("initialization string", Messages(before))
    End Sub

    <Fact>
    Public Sub MappingPickerNeedsItsCodeAndEndsAtTheConnection()
        Dim row = Main.DgvEsleme.Rows(Main.DgvEsleme.Rows.Add())
        ' Column 16 gets a value so the test can later see it cleared.
        row.Cells(16).Value = "ESKIDB"
        Dim before = MessageCount()
        ' With column 0 empty, a click on column 2 of row 0 raises exactly one message and goes no
        ' further.
        Invoke(Main, "OnEslemeCellContentClick", Main.DgvEsleme, New DataGridViewCellEventArgs(2, 0))
        Assert.Equal({EncodedStrings.ReadString(5919)}, Messages.Skip(before))
        ' With a code in column 0, the click goes on to the connection and stops there. Nothing is
        ' picked and column 16 is left empty.
        row.Cells(0).Value = "12"
        Invoke(Main, "OnEslemeCellContentClick", Main.DgvEsleme, New DataGridViewCellEventArgs(2, 0))
        Assert.Contains("initialization string", Messages.Last())
        Assert.False(AppState.RowPicked)
        Assert.Equal("", row.Cells(16).Value)
    End Sub
End Class
