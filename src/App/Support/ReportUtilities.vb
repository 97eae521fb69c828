' Builds a text report from an array of report headers and writes it to disk, with helpers for a
' yes/no prompt and two string scrubbers. WriteReport first replaces null string fields of each
' header and its items with empty strings. It then appends fixed lines read from EncodedStrings
' around the header, note, item, total, weight, deposit and sent/archived values, all into one
' StringBuilder. The finished text goes to SaveTextFile, which calls ConfirmPrompt before
' replacing an existing file. CleanText and NormalizeText stand apart from that path: each applies
' a fixed sequence of replacements and returns an empty string on any exception.
Imports System.IO
Imports System.Text

Namespace App.Support
Module ReportUtilities
    ''' <summary>
    ''' Shows a modal Yes/No question box with Yes as the default button and blocks until the user
    ''' answers; only a Yes click returns True, so any other result counts as a refusal.
    ''' </summary>
    Public Function ConfirmPrompt(message As String) As Boolean
        If MsgBox(message, vbQuestion + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, EncodedStrings.ReadString(10216)) = MsgBoxResult.Yes Then
            ConfirmPrompt = True
        Else
            ConfirmPrompt = False
        End If
    End Function

    ''' <summary>
    ''' Removes seven fixed substrings one after another, so each later pattern is searched in the
    ''' output of the earlier removals. A null argument raises NullReferenceException on the first
    ''' Replace, which the Catch turns into an empty string, so callers never get Nothing back.
    ''' </summary>
    Public Function CleanText(text As String) As String
        Try
            text = text.Replace(EncodedStrings.ReadString(24535), "")
            text = text.Replace(EncodedStrings.ReadString(24538), "")
            text = text.Replace(EncodedStrings.ReadString(24541), "")
            text = text.Replace(EncodedStrings.ReadString(24544), "")
            text = text.Replace(EncodedStrings.ReadString(10298), "")
            text = text.Replace(EncodedStrings.ReadString(11786), "")
            text = text.Replace(EncodedStrings.ReadString(24547), "")
            Return text
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Uppercases first, so the seven patterns are matched against uppercased text and any
    ''' lowercase letters in them can never match. The first five patterns are the same keys
    ''' CleanText removes, but here each is swapped for its own replacement. The last two are
    ''' removed. As in CleanText, null input or any failure yields an empty string.
    ''' </summary>
    Public Function NormalizeText(text As String) As String
        Try
            text = text.ToUpper()
            ' Replacements run in order, so a replacement value that contains a pattern used on a
            ' later line will be rewritten again by that line.
            text = text.Replace(EncodedStrings.ReadString(24535), EncodedStrings.ReadString(24550))
            text = text.Replace(EncodedStrings.ReadString(24538), EncodedStrings.ReadString(24561))
            text = text.Replace(EncodedStrings.ReadString(24541), EncodedStrings.ReadString(24570))
            text = text.Replace(EncodedStrings.ReadString(24544), EncodedStrings.ReadString(24579))
            text = text.Replace(EncodedStrings.ReadString(10298), EncodedStrings.ReadString(24592))
            text = text.Replace(EncodedStrings.ReadString(11786), "")
            text = text.Replace(EncodedStrings.ReadString(24547), "")
            Return text
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Writes content to path, replacing any existing file only after the user agrees; a refusal
    ''' returns silently, so the caller cannot tell that nothing was written.
    ''' </summary>
    Public Sub SaveTextFile(content As String, path As String)
        Dim writer As StreamWriter = Nothing
        If File.Exists(path) Then
            ' The prompt text is the full path followed by a fixed suffix; answering No leaves the
            ' existing file untouched.
            If ConfirmPrompt(path + EncodedStrings.ReadString(24605)) = False Then Exit Sub
            File.Delete(path)
        End If
        ' The encoding is looked up by name through Encoding.GetEncoding, and append is False, so
        ' the file is created fresh. The constructor runs outside the Try, so if it fails there is
        ' no writer to close and the exception goes to the caller.
        writer = New StreamWriter(path, False, System.Text.Encoding.GetEncoding(EncodedStrings.ReadString(15399)))
        Try
            writer.Write(content)
        Finally
            writer.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Builds the whole report in memory and saves it once at the end, so a failure partway through
    ''' leaves no partial file. When headers is Nothing, nothing is built and no file is touched.
    ''' </summary>
    Public Sub WriteReport(headers() As ReportTypes.ReportHeader, fileName As String)
        Dim i As Integer = Nothing
        Dim j As Integer = Nothing
        Dim dateText As String = ""
        Dim timeText As String = ""
        Dim builder As StringBuilder = New StringBuilder("")
        If headers IsNot Nothing Then
            ' First pass: the listed string fields are set to empty strings in place, so the
            ' caller's array is changed by this call as well as read.
            For i = 0 To headers.Count - 1
                If headers(i).Address Is Nothing Then headers(i).Address = ""
                If headers(i).Phone Is Nothing Then headers(i).Phone = ""
                If headers(i).Template Is Nothing Then headers(i).Template = ""

                ' When Notes is an array, indexes 0 through 5 are filled, so it must hold at least
                ' six elements or this throws IndexOutOfRangeException. Only indexes 0 to 3 are
                ' written later.
                If IsArray(headers(i).Notes) Then
                    If headers(i).Notes(0) Is Nothing Then headers(i).Notes(0) = ""
                    If headers(i).Notes(1) Is Nothing Then headers(i).Notes(1) = ""
                    If headers(i).Notes(2) Is Nothing Then headers(i).Notes(2) = ""
                    If headers(i).Notes(3) Is Nothing Then headers(i).Notes(3) = ""
                    If headers(i).Notes(4) Is Nothing Then headers(i).Notes(4) = ""
                    If headers(i).Notes(5) Is Nothing Then headers(i).Notes(5) = ""
                End If

                If headers(i).Reference Is Nothing Then headers(i).Reference = ""
                If headers(i).Country Is Nothing Then headers(i).Country = ""
                If headers(i).Caption Is Nothing Then headers(i).Caption = ""
                If headers(i).Reason Is Nothing Then headers(i).Reason = ""

                ' Items entries get the same treatment; Barcode is not among the fields filled
                ' here.
                If IsArray(headers(i).Items) Then
                    For j = 0 To headers(i).Items.Count - 1
                        If headers(i).Items(j).Code Is Nothing Then headers(i).Items(j).Code = ""
                        If headers(i).Items(j).Name Is Nothing Then headers(i).Items(j).Name = ""
                        If headers(i).Items(j).Unit Is Nothing Then headers(i).Items(j).Unit = ""
                        If headers(i).Items(j).Description Is Nothing Then headers(i).Items(j).Description = ""
                        If headers(i).Items(j).Currency Is Nothing Then headers(i).Items(j).Currency = ""
                    Next
                End If
            Next

            builder.AppendLine(EncodedStrings.ReadString(12113))
            ' Only the first header's Title picks the opening line, and the same test at the end
            ' picks the closing line, so mixed Title values in one array still get a single
            ' wrapper chosen by element 0.
            If headers(0).Title = 8 Or headers(0).Title = 7 Then
                builder.AppendLine(EncodedStrings.ReadString(24674))
            Else
                builder.AppendLine(EncodedStrings.ReadString(12235))
            End If

            ' Second pass: a header whose Items is not an array produces no output at all, not
            ' even its own fields.
            For i = 0 To headers.Count - 1
                If IsArray(headers(i).Items) Then

                    builder.AppendLine(EncodedStrings.ReadString(15189))
                    builder.AppendLine(EncodedStrings.ReadString(24707) + headers(i).Title + EncodedStrings.ReadString(24720))
                    builder.AppendLine(EncodedStrings.ReadString(24735) + headers(i).Address + EncodedStrings.ReadString(24752))
                    ' The same format string is used for DueDate further down, so both dates
                    ' appear in one layout.
                    dateText = Format(headers(i).CreatedAt, EncodedStrings.ReadString(12402))
                    ' Packs the time into one integer with hour, minute and second in the top
                    ' three bytes and the low byte zero. For 10:30:15 this is 15*256 + 30*65536 +
                    ' 10*16777216 = 3840 + 1966080 + 167772160 = 169742080. The largest value, at
                    ' 23:59:59, is 389757696, which fits in Integer.
                    Dim timeValue = headers(i).CreatedAt.Second * 256 + headers(i).CreatedAt.Minute * 256 * 256 + headers(i).CreatedAt.Hour * 256 * 256 * 256
                    timeText = timeValue.ToString()
                    builder.AppendLine(EncodedStrings.ReadString(12423) + dateText + EncodedStrings.ReadString(12436))
                    builder.AppendLine(EncodedStrings.ReadString(12451) + dateText + EncodedStrings.ReadString(12472))
                    builder.AppendLine(EncodedStrings.ReadString(24771) + timeText + EncodedStrings.ReadString(24784))
                    builder.AppendLine(EncodedStrings.ReadString(13748) + headers(i).Reference + EncodedStrings.ReadString(13773))
                    builder.AppendLine(EncodedStrings.ReadString(13856) + headers(i).Owner + EncodedStrings.ReadString(13879))
                    builder.AppendLine(EncodedStrings.ReadString(13112) + headers(i).City + EncodedStrings.ReadString(13133))
                    builder.AppendLine(EncodedStrings.ReadString(12495) + CType(headers(i).Year, String) + EncodedStrings.ReadString(12516))
                    builder.AppendLine(EncodedStrings.ReadString(13213) + CType(headers(i).LineNumber, String) + EncodedStrings.ReadString(13236))
                    builder.AppendLine(EncodedStrings.ReadString(13261) + CType(headers(i).LineNumber, String) + EncodedStrings.ReadString(13296))
                    builder.AppendLine(EncodedStrings.ReadString(12971) + headers(i).Phone + EncodedStrings.ReadString(12996))
                    builder.AppendLine(EncodedStrings.ReadString(15451) + headers(i).Template + EncodedStrings.ReadString(15480))
                    builder.AppendLine(EncodedStrings.ReadString(24799) + headers(i).Footer + EncodedStrings.ReadString(24832))

                    builder.AppendLine(EncodedStrings.ReadString(13373))

                    If headers(i).Title = 7 Then
                        builder.AppendLine(EncodedStrings.ReadString(24867))
                    End If
                    If IsArray(headers(i).Notes) Then
                        ' Only the first four notes are emitted, each wrapped in its own fixed
                        ' prefix and suffix.
                        builder.AppendLine(EncodedStrings.ReadString(15511) + headers(i).Notes(0) + EncodedStrings.ReadString(15528))
                        builder.AppendLine(EncodedStrings.ReadString(24944) + headers(i).Notes(1) + EncodedStrings.ReadString(24961))
                        builder.AppendLine(EncodedStrings.ReadString(24980) + headers(i).Notes(2) + EncodedStrings.ReadString(24997))
                        builder.AppendLine(EncodedStrings.ReadString(25016) + headers(i).Notes(3) + EncodedStrings.ReadString(25033))
                    End If

                    builder.AppendLine(EncodedStrings.ReadString(15771))

                    builder.AppendLine(EncodedStrings.ReadString(25052))
                    builder.AppendLine(EncodedStrings.ReadString(13800) + headers(i).Caption + EncodedStrings.ReadString(13827))
                    builder.AppendLine(EncodedStrings.ReadString(25109) + headers(i).Reason + EncodedStrings.ReadString(25130))
                    ' Draft headers add a fixed line plus the header's Hash and Token at header
                    ' level; the same two values can be repeated per item further down.
                    If headers(i).IsDraft Then
                        builder.AppendLine(EncodedStrings.ReadString(25153))
                        builder.AppendLine(EncodedStrings.ReadString(25218) + headers(i).Hash + EncodedStrings.ReadString(25251))
                        builder.AppendLine(EncodedStrings.ReadString(25286) + headers(i).Token + EncodedStrings.ReadString(25323))
                    End If
                    builder.AppendLine(EncodedStrings.ReadString(13948))

                    ' One block per item, in array order, each opened and closed by the same fixed
                    ' lines used for totals, weight and deposit blocks.
                    For j = 0 To headers(i).Items.Count - 1
                        builder.AppendLine(EncodedStrings.ReadString(13977))
                        builder.AppendLine(EncodedStrings.ReadString(24707) + CType(headers(i).Items(j).Kind, String) + EncodedStrings.ReadString(24720))
                        builder.AppendLine(EncodedStrings.ReadString(14004) + headers(i).Items(j).Code + EncodedStrings.ReadString(14031))
                        builder.AppendLine(EncodedStrings.ReadString(12688) + headers(i).Items(j).Currency + EncodedStrings.ReadString(12715))
                        builder.AppendLine(EncodedStrings.ReadString(14156) + CType(headers(i).Items(j).LineNumber, String) + EncodedStrings.ReadString(14183))
                        builder.AppendLine(EncodedStrings.ReadString(14212) + CType(headers(i).Items(j).LineNumber, String) + EncodedStrings.ReadString(14243))
                        ' Str always uses a period as the decimal separator and puts a leading
                        ' space before non-negative numbers, so amounts come out the same whatever
                        ' the machine's culture.
                        builder.AppendLine(EncodedStrings.ReadString(25362) + Str(headers(i).Items(j).UnitPrice) + EncodedStrings.ReadString(25383))
                        ' For Title 7, a non-taxable line has Quantity applied as a percentage on
                        ' top of Discount. For Title 8, a taxable line has it taken back out. With
                        ' Discount 100 and Quantity 20, the result is 120 under Title 7, and 120
                        ' under Title 8 becomes 100. VB's / is floating division, so an integer
                        ' Quantity is not truncated. The adjusted value is kept apart from the item,
                        ' so exporting the same array again gives the same amounts.
                        Dim discount As Double = headers(i).Items(j).Discount
                        If headers(i).Title = 7 And headers(i).Items(j).IsTaxable = False Then
                            discount = discount * (1 + headers(i).Items(j).Quantity / 100)
                        ElseIf headers(i).Title = 8 And headers(i).Items(j).IsTaxable Then
                            discount = discount / (1 + headers(i).Items(j).Quantity / 100)
                        End If
                        ' The adjusted discount is written, not the stored Discount, so for Titles
                        ' 7 and 8 the output differs from the item's field.
                        builder.AppendLine(EncodedStrings.ReadString(14321) + Str(discount) + EncodedStrings.ReadString(14336))
                        builder.AppendLine(EncodedStrings.ReadString(25406))
                        builder.AppendLine(EncodedStrings.ReadString(25463))
                        builder.AppendLine(EncodedStrings.ReadString(12688) + headers(i).Items(j).Currency + EncodedStrings.ReadString(12715))
                        builder.AppendLine(EncodedStrings.ReadString(14385) + headers(i).Items(j).Barcode + EncodedStrings.ReadString(14408))
                        builder.AppendLine(EncodedStrings.ReadString(14433))
                        builder.AppendLine(EncodedStrings.ReadString(14486))
                        If headers(i).Title = 7 Then
                            builder.AppendLine(EncodedStrings.ReadString(14539))
                        End If
                        ' Quantity is written unchanged, even for the Title 7 and 8 items whose
                        ' discount was scaled by it.
                        builder.AppendLine(EncodedStrings.ReadString(14600) + Str(headers(i).Items(j).Quantity) + EncodedStrings.ReadString(14621))

                        builder.AppendLine(EncodedStrings.ReadString(14740))

                        builder.AppendLine(EncodedStrings.ReadString(25052))

                        builder.AppendLine(EncodedStrings.ReadString(25508))
                        builder.AppendLine(EncodedStrings.ReadString(25557))
                        ' The name lines are skipped for an empty Name. This includes names that
                        ' were Nothing, since the first pass turned those into empty strings.
                        If headers(i).Items(j).Name <> "" Then
                            builder.AppendLine(EncodedStrings.ReadString(25606) + headers(i).Items(j).Name + EncodedStrings.ReadString(25633))
                            builder.AppendLine(EncodedStrings.ReadString(25662))
                        End If
                        ' Uses the adjusted discount, so a draft item with Discount 0 or Quantity
                        ' 0 repeats the header's Hash and Token inside its own block. With
                        ' Discount 50 and Quantity 10 under Title 7, discount becomes 55 and
                        ' nothing is added.
                        If headers(i).IsDraft = True And (headers(i).Items(j).Quantity = 0 Or discount = 0) Then
                            builder.AppendLine(EncodedStrings.ReadString(25218) + headers(i).Hash + EncodedStrings.ReadString(25251))
                            builder.AppendLine(EncodedStrings.ReadString(25286) + headers(i).Token + EncodedStrings.ReadString(25323))
                        End If
                        builder.AppendLine(EncodedStrings.ReadString(14833))
                    Next
                    ' Each positive entry of Totals gets its own block; zero and negative entries
                    ' are skipped, so the count of blocks can be less than the array length.
                    If IsArray(headers(i).Totals) Then

                        For j = 0 To headers(i).Totals.Count - 1
                            If headers(i).Totals(j) > 0 Then
                                builder.AppendLine(EncodedStrings.ReadString(13977))
                                builder.AppendLine(EncodedStrings.ReadString(25711))
                                builder.AppendLine(EncodedStrings.ReadString(25740))
                                builder.AppendLine(EncodedStrings.ReadString(25795))
                                builder.AppendLine(EncodedStrings.ReadString(25856))
                                builder.AppendLine(EncodedStrings.ReadString(25901) + Str(headers(i).Totals(j)) + EncodedStrings.ReadString(25932))
                                builder.AppendLine(EncodedStrings.ReadString(25965))
                                builder.AppendLine(EncodedStrings.ReadString(14833))
                            End If
                        Next
                    End If
                    ' The weight block reuses the item-style code, amount and quantity lines,
                    ' filled with Signature, Weight and Width. It appears only for a positive
                    ' Weight.
                    If headers(i).Weight > 0 Then
                        builder.AppendLine(EncodedStrings.ReadString(13977))
                        builder.AppendLine(EncodedStrings.ReadString(26012))

                        builder.AppendLine(EncodedStrings.ReadString(14004) + headers(i).Signature + EncodedStrings.ReadString(14031))
                        builder.AppendLine(EncodedStrings.ReadString(25795))

                        builder.AppendLine(EncodedStrings.ReadString(26041))
                        builder.AppendLine(EncodedStrings.ReadString(14353) + Str(headers(i).Weight) + EncodedStrings.ReadString(14368))

                        builder.AppendLine(EncodedStrings.ReadString(14600) + Str(headers(i).Width) + EncodedStrings.ReadString(14621))

                        builder.AppendLine(EncodedStrings.ReadString(14833))
                    End If
                    ' Same layout as the weight block, filled with Comment, Deposit and Balance,
                    ' and written only when Deposit is positive; Balance is printed even when it
                    ' is zero or negative.
                    If headers(i).Deposit > 0 Then
                        builder.AppendLine(EncodedStrings.ReadString(13977))
                        builder.AppendLine(EncodedStrings.ReadString(26012))

                        builder.AppendLine(EncodedStrings.ReadString(14004) + headers(i).Comment + EncodedStrings.ReadString(14031))
                        builder.AppendLine(EncodedStrings.ReadString(25795))

                        builder.AppendLine(EncodedStrings.ReadString(26041))
                        builder.AppendLine(EncodedStrings.ReadString(14353) + Str(headers(i).Deposit) + EncodedStrings.ReadString(14368))

                        builder.AppendLine(EncodedStrings.ReadString(14600) + Str(headers(i).Balance) + EncodedStrings.ReadString(14621))

                        builder.AppendLine(EncodedStrings.ReadString(14833))
                    End If

                    ' These fixed lines are written for every header that has Items, whatever its
                    ' flags.
                    builder.AppendLine(EncodedStrings.ReadString(14862))

                    builder.AppendLine(EncodedStrings.ReadString(26102))

                    builder.AppendLine(EncodedStrings.ReadString(26131))

                    builder.AppendLine(EncodedStrings.ReadString(26150))
                    builder.AppendLine(EncodedStrings.ReadString(26195))
                    builder.AppendLine(EncodedStrings.ReadString(26260))

                    builder.AppendLine(EncodedStrings.ReadString(26281))
                    builder.AppendLine(EncodedStrings.ReadString(26312))

                    builder.AppendLine(EncodedStrings.ReadString(26381))
                    builder.AppendLine(EncodedStrings.ReadString(26450))
                    ' IsPrinted and IsSent are tested separately, so a header with both set gets
                    ' both groups, printed first.
                    If headers(i).IsPrinted Then
                        builder.AppendLine(EncodedStrings.ReadString(26507))
                        builder.AppendLine(EncodedStrings.ReadString(26552))
                        builder.AppendLine(EncodedStrings.ReadString(26605))
                    End If
                    If headers(i).IsSent Then
                        builder.AppendLine(EncodedStrings.ReadString(26698))
                        builder.AppendLine(EncodedStrings.ReadString(26552))
                        builder.AppendLine(EncodedStrings.ReadString(26743) + headers(i).Header + EncodedStrings.ReadString(26788))
                        builder.AppendLine(EncodedStrings.ReadString(26835) + headers(i).Version + EncodedStrings.ReadString(26894))
                        builder.AppendLine(EncodedStrings.ReadString(26955) + Format(headers(i).DueDate, EncodedStrings.ReadString(12402)) + EncodedStrings.ReadString(27014))
                        builder.AppendLine(EncodedStrings.ReadString(27075) + headers(i).Subject + EncodedStrings.ReadString(27136))
                        ' When Version equals one fixed string, Subject is written a second time
                        ' under a different wrapper.
                        If headers(i).Version = EncodedStrings.ReadString(23563) Then
                            builder.AppendLine(EncodedStrings.ReadString(27199) + headers(i).Subject + EncodedStrings.ReadString(27258))
                        End If
                        builder.AppendLine(EncodedStrings.ReadString(27319) + headers(i).Summary + EncodedStrings.ReadString(27374))
                        builder.AppendLine(EncodedStrings.ReadString(27431))
                        ' The archived group exists only inside the sent group, so IsArchived has
                        ' no effect unless IsSent is also True.
                        If headers(i).IsArchived Then
                            builder.AppendLine(EncodedStrings.ReadString(27548))
                            ' IsLocked chooses between two address variants; PostalCode appears in
                            ' both, and the lines after this If are written either way.
                            If headers(i).IsLocked Then
                                builder.AppendLine(EncodedStrings.ReadString(27649))
                                builder.AppendLine(EncodedStrings.ReadString(27738) + headers(i).Street + EncodedStrings.ReadString(27779))
                                builder.AppendLine(EncodedStrings.ReadString(27822) + headers(i).PostalCode + EncodedStrings.ReadString(27871))
                                builder.AppendLine(EncodedStrings.ReadString(27922) + headers(i).Fax + EncodedStrings.ReadString(27973))
                            Else
                                builder.AppendLine(EncodedStrings.ReadString(28026) + headers(i).TaxNumber + EncodedStrings.ReadString(28067))
                                builder.AppendLine(EncodedStrings.ReadString(27822) + headers(i).PostalCode + EncodedStrings.ReadString(27871))
                                builder.AppendLine(EncodedStrings.ReadString(28110) + headers(i).Website + EncodedStrings.ReadString(28149))
                                builder.AppendLine(EncodedStrings.ReadString(28190) + headers(i).TaxOffice + EncodedStrings.ReadString(28235))
                            End If
                            builder.AppendLine(EncodedStrings.ReadString(28282) + headers(i).BankName + EncodedStrings.ReadString(28323))
                            builder.AppendLine(EncodedStrings.ReadString(28366) + headers(i).Contact + EncodedStrings.ReadString(28407))
                            builder.AppendLine(EncodedStrings.ReadString(28450) + headers(i).Department + EncodedStrings.ReadString(28497))
                            builder.AppendLine(EncodedStrings.ReadString(28546) + headers(i).Project + EncodedStrings.ReadString(28585))
                            builder.AppendLine(EncodedStrings.ReadString(28626) + headers(i).Iban + EncodedStrings.ReadString(28675))
                            builder.AppendLine(EncodedStrings.ReadString(28726) + headers(i).Region + EncodedStrings.ReadString(28765))
                            builder.AppendLine(EncodedStrings.ReadString(28806) + headers(i).Channel + EncodedStrings.ReadString(28859))
                            builder.AppendLine(EncodedStrings.ReadString(28914) + headers(i).Remark + EncodedStrings.ReadString(28959))
                            builder.AppendLine(EncodedStrings.ReadString(29006) + headers(i).Recipient + EncodedStrings.ReadString(29051))
                            builder.AppendLine(EncodedStrings.ReadString(29098) + headers(i).Sender + EncodedStrings.ReadString(29143))
                        End If
                    End If
                    ' Closes the block for this header before the loop moves on.
                    builder.AppendLine(EncodedStrings.ReadString(14893))
                End If

            Next
            ' Mirrors the opening test on headers(0).Title, so the closing line always matches the
            ' opening one.
            If headers(0).Title = 8 Or headers(0).Title = 7 Then
                builder.AppendLine(EncodedStrings.ReadString(29190))
            Else
                builder.AppendLine(EncodedStrings.ReadString(15309))
            End If
            ' The save step may ask before overwriting, and a refusal discards the built report
            ' without notice.
            SaveTextFile(builder.ToString, fileName)
        End If
    End Sub

End Module
End Namespace
