' Plain data holders nested inside ExpenseModels: integer arrays named reports and expenses with
' counts, a detailed expense record with its custom fields, a success flag, a named group of
' expense records, and lists of tags and users with counts. None has methods or validation, so
' they only carry values that other code fills and reads.
Namespace TaldaTix
Public Class ExpenseModels
    Public Class MrListe
        ''' <summary>
        ''' Nothing here ties count to the array's length, so the two can disagree and the array can
        ''' be Nothing.
        ''' </summary>
        Public Property reports As Integer()
        Public Property count As Integer
    End Class
    Public Class MsListe
        Public Property expenses As Integer()
        Public Property count As Integer
    End Class
    Public Class MsDetay
        Public Property id As Integer
        Public Property userId As Integer
        Public Property reportId As Integer
        Public Property companyId As Integer
        ''' <summary>
        ''' The Integer? and Double? members can hold Nothing, which stays distinct from 0, while
        ''' plain Integer, Double and Boolean members default to 0 or False when unset.
        ''' </summary>
        Public Property departmentId As Integer?
        Public Property departmentName As String
        Public Property currencyType As String
        ''' <summary>
        ''' Dates are kept as strings with no parsing here, so their format is whatever the filling
        ''' code supplies.
        ''' </summary>
        Public Property expenseDate As String
        Public Property createDate As String
        Public Property amount As Double
        Public Property taxPercentage As Double?
        Public Property taxPercentageCode As String
        Public Property personnelCode As String
        Public Property expenseTypeCode As String
        Public Property expenseTypeName As String
        Public Property status As String
        Public Property subcompanyId As Integer?
        Public Property subCompanyName As String
        Public Property receiptId As Integer?
        Public Property ohpCodeId As Integer?
        Public Property receiptNumber As String
        Public Property subcompanyCode As String
        Public Property taxAmount As Double?
        Public Property expenseTypeId As Integer?
        Public Property taxUpdate As Boolean
        Public Property integrationCode As String
        Public Property note As String
        Public Property imageURL As String
        Public Property merchant As String
        Public Property accountCode As String
        Public Property taxAccountCode As String
        Public Property userOHPCode As String
        Public Property userArpCode As String
        Public Property userTitle As String
        ''' <summary>
        ''' Unlike the other optional ids, tagId is a plain Integer, so a missing tag reads as 0.
        ''' </summary>
        Public Property tagId As Integer
        Public Property tagName As String
        Public Property tagCode As String
        Public Property reimbursable As Boolean
        Public Property billable As Boolean
        Public Property customCode As String
        Public Property currencyRate As Double?
        ''' <summary>
        ''' Every OzelAlan value is a string, whatever FieldValueType names.
        ''' </summary>
        Public Property customFields As OzelAlan()
        Public Property paymentMethodType As Integer?
    End Class
    Public Class OzelAlan
        Public Property FieldName As String
        Public Property FieldValue As String
        Public Property FieldValueType As String
    End Class
    Public Class MsSonuc
        Public Property success As Boolean
    End Class
    ''' <summary>
    ''' These are public fields rather than properties, so code that reflects only over properties
    ''' will not see them.
    ''' </summary>
    Public Class MMasraflar
        Public id As Integer
        Public name As String
        Public expenseList As MsDetay()
    End Class
    Public Class TagLst
        ''' <summary>
        ''' count is stored apart from tags.Count and is not kept in step with it.
        ''' </summary>
        Public Property tags As List(Of Tag)
        Public Property count As Integer
    End Class

    Public Class Tag
        Public Property Name As String
        Public Property Description As String
    End Class

    Public Class KullaniciListesi
        Public Property users As List(Of Kullanici)
        Public Property count As Integer
    End Class

    Public Class Kullanici
        Public Property id As Integer
        Public Property nameSurname As String
    End Class
End Class
End Namespace
