' Lets the user edit the database connection settings: loading fills the four text boxes from the
' shared InvoiceExporter.Settings values, and the save button writes them back, persists them
' through AppState.Settings, then runs a minimal query to test the connection before closing.
Imports App.Support

Namespace TaldaTix
Public Class FrmSQLinfo
    Private Sub FrmSQLinfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TxtKul.Text = InvoiceExporter.Settings.userPart
        TxtSif.Text = InvoiceExporter.Settings.passwordPart
        TxtSunucu.Text = InvoiceExporter.Settings.serverPart
        TxtVT.Text = InvoiceExporter.Settings.databasePart
    End Sub

    Private Sub BtKaydet_Click(sender As Object, e As EventArgs) Handles BtKaydet.Click
        InvoiceExporter.Settings.userPart = TxtKul.Text
        InvoiceExporter.Settings.passwordPart = TxtSif.Text
        InvoiceExporter.Settings.serverPart = TxtSunucu.Text
        InvoiceExporter.Settings.databasePart = TxtVT.Text
        ' Values are stored before the connection test, so they are kept even if the test fails.
        ' Only the stored password is encoded. FrmGiris_Load reads them back under these keys.
        Call AppState.Settings.Yaz("DBKullanici", InvoiceExporter.Settings.userPart)
        Call AppState.Settings.Yaz("DBSifre", MiscHelpers.EncodeText(InvoiceExporter.Settings.passwordPart))
        Call AppState.Settings.Yaz("DBServer", InvoiceExporter.Settings.serverPart)
        Call AppState.Settings.Yaz("DBName", InvoiceExporter.Settings.databasePart)
        Try
            ' QueryBuilder is shared through AppState, so it is cleared before the probe query is
            ' added.
            AppState.QueryBuilder.Clear()
            AppState.QueryBuilder.Append("SELECT 1")
            ' SELECT 1 reads no table, so success only shows that the connection and query worked;
            ' the reader is closed at once.
            AppState.Reader = MiscHelpers.ExecuteReader(AppState.QueryBuilder)
            AppState.Reader.Close()
            Me.Close()
        Catch ex As Exception
            ' Any exception from the probe lands here, and the form stays open with the entered
            ' values for correction.
            MiscHelpers.ShowMessage("FrmSQLInfo", "Bağlantı kurulamadı")
        End Try
    End Sub
End Class
End Namespace
