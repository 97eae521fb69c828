' Provides message boxes, the wait cursor, the clipboard and simple text conversions, and runs SQL
' through the shared connection, command and reader held in AppState. ExecuteReader and
' ExecuteCommand open that connection on first use, run the given command text and clear the
' command's parameters. Both helpers report failures in a message box rather than throwing.
' ShowListDialog runs a query through ExecuteReader, loads the rows into a DataTable and shows
' them in the frmGenelGoster dialog. ShowDataTableDialog shows a table the caller already has, and
' both leave the hidden-column list in AppState.
Imports System.Security.Cryptography
Imports System.Text
Imports System.Data.SqlClient

Namespace App.Support
Module MiscHelpers

    ''' <summary>
    ''' Only the two type strings tested below show a box; any other cTip value shows nothing. The
    ''' first case is the one these helpers use for errors.
    ''' </summary>
    Public Sub ShowMessage(ByVal cMesaj As String, ByVal cTip As String)
        Select Case cTip
            Case EncodedStrings.ReadString(2286)
                MsgBox(cMesaj, MsgBoxStyle.Critical, EncodedStrings.ReadString(29225))
            Case EncodedStrings.ReadString(2620)
                MsgBox(cMesaj, MsgBoxStyle.Information, EncodedStrings.ReadString(29234))
        End Select
    End Sub

    ''' <summary>
    ''' Appends each character's Asc code, formatted with a fixed format string; an empty input
    ''' gives an empty result.
    ''' </summary>
    Public Function EncodeText(ByVal cStrings As String) As String
        Dim cReturnV As String = ""
        For i As Integer = 0 To cStrings.Length - 1
            cReturnV = cReturnV + Format(Asc(Mid(cStrings, i + 1, 1)), EncodedStrings.ReadString(7122))
        Next
        Return cReturnV
    End Function

    ''' <summary>
    ''' Reads the input in fixed groups of three characters and turns each group's numeric value
    ''' into a character. It therefore reverses EncodeText only when every formatted code is three
    ''' characters wide, and a group that Val cannot read as a number becomes Chr(0).
    ''' </summary>
    Public Function DecodeText(ByVal cStrings As String) As String
        Dim cReturnV As String = ""
        For i As Integer = 0 To cStrings.Length - 1 Step 3
            cReturnV = cReturnV & Chr(Val(Mid(cStrings, i + 1, 3)))
        Next
        Return cReturnV
    End Function

    ''' <summary>
    ''' Pair with ResetCursor once the long-running work has finished.
    ''' </summary>
    Public Sub ShowWaitCursor(Optional ByVal FontName As String = Nothing)
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
    End Sub

    Public Sub ResetCursor()
        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    Public Function ExecuteReader(ByVal cQuery As StringBuilder) As SqlDataReader
        Try
            ' The connection is opened only on the first call; later calls reuse it as long as
            ' IsConnectionOpen stays True.
            If IsConnectionOpen = False Then
                ' Built from the server, database, user and password parts of the settings plus
                ' AppConnectionTag, joined by fixed separators.
                ConnectionString = EncodedStrings.ReadString(8291) & InvoiceExporter.Settings.serverPart & EncodedStrings.ReadString(8316) & InvoiceExporter.Settings.databasePart & EncodedStrings.ReadString(8351) & InvoiceExporter.Settings.userPart & EncodedStrings.ReadString(8370) & InvoiceExporter.Settings.passwordPart & EncodedStrings.ReadString(29245) & AppConnectionTag & EncodedStrings.ReadString(5916)
                Connection.ConnectionString = ConnectionString
                Connection.Open()
                IsConnectionOpen = True
            End If
            Command.Connection = Connection
            Command.CommandText = cQuery.ToString
            Dim cDataReader As SqlDataReader = Command.ExecuteReader
            ' The count is read once before the loop, and RemoveAt(0) drops the front item on each
            ' pass, so every parameter is cleared. For example, with 3 parameters the loop runs 3
            ' times and leaves none.
            For i As Integer = 0 To Command.Parameters.Count - 1
                Command.Parameters.RemoveAt(0)
            Next
            ' The reader stays open on the shared connection; ShowListDialog closes it once it has
            ' loaded the rows.
            Return cDataReader
        Catch hata As Exception
            Try
                For i As Integer = 0 To Command.Parameters.Count - 1
                    Command.Parameters.RemoveAt(0)
                Next
            Catch ex As Exception
            End Try
            ' Closes a reader left open from an earlier call; if Reader is Nothing, the exception
            ' is swallowed.
            Try
                If Reader.IsClosed = False Then
                    Reader.Close()
                End If
            Catch ex As Exception
            End Try
            ShowMessage(hata.Message, EncodedStrings.ReadString(2286))
            ' Callers must test for Nothing, as ShowListDialog does.
            Return Nothing
        End Try
    End Function

    Public Sub ExecuteCommand(ByVal cQuery As StringBuilder)
        Try
            If IsConnectionOpen = False Then
                ConnectionString = EncodedStrings.ReadString(8291) & InvoiceExporter.Settings.serverPart & EncodedStrings.ReadString(8316) & InvoiceExporter.Settings.databasePart & EncodedStrings.ReadString(8351) & InvoiceExporter.Settings.userPart & EncodedStrings.ReadString(8370) & InvoiceExporter.Settings.passwordPart & EncodedStrings.ReadString(29245) & AppConnectionTag & EncodedStrings.ReadString(5916)
                Connection.ConnectionString = ConnectionString
                Connection.Open()
                IsConnectionOpen = True
            End If
            Command.Connection = Connection
            Command.CommandText = cQuery.ToString
            ' Failures are only shown to the user, so the caller gets no signal that the command
            ' failed.
            Command.ExecuteNonQuery()
            For i As Integer = 0 To Command.Parameters.Count - 1
                Command.Parameters.RemoveAt(0)
            Next
        Catch hata As Exception
            For i As Integer = 0 To Command.Parameters.Count - 1
                Command.Parameters.RemoveAt(0)
            Next
            ShowMessage(hata.Message, EncodedStrings.ReadString(2286))
        End Try
    End Sub

    Public Sub ShowListDialog(cBaslik As String, cQuery As StringBuilder, cTamEkran As Boolean, cIliskilendirmeForm As System.Windows.Forms.Form,
                              Optional cColumnSizes As String = "", Optional cHiddenColumns As String = "")
        Dim dt As New DataTable()
        If cTamEkran = True Then
            frmGenelGoster.ControlBox = True
        Else
            frmGenelGoster.ControlBox = False
        End If
        ' Stored in the shared Reader so that ExecuteReader's error path can close it later.
        Reader = ExecuteReader(cQuery)
        If Reader Is Nothing Then
            Exit Sub
        End If
        ' With no rows the dialog is not shown and RowPicked is set False. This method never sets
        ' it True.
        If Reader.HasRows = False Then
            Reader.Close()
            ShowMessage(EncodedStrings.ReadString(29282), EncodedStrings.ReadString(2620))
            RowPicked = False
            Exit Sub
        End If
        dt.Load(Reader)
        ' Detaches the previous table before binding the new one.
        frmGenelGoster.DgvListe.DataSource = Nothing
        frmGenelGoster.DgvListe.DataSource = dt
        If Not cHiddenColumns = "" Then
            HiddenColumns = cHiddenColumns.Split(",")
        Else
            HiddenColumns = Nothing
        End If
        Reader.Close()
        Dim Sizes As String() = cColumnSizes.Split(",")
        ' Widths start at column 1; column 0 keeps its default width. An empty entry leaves its
        ' column's width as it is, and sizes beyond the last column are ignored.
        Dim columnno As Integer = 1
        If IsArray(Sizes) Then
            For Each str As String In Sizes
                If columnno >= frmGenelGoster.DgvListe.Columns.Count Then Exit For
                ' With cColumnSizes "120,,80" and four columns, column 1 becomes 120 wide, column
                ' 2 keeps its width and column 3 becomes 80. An empty cColumnSizes splits to one
                ' empty entry and changes nothing.
                If str <> "" Then frmGenelGoster.DgvListe.Columns(columnno).Width = Val(str)
                columnno = columnno + 1
            Next
        End If
        frmGenelGoster.TxtAra.Text = ""
        frmGenelGoster.Text = cBaslik
        ' ShowDialog blocks until the dialog closes, with cIliskilendirmeForm as its owner.
        frmGenelGoster.ShowDialog(cIliskilendirmeForm)
    End Sub

    ''' <summary>
    ''' Unlike ShowListDialog, it shows the table even when the table has no rows, and it sets no
    ''' column widths.
    ''' </summary>
    Public Sub ShowDataTableDialog(cBaslik As String, dt As DataTable, cTamEkran As Boolean, cIliskilendirmeForm As System.Windows.Forms.Form, Optional cHiddenColumns As String = "", Optional cShowFirstColumn As Boolean = False)
        If cTamEkran = True Then
            frmGenelGoster.ControlBox = True
        Else
            frmGenelGoster.ControlBox = False
        End If
        frmGenelGoster.DgvListe.DataSource = Nothing
        frmGenelGoster.DgvListe.DataSource = dt
        ShowFirstColumn = cShowFirstColumn
        If Not cHiddenColumns = "" Then
            HiddenColumns = cHiddenColumns.Split(",")
        Else
            HiddenColumns = Nothing
        End If
        frmGenelGoster.TxtAra.Text = ""
        frmGenelGoster.Text = cBaslik
        frmGenelGoster.ShowDialog(cIliskilendirmeForm)
    End Sub

    Public Function ComputeMd5Hash(ByVal cstring As String) As String
        ' Hashes the UTF-8 bytes of the input; the 16-byte MD5 digest is turned into text one byte
        ' at a time with a fixed format string.
        Dim md5 As MD5 = System.Security.Cryptography.MD5.Create()
        Dim inputBytes() As Byte = System.Text.Encoding.UTF8.GetBytes(cstring)
        Dim hash() As Byte = md5.ComputeHash(inputBytes)
        Dim sb As New StringBuilder()
        For i As Integer = 0 To hash.Length - 1
            sb.Append(hash(i).ToString(EncodedStrings.ReadString(29315)))
        Next
        Return sb.ToString()
    End Function

    Public Function DateToInt(TimeNow As DateTime) As Int32
        Dim RV As Int32 = 1
        Try
            ' Packs the time of day into one number: 10:30:15.500 gives 500 + 15*256 + 30*65536 +
            ' 10*16777216 = 169742580. Milliseconds reach 999, past 256, so they overlap the
            ' seconds term; 0.256 s and 1.000 s both add 256. The date part is ignored, and the
            ' largest value, 389758695 at 23:59:59.999, fits in Int32.
            RV = TimeNow.Millisecond + TimeNow.Second * 256 + TimeNow.Minute * 65536 + TimeNow.Hour * 16777216
        Catch ex As Exception
        End Try
        Return RV
    End Function

    Public Sub CopyToClipboard([cStr] As String)
        ' Clipboard.SetText throws on a null or empty string and needs an STA thread; nothing here
        ' catches that.
        Clipboard.SetText([cStr])
    End Sub


    Public Function ToTitleCaseText(cYazi As String)
        Dim RVcYazi As Object = cYazi
        Try
            ' Lowercasing first makes all-capital words convert too, since ToTitleCase leaves
            ' those unchanged, so "NEW YORK" gives "New York". A null input fails here, and the
            ' original Nothing is returned.
            RVcYazi = Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(cYazi.ToLower)
        Catch ex As Exception
        End Try
        Return RVcYazi
    End Function

End Module
End Namespace
