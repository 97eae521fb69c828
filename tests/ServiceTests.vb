Imports System.Reflection
Imports App.Support
Imports Services
Imports TaldaTix

''' <summary>
''' The jobs behind the licence and expense web services, against their stand-ins.
''' </summary>
Public Class ServiceTests
    Inherits MainWindowTest

    ''' <summary>
    ''' Holds every server a test starts, so Dispose can stop them all.
    ''' </summary>
    Private ReadOnly _servers As New List(Of HttpStub)
    Private _expenses As ExpenseService

    Private Sub StartLicence()
        _servers.Add(New LicenceService("http://localhost:5081/"))
        _servers.Last.Start()
    End Sub

    Private Sub StartExpenses()
        ' The data file is copied to a temp file, so changes made by the service never reach the
        ' expenses.json in the output folder.
        Dim data = IO.Path.GetTempFileName()
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "expenses.json"), data, True)
        _expenses = New ExpenseService("http://localhost:5080/", data)
        _servers.Add(_expenses)
        _expenses.Start()
    End Sub

    Private Sub Run(name As String)
        ' The method runs on its own thread, so the test thread can keep pumping messages in
        ' WaitFor and the timer can close message boxes.
        Dim worker As New Threading.Thread(Sub() Invoke(Main, name))
        worker.Start()
    End Sub

    Private Function WaitForMessage(text As String, Optional from As Integer = 0) As Boolean
        ' from skips the messages already captured, so only messages raised after that point
        ' count.
        Return WaitFor(Function() Messages.Skip(from).Any(Function(m) m.Contains(text)))
    End Function

    <Fact>
    Public Sub OkuIsRefusedByTheLicenceService()
        StartLicence()
        Main.txtApiKey.Text = "KEY-1"
        Dim before = MessageCount()
        Main.BtOku.PerformClick()
        ' No wait is needed because the message box is modal. PerformClick returns only after the
        ' timer has recorded the box and closed it, and exactly one message is raised.
        Assert.Equal({EncodedStrings.ReadString(9163)}, Messages.Skip(before))
        Assert.True(Main.BtOku.Visible)
        Assert.False(Main.pbIslem.Visible)
    End Sub

    <Fact>
    Public Sub OkuWithNoLicenceServiceShowsTheError()
        Dim before = MessageCount()
        ' No licence server is started, so the request fails and any message will do.
        Main.BtOku.PerformClick()
        Assert.True(WaitFor(Function() MessageCount() > before))
        Assert.True(Main.BtOku.Visible)
        Assert.False(Main.pbIslem.Visible)
    End Sub

    <Fact>
    Public Sub KeyListComesWithoutAKey()
        StartLicence()
        Main.txtApiKey.Text = "KEY-1"
        Dim rows = -1
        OnDialog(Of FrmListe)(Sub(f)
                                  rows = f.DgvListe.RowCount
                                  f.Close()
                              End Sub)
        ' The list dialog opens with no rows, and the key box keeps the text the test typed.
        Invoke(Main, "ListApiKeys", Main.BtMTLLst, EventArgs.Empty)
        Assert.Equal(0, rows)
        Assert.Equal("KEY-1", Main.txtApiKey.Text)
    End Sub

    <Fact>
    Public Sub ImportReadsTheUsersThenEndsAtTheConnection()
        StartExpenses()
        Main.txtApiKey.Text = "KEY-1"
        ' Eighteen cells, with 12 in column 0 and LOGODB in column 16, so the import finds a
        ' mapping.
        Main.DgvEsleme.Rows.Add("12", "1", "", "1", "", "0", "", "0", "", "KS", "", "", "", "SRV", "ADET", "", "LOGODB", "")
        Dim before = MessageCount()
        Run("RunImportAsync")
        ' The import reaches the report step, but the first new message is the connection error.
        ' BtOku is enabled again at the end.
        Assert.True(WaitForMessage("Rapor:", before))
        Assert.Contains("initialization string", Messages(before))
        Assert.True(WaitFor(Function() Main.BtOku.Enabled))
    End Sub

    <Fact>
    Public Sub ImportWithAnUnknownKeyCannotReadTheList()
        StartExpenses()
        Main.txtApiKey.Text = "KEY-X"
        Run("RunImportAsync")
        ' The wait lasts up to a minute and its result is not checked. The last message must
        ' contain Unauthorized.
        WaitFor(Function() Messages.Any(Function(m) m.Contains("Liste Alınamadı")), 60000)
        Assert.Contains("Unauthorized", Messages.Last())
        Assert.True(WaitFor(Function() Main.BtOku.Enabled))
    End Sub

    <Fact>
    Public Sub AReplyThatIsNoJsonIsShownAndTheReadGoesOn()
        ' Non-JSON input with the app's error settings yields Nothing instead of an exception, and
        ' the error is raised as a message with the expected start.
        Dim users = Newtonsoft.Json.JsonConvert.DeserializeObject(Of ExpenseModels.KullaniciListesi)("<html>", AppState.ErrorSerializerSettings)
        Assert.Null(users)
        Assert.Contains(Messages, Function(m) m.StartsWith(EncodedStrings.ReadString(37028)))
    End Sub

    <Fact>
    Public Sub ProjectListReadsTheOpenProjectsThenEndsAtTheConnection()
        StartExpenses()
        Main.txtApiKey.Text = "KEY-1"
        Dim before = MessageCount()
        Invoke(Main, "StartTagReadThread", Main.BtPrjListele, EventArgs.Empty)
        Assert.True(WaitForMessage("initialization string", before))
        Assert.True(WaitFor(Function() Main.BtPrjListele.Enabled))
    End Sub

    <Fact>
    Public Sub TagPushPostsTheTickedProjects()
        StartExpenses()
        Main.txtApiKey.Text = "KEY-1"
        ' The project table is private, so reflection reads it. One row is ticked and the other is
        ' not.
        Dim projects = CType(GetType(FrmMain).GetField("_projectListTable", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Main), ExpenseDataSet.dtPrjLstDataTable)
        projects.AdddtPrjLstRow(True, "P-100", "Yeni proje")
        projects.AdddtPrjLstRow(False, "P-200", "Seçilmedi")
        Invoke(Main, "StartTagPostThread", Main.BtPrjToTag, EventArgs.Empty)
        Dim before = MessageCount()
        Assert.True(WaitForMessage("success", before))
        Assert.True(WaitForMessage("initialization string", before))
        Assert.True(WaitFor(Function() Main.BtPrjListele.Enabled))
        ' The service starts with the single tag P-001. Only the ticked P-100 is added, and P-200
        ' is not posted.
        Assert.Equal({"P-001", "P-100"}, _expenses.Tags.Select(Function(t) CStr(t("Name"))))
    End Sub

    <Fact>
    Public Sub TagPushWithNothingTickedPostsNothing()
        StartExpenses()
        Main.txtApiKey.Text = "KEY-1"
        Invoke(Main, "StartTagPostThread", Main.BtPrjToTag, EventArgs.Empty)
        ' With no project rows, the run ends with the status text "Taglen." and the service still
        ' has only its starting tag.
        Assert.True(WaitFor(Function() Main.lbPBYaz.Text = "Taglen."))
        Assert.Single(_expenses.Tags)
    End Sub

    ''' <summary>
    ''' The servers stop before the base class closes the forms.
    ''' </summary>
    Public Overrides Sub Dispose()
        For Each server In _servers
            server.Stop()
        Next
        MyBase.Dispose()
    End Sub
End Class
