Imports System.Reflection
Imports App.Support
Imports TaldaTix

''' <summary>
''' Base of the tests that start from the main window as the login opens it.
''' </summary>
Public MustInherit Class MainWindowTest
    Inherits UiTest

    Protected ReadOnly Main As FrmMain
    Protected ReadOnly Expenses As ExpenseDataSet.dtMasraflarDataTable

    Protected Sub New()
        Main = frmTaldaTix
        Main.Show()
        WaitFor(Function() Main.Visible)
        Expenses = CType(GetType(FrmMain).GetField("_expenseTable", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Main), ExpenseDataSet.dtMasraflarDataTable)
        Main.DdgvTmp.DataSource = Expenses
    End Sub

    ''' <summary>
    ''' A row as the import leaves it: unticked, with its mapping codes and the received JSON.
    ''' </summary>
    Protected Function AddExpense(reportId As Integer, Optional veri As String = "{}") As ExpenseDataSet.dtMasraflarRow
        Dim r = Expenses.NewdtMasraflarRow
        r.SEC = False
        r.Id = Expenses.Count + 1
        r.ReportId = reportId
        r.VERI = veri
        r.strLB = "1""1""0""0""KS""120.01""SRV"
        r.ExpenseDate = #2026-12-01#
        r.ReceiptNumber = "F-" & r.Id
        r.AccountCode = "770.01"
        r.Birim = "ADET"
        r.Merchant = "Shop " & r.Id
        r.CurrencyType = "TRY"
        r.UserArpCode = "320.01"
        r.Amount = 118
        r.TaxPercentage = 18
        Expenses.AdddtMasraflarRow(r)
        Return r
    End Function
End Class
