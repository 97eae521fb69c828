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
                    Return CType(Me(Me.tabledtMasraflar.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(33090), e)
                End Try
            End Get
            Set
                Me(Me.tabledtMasraflar.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtMasraflar.AmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(33226), e)
                End Try
            End Get
            Set
                Me(Me.tabledtMasraflar.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxPercentage() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtMasraflar.TaxPercentageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(33353), e)
                End Try
            End Get
            Set
                Me(Me.tabledtMasraflar.TaxPercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxPercentageCode() As String
            Get
                If Me.IsTaxPercentageCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.TaxPercentageCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.TaxPercentageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PersonnelCode() As String
            Get
                If Me.IsPersonnelCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.PersonnelCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.PersonnelCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpenseTypeCode() As String
            Get
                If Me.IsExpenseTypeCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.ExpenseTypeCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.ExpenseTypeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubcompanyId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtMasraflar.SubcompanyIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(33495), e)
                End Try
            End Get
            Set
                Me(Me.tabledtMasraflar.SubcompanyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceiptId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtMasraflar.ReceiptIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(33635), e)
                End Try
            End Get
            Set
                Me(Me.tabledtMasraflar.ReceiptIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceiptNumber() As String
            Get
                If Me.IsReceiptNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.ReceiptNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.ReceiptNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubcompanyCode() As String
            Get
                If Me.IsSubcompanyCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.SubcompanyCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.SubcompanyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAmount() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtMasraflar.TaxAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(33769), e)
                End Try
            End Get
            Set
                Me(Me.tabledtMasraflar.TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpenseTypeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtMasraflar.ExpenseTypeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(33903), e)
                End Try
            End Get
            Set
                Me(Me.tabledtMasraflar.ExpenseTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntegrationCode() As String
            Get
                If Me.IsIntegrationCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.IntegrationCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.IntegrationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Note() As String
            Get
                If Me.IsNoteNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.NoteColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImageURL() As String
            Get
                If Me.IsImageURLNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.ImageURLColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.ImageURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Merchant() As String
            Get
                If Me.IsMerchantNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.MerchantColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.MerchantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountCode() As String
            Get
                If Me.IsAccountCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.AccountCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.AccountCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAccountCode() As String
            Get
                If Me.IsTaxAccountCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.TaxAccountCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.TaxAccountCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Birim() As String
            Get
                If Me.IsBirimNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.BirimColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.BirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Durum() As String
            Get
                If Me.IsDurumNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.DurumColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.DurumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UserOHPCode() As String
            Get
                If Me.IsUserOHPCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.UserOHPCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.UserOHPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UserArpCode() As String
            Get
                If Me.IsUserArpCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.UserArpCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.UserArpCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAccoundCode() As String
            Get
                If Me.IsTaxAccoundCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.TaxAccoundCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.TaxAccoundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TagCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMasraflar.TagCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(34045), e)
                End Try
            End Get
            Set
                Me(Me.tabledtMasraflar.TagCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TagName() As String
            Get
                If Me.IsTagNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.TagNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.TagNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustomCode() As String
            Get
                If Me.IsCustomCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtMasraflar.CustomCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtMasraflar.CustomCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentMethodType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtMasraflar.PaymentMethodTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(34175), e)
                End Try
            End Get
            Set
                Me(Me.tabledtMasraflar.PaymentMethodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VERI() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMasraflar.VERIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.App.Support.EncodedStrings.ReadString(34325), e)
                End Try
            End Get
            Set
                Me(Me.tabledtMasraflar.VERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSECNull() As Boolean
            Return Me.IsNull(Me.tabledtMasraflar.SECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSECNull()
            Me(Me.tabledtMasraflar.SECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsScIdNull() As Boolean
            Return Me.IsNull(Me.tabledtMasraflar.ScIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetScIdNull()
            Me(Me.tabledtMasraflar.ScIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLFrmNrNull() As Boolean
            Return Me.IsNull(Me.tabledtMasraflar.LFrmNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLFrmNrNull()
            Me(Me.tabledtMasraflar.LFrmNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsstrLBNull() As Boolean
            Return Me.IsNull(Me.tabledtMasraflar.strLBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetstrLBNull()
            Me(Me.tabledtMasraflar.strLBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tabledtMasraflar.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdNull()
            Me(Me.tabledtMasraflar.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUserIdNull() As Boolean
            Return Me.IsNull(Me.tabledtMasraflar.UserIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUserIdNull()
            Me(Me.tabledtMasraflar.UserIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKullaniciNull() As Boolean
            Return Me.IsNull(Me.tabledtMasraflar.KullaniciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKullaniciNull()
            Me(Me.tabledtMasraflar.KullaniciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReportIdNull() As Boolean
            Return Me.IsNull(Me.tabledtMasraflar.ReportIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReportIdNull()
            Me(Me.tabledtMasraflar.ReportIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFormAdiNull() As Boolean
            Return Me.IsNull(Me.tabledtMasraflar.FormAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFormAdiNull()
            Me(Me.tabledtMasraflar.FormAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrganizasyonNull() As Boolean
            Return Me.IsNull(Me.tabledtMasraflar.OrganizasyonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrganizasyonNull()
            Me(Me.tabledtMasraflar.OrganizasyonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKategoriNull() As Boolean
            Return Me.IsNull(Me.tabledtMasraflar.KategoriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKategoriNull()
            Me(Me.tabledtMasraflar.KategoriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCompanyIdNull() As Boolean
            Return Me.IsNull(Me.tabledtMasraflar.CompanyIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCompanyIdNull()
            Me(Me.tabledtMasraflar.CompanyIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurrencyTypeNull() As Boolean
            Return Me.IsNull(Me.tabledtMasraflar.CurrencyTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurrencyTypeNull()
            Me(Me.tabledtMasraflar.CurrencyTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
