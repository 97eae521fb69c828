Namespace TaldaTix
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents txtApiKey As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents BtKaydetSite As Button
    Friend WithEvents BtOku As Button
    Friend WithEvents DgvEsleme As DataGridView
    Friend WithEvents cmsMenu As ContextMenuStrip
    Friend WithEvents mnuHepsiniSec As ToolStripMenuItem
    Friend WithEvents DtMasraflarBindingSource As BindingSource
    Friend WithEvents DsEb As ExpenseDataSet
    Friend WithEvents pbIslem As ProgressBar
    Friend WithEvents BtAktar As Button
    Friend WithEvents llbAktarimBildir As LinkLabel
    Friend WithEvents lbSatSay As Label
    Friend WithEvents cbGelenVeri As CheckBox
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents txtGelenVeri As TextBox
    Friend WithEvents DgvMLEsleme As DataGridView
    Friend WithEvents SubcompanyID As DataGridViewTextBoxColumn
    Friend WithEvents LogoFrmNr As DataGridViewTextBoxColumn
    Friend WithEvents fnSec As DataGridViewButtonColumn
    Friend WithEvents DonNr As DataGridViewTextBoxColumn
    Friend WithEvents dnSec As DataGridViewButtonColumn
    Friend WithEvents AmbNr As DataGridViewTextBoxColumn
    Friend WithEvents ambSec As DataGridViewButtonColumn
    Friend WithEvents bolNr As DataGridViewTextBoxColumn
    Friend WithEvents blnSec As DataGridViewButtonColumn
    Friend WithEvents kasaKod As DataGridViewTextBoxColumn
    Friend WithEvents ksSec As DataGridViewButtonColumn
    Friend WithEvents chKod As DataGridViewTextBoxColumn
    Friend WithEvents chSec As DataGridViewButtonColumn
    Friend WithEvents odHk As DataGridViewTextBoxColumn
    Friend WithEvents hzBirim As DataGridViewTextBoxColumn
    Friend WithEvents hzSec As DataGridViewButtonColumn
    Friend WithEvents fvtN As DataGridViewTextBoxColumn
    Friend WithEvents fbirlestir As DataGridViewCheckBoxColumn
    Friend WithEvents Label2 As Label
    Friend WithEvents llbReportIdSec As LinkLabel
    Friend WithEvents TxtReportId As TextBox
    Friend WithEvents lbPBYaz As Label
    Friend WithEvents grpParametre As GroupBox
    Friend WithEvents cbOtoMuhIptal As CheckBox
    Friend WithEvents cbPKSatirDagit As CheckBox
    Friend WithEvents cbMMSatirDagit As CheckBox
    Friend WithEvents _receiptDatePicker As DateTimePicker
    Friend WithEvents _applyDateCheckBox As CheckBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents cbIHB As CheckBox
    Friend WithEvents cbFisNoOnEk As CheckBox
    Friend WithEvents cbMMAlacakSet As CheckBox
    Friend WithEvents cbEDBT As CheckBox
    Friend WithEvents TabPage4 As TabPage
End Class
End Namespace
