Option Strict Off
Option Explicit On

Namespace TaldaTix
Partial Public Class ExpenseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtMasraflarRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me._expenseTable.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(33090), e)
                End Try
            End Get
            Set
                Me(Me._expenseTable.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Double
            Get
                Try 
                    Return CType(Me(Me._expenseTable.AmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(33226), e)
                End Try
            End Get
            Set
                Me(Me._expenseTable.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxPercentage() As Double
            Get
                Try 
                    Return CType(Me(Me._expenseTable.TaxPercentageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(33353), e)
                End Try
            End Get
            Set
                Me(Me._expenseTable.TaxPercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxPercentageCode() As String
            Get
                If Me.IsTaxPercentageCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.TaxPercentageCodeColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.TaxPercentageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PersonnelCode() As String
            Get
                If Me.IsPersonnelCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.PersonnelCodeColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.PersonnelCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpenseTypeCode() As String
            Get
                If Me.IsExpenseTypeCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.ExpenseTypeCodeColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.ExpenseTypeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubcompanyId() As Integer
            Get
                Try 
                    Return CType(Me(Me._expenseTable.SubcompanyIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(33495), e)
                End Try
            End Get
            Set
                Me(Me._expenseTable.SubcompanyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceiptId() As Integer
            Get
                Try 
                    Return CType(Me(Me._expenseTable.ReceiptIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(33635), e)
                End Try
            End Get
            Set
                Me(Me._expenseTable.ReceiptIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceiptNumber() As String
            Get
                If Me.IsReceiptNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.ReceiptNumberColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.ReceiptNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubcompanyCode() As String
            Get
                If Me.IsSubcompanyCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.SubcompanyCodeColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.SubcompanyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._expenseTable.TaxAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(33769), e)
                End Try
            End Get
            Set
                Me(Me._expenseTable.TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpenseTypeId() As Integer
            Get
                Try 
                    Return CType(Me(Me._expenseTable.ExpenseTypeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(33903), e)
                End Try
            End Get
            Set
                Me(Me._expenseTable.ExpenseTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntegrationCode() As String
            Get
                If Me.IsIntegrationCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.IntegrationCodeColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.IntegrationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Note() As String
            Get
                If Me.IsNoteNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.NoteColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImageURL() As String
            Get
                If Me.IsImageURLNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.ImageURLColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.ImageURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Merchant() As String
            Get
                If Me.IsMerchantNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.MerchantColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.MerchantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountCode() As String
            Get
                If Me.IsAccountCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.AccountCodeColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.AccountCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAccountCode() As String
            Get
                If Me.IsTaxAccountCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.TaxAccountCodeColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.TaxAccountCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Birim() As String
            Get
                If Me.IsBirimNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.BirimColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.BirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Durum() As String
            Get
                If Me.IsDurumNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.DurumColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.DurumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UserOHPCode() As String
            Get
                If Me.IsUserOHPCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.UserOHPCodeColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.UserOHPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UserArpCode() As String
            Get
                If Me.IsUserArpCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.UserArpCodeColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.UserArpCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAccoundCode() As String
            Get
                If Me.IsTaxAccoundCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.TaxAccoundCodeColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.TaxAccoundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TagCode() As String
            Get
                Try 
                    Return CType(Me(Me._expenseTable.TagCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(34045), e)
                End Try
            End Get
            Set
                Me(Me._expenseTable.TagCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TagName() As String
            Get
                If Me.IsTagNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.TagNameColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.TagNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustomCode() As String
            Get
                If Me.IsCustomCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._expenseTable.CustomCodeColumn),String)
                End If
            End Get
            Set
                Me(Me._expenseTable.CustomCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentMethodType() As Integer
            Get
                Try 
                    Return CType(Me(Me._expenseTable.PaymentMethodTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(34175), e)
                End Try
            End Get
            Set
                Me(Me._expenseTable.PaymentMethodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VERI() As String
            Get
                Try 
                    Return CType(Me(Me._expenseTable.VERIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(34325), e)
                End Try
            End Get
            Set
                Me(Me._expenseTable.VERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSECNull() As Boolean
            Return Me.IsNull(Me._expenseTable.SECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSECNull()
            Me(Me._expenseTable.SECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsScIdNull() As Boolean
            Return Me.IsNull(Me._expenseTable.ScIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetScIdNull()
            Me(Me._expenseTable.ScIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLFrmNrNull() As Boolean
            Return Me.IsNull(Me._expenseTable.LFrmNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLFrmNrNull()
            Me(Me._expenseTable.LFrmNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsstrLBNull() As Boolean
            Return Me.IsNull(Me._expenseTable.strLBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetstrLBNull()
            Me(Me._expenseTable.strLBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me._expenseTable.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdNull()
            Me(Me._expenseTable.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUserIdNull() As Boolean
            Return Me.IsNull(Me._expenseTable.UserIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUserIdNull()
            Me(Me._expenseTable.UserIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKullaniciNull() As Boolean
            Return Me.IsNull(Me._expenseTable.KullaniciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKullaniciNull()
            Me(Me._expenseTable.KullaniciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReportIdNull() As Boolean
            Return Me.IsNull(Me._expenseTable.ReportIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReportIdNull()
            Me(Me._expenseTable.ReportIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFormAdiNull() As Boolean
            Return Me.IsNull(Me._expenseTable.FormAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFormAdiNull()
            Me(Me._expenseTable.FormAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrganizasyonNull() As Boolean
            Return Me.IsNull(Me._expenseTable.OrganizasyonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrganizasyonNull()
            Me(Me._expenseTable.OrganizasyonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKategoriNull() As Boolean
            Return Me.IsNull(Me._expenseTable.KategoriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKategoriNull()
            Me(Me._expenseTable.KategoriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCompanyIdNull() As Boolean
            Return Me.IsNull(Me._expenseTable.CompanyIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCompanyIdNull()
            Me(Me._expenseTable.CompanyIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurrencyTypeNull() As Boolean
            Return Me.IsNull(Me._expenseTable.CurrencyTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurrencyTypeNull()
            Me(Me._expenseTable.CurrencyTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
