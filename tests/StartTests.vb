Imports App.Support

Public Class StartTests
    Inherits UiTest

    <Fact>
    Public Sub ProgramStartShowsTheLoginWindow()
        ' The application runs on its own thread, and the expected login title ends with the
        ' assembly version.
        Dim app As New Global.My.MyApplication
        Dim runner As New Threading.Thread(Sub() app.Run({}))
        runner.Start()
        Dim login As Form = Nothing
        Dim title = "Masraf To Logo Giriş, " & GetType(TaldaTix.FrmGiris).Assembly.GetName().Version.ToString
        Assert.True(WaitFor(Function()
                                login = Application.OpenForms.OfType(Of TaldaTix.FrmGiris).FirstOrDefault()
                                Return login IsNot Nothing AndAlso login.Visible AndAlso login.Text = title
                            End Function))
        ' The form belongs to the runner thread, so it is closed through Invoke. Closing the login
        ' must end Run within five seconds.
        login.Invoke(New MethodInvoker(AddressOf login.Close))
        Assert.True(runner.Join(5000))
    End Sub

    <Fact>
    Public Sub ASecondSettingsObjectWorksOnTheSameFile()
        Dim path = AppState.Settings.GetConfigFileLocation()
        ' A second Ayarlar works on the same file, so a value it writes can be read through
        ' AppState.Settings.
        Dim again As New TaldaTix.Ayarlar
        again.Yaz("Deneme", "1")
        Assert.Equal(path, again.GetConfigFileLocation())
        Assert.Equal("1", AppState.Settings.Oku("Deneme"))
    End Sub
End Class
