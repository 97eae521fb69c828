Option Strict Off
Option Explicit On

Namespace TaldaTix
Partial Public Class ExpenseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtMasraflarDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtMasraflarRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpenseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpenseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxPercentageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPercentage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxPercentageCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPercentageCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PersonnelCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonnelCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpenseTypeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpenseTypeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubcompanyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcompanyId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceiptIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceiptId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceiptNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceiptNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubcompanyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcompanyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpenseTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpenseTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntegrationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntegrationCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImageURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxAccountCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAccountCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DurumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDurum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UserOHPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserOHPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UserArpCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserArpCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxAccoundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAccoundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TagCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TagNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustomCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentMethodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentMethodType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VERIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVERI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtMasraflarRow
            Get
                Return CType(Me.Rows(index),dtMasraflarRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtMasraflarRow(ByVal row As dtMasraflarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtMasraflarRow(ByVal SEC As Boolean, ByVal ScId As String, ByVal LFrmNr As String, ByVal strLB As String, ByVal Id As Integer, ByVal UserId As Integer, ByVal Kullanici As String, ByVal ReportId As Integer, ByVal FormAdi As String, ByVal Organizasyon As String, ByVal Kategori As String, ByVal CompanyId As Integer, ByVal CurrencyType As String, ByVal ExpenseDate As Date, ByVal CreateDate As Date, ByVal Amount As Double, ByVal TaxPercentage As Double, ByVal TaxPercentageCode As String, ByVal PersonnelCode As String, ByVal ExpenseTypeCode As String, ByVal SubcompanyId As Integer, ByVal ReceiptId As Integer, ByVal ReceiptNumber As String, ByVal SubcompanyCode As String, ByVal TaxAmount As Double, ByVal ExpenseTypeId As Integer, ByVal IntegrationCode As String, ByVal Note As String, ByVal ImageURL As String, ByVal Merchant As String, ByVal AccountCode As String, ByVal TaxAccountCode As String, ByVal Birim As String, ByVal Durum As String, ByVal UserOHPCode As String, ByVal UserArpCode As String, ByVal TaxAccoundCode As String, ByVal TagCode As String, ByVal TagName As String, ByVal CustomCode As String, ByVal PaymentMethodType As Integer, ByVal VERI As String) As dtMasraflarRow
            Dim rowdtMasraflarRow As dtMasraflarRow = CType(Me.NewRow,dtMasraflarRow)
            Dim columnValuesArray() As Object = New Object() {SEC, ScId, LFrmNr, strLB, Id, UserId, Kullanici, ReportId, FormAdi, Organizasyon, Kategori, CompanyId, CurrencyType, ExpenseDate, CreateDate, Amount, TaxPercentage, TaxPercentageCode, PersonnelCode, ExpenseTypeCode, SubcompanyId, ReceiptId, ReceiptNumber, SubcompanyCode, TaxAmount, ExpenseTypeId, IntegrationCode, Note, ImageURL, Merchant, AccountCode, TaxAccountCode, Birim, Durum, UserOHPCode, UserArpCode, TaxAccoundCode, TagCode, TagName, CustomCode, PaymentMethodType, VERI}
            rowdtMasraflarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtMasraflarRow)
            Return rowdtMasraflarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtMasraflarDataTable = CType(MyBase.Clone,dtMasraflarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtMasraflarDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSEC = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(16720))
            Me.columnScId = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17062))
            Me.columnLFrmNr = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17097))
            Me.columnstrLB = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(31490))
            Me.columnId = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17129))
            Me.columnUserId = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17145))
            Me.columnKullanici = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17196))
            Me.columnReportId = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17240))
            Me.columnFormAdi = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17297))
            Me.columnOrganizasyon = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17333))
            Me.columnKategori = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17389))
            Me.columnCompanyId = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17429))
            Me.columnCurrencyType = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17478))
            Me.columnExpenseDate = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17555))
            Me.columnCreateDate = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17620))
            Me.columnAmount = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17679))
            Me.columnTaxPercentage = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17718))
            Me.columnTaxPercentageCode = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17778))
            Me.columnPersonnelCode = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(5844))
            Me.columnExpenseTypeCode = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(5798))
            Me.columnSubcompanyId = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17924))
            Me.columnReceiptId = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17980))
            Me.columnReceiptNumber = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(18037))
            Me.columnSubcompanyCode = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(5748))
            Me.columnTaxAmount = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(18153))
            Me.columnExpenseTypeId = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(18197))
            Me.columnIntegrationCode = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(18257))
            Me.columnNote = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(18485))
            Me.columnImageURL = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(31501))
            Me.columnMerchant = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(18548))
            Me.columnAccountCode = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(18346))
            Me.columnTaxAccountCode = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(31518))
            Me.columnBirim = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(18509))
            Me.columnDurum = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(17034))
            Me.columnUserOHPCode = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(5871))
            Me.columnUserArpCode = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(18588))
            Me.columnTaxAccoundCode = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(18738))
            Me.columnTagCode = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(18883))
            Me.columnTagName = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(5894))
            Me.columnCustomCode = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(5777))
            Me.columnPaymentMethodType = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(18988))
            Me.columnVERI = MyBase.Columns(Global.App.Support.EncodedStrings.ReadString(16736))
        End Sub
        
    End Class
    
End Class
End Namespace
