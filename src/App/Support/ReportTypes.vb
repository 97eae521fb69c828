' Declares two plain data records for reports: a header with descriptive, address, money and
' status fields, and a line item, with the header holding its items in an array. Neither type has
' methods or validation, so callers fill and read the fields directly. Both are structures, so
' assigning one copies its fields, but array fields are references and stay shared between the
' copies.
Namespace App.Support
Module ReportTypes
    ''' <summary>
    ''' A default ReportHeader has Nothing in every string and array field, zero in every number,
    ''' False in every flag and the minimum Date in both dates, so readers must check an array for
    ''' Nothing before indexing it.
    ''' </summary>
    Public Structure ReportHeader
        Public Year As Integer
        Public Month As Integer
        Public LineNumber As Integer
        Public Day As Integer
        Public Level As Integer
        Public Title As String
        Public CreatedAt As Date
        Public Address As String
        Public Phone As String
        Public Email As String
        Public City As String
        Public Country As String
        Public Notes() As String
        Public Reference As String
        Public Owner As String
        Public Caption As String
        ''' <summary>
        ''' Items starts as Nothing; after a header is assigned to another variable, both point at
        ''' the same item array, so changing an element through one shows in the other.
        ''' </summary>
        Public Items() As ReportItem
        Public Totals() As Double
        Public Rates() As Double
        Public Balances() As Double
        Public Amounts() As Double
        Public Signature As String
        Public Weight As Double
        Public Width As Double
        Public Comment As String
        Public Deposit As Double
        Public Balance As Double
        Public Credit As Double
        Public Debit As Double
        Public IsFinal As Boolean
        Public Format As String
        Public Template As String
        Public Path As String
        Public IsPrinted As Boolean
        Public IsSent As Boolean
        Public IsArchived As Boolean
        Public IsLocked As Boolean
        Public Street As String
        Public PostalCode As String
        Public Fax As String
        Public Website As String
        Public TaxOffice As String
        Public TaxNumber As String
        Public Iban As String
        Public BankName As String
        Public Contact As String
        Public Department As String
        Public Project As String
        Public Region As String
        Public Channel As String
        Public Remark As String
        Public Summary As String
        Public Footer As String
        Public Header As String
        Public Version As String
        Public DueDate As Date
        Public Subject As String
        Public Recipient As String
        Public Sender As String
        Public Reason As String
        Public IsDraft As Boolean
        Public Hash As String
        Public Token As String
    End Structure
    Public Structure ReportItem
        ''' <summary>
        ''' Kind is a Byte, so only 0 to 255 fit; converting a larger number into it raises an
        ''' overflow error while integer overflow checks are on.
        ''' </summary>
        Public Kind As Byte
        Public Code As String
        Public Name As String
        Public Unit As String
        Public Quantity As Double
        Public IsTaxable As Boolean
        Public Description As String
        Public Barcode As String
        Public UnitPrice As Double
        Public Discount As Double
        Public Currency As String
        Public LineNumber As Integer
        Public Level As Integer
        Public TaxRate As Double
        Public TaxAmount As Double
        Public TaxCode As String
        Public Values() As Double
        Public Tags() As String
    End Structure
End Module
End Namespace
