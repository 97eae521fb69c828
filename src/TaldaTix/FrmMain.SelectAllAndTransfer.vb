' Runs a context-menu "select all" action and a button that starts a background transfer thread,
' and computes a total through two chained queries. The helper works through shared AppState
' members: it fills QueryBuilder, executes it into Reader, uses the first row's columns to
' assemble a second query, and then executes that second query with a date parameter on Command.
' Each reader must be closed before the builder is executed again.
Imports DevExpress.XtraGrid.Views.Grid
Imports RestSharp
Imports App.Support

Namespace TaldaTix
Partial Public Class FrmMain
    Inherits Form

    ''' <summary>
    ''' Branches on which control opened the context menu. The first name marks the filtered expense
    ''' rows, the second selects all projects, and any other control does nothing.
    ''' </summary>
    Private Sub SelectAllRows(sender As Object, e As EventArgs) Handles mnuHepsiniSec.Click
        Select Case cmsMenu.SourceControl.Name
            Case EncodedStrings.ReadString(9214)
                ' Select returns only the rows that match the filter. An empty array skips the
                ' loop.
                Dim row As ExpenseDataSet.dtMasraflarRow() = _expenseTable.Select(EncodedStrings.ReadString(9240))
                For i As Integer = 0 To row.Count - 1
                    row(i).SEC = True
                Next
                ' Leaves before the Invoke below, so only the second named control reaches
                ' SelectAllProjects.
                Exit Sub

            ' This case is empty on purpose, so control drops out of the Select Case to the Invoke
            ' below.
            Case EncodedStrings.ReadString(9229)

            Case Else
                Exit Sub
        End Select
        ' Invoke runs SelectAllProjects on the grid's owning thread and waits for it to finish.
        ProjectGrid.Invoke(New MethodInvoker(AddressOf SelectAllProjects))
    End Sub


    Private Sub StartTransfer(sender As Object, e As EventArgs) Handles BtAktar.Click
        pbIslem.Visible = True
        ' The flag decides which worker method runs. Each click stores a new thread in the field.
        If AppState.IsSqlMode Then
            _transferThread = New Threading.Thread(AddressOf AktarDosyaya)
        Else
            _transferThread = New Threading.Thread(AddressOf Aktar)
        End If
        ' Start returns at once, so the click handler never waits for the transfer to end.
        _transferThread.Start()
    End Sub

#Region "fonk"

    ''' <summary>
    ''' Returns 0 both when the lookup finds no row and when any step throws. A failure is shown,
    ''' and the shared reader is closed so that later queries can run.
    ''' </summary>
    Private Function GetTotalForDate(ByVal ExtkivreId As Integer, ByVal _Tarih As Date) As Double
        Dim BrmFiinal As Double = 0
        Try
            ' The builder is shared state, so any text from an earlier query has to be cleared
            ' first.
            AppState.QueryBuilder.Clear()
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(2289))
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(9265))
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(9423))
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(9490))
            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(9622) & Val(ExtkivreId).ToString())
            AppState.Reader = MiscHelpers.ExecuteReader(AppState.QueryBuilder)
            If AppState.Reader.Read Then
                AppState.QueryBuilder.Clear()
                AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(2289))
                ' Columns of the lookup row shape the second query. Column 2 and column 1 are
                ' always appended, column 0 picks a branch, and column 3 is optional.
                AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(9645) & AppState.Reader(2).ToString())
                If Val(AppState.Reader(0)) = 1 Then
                    ' Clearing DatabaseName keeps a value from an earlier call out of this query
                    ' when column 3 is empty.
                    AppState.DatabaseName = ""
                    If AppState.Reader(3).ToString() <> "" Then
                        AppState.DatabaseName = EncodedStrings.ReadString(5362) & AppState.Reader(3).ToString() & EncodedStrings.ReadString(6266)
                    End If
                    AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(7854) & AppState.DatabaseName & EncodedStrings.ReadString(9670) & Format(ExtkivreId, EncodedStrings.ReadString(7122)) & EncodedStrings.ReadString(9695))
                Else
                    AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(9722))
                End If
                AppState.QueryBuilder.AppendLine(CStr(EncodedStrings.ReadString(9791) & AppState.Reader(1)))
                AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(9818))
            End If
            AppState.Reader.Close()

            AppState.Command.Parameters.Add(EncodedStrings.ReadString(9909), SqlDbType.DateTime)
            AppState.Command.Parameters(EncodedStrings.ReadString(9909)).Value = _Tarih
            AppState.Reader = MiscHelpers.ExecuteReader(AppState.QueryBuilder)
            If AppState.Reader.Read Then
                ' CDbl throws on a null column, which sends control to the Catch block and yields
                ' 0.
                BrmFiinal = CDbl(AppState.Reader(0))
            End If
            AppState.Reader.Close()

        Catch ex As Exception
            BrmFiinal = 0
            ' This guard covers a failure raised before any reader was ever assigned.
            If Not IsNothing(AppState.Reader) Then AppState.Reader.Close()
            MiscHelpers.ShowMessage(ex.Message, EncodedStrings.ReadString(2286))

        End Try

        Return BrmFiinal
    End Function

#End Region

End Class
End Namespace
