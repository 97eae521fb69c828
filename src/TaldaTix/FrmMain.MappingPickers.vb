' Handles clicks on the picker columns of the DgvEsleme grid. Each picker column first checks that
' a prerequisite cell in the same row is filled. It then builds query text in the shared
' AppState.QueryBuilder, opens MiscHelpers.ShowListDialog, and writes AppState.Fields back into
' the row when AppState.RowPicked is set, or blanks the target cells when it is not. The columns
' form a chain: column 2 fills cell 1 (and cell 16), column 4 needs cell 1 and fills cell 3,
' column 6 needs cell 3 and fills cell 5, and column 8 needs cell 5 and fills cell 7, while
' columns 10, 12 and 15 each need only cell 1.
Imports DevExpress.Utils.Menu
Imports Newtonsoft.Json
Imports DevExpress.XtraGrid.Views.Base
Imports App.Support

Namespace TaldaTix
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    Private Sub OnEslemeCellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgvEsleme.CellContentClick
        ' A row index of -1 is the header row, so header clicks never open a picker.
        If e.RowIndex >= 0 Then
            ' Only these seven column indexes act as picker buttons; a click in any other column
            ' does nothing.
            If e.ColumnIndex = 2 Or e.ColumnIndex = 4 Or e.ColumnIndex = 6 Or e.ColumnIndex = 8 Or e.ColumnIndex = 10 Or e.ColumnIndex = 12 Or e.ColumnIndex = 15 Then
                Dim rowIndex As Integer = e.RowIndex
                ' QueryBuilder is shared state, so it is emptied before each pick; otherwise text
                ' from the previous query would stay in front of the new one.
                AppState.QueryBuilder.Clear()


                Select Case e.ColumnIndex

                    Case 3, 5, 7, 9, 11


                    Case 2
                        ' Cell 0 must hold a value before the column 2 picker opens. A late-bound
                        ' comparison of an unset Nothing value with "" is also true, so an unset
                        ' cell is blocked as well.
                        If DgvEsleme.Rows(rowIndex).Cells(0).Value = "" Then
                            MiscHelpers.ShowMessage(EncodedStrings.ReadString(5919), EncodedStrings.ReadString(2286))
                        Else
                            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(5990))
                            MiscHelpers.ShowListDialog(EncodedStrings.ReadString(6228), AppState.QueryBuilder, True, Me, EncodedStrings.ReadString(6245), "")
                            ' When no row is picked, the target cells are cleared so no
                            ' earlier code is left in the row.
                            If AppState.RowPicked = True Then
                                ' Fields(1) of the picked row becomes the row's code in cell 1.
                                ' Every later picker reads that code.
                                DgvEsleme.Rows(rowIndex).Cells(1).Value = AppState.Fields(1)
                                If AppState.Fields(3) <> "" Then
                                    ' Fields(3) is wrapped between two fixed strings and stored in
                                    ' cell 16; the column 15 picker later reads cell 16 back as
                                    ' AppState.DatabaseName.
                                    DgvEsleme.Rows(rowIndex).Cells(16).Value = EncodedStrings.ReadString(5362) & AppState.Fields(3) & EncodedStrings.ReadString(6266)
                                Else
                                    DgvEsleme.Rows(rowIndex).Cells(16).Value = ""
                                End If

                            Else
                                DgvEsleme.Rows(rowIndex).Cells(1).Value = ""
                                DgvEsleme.Rows(rowIndex).Cells(16).Value = ""
                            End If

                        End If

                    Case 4

                        If DgvEsleme.Rows(rowIndex).Cells(1).Value = "" Then
                            MiscHelpers.ShowMessage(EncodedStrings.ReadString(6273), EncodedStrings.ReadString(2286))
                        Else
                            ' Val turns the cell 1 text into a number before it goes into the
                            ' query. For example, "012" becomes 12 and is written as "12", and
                            ' text that does not start with a number gives "0".
                            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(6312) & Val(DgvEsleme.Rows(rowIndex).Cells(1).Value).ToString & EncodedStrings.ReadString(6558))
                            MiscHelpers.ShowListDialog(EncodedStrings.ReadString(6583), AppState.QueryBuilder, True, Me, EncodedStrings.ReadString(6600), "")
                            If AppState.RowPicked = True Then
                                DgvEsleme.Rows(rowIndex).Cells(3).Value = AppState.Fields(1)
                            Else
                                DgvEsleme.Rows(rowIndex).Cells(3).Value = ""
                            End If

                        End If

                    Case 6
                        If DgvEsleme.Rows(rowIndex).Cells(3).Value = "" Then
                            MiscHelpers.ShowMessage(EncodedStrings.ReadString(6621), EncodedStrings.ReadString(2286))
                        Else
                            ' The gate checks cell 3, but the query is still built from the
                            ' numeric code in cell 1, in the same way as the column 4 case.
                            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(6660) & Val(DgvEsleme.Rows(rowIndex).Cells(1).Value).ToString & EncodedStrings.ReadString(6558))
                            MiscHelpers.ShowListDialog(EncodedStrings.ReadString(6850), AppState.QueryBuilder, True, Me, EncodedStrings.ReadString(6867), "")
                            If AppState.RowPicked = True Then
                                DgvEsleme.Rows(rowIndex).Cells(5).Value = AppState.Fields(1)
                            Else
                                DgvEsleme.Rows(rowIndex).Cells(5).Value = ""
                            End If

                        End If

                    Case 8
                        If DgvEsleme.Rows(rowIndex).Cells(5).Value = "" Then
                            MiscHelpers.ShowMessage(EncodedStrings.ReadString(6880), EncodedStrings.ReadString(2286))
                        Else
                            ' This picker opens only after cell 5 is filled, and it again puts the
                            ' cell 1 code into the query.
                            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(6919) & Val(DgvEsleme.Rows(rowIndex).Cells(1).Value).ToString & EncodedStrings.ReadString(6558))
                            MiscHelpers.ShowListDialog(EncodedStrings.ReadString(7105), AppState.QueryBuilder, True, Me, EncodedStrings.ReadString(6867), "")
                            If AppState.RowPicked = True Then
                                DgvEsleme.Rows(rowIndex).Cells(7).Value = AppState.Fields(1)
                            Else
                                DgvEsleme.Rows(rowIndex).Cells(7).Value = ""
                            End If

                        End If
                    Case 10
                        If DgvEsleme.Rows(rowIndex).Cells(1).Value = "" Then
                            MiscHelpers.ShowMessage(EncodedStrings.ReadString(6273), EncodedStrings.ReadString(2286))
                        Else
                            ' FirmNumber is shared state. It holds the column 1 code in the given
                            ' format only while this query is built, and it is reset once the
                            ' picker closes.
                            AppState.FirmNumber = Format(Val(DgvEsleme.Rows(rowIndex).Cells(1).Value), EncodedStrings.ReadString(7122))
                            ' The formatted firm number is spliced between two fixed pieces of
                            ' text to make the single query line.
                            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(7129) & AppState.FirmNumber & EncodedStrings.ReadString(7250))
                            MiscHelpers.ShowListDialog(EncodedStrings.ReadString(7349), AppState.QueryBuilder, True, Me, EncodedStrings.ReadString(6867), "")
                            If AppState.RowPicked = True Then
                                DgvEsleme.Rows(rowIndex).Cells(9).Value = AppState.Fields(1)
                            Else
                                DgvEsleme.Rows(rowIndex).Cells(9).Value = ""
                            End If
                            AppState.FirmNumber = ""
                        End If

                    Case 12
                        If DgvEsleme.Rows(rowIndex).Cells(1).Value = "" Then
                            MiscHelpers.ShowMessage(EncodedStrings.ReadString(6273), EncodedStrings.ReadString(2286))
                        Else
                            ' The firm number is formatted in the same way as in the column 10
                            ' case, so both queries put the code into identical text.
                            AppState.FirmNumber = Format(Val(DgvEsleme.Rows(rowIndex).Cells(1).Value), EncodedStrings.ReadString(7122))
                            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(7364) & AppState.FirmNumber & EncodedStrings.ReadString(7500))
                            ' A second fixed line follows the firm line, so this query spans two
                            ' lines of the builder.
                            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(7613))
                            MiscHelpers.ShowListDialog(EncodedStrings.ReadString(7640), AppState.QueryBuilder, True, Me, EncodedStrings.ReadString(7655), "")
                            If AppState.RowPicked = True Then
                                DgvEsleme.Rows(rowIndex).Cells(11).Value = AppState.Fields(1)
                            Else
                                DgvEsleme.Rows(rowIndex).Cells(11).Value = ""
                            End If

                            ' The firm number is cleared again, whether or not a row was picked.
                            AppState.FirmNumber = ""

                        End If

                    Case 15

                        If DgvEsleme.Rows(rowIndex).Cells(1).Value = "" Then
                            MiscHelpers.ShowMessage(EncodedStrings.ReadString(6273), EncodedStrings.ReadString(2286))
                        Else
                            AppState.FirmNumber = Format(Val(DgvEsleme.Rows(rowIndex).Cells(1).Value), EncodedStrings.ReadString(7122))
                            ' Cell 16 is filled only by the column 2 picker, so this query depends
                            ' on a prior column 2 pick that returned a non-empty Fields(3).
                            AppState.DatabaseName = CStr(DgvEsleme.Rows(rowIndex).Cells(16).Value)
                            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(7670))
                            ' DatabaseName and FirmNumber are joined by the same separator here
                            ' and in the next line, so both query lines refer to the same place.
                            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(7854) & AppState.DatabaseName & EncodedStrings.ReadString(7865) & AppState.FirmNumber & EncodedStrings.ReadString(7872))
                            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(7929) & AppState.DatabaseName & EncodedStrings.ReadString(7865) & AppState.FirmNumber & EncodedStrings.ReadString(7962))

                            AppState.QueryBuilder.AppendLine(EncodedStrings.ReadString(8126))
                            MiscHelpers.ShowListDialog(EncodedStrings.ReadString(8237), AppState.QueryBuilder, True, Me, EncodedStrings.ReadString(8270), "")

                            If AppState.RowPicked = True Then
                                ' This is the only picker that fills two cells, putting Fields(1)
                                ' into cell 13 and Fields(3) into cell 14.
                                DgvEsleme.Rows(rowIndex).Cells(13).Value = AppState.Fields(1)
                                DgvEsleme.Rows(rowIndex).Cells(14).Value = AppState.Fields(3)
                            Else
                                DgvEsleme.Rows(rowIndex).Cells(13).Value = ""
                                DgvEsleme.Rows(rowIndex).Cells(14).Value = ""
                            End If

                            ' Both shared values are cleared after this pick so that no later
                            ' query picks up this row's firm or database.
                            AppState.FirmNumber = ""
                            AppState.DatabaseName = ""
                        End If


                End Select


            End If


        End If

    End Sub

    ''' <summary>
    ''' The handler never sets e.Cancel, so every row deletion the user starts goes ahead.
    ''' </summary>
    Private Sub OnEslemeUserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles DgvEsleme.UserDeletingRow

    End Sub
End Class
End Namespace
