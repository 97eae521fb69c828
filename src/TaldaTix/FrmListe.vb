' A pick-list form that shows the table already bound to DgvListe and lets the user choose one
' row. On load it shows or hides columns from AppState settings and sizes itself to the total
' column width. Choosing a row by button, double-click or Enter copies its cells into
' AppState.Fields, sets AppState.RowPicked and closes, so the caller reads both after the form
' closes. The search button filters the loaded table with LIKE over its string columns and rebinds
' the grid to the result.
Imports DevExpress.XtraEditors
Imports App.Support

Namespace TaldaTix
Public Class FrmListe
    Private copy As New DataTable
    Private Sub FrmListe_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub FrmListe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reset first, so closing without a choice (for example with Escape) leaves RowPicked
        ' False.
        AppState.RowPicked = False
        If AppState.ShowFirstColumn = True Then
            DgvListe.Columns(0).Visible = True
        Else
            DgvListe.Columns(0).Visible = False
        End If
        ' The loaded table is kept in copy, and every search filters it, so a new search starts
        ' from all rows, not from the last result.
        copy = TryCast(DgvListe.DataSource, DataTable)
        DgvListe.DataSource = copy

        If IsArray(AppState.HiddenColumns) Then
            For Each say As String In AppState.HiddenColumns
                ' Each entry is parsed as a column index, so "3" hides the fourth column.
                Dim Si As Integer = CInt(Val(say))
                DgvListe.Columns(Si).Visible = False
            Next
        End If
        Dim toplamGenislik = 0
        For index = 0 To DgvListe.ColumnCount - 1
            toplamGenislik += DgvListe.Columns(index).Width
        Next
        Dim EkranGenisligi = frmTaldaTix.Width
        ' For example, columns totalling 1500 on a 1200-wide main form give 1050; a total of 900
        ' gives 900.
        If toplamGenislik >= EkranGenisligi Then
            Me.Width = EkranGenisligi - 150
        Else
            Me.Width = toplamGenislik
        End If
        lbKaySay.Text = "KAYIT SAYISI:" & copy.Rows.Count.ToString("#,##0")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' On an empty grid nothing is picked and the form stays open.
        If DgvListe.RowCount < 1 Then
        Else
            For index = 0 To DgvListe.ColumnCount - 1
                ' The first pass shrinks Fields to one element, so it ends with exactly
                ' ColumnCount values.
                ReDim Preserve AppState.Fields(index)
                If Not IsDBNull(DgvListe.Rows(DgvListe.CurrentRow.Index).Cells(index).Value) Then
                    AppState.Fields(index) = DgvListe.Rows(DgvListe.CurrentRow.Index).Cells(index).Value
                Else
                    AppState.Fields(index) = ""
                End If
            Next

            AppState.RowPicked = True
            Me.Close()
        End If
    End Sub
    Private Sub DgvListe_DoubleClick(sender As Object, e As EventArgs) Handles DgvListe.DoubleClick
        Button1.PerformClick()
    End Sub
    Private Sub DgvListe_KeyUp(sender As Object, e As KeyEventArgs) Handles DgvListe.KeyUp
        If e.KeyCode = Keys.Enter Then
            Button1.PerformClick()
        End If
    End Sub
    Private Sub DgvListe_KeyDown(ByVal sender As System.Object, ByVal e As KeyEventArgs) Handles DgvListe.KeyDown
        If e.KeyData = Keys.Enter Then
            ' Enter is marked handled on KeyDown so the grid does not move to the next row before
            ' KeyUp picks the current one.
            e.Handled = True
        End If
    End Sub

    Private Sub BtARA_Click(sender As Object, e As EventArgs) Handles BtARA.Click
        MiscHelpers.ShowWaitCursor(Nothing)
        Dim strWhere As String = ""
        Dim dtresCopy As DataTable = copy.Clone

        Dim aranan As String = ""
        For Each ch As Char In TxtAra.Text
            Select Case ch
                ' LIKE wildcards are bracketed and quotes doubled, so "50%" matches the literal
                ' text "50%".
                Case "["c, "]"c, "*"c, "%"c
                    aranan &= "[" & ch & "]"
                Case "'"c
                    aranan &= "''"
                Case Else
                    aranan &= ch
            End Select
        Next

        For I As Int32 = 0 To copy.Columns.Count - 1
            If copy.Columns(I).DataType.Name = "String" Then
                strWhere += "([" + copy.Columns(I).ColumnName + "] like '%" + aranan + "%') OR "

            End If
        Next
        ' Drops the trailing "OR " so the clauses form a valid filter expression.
        strWhere = Mid(strWhere, 1, strWhere.Length - 3)
        Dim filteredRows() As DataRow = copy.Select(strWhere)
        For Each dr As DataRow In filteredRows
            dtresCopy.ImportRow(dr)
        Next
        ' Rebinding makes the columns anew, so the ones hidden in Load are hidden again.
        Dim gizli = DgvListe.Columns.Cast(Of DataGridViewColumn).Where(Function(c) Not c.Visible).Select(Function(c) c.Index).ToList
        DgvListe.DataSource = dtresCopy
        For Each Si As Integer In gizli
            DgvListe.Columns(Si).Visible = False
        Next
        lbKaySay.Text = "KAYIT SAYISI:" & dtresCopy.Rows.Count.ToString("#,##0")
        DgvListe.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
        MiscHelpers.ResetCursor()
    End Sub

    Private Sub FrmListe_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Sizing runs again once the form is shown, when the displayed cells are known.
        DgvListe.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub
End Class
End Namespace
