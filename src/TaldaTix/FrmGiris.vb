' Runs the sign-in form for the invoice export tool. On load it restores saved database and login
' settings into InvoiceExporter.Settings, and when auto-login was saved it signs in quietly
' through LoginIlemleri. BtGiris_Click stores the settings, logs into the ERP through
' InvoiceExporter.UnityApp unless SQL mode is on, and runs two SQL batches through the shared
' AppState.QueryBuilder and AppState.Command that prepare the ixderel schema and the user's
' rights. On success it opens frmTaldaTix and closes. When an inner exception mentions
' MutbkLogRegUnityMgr, the form switches to a registration panel where LlbLOyol picks an
' executable and BtEvet runs it elevated and restarts the app.
Imports Microsoft.Win32
Imports App.Support
Imports TaldaTix.GlblVars

Namespace TaldaTix
Public Class FrmGiris
    Private Sub FrmGiris_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        AppState.IsTestMode = False

        If AppState.IsTestMode = False Then
            Text = Text & ", " & My.Application.Info.Version.ToString
        Else
            Text = "TEST APP - " & Text
        End If

        ' These set process-wide defaults for later web requests made through ServicePointManager:
        ' no Expect: 100-continue round trip, and TLS 1.2 as the protocol.
        Net.ServicePointManager.Expect100Continue = False
        Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12

        Try
            InvoiceExporter.Settings.userPart = AppState.Settings.Oku("DBKullanici").Trim
            ' DBSifre is written through EncodeText by BtGiris_Click, so it is decoded here before
            ' it reaches InvoiceExporter.Settings.
            InvoiceExporter.Settings.passwordPart = MiscHelpers.DecodeText(AppState.Settings.Oku("DBSifre").Trim)
            InvoiceExporter.Settings.serverPart = AppState.Settings.Oku("DBServer").Trim
            InvoiceExporter.Settings.databasePart = AppState.Settings.Oku("DBName").Trim
            ' Val turns the stored text into a number, and any nonzero result, such as "1" or
            ' "-1", checks the box.
            CbOtoLogin.Checked = If(Val(AppState.Settings.Oku("OtoLogin")) = 0, False, True)

            If CbOtoLogin.Checked = True Then
                AppState.Settings.OkuT("LK", TxtLKul)
                AppState.Settings.OkuT("LS", TxtLSifre)
                ' If this changes the box's state, it raises CbXMLKullan_CheckedChanged. IsSqlMode
                ' is then set before LoginIlemleri runs, and the SQL info dialog can open during
                ' load when no DB user was stored.
                CbXMLKullan.Checked = If(Val(AppState.Settings.Oku("LMSSQLKullan")) = 0, False, True)
                ' LS is saved encoded by BtGiris_Click, so the password box is decoded in place
                ' before LoginIlemleri reads it.
                TxtLSifre.Text = MiscHelpers.DecodeText(TxtLSifre.Text)
                ' The restored fields sign in quietly; errors go to the status label.
                LoginIlemleri(False)
            End If

        Catch ex As Exception

            Dim Mesaj As New Text.StringBuilder("")
            Mesaj.Clear()
            Mesaj.AppendLine(ex.Message)
            If Not IsNothing(ex.InnerException) Then
                Mesaj.AppendLine(ex.InnerException.ToString)
            End If
            ' Passing True asks for file and line information. Frame 0 is the method that threw,
            ' and its line number reads 0 when no symbols are available.
            Dim st As New StackTrace(ex, True)
            Mesaj.AppendLine("Line Read :  " & st.GetFrame(0).GetFileLineNumber().ToString)
            Mesaj.AppendLine(ex.StackTrace)

            MiscHelpers.ShowMessage(Mesaj.ToString, lnsTitBslk)

        End Try

    End Sub

    ''' <summary>
    ''' Checking this sets IsSqlMode, which makes BtGiris_Click skip the ERP login and go
    ''' straight to the SQL steps. The user and password boxes are locked because they are not used
    ''' in that mode.
    ''' </summary>
    Private Sub CbXMLKullan_CheckedChanged(sender As Object, e As EventArgs) Handles CbXMLKullan.CheckedChanged
        Try
            If CbXMLKullan.Checked = True Then
                LlbSQLBilgileri.Visible = True
                AppState.IsSqlMode = True
                TxtLKul.Enabled = False
                TxtLSifre.Enabled = False

                ' The export folder is created as soon as SQL mode is chosen. DirectoryInfo.Create
                ' does nothing if the folder already exists.
                Dim tDir As New IO.DirectoryInfo(AppState.ExportFolder)
                If tDir.Exists = False Then tDir.Create()

                ' The SQL info dialog opens only when no DB user is known yet. Otherwise the
                ' values loaded at startup are kept.
                If InvoiceExporter.Settings.userPart = "" Then

                    Dim fSQL As New FrmSQLinfo()
                    fSQL.ShowDialog(Me)

                    Try
                        ' The database name entered in the dialog is tried with a USE batch. The
                        ' reader is closed at once because only success or failure matters here.
                        AppState.QueryBuilder.Clear()
                        AppState.QueryBuilder.AppendLine("USE " & InvoiceExporter.Settings.databasePart)
                        AppState.QueryBuilder.AppendLine("Go")

                        AppState.Reader = MiscHelpers.ExecuteReader(AppState.QueryBuilder)
                        AppState.Reader.Close()
                    Catch ex As Exception
                        ' A failure of this check is shown with a fixed message, not with the
                        ' exception's own text.
                        MiscHelpers.ShowMessage("Hata Sql Bilgileri Dosyaya Yazılırken Oluştu ", lnsTitBslk)
                    End Try
                End If
            Else
                LlbSQLBilgileri.Visible = False
                AppState.IsSqlMode = False
                TxtLKul.Enabled = True
                TxtLSifre.Enabled = True
            End If

        Catch ex As Exception
            MiscHelpers.ShowMessage(ex.Message, lnsTitBslk)
        End Try

    End Sub

    ''' <summary>
    ''' Lets the user reopen the SQL info dialog and edit the values at any time.
    ''' </summary>
    Private Sub LlbSQLBilgileri_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LlbSQLBilgileri.LinkClicked
        Dim fSQL As New FrmSQLinfo()
        fSQL.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Signs in to the ERP again. Does nothing if the user name is blank. In SQL mode
    ''' (IsSqlMode) only the serial number is refreshed. When hts is True errors appear in a
    ''' message box; otherwise they go to the status label.
    ''' </summary>
    Private Sub LoginIlemleri(hts As Boolean)

        If TxtLKul.Text.Trim = "" Then Exit Sub
        Call MiscHelpers.ShowWaitCursor(Nothing)

        Try

            ' Any open session is ended first, so the next login uses the current contents of the
            ' user and password boxes.
            If InvoiceExporter.UnityApp.LoggedIn = True Then InvoiceExporter.UnityApp.UserLogout()
            If AppState.IsSqlMode = False Then
                If Not InvoiceExporter.UnityApp.Connected Then
                    ' A failed Connect is only reported here. UserLogin is still attempted below.
                    If Not InvoiceExporter.UnityApp.Connect() Then
                        If hts = True Then
                            MiscHelpers.ShowMessage("Hata : " & InvoiceExporter.UnityApp.GetLastError & " - " & InvoiceExporter.UnityApp.GetLastErrorString, lnsTitBslk)
                        Else
                            lbDurum.Text = InvoiceExporter.UnityApp.GetLastError & " - " & InvoiceExporter.UnityApp.GetLastErrorString
                        End If
                    End If
                End If

                Dim bIsLoggedIn = InvoiceExporter.UnityApp.UserLogin(TxtLKul.Text, TxtLSifre.Text)
                If bIsLoggedIn = True Then
                    ' After a successful login the Settings parts are passed to GetDBConnInfo.
                    ' BtGiris_Click makes the same call, so both login paths prepare
                    ' InvoiceExporter.Settings the same way.
                    InvoiceExporter.UnityApp.GetDBConnInfo(InvoiceExporter.Settings.userPart, InvoiceExporter.Settings.passwordPart, InvoiceExporter.Settings.ownerPart, InvoiceExporter.Settings.serverPart, InvoiceExporter.Settings.databasePart, InvoiceExporter.Settings.portPart, InvoiceExporter.Settings.extraPart1, InvoiceExporter.Settings.extraPart2)

                    ' Clears any error left in the status label by an earlier attempt.
                    lbDurum.Text = ""
                Else
                    MiscHelpers.ResetCursor()
                    If hts = True Then
                        MiscHelpers.ShowMessage("Hata : " & InvoiceExporter.UnityApp.GetLastError & " - " & InvoiceExporter.UnityApp.GetLastErrorString, lnsTitBslk)
                    Else
                        lbDurum.Text = InvoiceExporter.UnityApp.GetLastError & " - " & InvoiceExporter.UnityApp.GetLastErrorString
                    End If
                End If
            End If

            ' This runs even when login failed or was skipped, so serialPart always reflects the
            ' current UnityApp.
            InvoiceExporter.Settings.serialPart = InvoiceExporter.UnityApp.SerialNo

        Catch ex As Exception
            MiscHelpers.ResetCursor()
            If hts = True Then
                MiscHelpers.ShowMessage("Hata : " & ex.Message, lnsTitBslk)
            Else
                lbDurum.Text = ex.Message
            End If
        End Try

        MiscHelpers.ResetCursor()

    End Sub

    Private Sub LlbLOyol_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LlbLOyol.LinkClicked
        DosyaAc.FileName = "logo.exe"
        DosyaAc.DefaultExt = ".exe"
        ' The first filter entry, *.exe, is the one selected by default.
        DosyaAc.Filter = "Exe Files (*.exe)|*.exe|Program Files (*.bat)|*.bat"

        If DosyaAc.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            LlbLOyol.Text = DosyaAc.FileName.Trim

            ' Contains is case-sensitive and matches anywhere in the path. A file named in
            ' capitals leaves BtEvet disabled, while any path containing the lower-case text
            ' enables it.
            If LlbLOyol.Text.Contains("logo.exe") = False Then
                BtEvet.Enabled = False
                MiscHelpers.ShowMessage("Dosya isminin logo.exe olduğuna baktınız mı", "Logo Exe Sistemde Yok")
            Else
                BtEvet.Enabled = True
            End If
        End If
    End Sub

    Private Sub BtEvet_Click(sender As Object, e As EventArgs) Handles BtEvet.Click

        Try
            ' Disabled at once so a second click cannot start another elevated process while this
            ' one runs.
            BtEvet.Enabled = False

            Dim info As New ProcessStartInfo()
            info.UseShellExecute = True
            info.FileName = LlbLOyol.Text
            info.WindowStyle = ProcessWindowStyle.Normal
            info.Arguments = " MV_Regsvr32_Allowed"
            ' The runas verb asks Windows for elevation and only works with UseShellExecute set to
            ' True. If the user declines the prompt, Process.Start throws and the catch below
            ' shows the message.
            info.Verb = "runas"

            ' WaitForExit blocks the UI thread until the started program ends. Only then does
            ' Restart start a fresh instance of this application.
            Process.Start(info).WaitForExit()
            Application.Restart()

        Catch ex As Exception
            Dim Mesaj As New Text.StringBuilder("")
            Mesaj.Clear()
            Mesaj.AppendLine(ex.Message)
            If Not IsNothing(ex.InnerException) Then
                Mesaj.AppendLine(ex.InnerException.ToString)
            End If
            MiscHelpers.ShowMessage(Mesaj.ToString, lnsTitBslk)
        End Try
    End Sub

    Private Shadows Sub BtGiris_Click(sender As Object, e As EventArgs) Handles BtGiris.Click
        Call MiscHelpers.ShowWaitCursor(Nothing)

        ' Settings are written only when auto-login is checked. Unchecking it leaves everything
        ' saved earlier as it was.
        If CbOtoLogin.Checked = True Then
            AppState.Settings.YazT("LK", TxtLKul)
            AppState.Settings.Yaz("LS", MiscHelpers.EncodeText(TxtLSifre.Text))
            AppState.Settings.Yaz("OtoLogin", Val(CbOtoLogin.Checked).ToString)
            AppState.Settings.Yaz("LMSSQLKullan", Val(CbXMLKullan.Checked).ToString)
            ' The DB parts are saved before the ERP login below, so they hold whatever
            ' InvoiceExporter.Settings contained when the button was pressed.
            AppState.Settings.Yaz("DBKullanici", InvoiceExporter.Settings.userPart)
            AppState.Settings.Yaz("DBSifre", MiscHelpers.EncodeText(InvoiceExporter.Settings.passwordPart))
            AppState.Settings.Yaz("DBServer", InvoiceExporter.Settings.serverPart)
            AppState.Settings.Yaz("DBName", InvoiceExporter.Settings.databasePart)
        End If

        ' Firm and period numbers are cleared so the new session starts without a previous
        ' selection.
        AppState.FirmNumber = ""
        AppState.PeriodNumber = ""
        ' StrK collects error text for both catch blocks that follow.
        Dim StrK As Text.StringBuilder = New Text.StringBuilder("")
        ' In SQL mode the whole ERP block is skipped and control goes straight to the schema
        ' batches.
        If AppState.IsSqlMode = False Then
            If TxtLKul.Text.Trim = "" Then
                MiscHelpers.ResetCursor()
                MiscHelpers.ShowMessage("Kullanıcıyı giriniz.", lnsTitBslk)
                Return
            End If
            Try
                ' The UnityApplication object is created once and then reused across clicks, and
                ' LoginIlemleri relies on it too.
                If InvoiceExporter.UnityApp Is Nothing Then
                    InvoiceExporter.UnityApp = New UnityObjects.UnityApplication
                End If

                ' Errors in this inner block are reported through the ERP's GetLastError values
                ' rather than the exception text, and they stop the click.
                Try
                    If Not InvoiceExporter.UnityApp.Connected Then
                        If Not InvoiceExporter.UnityApp.Connect() Then
                            MiscHelpers.ResetCursor()
                            MiscHelpers.ShowMessage(InvoiceExporter.UnityApp.GetLastError & " - " & InvoiceExporter.UnityApp.GetLastErrorString, lnsTitBslk)
                            Exit Sub
                        End If
                    End If

                    Dim bIsLoggedIn = InvoiceExporter.UnityApp.UserLogin(TxtLKul.Text, TxtLSifre.Text)
                    If (bIsLoggedIn = True) Then
                        InvoiceExporter.UnityApp.GetDBConnInfo(InvoiceExporter.Settings.userPart, InvoiceExporter.Settings.passwordPart, InvoiceExporter.Settings.ownerPart, InvoiceExporter.Settings.serverPart, InvoiceExporter.Settings.databasePart, InvoiceExporter.Settings.portPart, InvoiceExporter.Settings.extraPart1, InvoiceExporter.Settings.extraPart2)
                        lbDurum.Text = ""
                    Else
                        MiscHelpers.ResetCursor()
                        MiscHelpers.ShowMessage(InvoiceExporter.UnityApp.GetLastError & " - " & InvoiceExporter.UnityApp.GetLastErrorString, lnsTitBslk)
                        Exit Sub
                    End If

                Catch ex As Exception
                    MiscHelpers.ResetCursor()
                    MiscHelpers.ShowMessage(InvoiceExporter.UnityApp.GetLastError & " - " & InvoiceExporter.UnityApp.GetLastErrorString, lnsTitBslk)
                    Exit Sub
                End Try

                ' In this path serialPart is set only after a successful login, because every
                ' failure above exits the method.
                InvoiceExporter.Settings.serialPart = InvoiceExporter.UnityApp.SerialNo

            Catch ex As Exception
                ' Exceptions from creating the UnityApplication object land here. The inner
                ' exception text is searched for the MutbkLogRegUnityMgr key path.
                MiscHelpers.ResetCursor()
                If Not IsNothing(ex.InnerException) Then
                    If ex.InnerException.ToString.Contains(MutbkLogRegUnityMgr) Then
                        Dim aa As String = ""
                        Try
                            ' OpenSubKey returns Nothing for a missing key, so GetValue then
                            ' throws. The catch leaves aa empty, and the message still appears.
                            Dim RKStr As RegistryKey = Registry.CurrentUser.OpenSubKey(MutbkLogRegUnityMgr, False)
                            aa = "Hata Kullanıcı Programların Hangisini Kullanıyorsanız HKEY_CURRENT_USER" &
                                RKStr.GetValue(MutbkLogRegStrUnityMgr).ToString & " altında olması gerekli"
                        Catch ex2 As Exception
                            aa = ""
                        End Try
                        MiscHelpers.ShowMessage("Hata Aradınız : " & aa, lnsTitBslk)
                        ' Application.Exit does not end this method, so Exit Sub follows it.
                        System.Windows.Forms.Application.Exit()
                        Exit Sub
                    Else
                        MiscHelpers.ShowMessage(ex.Message, lnsTitBslk)
                    End If
                Else
                    MiscHelpers.ShowMessage(ex.Message, lnsTitBslk)
                End If
                Exit Sub
            End Try
        End If

        ' The user box is read even in SQL mode, where it is disabled but still holds any restored
        ' text.
        AppState.UserName = TxtLKul.Text

        Try

            Try
                ' The first batch creates the ixderel schema when it is missing. CREATE SCHEMA
                ' must be the only statement in its batch, so it runs through EXEC. The SELECTs
                ' only return diagnostic rows.
                AppState.QueryBuilder.Clear()
                AppState.QueryBuilder.AppendLine("IF (EXISTS(SELECT * FROM INFORMATION_SCHEMA.SCHEMATA WHERE SCHEMA_NAME = 'ixderel'))")
                AppState.QueryBuilder.AppendLine("BEGIN")
                AppState.QueryBuilder.AppendLine("    SELECT * FROM INFORMATION_SCHEMA.SCHEMATA")
                AppState.QueryBuilder.AppendLine(" ")
                AppState.QueryBuilder.AppendLine("           WHERE SCHEMA_NAME = 'ixderel'")
                AppState.QueryBuilder.AppendLine("    SELECT SP.name,SP.principal_id FROM sys.schemas SP")
                AppState.QueryBuilder.AppendLine("   ")
                AppState.QueryBuilder.AppendLine("           WHERE SP.name = 'ixderel'")
                AppState.QueryBuilder.AppendLine("    ")
                AppState.QueryBuilder.AppendLine("    SELECT DP.[name],DP.type,DP.type_desc,DP.create_date,DP.modify_date,DP.default_schema_name FROM sys.database_principals DP JOIN sys.schemas SP ON SP.principal_id=DP.principal_id WHERE SP.name = 'ixderel'")
                AppState.QueryBuilder.AppendLine("      ")
                AppState.QueryBuilder.AppendLine("END")
                AppState.QueryBuilder.AppendLine("")
                AppState.QueryBuilder.AppendLine("IF (NOT EXISTS(SELECT * FROM INFORMATION_SCHEMA.SCHEMATA WHERE SCHEMA_NAME = 'ixderel'))")
                AppState.QueryBuilder.AppendLine("BEGIN")
                AppState.QueryBuilder.AppendLine("  DECLARE @S VARCHAR(700)")
                AppState.QueryBuilder.AppendLine(" ")
                AppState.QueryBuilder.AppendLine("  SELECT @S='CREATE SCHEMA [ixderel] AUTHORIZATION [dbo]'")
                AppState.QueryBuilder.AppendLine("  EXEC (@S)")
                AppState.QueryBuilder.AppendLine("   ")
                AppState.QueryBuilder.AppendLine("    SELECT * FROM INFORMATION_SCHEMA.SCHEMATA WHERE SCHEMA_NAME = 'ixderel'")
                AppState.QueryBuilder.AppendLine("    ")
                AppState.QueryBuilder.AppendLine("    SELECT DP.[name],DP.type,DP.type_desc,DP.create_date,DP.modify_date,DP.default_schema_name FROM sys.database_principals DP JOIN sys.schemas SP ON SP.principal_id=DP.principal_id WHERE SP.name = 'ixderel'")
                AppState.QueryBuilder.AppendLine("      ")
                AppState.QueryBuilder.AppendLine("END")
                AppState.QueryBuilder.AppendLine("")
                ' The last two IF blocks only return rows about dbo and change nothing.
                AppState.QueryBuilder.AppendLine("IF (EXISTS(SELECT * FROM sys.schemas WHERE name = 'dbo'))")
                AppState.QueryBuilder.AppendLine("BEGIN")
                AppState.QueryBuilder.AppendLine("    SELECT name,principal_id FROM sys.schemas WHERE name in ('dbo','ixderel')")
                AppState.QueryBuilder.AppendLine("END")
                AppState.QueryBuilder.AppendLine("")
                AppState.QueryBuilder.AppendLine("")
                AppState.QueryBuilder.AppendLine("IF (EXISTS(SELECT * FROM sys.database_principals WHERE name = 'dbo'))")
                AppState.QueryBuilder.AppendLine("BEGIN")
                AppState.QueryBuilder.AppendLine("    SELECT [name],type_desc,default_schema_name FROM sys.database_principals WHERE name = 'dbo'")
                AppState.QueryBuilder.AppendLine("END")
                AppState.QueryBuilder.AppendLine("")

                Call MiscHelpers.ExecuteCommand(AppState.QueryBuilder)

                AppState.QueryBuilder.Clear()
                ' @UserName is bound through the shared AppState.Command rather than pasted into
                ' the text. Inside the dynamic GRANT, QUOTENAME brackets it, so user ali becomes
                ' [ali] and a ] in a name is doubled.
                AppState.Command.Parameters.Add("@UserName", SqlDbType.VarChar)
                AppState.Command.Parameters("@UserName").Value = AppState.UserName

                AppState.QueryBuilder.AppendLine("")
                AppState.QueryBuilder.AppendLine("-- Başarıyla --")
                ' Grants read access on ixderel and EXECUTE to the user, and makes ixderel the
                ' user's default schema. This needs a matching database user and rights to grant.
                AppState.QueryBuilder.AppendLine("IF @UserName IS NOT NULL BEGIN DECLARE @G NVARCHAR(700) SET @G = 'GRANT SELECT ON SCHEMA::[ixderel] TO ' + QUOTENAME(@UserName) + '; GRANT EXECUTE TO ' + QUOTENAME(@UserName) + '; ALTER USER ' + QUOTENAME(@UserName) + ' WITH DEFAULT_SCHEMA=[ixderel]' EXEC (@G) END")

                Call MiscHelpers.ExecuteCommand(AppState.QueryBuilder)

            Catch ex As Exception
                ' A failure in either batch shows full diagnostics and stops before the main form
                ' opens.
                MiscHelpers.ResetCursor()
                StrK.Clear()
                StrK.AppendLine(ex.Message)
                If Not IsNothing(ex.InnerException) Then
                    StrK.AppendLine(ex.InnerException.ToString)
                End If
                Dim st As New StackTrace(ex, True)
                StrK.AppendLine("Line Read :  " & st.GetFrame(0).GetFileLineNumber().ToString)
                StrK.AppendLine(ex.StackTrace)
                MiscHelpers.ShowMessage(StrK.ToString, lnsTitBslk)
                Exit Sub
            End Try

            ' The main form is shown before this form closes.
            frmTaldaTix.Show()
            MiscHelpers.ResetCursor()

            Close()

        Catch ex As Exception
            ' Exceptions from the SQL section land here, outside the inner catch.
            MiscHelpers.ResetCursor()
            StrK.Clear()
            StrK.AppendLine(ex.Message)
            If Not IsNothing(ex.InnerException) Then
                StrK.AppendLine(ex.InnerException.ToString)

                ' When the inner exception mentions the MutbkLogRegUnityMgr key, the login group
                ' is replaced by the registration group, moved up to Top 87, instead of showing a
                ' message.
                If ex.InnerException.ToString.Contains(MutbkLogRegUnityMgr) Then
                    gbLogin.Visible = False
                    gbLORegister.Top = 87
                    gbLORegister.Visible = True
                    Try
                        Dim RKStr As RegistryKey = Registry.CurrentUser.OpenSubKey(MutbkLogRegUnityMgr, False)
                        ' The registry value is joined directly to the file name, so it must end
                        ' with a separator. For example, D:\Prog\ gives D:\Prog\logo.exe.
                        LlbLOyol.Text = RKStr.GetValue(MutbkLogRegStrUnityMgr) & "logo.exe"
                    Catch ex2 As Exception
                        ' Without a readable key, BtEvet stays disabled until the user picks a
                        ' matching file through the LlbLOyol link, which enables it again.
                        BtEvet.Enabled = False
                        LlbLOyol.Text = "Kayıt yeriniz bulunamadı kayıt yerini yoktur, temizdir."
                    End Try
                    Exit Sub
                End If
            End If
            MiscHelpers.ShowMessage(StrK.ToString, lnsTitBslk)
            Exit Sub
        End Try

    End Sub
End Class

End Namespace
