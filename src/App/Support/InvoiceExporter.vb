' Builds invoice records from an array of report headers through a shared UnityObjects application
' object and posts them one header at a time. ExportInvoices picks a sales or purchase invoice
' object for each header and replaces null strings with defaults. It copies the header fields,
' then appends item lines followed by summary lines built from the Totals, Rates, Balances and
' Amounts arrays and from Weight and Deposit. When Post fails, ExportInvoices passes the data
' object to ReportError, which assembles and shows a message, and then moves on to the next
' header. Field names are resolved through EncodedStrings.ReadString by numeric id, so a repeated
' id addresses the same field wherever it appears.
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports RestSharp
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Data.SqlClient
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports UnityObjects
Imports System.Math
Imports System.ServiceModel.Security.Tokens
Imports System.Transactions
Namespace App.Support
''' <summary>
''' Module members are shared, so UnityApp and Settings are single program-wide values that every
''' caller of this module reads and replaces.
''' </summary>
Module InvoiceExporter
    Public Settings As ConnectionSettings
    ''' <summary>
    ''' Created when the module is first touched. ReportError and ExportInvoices use it without a
    ''' null check, so it must hold an instance whenever they run.
    ''' </summary>
    Public UnityApp As New UnityApplication
    ''' <summary>
    ''' Replaces UnityApp with a new instance only when it is Nothing; an existing instance is kept
    ''' unchanged.
    ''' </summary>
    Public Function TryConnect(userName As String, password As String) As Boolean
        Dim c As Boolean = Nothing
        If (UnityApp Is Nothing) Then
            UnityApp = New UnityApplication
        End If
        Return c
    End Function
    ''' <summary>
    ''' Because message is ByRef, a caller that passes a variable gets the composed text back in it.
    ''' At the call in ExportInvoices an expression is passed, so the text is only shown. A
    ''' non-empty message is wrapped between the texts for ids 22861 and 11786; an empty one gets
    ''' the 22861 text alone.
    ''' </summary>
    Public Sub ReportError(ByVal data As UnityObjects.Data, Optional ByRef message As String = "")
        If Not message = "" Then
            message = EncodedStrings.ReadString(22861) + message + EncodedStrings.ReadString(11786)
        Else
            message = EncodedStrings.ReadString(22861)
        End If
        ' Validation errors are consulted only when ErrorCode is 0, so a data object with a
        ' non-zero code reports the code, description and detail, and any validation entries are
        ' not listed.
        If Not data.ErrorCode = 0 Then
            If Not IsNothing(data.ErrorCode) Then
                message += data.ErrorCode.ToString
            End If
            If Not IsNothing(data.ErrorDesc) Then
                message += EncodedStrings.ReadString(2498) + data.ErrorDesc.Trim()
            End If
            If Not IsNothing(data.ErrorDescDetail) Then
                message += EncodedStrings.ReadString(2498) + data.ErrorDescDetail.Trim()
            End If
        Else
            If data.ValidateErrors.Count > 0 Then
                ' The loop bound is inclusive, so three validation errors give i = 0, 1, 2. The
                ' 11786 text is appended only after an entry's ErrorDetail, so an entry without
                ' detail is followed directly by the next entry's ID.
                Dim c As Integer = data.ValidateErrors.Count - 1
                For i As Integer = 0 To c
                    If Not IsNothing(data.ValidateErrors(i).ID) Then
                        message += data.ValidateErrors(i).ID.ToString()
                    End If
                    If Not IsNothing(data.ValidateErrors(i).Error) Then
                        message += EncodedStrings.ReadString(2498) + data.ValidateErrors(i).Error.ToString()
                    End If
                    If Not IsNothing(data.ValidateErrors(i).ErrorDetail) Then
                        message += EncodedStrings.ReadString(2498) + data.ValidateErrors(i).ErrorDetail.ToString() + EncodedStrings.ReadString(11786)
                    End If
                Next
            Else
                ' Fallback text used when there is neither an error code nor any validation entry.
                message += EncodedStrings.ReadString(22880)
            End If
        End If
        ' Runs on every path, so the output also carries UnityApp's last error number and text,
        ' which are global to the application object rather than tied to this data object.
        message += CStr(UnityApp.GetLastError) + EncodedStrings.ReadString(2498) + UnityApp.GetLastErrorString + EncodedStrings.ReadString(11786)
        MiscHelpers.ShowMessage(message, EncodedStrings.ReadString(2286))
    End Sub
    ''' <summary>
    ''' For each header the steps run in order: choose the object type, normalise nulls, call New,
    ''' set header fields, append item lines and then summary lines, set the print and send fields,
    ''' fill account codes, and Post. Several header and item fields are rewritten in place, so the
    ''' caller's array keeps the changes after the call.
    ''' </summary>
    Public Sub ExportInvoices(headers As ReportTypes.ReportHeader())
        ' headers must not be Nothing; an empty array runs no iterations and posts nothing.
        For n As Integer = 0 To headers.Count - 1
            Dim d As UnityObjects.Data
            ' Titles 7, 8 and 9 produce a sales invoice object; every other title, including 1,
            ' produces a purchase invoice object.
            If headers(n).Title = 7 Or headers(n).Title = 8 Or headers(n).Title = 9 Then
                d = UnityApp.NewDataObject(UnityObjects.DataObjectType.doSalesInvoice)
            Else
                d = UnityApp.NewDataObject(UnityObjects.DataObjectType.doPurchInvoice)
            End If
            ' Address gets a non-empty default from id 10781, while the other strings become "".
            ' This happens before the Items check, so even headers that are later skipped are
            ' normalised in the caller's array.
            If headers(n).Address Is Nothing Then headers(n).Address = EncodedStrings.ReadString(10781)
            If headers(n).City Is Nothing Then headers(n).City = ""
            If headers(n).Reference Is Nothing Then headers(n).Reference = ""
            If headers(n).Phone Is Nothing Then headers(n).Phone = ""
            If headers(n).Email Is Nothing Then headers(n).Email = ""
            If headers(n).Template Is Nothing Then headers(n).Template = ""
            If headers(n).Reason Is Nothing Then headers(n).Reason = ""
            ' When Notes is an array it must hold at least six entries, or indexing 5 throws. Only
            ' the first four are written to the record below.
            If IsArray(headers(n).Notes) Then
                If headers(n).Notes(0) Is Nothing Then headers(n).Notes(0) = ""
                If headers(n).Notes(1) Is Nothing Then headers(n).Notes(1) = ""
                If headers(n).Notes(2) Is Nothing Then headers(n).Notes(2) = ""
                If headers(n).Notes(3) Is Nothing Then headers(n).Notes(3) = ""
                If headers(n).Notes(4) Is Nothing Then headers(n).Notes(4) = ""
                If headers(n).Notes(5) Is Nothing Then headers(n).Notes(5) = ""
            End If
            If headers(n).Caption Is Nothing Then headers(n).Caption = ""
            If headers(n).Country Is Nothing Then headers(n).Country = ""
            If headers(n).Format Is Nothing Then headers(n).Format = ""
            ' Everything from New to Post sits inside this test, so a header whose Items is not an
            ' array gets no record, no Post and no error message.
            If IsArray(headers(n).Items) Then
                For i As Integer = 0 To headers(n).Items.Count - 1
                    If headers(n).Items(i).Code Is Nothing Then headers(n).Items(i).Code = ""
                    If headers(n).Items(i).Name Is Nothing Then headers(n).Items(i).Name = ""
                    If headers(n).Items(i).Unit Is Nothing Then headers(n).Items(i).Unit = ""
                    If headers(n).Items(i).Description Is Nothing Then headers(n).Items(i).Description = ""
                    If headers(n).Items(i).Currency Is Nothing Then headers(n).Items(i).Currency = ""
                Next
                ' New must run before any FieldByName assignment, because it prepares the fresh
                ' record that the field values populate.
                d.[New]()
                d.DataFields.FieldByName(EncodedStrings.ReadString(10663)).Value = headers(n).Title
                d.DataFields.FieldByName(EncodedStrings.ReadString(10768)).Value = headers(n).Address
                d.DataFields.FieldByName(EncodedStrings.ReadString(10687)).Value = headers(n).CreatedAt
                ' CreatedAt is stored in two fields as a date and in a third as the integer form
                ' returned by MiscHelpers.DateToInt.
                d.DataFields.FieldByName(EncodedStrings.ReadString(10696)).Value = headers(n).CreatedAt
                d.DataFields.FieldByName(EncodedStrings.ReadString(11025)).Value = MiscHelpers.DateToInt(headers(n).CreatedAt)
                d.DataFields.FieldByName(EncodedStrings.ReadString(11326)).Value = headers(n).Reference
                d.DataFields.FieldByName(EncodedStrings.ReadString(11034)).Value = headers(n).City
                d.DataFields.FieldByName(EncodedStrings.ReadString(11857)).Value = headers(n).Country
                d.DataFields.FieldByName(EncodedStrings.ReadString(11370)).Value = headers(n).Owner
                d.DataFields.FieldByName(EncodedStrings.ReadString(11299)).Value = headers(n).Email
                d.DataFields.FieldByName(EncodedStrings.ReadString(10730)).Value = headers(n).Year
                d.DataFields.FieldByName(EncodedStrings.ReadString(11122)).Value = headers(n).Month
                d.DataFields.FieldByName(EncodedStrings.ReadString(11072)).Value = headers(n).LineNumber
                d.DataFields.FieldByName(EncodedStrings.ReadString(11091)).Value = headers(n).Level
                d.DataFields.FieldByName(EncodedStrings.ReadString(10747)).Value = headers(n).Day
                d.DataFields.FieldByName(EncodedStrings.ReadString(10877)).Value = headers(n).Phone
                d.DataFields.FieldByName(EncodedStrings.ReadString(11347)).Value = headers(n).Caption
                d.DataFields.FieldByName(EncodedStrings.ReadString(11832)).Value = headers(n).Template
                d.DataFields.FieldByName(EncodedStrings.ReadString(22913)).Value = headers(n).Footer
                If headers(n).Title = 7 Then
                    d.DataFields.FieldByName(EncodedStrings.ReadString(22942)).Value = 1
                End If
                ' Header field 11137 receives the fixed value 18; the same id holds the quantity
                ' on item lines.
                d.DataFields.FieldByName(EncodedStrings.ReadString(11137)).Value = 18
                If IsArray(headers(n).Notes) Then
                    d.DataFields.FieldByName(EncodedStrings.ReadString(11261)).Value = headers(n).Notes(0)
                    d.DataFields.FieldByName(EncodedStrings.ReadString(11872)).Value = headers(n).Notes(1)
                    d.DataFields.FieldByName(EncodedStrings.ReadString(22975)).Value = headers(n).Notes(2)
                    d.DataFields.FieldByName(EncodedStrings.ReadString(22988)).Value = headers(n).Notes(3)
                End If
                d.DataFields.FieldByName(EncodedStrings.ReadString(23001)).Value = headers(n).Format
                If headers(n).IsFinal Then
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23012)).Value = 1
                Else
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23012)).Value = 0
                End If
                d.DataFields.FieldByName(EncodedStrings.ReadString(10848)).Value = 1
                d.DataFields.FieldByName(EncodedStrings.ReadString(23035)).Value = 0
                d.DataFields.FieldByName(EncodedStrings.ReadString(23066)).Value = headers(n).Reason
                ' Draft headers set field 23083 to 2 and carry Hash and Token. The same two field
                ' ids are also written on qualifying item lines further down.
                If headers(n).IsDraft Then
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23083)).Value = 2
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23110)).Value = headers(n).Hash
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23139)).Value = headers(n).Token
                End If
                Dim drow As UnityObjects.Lines
                ' drow refers to the line collection of field 11274. Each AppendLine followed by
                ' Count - 1 gives the index of the line just added, which the following
                ' assignments fill.
                drow = d.DataFields.FieldByName(EncodedStrings.ReadString(11274)).Lines
                Dim index As Integer
                For i As Integer = 0 To headers(n).Items.Count - 1
                    drow.AppendLine()
                    index = drow.Count - 1
                    ' Kind goes into field 10663, the same id the header uses for Title.
                    drow(index).FieldByName(EncodedStrings.ReadString(10663)).Value = headers(n).Items(i).Kind
                    ' Kind 2 lines carry only tax data: the rate goes in when it is positive, and
                    ' a positive amount sets flag 23199 and stores the amount in 11570. All other
                    ' kinds get the full set of item fields.
                    If headers(n).Items(i).Kind = 2 Then
                        If (headers(n).Items(i).TaxRate > 0) Then
                            drow(index).FieldByName(EncodedStrings.ReadString(23172)).Value = headers(n).Items(i).TaxRate
                        End If
                        If (headers(n).Items(i).TaxAmount > 0) Then
                            drow(index).FieldByName(EncodedStrings.ReadString(23199)).Value = 1
                            drow(index).FieldByName(EncodedStrings.ReadString(11570)).Value = headers(n).Items(i).TaxAmount
                        End If
                    Else
                        drow(index).FieldByName(EncodedStrings.ReadString(11431)).Value = headers(n).Items(i).Code
                        drow(index).FieldByName(EncodedStrings.ReadString(11492)).Value = headers(n).Items(i).LineNumber
                        drow(index).FieldByName(EncodedStrings.ReadString(11515)).Value = headers(n).Items(i).Level
                        drow(index).FieldByName(EncodedStrings.ReadString(11542)).Value = headers(n).Items(i).UnitPrice
                        ' Discount is scaled by 1 + Quantity/100. With Title 7, a non-taxable
                        ' item, Discount 100 and Quantity 20, the result is 100 × 1.2 = 120. With
                        ' Title 8 or 9 and a taxable item, 120 / 1.2 = 100. Any other title and
                        ' flag combination leaves Discount unchanged before rounding.
                        If (headers(n).Title = 7 And headers(n).Items(i).IsTaxable = False) Then
                            headers(n).Items(i).Discount *= (1 + (headers(n).Items(i).Quantity / 100))
                        ElseIf (headers(n).Title = 8 Or headers(n).Title = 9) And headers(n).Items(i).IsTaxable = True Then
                            headers(n).Items(i).Discount /= (1 + (headers(n).Items(i).Quantity / 100))
                        ElseIf (headers(n).Title = 1 And headers(n).Items(i).IsTaxable = True) Then
                            headers(n).Items(i).Discount /= (1 + (headers(n).Items(i).Quantity / 100))
                        End If
                        ' Math.Round with two digits uses round-half-to-even, so 2.125 becomes
                        ' 2.12 and 10 / 1.03 ≈ 9.7087 becomes 9.71. The rounded value is written
                        ' back into the item, so exporting the same array again scales it again.
                        headers(n).Items(i).Discount = Math.Round(headers(n).Items(i).Discount, 2)
                        drow(index).FieldByName(EncodedStrings.ReadString(11559)).Value = headers(n).Items(i).Discount
                        drow(index).FieldByName(EncodedStrings.ReadString(11137)).Value = headers(n).Items(i).Quantity
                        drow(index).FieldByName(EncodedStrings.ReadString(11581)).Value = headers(n).Items(i).Barcode
                        If (headers(n).Title = 7) Then
                            drow(index).FieldByName(EncodedStrings.ReadString(11642)).Value = 1
                        End If
                        drow(index).FieldByName(EncodedStrings.ReadString(23224)).Value = headers(n).Items(i).Unit
                        drow(index).FieldByName(EncodedStrings.ReadString(11885)).Value = headers(n).Items(i).Description
                        drow(index).FieldByName(EncodedStrings.ReadString(10784)).Value = headers(n).Items(i).Currency
                        ' The header Email is repeated on every non-Kind-2 item line.
                        drow(index).FieldByName(EncodedStrings.ReadString(23241)).Value = headers(n).Email
                        ' Name was normalised to "" above, so this single test covers both null
                        ' and empty. Only a named item sets field 23264 and flag 23287.
                        If Not (headers(n).Items(i).Name = "") Then
                            drow(index).FieldByName(EncodedStrings.ReadString(23264)).Value = headers(n).Items(i).Name
                            drow(index).FieldByName(EncodedStrings.ReadString(23287)).Value = 1
                        End If
                        ' The test uses Discount after scaling and rounding. VB's And and Or
                        ' evaluate both operands, so every condition is computed even when the
                        ' first is False.
                        If (headers(n).IsDraft And (headers(n).Items(i).Quantity = 0 Or headers(n).Items(i).Discount = 0)) Then
                            drow(index).FieldByName(EncodedStrings.ReadString(23110)).Value = headers(n).Hash
                            drow(index).FieldByName(EncodedStrings.ReadString(23139)).Value = headers(n).Token
                        End If
                    End If
                Next

                ' Summary lines follow the item lines in a fixed order: Totals, Rates, Balances,
                ' Amounts, Weight, then Deposit. Each positive Totals entry becomes a Kind 2 line
                ' with flag 23306, and its value goes in field 23172, the same field as an item
                ' tax rate. Totals {18, 0, 8} therefore add two lines, and zero or negative
                ' entries add none.
                If IsArray(headers(n).Totals) Then
                    For j As Integer = 0 To headers(n).Totals.Count - 1
                        If headers(n).Totals(j) > 0 Then
                            drow.AppendLine()
                            index = drow.Count - 1
                            drow(index).FieldByName(EncodedStrings.ReadString(10663)).Value = 2
                            drow(index).FieldByName(EncodedStrings.ReadString(23306)).Value = 1
                            drow(index).FieldByName(EncodedStrings.ReadString(23172)).Value = headers(n).Totals(j)
                        End If
                    Next
                End If
                ' Rates use the amount form instead: flag 23199 plus the value in 11570, the same
                ' pair a Kind 2 item uses for TaxAmount.
                If IsArray(headers(n).Rates) Then
                    For j As Integer = 0 To headers(n).Rates.Count - 1
                        If headers(n).Rates(j) > 0 Then
                            drow.AppendLine()
                            index = drow.Count - 1
                            drow(index).FieldByName(EncodedStrings.ReadString(10663)).Value = 2
                            drow(index).FieldByName(EncodedStrings.ReadString(23306)).Value = 1
                            drow(index).FieldByName(EncodedStrings.ReadString(23199)).Value = 1
                            drow(index).FieldByName(EncodedStrings.ReadString(11570)).Value = headers(n).Rates(j)
                        End If
                    Next
                End If
                ' Balances mirror Totals and Amounts mirror Rates, except that these lines are
                ' Kind 3.
                If IsArray(headers(n).Balances) Then
                    For j As Integer = 0 To headers(n).Balances.Count - 1
                        If headers(n).Balances(j) > 0 Then
                            drow.AppendLine()
                            index = drow.Count - 1
                            drow(index).FieldByName(EncodedStrings.ReadString(10663)).Value = 3
                            drow(index).FieldByName(EncodedStrings.ReadString(23306)).Value = 1
                            drow(index).FieldByName(EncodedStrings.ReadString(23172)).Value = headers(n).Balances(j)
                        End If
                    Next
                End If
                If IsArray(headers(n).Amounts) Then
                    For j As Integer = 0 To headers(n).Amounts.Count - 1
                        If headers(n).Amounts(j) > 0 Then
                            drow.AppendLine()
                            index = drow.Count - 1
                            drow(index).FieldByName(EncodedStrings.ReadString(10663)).Value = 3
                            drow(index).FieldByName(EncodedStrings.ReadString(23306)).Value = 1
                            drow(index).FieldByName(EncodedStrings.ReadString(23199)).Value = 1
                            drow(index).FieldByName(EncodedStrings.ReadString(11570)).Value = headers(n).Amounts(j)
                        End If
                    Next
                End If
                ' Adds a Kind 3 amount line only when Weight is positive. Signature goes in field
                ' 11431, the item code field, and Width goes in 11137, the item quantity field.
                If headers(n).Weight > 0 Then
                    drow.AppendLine()
                    index = drow.Count - 1
                    drow(index).FieldByName(EncodedStrings.ReadString(10663)).Value = 3
                    drow(index).FieldByName(EncodedStrings.ReadString(11431)).Value = headers(n).Signature
                    drow(index).FieldByName(EncodedStrings.ReadString(23306)).Value = 1
                    drow(index).FieldByName(EncodedStrings.ReadString(23199)).Value = 1
                    drow(index).FieldByName(EncodedStrings.ReadString(11570)).Value = headers(n).Weight
                    drow(index).FieldByName(EncodedStrings.ReadString(11137)).Value = headers(n).Width
                End If
                ' Same shape as the Weight line, with Comment in the code field, Deposit as the
                ' amount and Balance in the quantity field.
                If headers(n).Deposit > 0 Then
                    drow.AppendLine()
                    index = drow.Count - 1
                    drow(index).FieldByName(EncodedStrings.ReadString(10663)).Value = 3
                    drow(index).FieldByName(EncodedStrings.ReadString(11431)).Value = headers(n).Comment
                    drow(index).FieldByName(EncodedStrings.ReadString(23306)).Value = 1
                    drow(index).FieldByName(EncodedStrings.ReadString(23199)).Value = 1
                    drow(index).FieldByName(EncodedStrings.ReadString(11570)).Value = headers(n).Deposit
                    drow(index).FieldByName(EncodedStrings.ReadString(11137)).Value = headers(n).Balance
                End If
                ' Field 23331 is set here and again in the IsSent block. When both flags are true,
                ' the later assignment wins and the field ends as 3.
                If headers(n).IsPrinted Then
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23331)).Value = 1
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23348)).Value = 2
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23369)).Value = 1
                End If
                If headers(n).IsSent Then
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23331)).Value = 3
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23348)).Value = 2
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23410)).Value = headers(n).Header
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23451)).Value = headers(n).Version
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23506)).Value = headers(n).Subject
                    ' Only when Version equals the text for id 23563 is Subject also copied into a
                    ' second field, 23566.
                    If headers(n).Version = EncodedStrings.ReadString(23563) Then
                        d.DataFields.FieldByName(EncodedStrings.ReadString(23566)).Value = headers(n).Subject
                    End If
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23621)).Value = headers(n).Summary
                    ' DueDate is stored as text produced by VB's Format with the pattern from id
                    ' 12402.
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23672)).Value = Format(headers(n).DueDate, EncodedStrings.ReadString(12402))
                    d.DataFields.FieldByName(EncodedStrings.ReadString(23727)).Value = 1
                    ' These fields are filled only for headers that are both sent and archived.
                    If headers(n).IsArchived Then
                        d.DataFields.FieldByName(EncodedStrings.ReadString(23780)).Value = 1
                        ' PostalCode goes into field 23901 in both branches. The branches differ
                        ' only in which other address and tax fields they set.
                        If headers(n).IsLocked Then
                            d.DataFields.FieldByName(EncodedStrings.ReadString(23825)).Value = 1
                            d.DataFields.FieldByName(EncodedStrings.ReadString(23864)).Value = headers(n).Street
                            d.DataFields.FieldByName(EncodedStrings.ReadString(23901)).Value = headers(n).PostalCode
                            d.DataFields.FieldByName(EncodedStrings.ReadString(23946)).Value = headers(n).Fax
                        Else
                            d.DataFields.FieldByName(EncodedStrings.ReadString(23993)).Value = headers(n).TaxNumber
                            d.DataFields.FieldByName(EncodedStrings.ReadString(23901)).Value = headers(n).PostalCode
                            d.DataFields.FieldByName(EncodedStrings.ReadString(24030)).Value = headers(n).Website
                            d.DataFields.FieldByName(EncodedStrings.ReadString(24065)).Value = headers(n).TaxOffice
                        End If
                        ' These ten fields are written for every archived header, whichever branch
                        ' ran above.
                        d.DataFields.FieldByName(EncodedStrings.ReadString(24106)).Value = headers(n).BankName
                        d.DataFields.FieldByName(EncodedStrings.ReadString(24143)).Value = headers(n).Contact
                        d.DataFields.FieldByName(EncodedStrings.ReadString(24180)).Value = headers(n).Department
                        d.DataFields.FieldByName(EncodedStrings.ReadString(24223)).Value = headers(n).Project
                        d.DataFields.FieldByName(EncodedStrings.ReadString(24258)).Value = headers(n).Iban
                        d.DataFields.FieldByName(EncodedStrings.ReadString(24303)).Value = headers(n).Region
                        d.DataFields.FieldByName(EncodedStrings.ReadString(24338)).Value = headers(n).Channel
                        d.DataFields.FieldByName(EncodedStrings.ReadString(24387)).Value = headers(n).Remark
                        d.DataFields.FieldByName(EncodedStrings.ReadString(24428)).Value = headers(n).Recipient
                        d.DataFields.FieldByName(EncodedStrings.ReadString(24469)).Value = headers(n).Sender
                    End If
                End If
                ' Runs on the fully populated record, after every header field and line has been
                ' set and before Post.
                d.FillAccCodes()

                ' A failed Post reports the error with the header's Phone appended to the prefix
                ' text. The loop then continues with the next header; there is no retry and no
                ' exception is raised.
                If Not d.Post Then
                    ReportError(d, EncodedStrings.ReadString(24510) + headers(n).Phone)
                End If
                ' The line collection is cleared after Post, whether or not it succeeded.
                drow.Clear()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Plain value type holding connection parameters; Dim inside a Structure declares Public
    ''' fields, so callers read and set them directly through Settings.
    ''' </summary>
    Public Structure ConnectionSettings
        Dim serverPart As String
        Dim databasePart As String
        Dim portPart As Integer
        Dim userPart As String
        Dim passwordPart As String
        Dim ownerPart As String
        Dim extraPart1 As Integer
        Dim extraPart2 As String
        Dim serialPart As String
    End Structure
End Module
End Namespace
