Imports App.Support
Imports TaldaTix

Public Class LoginTests
    Inherits UiTest

    Private ReadOnly _login As FrmGiris

    Public Sub New()
        ' Each xUnit test gets a new instance, so this runs before every test. The ERP settings
        ' file is written before a new UnityApplication is assigned on the next line. The tests
        ' rely on user LOGO, password 1, server dbhost and serial S-1.
        IO.File.WriteAllText(UnityObjects.UnityApplication.SettingsFile,
            "<unity user=""LOGO"" password=""1"" dbUser=""sa"" dbPassword=""pw"" dbOwner=""dbo"" dbServer=""dbhost"" dbName=""LOGODB"" dbPort=""1433"" serial=""S-1"" />")
        InvoiceExporter.UnityApp = New UnityObjects.UnityApplication
        _login = New FrmGiris
        _login.Show()
    End Sub

    ''' <summary>
    ''' Returns Nothing while no FrmMain is open, which the tests read as the login not having let
    ''' the user in.
    ''' </summary>
    Private Function MainWindow() As FrmMain
        Return Application.OpenForms.OfType(Of FrmMain).FirstOrDefault()
    End Function

    <Fact>
    Public Sub EmptyUserIsReported()
        ' Both boxes are still empty. The first message box the base timer captures must ask for
        ' the user.
        _login.BtGiris.PerformClick()
        Assert.True(WaitFor(Function() MessageCount() > 0))
        Assert.Equal("Kullanıcıyı giriniz.", Messages(0))
    End Sub

    <Fact>
    Public Sub WrongPasswordShowsTheErrorAndTheWindowStays()
        _login.TxtLKul.Text = "LOGO"
        _login.TxtLSifre.Text = "2"
        _login.BtGiris.PerformClick()
        Assert.True(WaitFor(Function() MessageCount() > 0))
        Assert.Equal("2 - Wrong user name or password", Messages(0))
        ' A failed sign-in leaves the login visible and opens no main window.
        Assert.True(_login.Visible)
        Assert.Null(MainWindow())
    End Sub

    <Fact>
    Public Sub RightPasswordOpensTheMainWindow()
        _login.TxtLKul.Text = "LOGO"
        _login.TxtLSifre.Text = "1"
        _login.BtGiris.PerformClick()
        ' On success the login form is disposed once the main window is open, so the wait checks
        ' both. The settings then carry the server and serial from the XML written in the
        ' constructor.
        Assert.True(WaitFor(Function() MainWindow() IsNot Nothing AndAlso _login.IsDisposed))
        Assert.Equal("dbhost", InvoiceExporter.Settings.serverPart)
        Assert.Equal("S-1", InvoiceExporter.Settings.serialPart)
        ' The sign-in still produces a message containing "initialization string", the same text
        ' the connection-step tests look for.
        Assert.Contains(Messages, Function(m) m.Contains("initialization string"))
    End Sub

    <Fact>
    Public Sub SqlModeAsksForTheSqlInfoAndSkipsTheErp()
        ' The handler must be registered before the box is ticked, because ticking opens
        ' FrmSQLinfo modally and only the base timer can answer it. The handler fills the fields,
        ' saves them and closes the form.
        OnDialog(Of FrmSQLinfo)(Sub(f)
                                    f.TxtKul.Text = "sa"
                                    f.TxtSif.Text = "pw"
                                    f.TxtSunucu.Text = "srv"
                                    f.TxtVT.Text = "db"
                                    f.BtKaydet.PerformClick()
                                    f.Close()
                                End Sub)
        _login.CbXMLKullan.Checked = True
        Assert.Equal("sa", AppState.Settings.Oku("DBKullanici"))
        Assert.Equal("srv", AppState.Settings.Oku("DBServer"))
        Assert.Equal("db", AppState.Settings.Oku("DBName"))
        ' The stored password must not equal the typed one, so it is not kept as entered.
        Assert.NotEqual("pw", AppState.Settings.Oku("DBSifre"))
        Assert.Contains(Messages, Function(m) m.Contains("initialization string"))

        Dim shown As String = Nothing
        OnDialog(Of FrmSQLinfo)(Sub(f)
                                    shown = f.TxtKul.Text & "/" & f.TxtSunucu.Text & "/" & f.TxtVT.Text
                                    f.Close()
                                End Sub)
        ' The link handler is private, so reflection calls it. The second dialog handler reads
        ' back the fields the form shows, which must be the values saved above.
        Invoke(_login, "LlbSQLBilgileri_LinkClicked", _login.LlbSQLBilgileri, Nothing)
        Assert.Equal("sa/srv/db", shown)

        ' With the ERP settings file deleted, sign-in in SQL mode still reaches the main window.
        IO.File.Delete(UnityObjects.UnityApplication.SettingsFile)
        _login.BtGiris.PerformClick()
        Assert.True(WaitFor(Function() MainWindow() IsNot Nothing))
    End Sub

    <Fact>
    Public Sub AutoLoginStoresTheFieldsAndSignsInQuietlyAtTheNextStart()
        ' An empty password in the settings file lets LOGO sign in with the password box left
        ' empty.
        IO.File.WriteAllText(UnityObjects.UnityApplication.SettingsFile, "<unity user=""LOGO"" password="""" />")
        _login.CbOtoLogin.Checked = True
        _login.TxtLKul.Text = "LOGO"
        _login.BtGiris.PerformClick()
        Assert.True(WaitFor(Function() MainWindow() IsNot Nothing))
        ' With auto-login ticked, the user, "-1" for the auto-login flag and "0" for the SQL flag
        ' are stored.
        Assert.Equal("LOGO", AppState.Settings.Oku("LK"))
        Assert.Equal("-1", AppState.Settings.Oku("OtoLogin"))
        Assert.Equal("0", AppState.Settings.Oku("LMSSQLKullan"))

        ' The password now becomes "secret", so the stored empty password no longer works. The
        ' file is written before the new UnityApplication is created.
        IO.File.WriteAllText(UnityObjects.UnityApplication.SettingsFile, "<unity user=""LOGO"" password=""secret"" />")
        InvoiceExporter.UnityApp = New UnityObjects.UnityApplication
        Dim count = MessageCount()
        Dim nextStart As New FrmGiris
        nextStart.Show()
        ' The condition never holds, so this only pumps messages for 300 ms while the new form
        ' starts.
        WaitFor(Function() False, 300)
        Assert.Equal("LOGO", nextStart.TxtLKul.Text)
        ' The quiet sign-in shows its failure in the status label rather than a message box, so
        ' the message count stays the same.
        Assert.Equal("2 - Wrong user name or password", nextStart.lbDurum.Text)
        Assert.Equal(count, MessageCount())
    End Sub
End Class
