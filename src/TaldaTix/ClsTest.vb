' Property-only classes nested in ClsTest describe one expense record: Rootobject holds a single
' Expenselist, which holds a single Customfield. There are no methods, so these classes only carry
' values that other code sets and reads.
Namespace TaldaTix
Public Class ClsTest


    Public Class Rootobject
        Public Property ExpenseList As Expenselist
    End Class

    Public Class Expenselist
        Public Property Id As Integer
        Public Property UserId As Integer
        Public Property ReportId As Integer
        Public Property CompanyId As Integer
        ''' <summary>
        ''' DepartmentId, DepartmentName and several later members are typed Object, so they accept
        ''' any value, including Nothing, and callers must cast before use.
        ''' </summary>
        Public Property DepartmentId As Object
        Public Property DepartmentName As Object
        Public Property CurrencyType As String
        ''' <summary>
        ''' Dates stay as text, and these classes do no parsing or format checking.
        ''' </summary>
        Public Property ExpenseDate As String
        Public Property CreateDate As String
        ''' <summary>
        ''' Amount, TaxPercentage and TaxAmount are Single, and nothing here ties TaxAmount to the
        ''' other two.
        ''' </summary>
        Public Property Amount As Single
        Public Property TaxPercentage As Single
        Public Property TaxPercentageCode As String
        Public Property PersonnelCode As String
        Public Property ExpenseTypeCode As Object
        Public Property Status As String
        Public Property SubcompanyId As Integer
        Public Property ReceiptId As Object
        Public Property OhpCodeId As Integer
        Public Property ReceiptNumber As String
        Public Property SubcompanyCode As String
        Public Property TaxAmount As Single
        Public Property ExpenseTypeId As Integer
        Public Property IntegrationCode As Object
        Public Property Note As Object
        Public Property ImageURL As String
        Public Property Merchant As String
        Public Property AccountCode As String
        Public Property TaxAccountCode As String
        Public Property UserOHPCode As String
        Public Property UserArpCode As String
        Public Property TagName As String
        Public Property Reimbursable As Boolean
        Public Property Billable As Boolean
        Public Property CustomCode As String
        ''' <summary>
        ''' Despite the plural name, this holds one Customfield object, not a collection.
        ''' </summary>
        Public Property CustomFields As Customfield
        Public Property PaymentMethodType As Integer
    End Class

    Public Class Customfield
        Public Property FieldName As String
        Public Property FieldValue As String
        Public Property FieldValueType As String
    End Class

End Class
End Namespace
