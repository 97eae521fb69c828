Namespace TaldaTix
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents clbGizle As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbV1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbFsAc As System.Windows.Forms.CheckBox
    Friend WithEvents txtBit As System.Windows.Forms.TextBox
    Friend WithEvents txtBas As System.Windows.Forms.TextBox
    Friend WithEvents cbAra As System.Windows.Forms.CheckBox
    Friend WithEvents DdgvTmp As DevExpress.XtraGrid.GridControl
    Friend WithEvents _expenseGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colScId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLFrmNr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReportId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompanyId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurrencyType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaxPercentage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaxPercentageCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonnelCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseTypeCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubcompanyId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReceiptId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReceiptNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubcompanyCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaxAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseTypeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIntegrationCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMerchant As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBirim As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDurum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserOHPCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserArpCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaxAccoundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTagName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCustomCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaymentMethodType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtDetayGoster As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BtMTLLst As System.Windows.Forms.Button
    Friend WithEvents DtPrjLstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents BtPrjToTag As System.Windows.Forms.Button
    Friend WithEvents ProjectGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents GvPrj As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSEC1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colACIKLAMA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtPrjListele As System.Windows.Forms.Button
    Friend WithEvents colKullanici As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFormAdi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrganizasyon As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
