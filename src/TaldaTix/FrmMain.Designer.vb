Namespace TaldaTix
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Dim repositoryItemButtonEditSerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim repositoryItemButtonEditSerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim repositoryItemButtonEditSerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim repositoryItemButtonEditSerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lbPBYaz = New System.Windows.Forms.Label()
        Me.pbIslem = New System.Windows.Forms.ProgressBar()
        Me.DdgvTmp = New DevExpress.XtraGrid.GridControl()
        Me.cmsMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.mnuHepsiniSec = New System.Windows.Forms.ToolStripMenuItem()
        Me.DtMasraflarBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.DsEb = New ExpenseDataSet()
        Me._expenseGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDurum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colScId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLFrmNr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKullanici = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReportId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFormAdi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrganizasyon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKategori = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompanyId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurrencyType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaxPercentage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaxPercentageCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonnelCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseTypeCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubcompanyId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReceiptId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReceiptNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubcompanyCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaxAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIntegrationCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBirim = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMerchant = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserArpCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserOHPCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaxAccoundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTagCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTagName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaymentMethodType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtDetayGoster = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.txtBit = New System.Windows.Forms.TextBox()
        Me.txtBas = New System.Windows.Forms.TextBox()
        Me.cbAra = New System.Windows.Forms.CheckBox()
        Me.cbV1 = New System.Windows.Forms.CheckBox()
        Me._receiptDatePicker = New System.Windows.Forms.DateTimePicker()
        Me._applyDateCheckBox = New System.Windows.Forms.CheckBox()
        Me.llbReportIdSec = New System.Windows.Forms.LinkLabel()
        Me.TxtReportId = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbGelenVeri = New System.Windows.Forms.CheckBox()
        Me.lbSatSay = New System.Windows.Forms.Label()
        Me.llbAktarimBildir = New System.Windows.Forms.LinkLabel()
        Me.BtAktar = New System.Windows.Forms.Button()
        Me.BtOku = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.BtMTLLst = New System.Windows.Forms.Button()
        Me.grpParametre = New System.Windows.Forms.GroupBox()
        Me.cbFsAc = New System.Windows.Forms.CheckBox()
        Me.cbEDBT = New System.Windows.Forms.CheckBox()
        Me.cbMMAlacakSet = New System.Windows.Forms.CheckBox()
        Me.cbFisNoOnEk = New System.Windows.Forms.CheckBox()
        Me.cbIHB = New System.Windows.Forms.CheckBox()
        Me.cbOtoMuhIptal = New System.Windows.Forms.CheckBox()
        Me.cbPKSatirDagit = New System.Windows.Forms.CheckBox()
        Me.cbMMSatirDagit = New System.Windows.Forms.CheckBox()
        Me.DgvMLEsleme = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DgvEsleme = New System.Windows.Forms.DataGridView()
        Me.SubcompanyID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LogoFrmNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fnSec = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DonNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dnSec = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.AmbNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ambSec = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.bolNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.blnSec = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.kasaKod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ksSec = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.chKod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chSec = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.odHk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hzBirim = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hzSec = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.fvtN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fbirlestir = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BtKaydetSite = New System.Windows.Forms.Button()
        Me.txtApiKey = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.txtGelenVeri = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.clbGizle = New System.Windows.Forms.CheckedListBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.BtPrjToTag = New System.Windows.Forms.Button()
        Me.ProjectGrid = New DevExpress.XtraGrid.GridControl()
        Me.DtPrjLstBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.GvPrj = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSEC1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colACIKLAMA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtPrjListele = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me._components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DdgvTmp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsMenu.SuspendLayout()
        CType(Me.DtMasraflarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsEb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._expenseGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtDetayGoster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.grpParametre.SuspendLayout()
        CType(Me.DgvMLEsleme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgvEsleme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.ProjectGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtPrjLstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GvPrj, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1162, 508)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lbPBYaz)
        Me.TabPage1.Controls.Add(Me.pbIslem)
        Me.TabPage1.Controls.Add(Me.DdgvTmp)
        Me.TabPage1.Controls.Add(Me.txtBit)
        Me.TabPage1.Controls.Add(Me.txtBas)
        Me.TabPage1.Controls.Add(Me.cbAra)
        Me.TabPage1.Controls.Add(Me.cbV1)
        Me.TabPage1.Controls.Add(Me._receiptDatePicker)
        Me.TabPage1.Controls.Add(Me._applyDateCheckBox)
        Me.TabPage1.Controls.Add(Me.llbReportIdSec)
        Me.TabPage1.Controls.Add(Me.TxtReportId)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.cbGelenVeri)
        Me.TabPage1.Controls.Add(Me.lbSatSay)
        Me.TabPage1.Controls.Add(Me.llbAktarimBildir)
        Me.TabPage1.Controls.Add(Me.BtAktar)
        Me.TabPage1.Controls.Add(Me.BtOku)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1154, 482)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "International Payment Request"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lbPBYaz
        '
        Me.lbPBYaz.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbPBYaz.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbPBYaz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbPBYaz.ForeColor = System.Drawing.Color.Blue
        Me.lbPBYaz.Location = New System.Drawing.Point(447, 198)
        Me.lbPBYaz.Name = "lbPBYaz"
        Me.lbPBYaz.Size = New System.Drawing.Size(286, 23)
        Me.lbPBYaz.TabIndex = 100
        Me.lbPBYaz.Text = "Only why"
        Me.lbPBYaz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbPBYaz.Visible = False
        '
        'pbIslem
        '
        Me.pbIslem.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pbIslem.ForeColor = System.Drawing.Color.Blue
        Me.pbIslem.Location = New System.Drawing.Point(447, 224)
        Me.pbIslem.MarqueeAnimationSpeed = 5
        Me.pbIslem.Name = "pbIslem"
        Me.pbIslem.Size = New System.Drawing.Size(286, 52)
        Me.pbIslem.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pbIslem.TabIndex = 44
        Me.pbIslem.Value = 100
        Me.pbIslem.Visible = False
        '
        'DdgvTmp
        '
        Me.DdgvTmp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DdgvTmp.ContextMenuStrip = Me.cmsMenu
        Me.DdgvTmp.DataSource = Me.DtMasraflarBindingSource
        Me.DdgvTmp.Location = New System.Drawing.Point(18, 66)
        Me.DdgvTmp.MainView = Me._expenseGridView
        Me.DdgvTmp.Name = "DdgvTmp"
        Me.DdgvTmp.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.BtDetayGoster})
        Me.DdgvTmp.Size = New System.Drawing.Size(1115, 387)
        Me.DdgvTmp.TabIndex = 107
        Me.DdgvTmp.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me._expenseGridView})
        '
        'cmsMenu
        '
        Me.cmsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHepsiniSec})
        Me.cmsMenu.Name = "cmsMenu"
        Me.cmsMenu.Size = New System.Drawing.Size(136, 26)
        '
        'mnuHepsiniSec
        '
        Me.mnuHepsiniSec.Name = "mnuHepsiniSec"
        Me.mnuHepsiniSec.Size = New System.Drawing.Size(135, 22)
        Me.mnuHepsiniSec.Text = "Tümünü Seç"
        '
        'DtMasraflarBindingSource
        '
        Me.DtMasraflarBindingSource.DataMember = "DtMasraflar"
        Me.DtMasraflarBindingSource.DataSource = Me.DsEb
        '
        'DsEb
        '
        Me.DsEb.DataSetName = "dsEb"
        Me.DsEb.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '_expenseGridView
        '
        Me._expenseGridView.Appearance.FixedLine.ForeColor = System.Drawing.Color.Black
        Me._expenseGridView.Appearance.FixedLine.Options.UseForeColor = True
        Me._expenseGridView.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me._expenseGridView.Appearance.HeaderPanel.Options.UseForeColor = True
        Me._expenseGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSEC, Me.colDurum, Me.colScId, Me.colLFrmNr, Me.colId, Me.colUserId, Me.colKullanici, Me.colReportId, Me.colFormAdi, Me.colOrganizasyon, Me.colKategori, Me.colCompanyId, Me.colCurrencyType, Me.colExpenseDate, Me.colCreateDate, Me.colAmount, Me.colTaxPercentage, Me.colTaxPercentageCode, Me.colPersonnelCode, Me.colExpenseTypeCode, Me.colSubcompanyId, Me.colReceiptId, Me.colReceiptNumber, Me.colSubcompanyCode, Me.colTaxAmount, Me.colExpenseTypeId, Me.colIntegrationCode, Me.colAccountCode, Me.colNote, Me.colBirim, Me.colMerchant, Me.colUserArpCode, Me.colUserOHPCode, Me.colTaxAccoundCode, Me.colTagCode, Me.colTagName, Me.colCustomCode, Me.colPaymentMethodType, Me.GridColumn1})
        Me._expenseGridView.GridControl = Me.DdgvTmp
        Me._expenseGridView.Name = "gvTmp"
        Me._expenseGridView.OptionsCustomization.AllowColumnMoving = False
        Me._expenseGridView.OptionsFind.AllowFindPanel = False
        Me._expenseGridView.OptionsSelection.UseIndicatorForSelection = False
        Me._expenseGridView.OptionsView.ShowGroupPanel = False
        '
        'colSEC
        '
        Me.colSEC.Caption = "Seç"
        Me.colSEC.FieldName = "SEC"
        Me.colSEC.MaxWidth = 40
        Me.colSEC.Name = "colSEC"
        Me.colSEC.OptionsColumn.ShowInCustomizationForm = False
        Me.colSEC.Visible = True
        Me.colSEC.VisibleIndex = 0
        Me.colSEC.Width = 29
        '
        'colDurum
        '
        Me.colDurum.Caption = "Durum"
        Me.colDurum.FieldName = "Durum"
        Me.colDurum.MinWidth = 40
        Me.colDurum.Name = "colDurum"
        Me.colDurum.Visible = True
        Me.colDurum.VisibleIndex = 1
        Me.colDurum.Width = 40
        '
        'colScId
        '
        Me.colScId.Caption = "ScId"
        Me.colScId.FieldName = "ScId"
        Me.colScId.MaxWidth = 30
        Me.colScId.Name = "colScId"
        Me.colScId.Visible = True
        Me.colScId.VisibleIndex = 2
        Me.colScId.Width = 20
        '
        'colLFrmNr
        '
        Me.colLFrmNr.Caption = "LogoFormNo"
        Me.colLFrmNr.FieldName = "LogoFormNo"
        Me.colLFrmNr.MaxWidth = 30
        Me.colLFrmNr.Name = "colLFrmNr"
        Me.colLFrmNr.Visible = True
        Me.colLFrmNr.VisibleIndex = 3
        Me.colLFrmNr.Width = 20
        '
        'colId
        '
        Me.colId.Caption = "Id"
        Me.colId.FieldName = "Id"
        Me.colId.MaxWidth = 50
        Me.colId.Name = "colId"
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 4
        Me.colId.Width = 23
        '
        'colUserId
        '
        Me.colUserId.Caption = "UserId"
        Me.colUserId.FieldName = "UserId"
        Me.colUserId.MaxWidth = 50
        Me.colUserId.Name = "colUserId"
        Me.colUserId.Visible = True
        Me.colUserId.VisibleIndex = 5
        Me.colUserId.Width = 23
        '
        'colKullanici
        '
        Me.colKullanici.Caption = "Kullanıcı"
        Me.colKullanici.FieldName = "Kullanici"
        Me.colKullanici.MaxWidth = 100
        Me.colKullanici.Name = "colKullanici"
        Me.colKullanici.Visible = True
        Me.colKullanici.VisibleIndex = 6
        Me.colKullanici.Width = 54
        '
        'colReportId
        '
        Me.colReportId.Caption = "ReportId"
        Me.colReportId.FieldName = "ReportId"
        Me.colReportId.MaxWidth = 50
        Me.colReportId.Name = "colReportId"
        Me.colReportId.Visible = True
        Me.colReportId.VisibleIndex = 7
        Me.colReportId.Width = 23
        '
        'colFormAdi
        '
        Me.colFormAdi.Caption = "Fiş Başlığı"
        Me.colFormAdi.FieldName = "FormAdi"
        Me.colFormAdi.MaxWidth = 100
        Me.colFormAdi.Name = "colFormAdi"
        Me.colFormAdi.Visible = True
        Me.colFormAdi.VisibleIndex = 8
        Me.colFormAdi.Width = 54
        '
        'colOrganizasyon
        '
        Me.colOrganizasyon.Caption = "Organizasyon"
        Me.colOrganizasyon.FieldName = "Organizasyon"
        Me.colOrganizasyon.MaxWidth = 100
        Me.colOrganizasyon.Name = "colOrganizasyon"
        Me.colOrganizasyon.Visible = True
        Me.colOrganizasyon.VisibleIndex = 9
        Me.colOrganizasyon.Width = 54
        '
        'colKategori
        '
        Me.colKategori.Caption = "Kategori"
        Me.colKategori.FieldName = "Kategori"
        Me.colKategori.MaxWidth = 100
        Me.colKategori.Name = "colKategori"
        Me.colKategori.Visible = True
        Me.colKategori.VisibleIndex = 10
        Me.colKategori.Width = 54
        '
        'colCompanyId
        '
        Me.colCompanyId.Caption = "CompanyId"
        Me.colCompanyId.FieldName = "CompanyId"
        Me.colCompanyId.MaxWidth = 75
        Me.colCompanyId.Name = "colCompanyId"
        Me.colCompanyId.Visible = True
        Me.colCompanyId.VisibleIndex = 11
        Me.colCompanyId.Width = 23
        '
        'colCurrencyType
        '
        Me.colCurrencyType.Caption = "Cur."
        Me.colCurrencyType.FieldName = "CurrencyType"
        Me.colCurrencyType.MaxWidth = 25
        Me.colCurrencyType.Name = "colCurrencyType"
        Me.colCurrencyType.Visible = True
        Me.colCurrencyType.VisibleIndex = 12
        Me.colCurrencyType.Width = 20
        '
        'colExpenseDate
        '
        Me.colExpenseDate.Caption = "Masraf Tarihi"
        Me.colExpenseDate.FieldName = "ExpenseDate"
        Me.colExpenseDate.MaxWidth = 75
        Me.colExpenseDate.MinWidth = 40
        Me.colExpenseDate.Name = "colExpenseDate"
        Me.colExpenseDate.ToolTip = "ExpenseDate"
        Me.colExpenseDate.Visible = True
        Me.colExpenseDate.VisibleIndex = 13
        Me.colExpenseDate.Width = 40
        '
        'colCreateDate
        '
        Me.colCreateDate.Caption = "Oluşturma Tarihi"
        Me.colCreateDate.FieldName = "CreateDate"
        Me.colCreateDate.MaxWidth = 75
        Me.colCreateDate.MinWidth = 40
        Me.colCreateDate.Name = "colCreateDate"
        Me.colCreateDate.ToolTip = "CreateDate"
        Me.colCreateDate.Visible = True
        Me.colCreateDate.VisibleIndex = 14
        Me.colCreateDate.Width = 40
        '
        'colAmount
        '
        Me.colAmount.Caption = "Amount"
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.MaxWidth = 50
        Me.colAmount.Name = "colAmount"
        Me.colAmount.ToolTip = "Amount"
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 15
        Me.colAmount.Width = 23
        '
        'colTaxPercentage
        '
        Me.colTaxPercentage.Caption = "TaxPercentage"
        Me.colTaxPercentage.FieldName = "TaxPercentage"
        Me.colTaxPercentage.MaxWidth = 50
        Me.colTaxPercentage.Name = "colTaxPercentage"
        Me.colTaxPercentage.ToolTip = "TaxPercentage"
        Me.colTaxPercentage.Visible = True
        Me.colTaxPercentage.VisibleIndex = 16
        Me.colTaxPercentage.Width = 23
        '
        'colTaxPercentageCode
        '
        Me.colTaxPercentageCode.Caption = "TaxPercentageCode"
        Me.colTaxPercentageCode.FieldName = "TaxPercentageCode"
        Me.colTaxPercentageCode.MaxWidth = 75
        Me.colTaxPercentageCode.Name = "colTaxPercentageCode"
        Me.colTaxPercentageCode.ToolTip = "TaxPercentageCode"
        Me.colTaxPercentageCode.Visible = True
        Me.colTaxPercentageCode.VisibleIndex = 17
        Me.colTaxPercentageCode.Width = 23
        '
        'colPersonnelCode
        '
        Me.colPersonnelCode.Caption = "PersonnelCode"
        Me.colPersonnelCode.FieldName = "PersonnelCode"
        Me.colPersonnelCode.MaxWidth = 100
        Me.colPersonnelCode.Name = "colPersonnelCode"
        Me.colPersonnelCode.Visible = True
        Me.colPersonnelCode.VisibleIndex = 18
        Me.colPersonnelCode.Width = 23
        '
        'colExpenseTypeCode
        '
        Me.colExpenseTypeCode.Caption = "ExpenseTypeCode"
        Me.colExpenseTypeCode.FieldName = "ExpenseTypeCode"
        Me.colExpenseTypeCode.MaxWidth = 75
        Me.colExpenseTypeCode.Name = "colExpenseTypeCode"
        Me.colExpenseTypeCode.Visible = True
        Me.colExpenseTypeCode.VisibleIndex = 19
        Me.colExpenseTypeCode.Width = 23
        '
        'colSubcompanyId
        '
        Me.colSubcompanyId.Caption = "SubcompanyId"
        Me.colSubcompanyId.FieldName = "SubcompanyId"
        Me.colSubcompanyId.MaxWidth = 75
        Me.colSubcompanyId.Name = "colSubcompanyId"
        Me.colSubcompanyId.Visible = True
        Me.colSubcompanyId.VisibleIndex = 20
        Me.colSubcompanyId.Width = 23
        '
        'colReceiptId
        '
        Me.colReceiptId.Caption = "ReceiptId"
        Me.colReceiptId.FieldName = "ReceiptId"
        Me.colReceiptId.MaxWidth = 75
        Me.colReceiptId.Name = "colReceiptId"
        Me.colReceiptId.Visible = True
        Me.colReceiptId.VisibleIndex = 21
        Me.colReceiptId.Width = 23
        '
        'colReceiptNumber
        '
        Me.colReceiptNumber.Caption = "ReceiptNumber"
        Me.colReceiptNumber.FieldName = "ReceiptNumber"
        Me.colReceiptNumber.MaxWidth = 100
        Me.colReceiptNumber.Name = "colReceiptNumber"
        Me.colReceiptNumber.ToolTip = "ReceiptNumber"
        Me.colReceiptNumber.Visible = True
        Me.colReceiptNumber.VisibleIndex = 22
        Me.colReceiptNumber.Width = 23
        '
        'colSubcompanyCode
        '
        Me.colSubcompanyCode.Caption = "SubcompanyCode"
        Me.colSubcompanyCode.FieldName = "SubcompanyCode"
        Me.colSubcompanyCode.MaxWidth = 75
        Me.colSubcompanyCode.Name = "colSubcompanyCode"
        Me.colSubcompanyCode.Visible = True
        Me.colSubcompanyCode.VisibleIndex = 23
        Me.colSubcompanyCode.Width = 23
        '
        'colTaxAmount
        '
        Me.colTaxAmount.Caption = "TaxAmount"
        Me.colTaxAmount.FieldName = "TaxAmount"
        Me.colTaxAmount.MaxWidth = 75
        Me.colTaxAmount.Name = "colTaxAmount"
        Me.colTaxAmount.ToolTip = "TaxAmount"
        Me.colTaxAmount.Visible = True
        Me.colTaxAmount.VisibleIndex = 24
        Me.colTaxAmount.Width = 23
        '
        'colExpenseTypeId
        '
        Me.colExpenseTypeId.Caption = "ExpenseTypeId"
        Me.colExpenseTypeId.FieldName = "ExpenseTypeId"
        Me.colExpenseTypeId.MaxWidth = 75
        Me.colExpenseTypeId.Name = "colExpenseTypeId"
        Me.colExpenseTypeId.Visible = True
        Me.colExpenseTypeId.VisibleIndex = 25
        Me.colExpenseTypeId.Width = 23
        '
        'colIntegrationCode
        '
        Me.colIntegrationCode.Caption = "IntegrationCode"
        Me.colIntegrationCode.FieldName = "IntegrationCode"
        Me.colIntegrationCode.MaxWidth = 75
        Me.colIntegrationCode.Name = "colIntegrationCode"
        Me.colIntegrationCode.Visible = True
        Me.colIntegrationCode.VisibleIndex = 26
        Me.colIntegrationCode.Width = 23
        '
        'colAccountCode
        '
        Me.colAccountCode.Caption = "Tipi"
        Me.colAccountCode.FieldName = "AccountCode"
        Me.colAccountCode.MaxWidth = 75
        Me.colAccountCode.Name = "colAccountCode"
        Me.colAccountCode.ToolTip = "AccountCode"
        Me.colAccountCode.Visible = True
        Me.colAccountCode.VisibleIndex = 27
        Me.colAccountCode.Width = 23
        '
        'colNote
        '
        Me.colNote.Caption = "Note"
        Me.colNote.FieldName = "Note"
        Me.colNote.MaxWidth = 100
        Me.colNote.Name = "colNote"
        Me.colNote.Visible = True
        Me.colNote.VisibleIndex = 28
        Me.colNote.Width = 23
        '
        'colBirim
        '
        Me.colBirim.Caption = "Birim"
        Me.colBirim.FieldName = "Birim"
        Me.colBirim.MaxWidth = 30
        Me.colBirim.Name = "colBirim"
        Me.colBirim.Visible = True
        Me.colBirim.VisibleIndex = 29
        Me.colBirim.Width = 21
        '
        'colMerchant
        '
        Me.colMerchant.Caption = "Malzeme"
        Me.colMerchant.FieldName = "Merchant"
        Me.colMerchant.Name = "colMerchant"
        Me.colMerchant.ToolTip = "Merchant"
        Me.colMerchant.Visible = True
        Me.colMerchant.VisibleIndex = 30
        Me.colMerchant.Width = 23
        '
        'colUserArpCode
        '
        Me.colUserArpCode.Caption = "UserArpCode"
        Me.colUserArpCode.FieldName = "UserArpCode"
        Me.colUserArpCode.MaxWidth = 100
        Me.colUserArpCode.Name = "colUserArpCode"
        Me.colUserArpCode.ToolTip = "UserArpCode"
        Me.colUserArpCode.Visible = True
        Me.colUserArpCode.VisibleIndex = 31
        Me.colUserArpCode.Width = 23
        '
        'colUserOHPCode
        '
        Me.colUserOHPCode.Caption = "UserOHPCode"
        Me.colUserOHPCode.FieldName = "UserOHPCode"
        Me.colUserOHPCode.MaxWidth = 100
        Me.colUserOHPCode.Name = "colUserOHPCode"
        Me.colUserOHPCode.Visible = True
        Me.colUserOHPCode.VisibleIndex = 32
        Me.colUserOHPCode.Width = 23
        '
        'colTaxAccoundCode
        '
        Me.colTaxAccoundCode.Caption = "TaxAccountCode"
        Me.colTaxAccoundCode.FieldName = "TaxAccountCode"
        Me.colTaxAccoundCode.MaxWidth = 100
        Me.colTaxAccoundCode.Name = "colTaxAccoundCode"
        Me.colTaxAccoundCode.ToolTip = "Kasa Hesabındaki Karşı Hesabın Kodu"
        Me.colTaxAccoundCode.Visible = True
        Me.colTaxAccoundCode.VisibleIndex = 33
        Me.colTaxAccoundCode.Width = 23
        '
        'colTagCode
        '
        Me.colTagCode.Caption = "TagCode"
        Me.colTagCode.FieldName = "TagCode"
        Me.colTagCode.MaxWidth = 100
        Me.colTagCode.Name = "colTagCode"
        Me.colTagCode.Visible = True
        Me.colTagCode.VisibleIndex = 34
        Me.colTagCode.Width = 32
        '
        'colTagName
        '
        Me.colTagName.Caption = "TagName"
        Me.colTagName.FieldName = "TagName"
        Me.colTagName.MaxWidth = 100
        Me.colTagName.Name = "colTagName"
        Me.colTagName.Visible = True
        Me.colTagName.VisibleIndex = 35
        Me.colTagName.Width = 29
        '
        'colCustomCode
        '
        Me.colCustomCode.Caption = "CustomCode"
        Me.colCustomCode.FieldName = "CustomCode"
        Me.colCustomCode.MaxWidth = 50
        Me.colCustomCode.Name = "colCustomCode"
        Me.colCustomCode.Visible = True
        Me.colCustomCode.VisibleIndex = 36
        Me.colCustomCode.Width = 26
        '
        'colPaymentMethodType
        '
        Me.colPaymentMethodType.Caption = "Odeme Tip"
        Me.colPaymentMethodType.FieldName = "PaymentMethodType"
        Me.colPaymentMethodType.MaxWidth = 40
        Me.colPaymentMethodType.Name = "colPaymentMethodType"
        Me.colPaymentMethodType.ToolTip = "Dosyadaki Karşı Hesabın Tipi"
        Me.colPaymentMethodType.Visible = True
        Me.colPaymentMethodType.VisibleIndex = 37
        Me.colPaymentMethodType.Width = 25
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Detay"
        Me.GridColumn1.ColumnEdit = Me.BtDetayGoster
        Me.GridColumn1.MaxWidth = 50
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 38
        Me.GridColumn1.Width = 26
        '
        'BtDetayGoster
        '
        Me.BtDetayGoster.AutoHeight = False
        EditorButtonImageOptions1.Image = CType(resources.GetObject("EditorButtonImageOptions1.Image"), System.Drawing.Image)
        Me.BtDetayGoster.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), repositoryItemButtonEditSerializableAppearanceObject1, repositoryItemButtonEditSerializableAppearanceObject2, repositoryItemButtonEditSerializableAppearanceObject3, repositoryItemButtonEditSerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.BtDetayGoster.Name = "BtDetayGoster"
        Me.BtDetayGoster.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'txtBit
        '
        Me.txtBit.Location = New System.Drawing.Point(512, 22)
        Me.txtBit.Name = "txtBit"
        Me.txtBit.Size = New System.Drawing.Size(36, 20)
        Me.txtBit.TabIndex = 106
        Me.txtBit.Text = "49"
        Me.ToolTip1.SetToolTip(Me.txtBit, "Bitiş")
        '
        'txtBas
        '
        Me.txtBas.Location = New System.Drawing.Point(479, 22)
        Me.txtBas.Name = "txtBas"
        Me.txtBas.Size = New System.Drawing.Size(27, 20)
        Me.txtBas.TabIndex = 105
        Me.txtBas.Text = "1"
        Me.ToolTip1.SetToolTip(Me.txtBas, "Baş")
        '
        'cbAra
        '
        Me.cbAra.AutoSize = True
        Me.cbAra.Location = New System.Drawing.Point(397, 24)
        Me.cbAra.Name = "cbAra"
        Me.cbAra.Size = New System.Drawing.Size(75, 17)
        Me.cbAra.TabIndex = 104
        Me.cbAra.Text = "Satır Ara.."
        Me.ToolTip1.SetToolTip(Me.cbAra, "Sıra aralıkları işaretli seçilir")
        Me.cbAra.UseVisualStyleBackColor = True
        '
        'cbV1
        '
        Me.cbV1.AutoSize = True
        Me.cbV1.Location = New System.Drawing.Point(360, 25)
        Me.cbV1.Name = "cbV1"
        Me.cbV1.Size = New System.Drawing.Size(39, 17)
        Me.cbV1.TabIndex = 103
        Me.cbV1.Text = "V1"
        Me.cbV1.UseVisualStyleBackColor = True
        Me.cbV1.Visible = False
        '
        '_receiptDatePicker
        '
        Me._receiptDatePicker.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._receiptDatePicker.Location = New System.Drawing.Point(823, 23)
        Me._receiptDatePicker.Name = "dtpFisTar"
        Me._receiptDatePicker.Size = New System.Drawing.Size(184, 20)
        Me._receiptDatePicker.TabIndex = 102
        Me._receiptDatePicker.Visible = False
        '
        '_applyDateCheckBox
        '
        Me._applyDateCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._applyDateCheckBox.AutoSize = True
        Me._applyDateCheckBox.Location = New System.Drawing.Point(711, 25)
        Me._applyDateCheckBox.Name = "cbFisTarAta"
        Me._applyDateCheckBox.Size = New System.Drawing.Size(107, 17)
        Me._applyDateCheckBox.TabIndex = 101
        Me._applyDateCheckBox.Text = "Tarih Ata...."
        Me.ToolTip1.SetToolTip(Me._applyDateCheckBox, "Fiş Atarken Tarih Atılsın mı?")
        Me._applyDateCheckBox.UseVisualStyleBackColor = True
        '
        'llbReportIdSec
        '
        Me.llbReportIdSec.AutoSize = True
        Me.llbReportIdSec.Location = New System.Drawing.Point(326, 27)
        Me.llbReportIdSec.Name = "llbReportIdSec"
        Me.llbReportIdSec.Size = New System.Drawing.Size(28, 13)
        Me.llbReportIdSec.TabIndex = 99
        Me.llbReportIdSec.TabStop = True
        Me.llbReportIdSec.Text = "Seç.."
        Me.llbReportIdSec.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'TxtReportId
        '
        Me.TxtReportId.Location = New System.Drawing.Point(242, 23)
        Me.TxtReportId.MaxLength = 9
        Me.TxtReportId.Name = "TxtReportId"
        Me.TxtReportId.Size = New System.Drawing.Size(77, 20)
        Me.TxtReportId.TabIndex = 98
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(185, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 97
        Me.Label2.Text = "ReportId:"
        '
        'cbGelenVeri
        '
        Me.cbGelenVeri.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbGelenVeri.AutoSize = True
        Me.cbGelenVeri.Location = New System.Drawing.Point(883, 459)
        Me.cbGelenVeri.Name = "cbGelenVeri"
        Me.cbGelenVeri.Size = New System.Drawing.Size(116, 17)
        Me.cbGelenVeri.TabIndex = 96
        Me.cbGelenVeri.Text = "Gelen Veri Göster."
        Me.cbGelenVeri.UseVisualStyleBackColor = True
        '
        'lbSatSay
        '
        Me.lbSatSay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbSatSay.AutoSize = True
        Me.lbSatSay.Location = New System.Drawing.Point(16, 461)
        Me.lbSatSay.Name = "lbSatSay"
        Me.lbSatSay.Size = New System.Drawing.Size(66, 13)
        Me.lbSatSay.TabIndex = 80
        Me.lbSatSay.Text = "Toplam Satır:"
        '
        'llbAktarimBildir
        '
        Me.llbAktarimBildir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.llbAktarimBildir.AutoSize = True
        Me.llbAktarimBildir.Location = New System.Drawing.Point(1022, 461)
        Me.llbAktarimBildir.Name = "llbAktarimBildir"
        Me.llbAktarimBildir.Size = New System.Drawing.Size(111, 13)
        Me.llbAktarimBildir.TabIndex = 46
        Me.llbAktarimBildir.TabStop = True
        Me.llbAktarimBildir.Text = "Aktarımı Tamamla..."
        '
        'BtAktar
        '
        Me.BtAktar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtAktar.Location = New System.Drawing.Point(1013, 18)
        Me.BtAktar.Name = "BtAktar"
        Me.BtAktar.Size = New System.Drawing.Size(121, 30)
        Me.BtAktar.TabIndex = 45
        Me.BtAktar.Text = "Aktar   >>"
        Me.BtAktar.UseVisualStyleBackColor = True
        '
        'BtOku
        '
        Me.BtOku.Location = New System.Drawing.Point(19, 18)
        Me.BtOku.Name = "BtOku"
        Me.BtOku.Size = New System.Drawing.Size(137, 30)
        Me.BtOku.TabIndex = 0
        Me.BtOku.Text = "Oku"
        Me.BtOku.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.BtMTLLst)
        Me.TabPage2.Controls.Add(Me.grpParametre)
        Me.TabPage2.Controls.Add(Me.DgvMLEsleme)
        Me.TabPage2.Controls.Add(Me.DgvEsleme)
        Me.TabPage2.Controls.Add(Me.BtKaydetSite)
        Me.TabPage2.Controls.Add(Me.txtApiKey)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1154, 482)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Ayarlar"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'BtMTLLst
        '
        Me.BtMTLLst.Location = New System.Drawing.Point(490, 20)
        Me.BtMTLLst.Name = "BtMTLLst"
        Me.BtMTLLst.Size = New System.Drawing.Size(75, 23)
        Me.BtMTLLst.TabIndex = 8
        Me.BtMTLLst.Text = "Malz Lst"
        Me.BtMTLLst.UseVisualStyleBackColor = True
        Me.BtMTLLst.Visible = False
        '
        'grpParametre
        '
        Me.grpParametre.Controls.Add(Me.cbFsAc)
        Me.grpParametre.Controls.Add(Me.cbEDBT)
        Me.grpParametre.Controls.Add(Me.cbMMAlacakSet)
        Me.grpParametre.Controls.Add(Me.cbFisNoOnEk)
        Me.grpParametre.Controls.Add(Me.cbIHB)
        Me.grpParametre.Controls.Add(Me.cbOtoMuhIptal)
        Me.grpParametre.Controls.Add(Me.cbPKSatirDagit)
        Me.grpParametre.Controls.Add(Me.cbMMSatirDagit)
        Me.grpParametre.Location = New System.Drawing.Point(6, 271)
        Me.grpParametre.Name = "grpParametre"
        Me.grpParametre.Size = New System.Drawing.Size(257, 198)
        Me.grpParametre.TabIndex = 7
        Me.grpParametre.TabStop = False
        '
        'cbFsAc
        '
        Me.cbFsAc.AutoSize = True
        Me.cbFsAc.Location = New System.Drawing.Point(15, 171)
        Me.cbFsAc.Name = "cbFsAc"
        Me.cbFsAc.Size = New System.Drawing.Size(177, 17)
        Me.cbFsAc.TabIndex = 7
        Me.cbFsAc.Text = "Logoda fişe attıktan sonra aç"
        Me.ToolTip1.SetToolTip(Me.cbFsAc, "Direk Kaydet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fişler Logoya At")
        Me.cbFsAc.UseVisualStyleBackColor = True
        '
        'cbEDBT
        '
        Me.cbEDBT.AutoSize = True
        Me.cbEDBT.Location = New System.Drawing.Point(15, 148)
        Me.cbEDBT.Name = "cbEDBT"
        Me.cbEDBT.Size = New System.Drawing.Size(200, 17)
        Me.cbEDBT.TabIndex = 6
        Me.cbEDBT.Text = "Evrakda Dökümantasyinu Aktif Et."
        Me.ToolTip1.SetToolTip(Me.cbEDBT, "Direk Kaydet'i kaldırıldı." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MM/MF Aktar fişe atılan F8 eslemeye atıldı.")
        Me.cbEDBT.UseVisualStyleBackColor = True
        '
        'cbMMAlacakSet
        '
        Me.cbMMAlacakSet.AutoSize = True
        Me.cbMMAlacakSet.Location = New System.Drawing.Point(15, 127)
        Me.cbMMAlacakSet.Name = "cbMMAlacakSet"
        Me.cbMMAlacakSet.Size = New System.Drawing.Size(231, 17)
        Me.cbMMAlacakSet.TabIndex = 5
        Me.cbMMAlacakSet.Text = "Masraf Listesi Döviz Tutar Alacak Hesabı Set"
        Me.cbMMAlacakSet.UseVisualStyleBackColor = True
        '
        'cbFisNoOnEk
        '
        Me.cbFisNoOnEk.AutoSize = True
        Me.cbFisNoOnEk.Location = New System.Drawing.Point(15, 105)
        Me.cbFisNoOnEk.Name = "cbFisNoOnEk"
        Me.cbFisNoOnEk.Size = New System.Drawing.Size(201, 17)
        Me.cbFisNoOnEk.TabIndex = 4
        Me.cbFisNoOnEk.Text = "Logo Fiş No’ya 'FT' Öneki Ekle (1.Satır)"
        Me.cbFisNoOnEk.UseVisualStyleBackColor = True
        '
        'cbIHB
        '
        Me.cbIHB.AutoSize = True
        Me.cbIHB.Location = New System.Drawing.Point(15, 83)
        Me.cbIHB.Name = "cbIHB"
        Me.cbIHB.Size = New System.Drawing.Size(143, 17)
        Me.cbIHB.TabIndex = 3
        Me.cbIHB.Text = "İşlem Hesabı Yoksa Hata"
        Me.cbIHB.UseVisualStyleBackColor = True
        '
        'cbOtoMuhIptal
        '
        Me.cbOtoMuhIptal.AutoSize = True
        Me.cbOtoMuhIptal.Location = New System.Drawing.Point(15, 60)
        Me.cbOtoMuhIptal.Name = "cbOtoMuhIptal"
        Me.cbOtoMuhIptal.Size = New System.Drawing.Size(192, 17)
        Me.cbOtoMuhIptal.TabIndex = 2
        Me.cbOtoMuhIptal.Text = "Otomatik Muhasebeleştirme İptal Et"
        Me.cbOtoMuhIptal.UseVisualStyleBackColor = True
        '
        'cbPKSatirDagit
        '
        Me.cbPKSatirDagit.AutoSize = True
        Me.cbPKSatirDagit.Location = New System.Drawing.Point(15, 37)
        Me.cbPKSatirDagit.Name = "cbPKSatirDagit"
        Me.cbPKSatirDagit.Size = New System.Drawing.Size(174, 17)
        Me.cbPKSatirDagit.TabIndex = 1
        Me.cbPKSatirDagit.Text = "Projeye Göre Fişte Satırları Gurupla"
        Me.cbPKSatirDagit.UseVisualStyleBackColor = True
        '
        'cbMMSatirDagit
        '
        Me.cbMMSatirDagit.AutoSize = True
        Me.cbMMSatirDagit.Location = New System.Drawing.Point(15, 14)
        Me.cbMMSatirDagit.Name = "cbMMSatirDagit"
        Me.cbMMSatirDagit.Size = New System.Drawing.Size(220, 17)
        Me.cbMMSatirDagit.TabIndex = 0
        Me.cbMMSatirDagit.Text = "Harcama Merkezi Bazında Fişte Satırları Ayır"
        Me.cbMMSatirDagit.UseVisualStyleBackColor = True
        '
        'DgvMLEsleme
        '
        Me.DgvMLEsleme.AllowUserToAddRows = False
        Me.DgvMLEsleme.AllowUserToDeleteRows = False
        Me.DgvMLEsleme.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvMLEsleme.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DgvMLEsleme.Location = New System.Drawing.Point(6, 65)
        Me.DgvMLEsleme.Name = "DgvMLEsleme"
        Me.DgvMLEsleme.RowHeadersWidth = 20
        Me.DgvMLEsleme.Size = New System.Drawing.Size(257, 200)
        Me.DgvMLEsleme.TabIndex = 6
        '
        'Column1
        '
        Me.Column1.HeaderText = "Tablo"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 120
        '
        'Column2
        '
        Me.Column2.HeaderText = "Filtre Tipi"
        Me.Column2.Items.AddRange(New Object() {"", "EQUALS", "DOESNOTEQUAL", "LIKE", "DOESNOTLIKE", "LESSTHAN", "LESSTHANOREQUAL_TO", "GREATERTHAN", "GREATERTHANOREQUAL_TO", "CONTAINS"})
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 110
        '
        'DgvEsleme
        '
        Me.DgvEsleme.AllowUserToResizeRows = False
        Me.DgvEsleme.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DgvEsleme.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvEsleme.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SubcompanyID, Me.LogoFrmNr, Me.fnSec, Me.DonNr, Me.dnSec, Me.AmbNr, Me.ambSec, Me.bolNr, Me.blnSec, Me.kasaKod, Me.ksSec, Me.chKod, Me.chSec, Me.odHk, Me.hzBirim, Me.hzSec, Me.fvtN, Me.fbirlestir})
        Me.DgvEsleme.Location = New System.Drawing.Point(267, 65)
        Me.DgvEsleme.MultiSelect = False
        Me.DgvEsleme.Name = "DgvEsleme"
        Me.DgvEsleme.RowHeadersWidth = 20
        Me.DgvEsleme.Size = New System.Drawing.Size(881, 408)
        Me.DgvEsleme.TabIndex = 5
        '
        'SubcompanyID
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SubcompanyID.DefaultCellStyle = DataGridViewCellStyle3
        Me.SubcompanyID.HeaderText = "Şubeid"
        Me.SubcompanyID.Name = "SubcompanyID"
        Me.SubcompanyID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SubcompanyID.Width = 40
        '
        'LogoFrmNr
        '
        Me.LogoFrmNr.HeaderText = "LogoFormNo"
        Me.LogoFrmNr.Name = "LogoFrmNr"
        Me.LogoFrmNr.ReadOnly = True
        Me.LogoFrmNr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LogoFrmNr.Width = 60
        '
        'fnSec
        '
        Me.fnSec.HeaderText = ""
        Me.fnSec.Name = "fnSec"
        Me.fnSec.Text = "..."
        Me.fnSec.UseColumnTextForButtonValue = True
        Me.fnSec.Width = 25
        '
        'DonNr
        '
        Me.DonNr.HeaderText = "DocNumbCode"
        Me.DonNr.Name = "DonNr"
        Me.DonNr.ReadOnly = True
        Me.DonNr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DonNr.Width = 60
        '
        'dnSec
        '
        Me.dnSec.HeaderText = ""
        Me.dnSec.Name = "dnSec"
        Me.dnSec.Text = "..."
        Me.dnSec.UseColumnTextForButtonValue = True
        Me.dnSec.Width = 25
        '
        'AmbNr
        '
        Me.AmbNr.HeaderText = "AccoungID"
        Me.AmbNr.Name = "AmbNr"
        Me.AmbNr.ReadOnly = True
        Me.AmbNr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AmbNr.Width = 60
        '
        'ambSec
        '
        Me.ambSec.HeaderText = ""
        Me.ambSec.Name = "ambSec"
        Me.ambSec.Text = "..."
        Me.ambSec.UseColumnTextForButtonValue = True
        Me.ambSec.Width = 25
        '
        'bolNr
        '
        Me.bolNr.HeaderText = "BudgetCode"
        Me.bolNr.Name = "bolNr"
        Me.bolNr.ReadOnly = True
        Me.bolNr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.bolNr.Width = 60
        '
        'blnSec
        '
        Me.blnSec.HeaderText = ""
        Me.blnSec.Name = "blnSec"
        Me.blnSec.Text = "..."
        Me.blnSec.UseColumnTextForButtonValue = True
        Me.blnSec.Width = 25
        '
        'kasaKod
        '
        Me.kasaKod.HeaderText = "AccCardCode"
        Me.kasaKod.Name = "kasaKod"
        Me.kasaKod.ReadOnly = True
        Me.kasaKod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.kasaKod.Width = 70
        '
        'ksSec
        '
        Me.ksSec.HeaderText = ""
        Me.ksSec.Name = "ksSec"
        Me.ksSec.Text = "..."
        Me.ksSec.UseColumnTextForButtonValue = True
        Me.ksSec.Width = 25
        '
        'chKod
        '
        Me.chKod.HeaderText = "TypcCardCode"
        Me.chKod.Name = "chKod"
        Me.chKod.ReadOnly = True
        Me.chKod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.chKod.Width = 70
        '
        'chSec
        '
        Me.chSec.HeaderText = ""
        Me.chSec.Name = "chSec"
        Me.chSec.Text = "..."
        Me.chSec.UseColumnTextForButtonValue = True
        Me.chSec.Width = 25
        '
        'odHk
        '
        Me.odHk.HeaderText = "DocTrnNumb"
        Me.odHk.Name = "odHk"
        Me.odHk.ReadOnly = True
        Me.odHk.Width = 60
        '
        'hzBirim
        '
        Me.hzBirim.HeaderText = "Birim"
        Me.hzBirim.Name = "hzBirim"
        Me.hzBirim.ReadOnly = True
        Me.hzBirim.Width = 60
        '
        'hzSec
        '
        Me.hzSec.HeaderText = ""
        Me.hzSec.Name = "hzSec"
        Me.hzSec.Text = "..."
        Me.hzSec.UseColumnTextForButtonValue = True
        Me.hzSec.Width = 25
        '
        'fvtN
        '
        Me.fvtN.HeaderText = "PayFirmTrNr"
        Me.fvtN.Name = "fvtN"
        Me.fvtN.ReadOnly = True
        Me.fvtN.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.fvtN.Width = 50
        '
        'fbirlestir
        '
        Me.fbirlestir.FalseValue = "0"
        Me.fbirlestir.HeaderText = "KDV Birleştir"
        Me.fbirlestir.IndeterminateValue = "0"
        Me.fbirlestir.Name = "fbirlestir"
        Me.fbirlestir.TrueValue = "1"
        Me.fbirlestir.Width = 75
        '
        'BtKaydetSite
        '
        Me.BtKaydetSite.Location = New System.Drawing.Point(337, 21)
        Me.BtKaydetSite.Name = "BtKaydetSite"
        Me.BtKaydetSite.Size = New System.Drawing.Size(80, 22)
        Me.BtKaydetSite.TabIndex = 4
        Me.BtKaydetSite.Text = "Kaydet"
        Me.BtKaydetSite.UseVisualStyleBackColor = True
        '
        'txtApiKey
        '
        Me.txtApiKey.Location = New System.Drawing.Point(76, 23)
        Me.txtApiKey.MaxLength = 150
        Me.txtApiKey.Name = "txtApiKey"
        Me.txtApiKey.Size = New System.Drawing.Size(216, 20)
        Me.txtApiKey.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Departman"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.txtGelenVeri)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1154, 482)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Gelen Veri"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'txtGelenVeri
        '
        Me.txtGelenVeri.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGelenVeri.Location = New System.Drawing.Point(12, 14)
        Me.txtGelenVeri.Multiline = True
        Me.txtGelenVeri.Name = "txtGelenVeri"
        Me.txtGelenVeri.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtGelenVeri.Size = New System.Drawing.Size(1139, 386)
        Me.txtGelenVeri.TabIndex = 1
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.clbGizle)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1154, 482)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Gizle"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Gösterilecekler..."
        '
        'clbGizle
        '
        Me.clbGizle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.clbGizle.CheckOnClick = True
        Me.clbGizle.FormattingEnabled = True
        Me.clbGizle.Items.AddRange(New Object() {"ScId", "LogoFormNo", "Id", "UserId", "Kullanıcı", "ReportId", "Fiş Başlığı", "Organizasyon", "Kategori", "CompanyId", "Cur.", "Masraf Tarihi", "Oluşturma Tarihi", "Amount", "TaxPercentage", "TaxPercentageCode", "PersonnelCode", "ExpenseTypeCode", "SubcompanyId", "ReceiptId", "ReceiptNumber", "SubcompanyCode", "TaxAmount", "ExpenseTypeId", "IntegrationCode", "Tipi", "Note", "Birim", "Malzeme", "UserArpCode", "UserOHPCode", "TaxAccountCode", "TagCode", "TagName", "CustomCode", "Odeme Tip"})
        Me.clbGizle.Location = New System.Drawing.Point(15, 21)
        Me.clbGizle.Name = "clbGizle"
        Me.clbGizle.Size = New System.Drawing.Size(243, 454)
        Me.clbGizle.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.BtPrjToTag)
        Me.TabPage5.Controls.Add(Me.ProjectGrid)
        Me.TabPage5.Controls.Add(Me.BtPrjListele)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1154, 482)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Proje Listesi"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'BtPrjToTag
        '
        Me.BtPrjToTag.Location = New System.Drawing.Point(228, 11)
        Me.BtPrjToTag.Name = "BtPrjToTag"
        Me.BtPrjToTag.Size = New System.Drawing.Size(182, 35)
        Me.BtPrjToTag.TabIndex = 7
        Me.BtPrjToTag.Text = "Projeyi Proje Kodu Olarak Aplikasyonya At"
        Me.BtPrjToTag.UseVisualStyleBackColor = True
        '
        'ProjectGrid
        '
        Me.ProjectGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ProjectGrid.ContextMenuStrip = Me.cmsMenu
        Me.ProjectGrid.DataSource = Me.DtPrjLstBindingSource
        Me.ProjectGrid.Location = New System.Drawing.Point(15, 52)
        Me.ProjectGrid.MainView = Me.GvPrj
        Me.ProjectGrid.Name = "GcPrj"
        Me.ProjectGrid.Size = New System.Drawing.Size(395, 414)
        Me.ProjectGrid.TabIndex = 6
        Me.ProjectGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GvPrj})
        '
        'DtPrjLstBindingSource
        '
        Me.DtPrjLstBindingSource.DataMember = "DtPrjLst"
        Me.DtPrjLstBindingSource.DataSource = Me.DsEb
        '
        'GvPrj
        '
        Me.GvPrj.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GvPrj.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GvPrj.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSEC1, Me.colKOD, Me.colACIKLAMA})
        Me.GvPrj.GridControl = Me.ProjectGrid
        Me.GvPrj.Name = "GvPrj"
        Me.GvPrj.OptionsCustomization.AllowColumnMoving = False
        Me.GvPrj.OptionsCustomization.AllowFilter = False
        Me.GvPrj.OptionsCustomization.AllowGroup = False
        Me.GvPrj.OptionsMenu.ShowSummaryItemMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.GvPrj.OptionsView.ShowGroupPanel = False
        Me.GvPrj.OptionsView.ShowIndicator = False
        '
        'colSEC1
        '
        Me.colSEC1.Caption = "Seç"
        Me.colSEC1.FieldName = "SEC"
        Me.colSEC1.MaxWidth = 40
        Me.colSEC1.Name = "colSEC1"
        Me.colSEC1.Visible = True
        Me.colSEC1.VisibleIndex = 0
        Me.colSEC1.Width = 40
        '
        'colKOD
        '
        Me.colKOD.Caption = "Kodu"
        Me.colKOD.FieldName = "KOD"
        Me.colKOD.MaxWidth = 120
        Me.colKOD.Name = "colKOD"
        Me.colKOD.OptionsColumn.AllowEdit = False
        Me.colKOD.OptionsColumn.ReadOnly = True
        Me.colKOD.Visible = True
        Me.colKOD.VisibleIndex = 1
        '
        'colACIKLAMA
        '
        Me.colACIKLAMA.Caption = "Açıklama"
        Me.colACIKLAMA.FieldName = "ACIKLAMA"
        Me.colACIKLAMA.Name = "colACIKLAMA"
        Me.colACIKLAMA.OptionsColumn.AllowEdit = False
        Me.colACIKLAMA.OptionsColumn.ReadOnly = True
        Me.colACIKLAMA.Visible = True
        Me.colACIKLAMA.VisibleIndex = 2
        '
        'BtPrjListele
        '
        Me.BtPrjListele.Location = New System.Drawing.Point(15, 11)
        Me.BtPrjListele.Name = "BtPrjListele"
        Me.BtPrjListele.Size = New System.Drawing.Size(195, 35)
        Me.BtPrjListele.TabIndex = 5
        Me.BtPrjListele.Text = "Proje Listesi"
        Me.BtPrjListele.UseVisualStyleBackColor = True
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1184, 534)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KDV İadesi"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DdgvTmp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsMenu.ResumeLayout(False)
        CType(Me.DtMasraflarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsEb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._expenseGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtDetayGoster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.grpParametre.ResumeLayout(False)
        Me.grpParametre.PerformLayout()
        CType(Me.DgvMLEsleme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgvEsleme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.ProjectGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtPrjLstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GvPrj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
