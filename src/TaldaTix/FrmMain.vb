' Declares part of a Windows Forms form: state from an HTTP exchange, a thread reference, and
' columns for both DevExpress and WinForms grid controls.
Imports System.ComponentModel
Imports System.Threading
Imports System.Net

Namespace TaldaTix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Class-level Dim makes these fields Private; this one holds zero, which names no
    ''' HttpStatusCode member, until something assigns it.
    ''' </summary>
    Dim _lastHttpStatus As HttpStatusCode
    Dim _lastResponseText As String

    Dim _transferThread As Thread

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents colKategori As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewComboBoxColumn
    Friend WithEvents colTagCode As DevExpress.XtraGrid.Columns.GridColumn

End Class
End Namespace
