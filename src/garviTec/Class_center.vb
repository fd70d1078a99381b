Option Strict Off
Imports System.Data.SqlServerCe
Namespace garviTec
''' <summary>
''' Every helper that takes no file argument connects through the Shared companydatafile, so it must
''' name the active company's file before any call, and one process works on one company file at a
''' time. Each call opens and closes its own connection.
''' </summary>
Public Class Class_center
    '
    Public Shared jobpercentdone As Integer = 0

    'this is the default database file for all applications.
    'to be changed depending on the logged in company
    Public Shared companydatafile As String = ""
    '
    Public Shared Function company_title_2() As String
        ' This reads the file in companydatafile and returns NAME1 of the first company row, or ""
        ' when the table is empty.
        Dim strconnect As String
        ' The adapter and the table are created first. The adapter is pointed at cmd further down,
        ' so Fill runs whatever text cmd holds at the moment Fill is called.
        Dim da As New SqlCeDataAdapter
        Dim dt As New DataTable
        ' The connection string names only the data source. The connection can open only after
        ' companydatafile has been set to an existing company file.
        strconnect = "Data Source = " & companydatafile
        'by default the active database is selected.
        Dim cmd As New SqlCeCommand
        Dim sqlcnt As New SqlCeConnection()
        ' Setting SelectCommand before cmd has any text is harmless, because the adapter reads the
        ' text only when Fill runs, and by then the select on company has been assigned.
        da.SelectCommand = cmd
        sqlcnt.ConnectionString = strconnect
        cmd.Connection = sqlcnt
        cmd.CommandType = CommandType.Text
        ' The connection is opened by hand before Fill. A data adapter that finds its connection
        ' already open leaves it open after filling, which is why an explicit Close follows.
        sqlcnt.Open()
        cmd.CommandText = "Select * from company"
        ' The value returned here is not kept. Only the Fill on the next line puts company rows
        ' into dt.
        cmd.ExecuteNonQuery()
        ' Fill copies every column of every company row into dt. Only the first row is read
        ' afterwards, so any further rows have no effect on the title returned.
        da.Fill(dt)
        ' The rows are already held in dt at this point, so the connection and command are
        ' released before the result is chosen.
        sqlcnt.Close()
        cmd.Dispose()
        If dt.Rows.Count > 0 Then
            ' DataTable column lookup ignores case when only one column matches, so "name1" finds
            ' NAME1. ToString turns a database null into "", so a null name and an empty table
            ' give the same result.
            Return dt.Rows(0).Item("name1").ToString
        Else
            Return ""
        End If
    End Function
    '
    Public Shared Function AddRecordAcctrans(ByVal pnumber As Integer, ByVal pvoucherno As String, ByVal ptype As String, ByVal pinvoice As Integer, ByVal pinvtype As String, ByVal pdate As Date, ByVal psortno As Integer, ByVal paccountno As Integer, ByVal paccname As String, ByVal paccountcode As String, ByVal pdebit As Decimal, ByVal pcredit As Decimal, ByVal pdetails As String, ByVal prpdetails As String, ByVal pfadetails As String, ByVal preconciled As Boolean, ByVal pcomments As String, ByVal pFaComments As String, ByVal pPosted As Boolean) As Integer
        ' Caller values never go into this text. Each one travels through a named parameter, so
        ' quotes or commas inside names and details cannot change the statement.
        Dim sSQL As String = ""
        ' The column list and the VALUES list pair by position, so a column added to one must be
        ' added to the other in the same place.
        sSQL = "INSERT INTO acctrans (number,voucherno, TYPE, INVOICE, INVTYPE, DATE, sortno, INTERNAL, accname, accCode, debit, credita, DETAILS, RPDETAILS, FaDETAILS, RECONCILED, comments, Facomments, posted) VALUES        (@number,@voucherNo,@Type,@Invoice,@InvType,@date,@SortNo,@AccountNo,@AccName,@AccountCode,@Debit,@credita,@details,@RpDetails,@FaDetails,@reconciled,@comments,@Facomments,@posted)"
        Dim strconnect As String
        ' The file is taken from companydatafile when the call is made. If companydatafile is
        ' switched between two calls, the second insert goes into the new company's file.
        strconnect = "Data Source = " & companydatafile
        'by default the active database is selected.
        Dim cmd1 As New SqlCeCommand
        ' The sizes, precisions and scales here follow the acctrans columns created in
        ' Create_tables case 82: voucherno nvarchar(10), TYPE nvarchar(2), accname nvarchar(150),
        ' accCode nvarchar(10), debit and credita numeric(14,2), DETAILS nvarchar(200), RPDETAILS
        ' nvarchar(240). Keep both in step.
        cmd1.Parameters.Add(New SqlCeParameter("@number", SqlDbType.Decimal, 8, ParameterDirection.Input, False, 8, 0, "NUMBER", DataRowVersion.Current, 0))
        ' Each parameter is built with its name, type, size, direction, nullability, precision,
        ' scale, source column, row version and a starting value. Source column and row version
        ' matter only when a data adapter drives updates. This direct insert relies only on the
        ' name and the value assigned below.
        cmd1.Parameters.Add(New SqlCeParameter("@voucherNo", SqlDbType.NVarChar, 10, ParameterDirection.Input, True, 0, 0, "voucherno", DataRowVersion.Current, Nothing))
        cmd1.Parameters.Add(New SqlCeParameter("@Type", SqlDbType.NVarChar, 2, ParameterDirection.Input, True, 0, 0, "TYPE", DataRowVersion.Current, Nothing))
        ' INVOICE goes in as a Decimal parameter with precision 8, so the Integer pinvoice is
        ' converted when the value is set.
        cmd1.Parameters.Add(New SqlCeParameter("@Invoice", SqlDbType.Decimal, 19, ParameterDirection.Input, True, 8, 0, "INVOICE", DataRowVersion.Current, Nothing))
        cmd1.Parameters.Add(New SqlCeParameter("@InvType", SqlDbType.NVarChar, 2, ParameterDirection.Input, True, 0, 0, "INVTYPE", DataRowVersion.Current, Nothing))
        ' pdate is a Date and keeps its time of day, so two postings on the same day but with
        ' different times store different DATE values.
        cmd1.Parameters.Add(New SqlCeParameter("@date", SqlDbType.DateTime, 8, ParameterDirection.Input, True, 0, 0, "DATE", DataRowVersion.Current, Nothing))
        ' The precisions follow the column limits. sortno is numeric(3), which holds at most 999,
        ' and INTERNAL is numeric(5), which holds at most 99999. A psortno or paccountno above
        ' those limits cannot be stored.
        cmd1.Parameters.Add(New SqlCeParameter("@SortNo", SqlDbType.Decimal, 19, ParameterDirection.Input, True, 3, 0, "sortno", DataRowVersion.Current, Nothing))
        ' paccountno lands in INTERNAL, the same column that account_balance filters on. A posting
        ' made here counts toward the balance of the account with that INTERNAL number.
        cmd1.Parameters.Add(New SqlCeParameter("@AccountNo", SqlDbType.Decimal, 19, ParameterDirection.Input, True, 5, 0, "INTERNAL", DataRowVersion.Current, Nothing))
        cmd1.Parameters.Add(New SqlCeParameter("@AccName", SqlDbType.NVarChar, 150, ParameterDirection.Input, True, 0, 0, "accname", DataRowVersion.Current, Nothing))
        cmd1.Parameters.Add(New SqlCeParameter("@AccountCode", SqlDbType.NVarChar, 10, ParameterDirection.Input, True, 0, 0, "accCode", DataRowVersion.Current, Nothing))
        ' Debit and credita have precision 14 and scale 2. That allows at most 12 digits before
        ' the decimal point and 2 after, so the largest storable amount is 999999999999.99.
        cmd1.Parameters.Add(New SqlCeParameter("@Debit", SqlDbType.Decimal, 19, ParameterDirection.Input, True, 14, 2, "debit", DataRowVersion.Current, Nothing))
        ' The parameter is named @credita to match the column credita. It receives pcredit, and
        ' account_balance subtracts the total of this column from the total of debit.
        cmd1.Parameters.Add(New SqlCeParameter("@credita", SqlDbType.Decimal, 19, ParameterDirection.Input, True, 14, 2, "credita", DataRowVersion.Current, Nothing))
        cmd1.Parameters.Add(New SqlCeParameter("@details", SqlDbType.NVarChar, 200, ParameterDirection.Input, True, 0, 0, "DETAILS", DataRowVersion.Current, Nothing))
        cmd1.Parameters.Add(New SqlCeParameter("@RpDetails", SqlDbType.NVarChar, 240, ParameterDirection.Input, True, 0, 0, "RPDETAILS", DataRowVersion.Current, Nothing))
        cmd1.Parameters.Add(New SqlCeParameter("@FaDetails", SqlDbType.NVarChar, 200, ParameterDirection.Input, True, 0, 0, "FaDETAILS", DataRowVersion.Current, Nothing))
        ' Bit parameters take the Boolean arguments directly. True is stored as 1 and False as 0.
        cmd1.Parameters.Add(New SqlCeParameter("@reconciled", SqlDbType.Bit, 2, ParameterDirection.Input, True, 0, 0, "RECONCILED", DataRowVersion.Current, Nothing))
        ' The NText parameters are given size 0, so no length is set for comments and Facomments,
        ' unlike the nvarchar columns, whose sizes are fixed above.
        cmd1.Parameters.Add(New SqlCeParameter("@comments", SqlDbType.NText, 0, ParameterDirection.Input, True, 0, 0, "comments", DataRowVersion.Current, Nothing))
        cmd1.Parameters.Add(New SqlCeParameter("@Facomments", SqlDbType.NText, 0, ParameterDirection.Input, True, 0, 0, "Facomments", DataRowVersion.Current, Nothing))
        cmd1.Parameters.Add(New SqlCeParameter("@posted", SqlDbType.Bit, 2, ParameterDirection.Input, True, 0, 0, "posted", DataRowVersion.Current, Nothing))
        '
        cmd1.Parameters("@number").Value = pnumber
        ' Values are matched to placeholders by parameter name, not by their position in the
        ' collection. The order of these assignments does not matter, but each name must match one
        ' used in sSQL.
        cmd1.Parameters("@voucherNo").Value = pvoucherno
        cmd1.Parameters("@Type").Value = ptype
        cmd1.Parameters("@Invoice").Value = pinvoice
        cmd1.Parameters("@InvType").Value = pinvtype
        ' A Date left at its default value falls before the earliest value the SQL Server Compact
        ' datetime type can hold, so the insert would fail for such a pdate.
        cmd1.Parameters("@date").Value = pdate
        cmd1.Parameters("@SortNo").Value = psortno
        cmd1.Parameters("@AccountNo").Value = paccountno
        cmd1.Parameters("@AccName").Value = paccname
        cmd1.Parameters("@AccountCode").Value = paccountcode
        ' Debit and credit are stored exactly as given. Nothing here requires one of them to be
        ' zero, so the caller decides how a posting is split between the two columns.
        cmd1.Parameters("@Debit").Value = pdebit
        cmd1.Parameters("@credita").Value = pcredit
        cmd1.Parameters("@details").Value = pdetails
        cmd1.Parameters("@RpDetails").Value = prpdetails
        cmd1.Parameters("@FaDetails").Value = pfadetails
        ' preconciled and pPosted are stored independently. This routine does not tie one flag to
        ' the other.
        cmd1.Parameters("@reconciled").Value = preconciled
        cmd1.Parameters("@comments").Value = pcomments
        cmd1.Parameters("@Facomments").Value = pFaComments
        cmd1.Parameters("@posted").Value = pPosted
        ' The connection is created only after all nineteen parameters hold their values, so
        ' nothing touches the file until Open.
        Dim sqlcnt As New SqlCeConnection()
        cmd1.Connection = sqlcnt
        sqlcnt.ConnectionString = strconnect
        cmd1.CommandType = CommandType.Text
        ' rslt stays 0 unless ExecuteNonQuery returns. When it throws, the exception leaves the
        ' method and rslt is never returned.
        Dim rslt As Integer
        ' Open sits before the Try, so a missing or locked company file raises before the Finally
        ' block exists and before anything is inserted.
        sqlcnt.Open()
        cmd1.CommandText = sSQL
        ' Returns the rows affected, which is 1 for this single-row insert. A failed insert raises
        ' an exception instead of returning 0.
        Try
            ' An exception from the insert passes to the caller only after the Finally block has
            ' closed and disposed the connection, so no handle is left open on that path.
            rslt = cmd1.ExecuteNonQuery()
        Finally
            sqlcnt.Close()
            ' The command and the connection are both disposed here, on success and on failure
            ' alike.
            cmd1.Dispose()
            sqlcnt.Dispose()
        End Try
        Return rslt
    End Function
    '
    Public Shared Function TranslateNumerals(ByVal sIn As String) As String

        ' The input is rebuilt one character at a time. A digit becomes a two-byte UTF-8 sequence
        ' that is decoded into its replacement, and any other character is appended as it is. For
        ' "Tel 12" only the 1 and the 2 change.
        Dim utf8 As System.Text.UTF8Encoding = New System.Text.UTF8Encoding()
        Dim decoder As System.Text.Decoder = utf8.GetDecoder()

        ' Each input character adds exactly one character to sb, either the decoded replacement or
        ' the original. The output therefore has the same length as the input.
        Dim sb As New System.Text.StringBuilder()
        ' chars has room for two characters, but a decoded pair fills only chars(0), which is the
        ' only slot read.
        Dim chars As Char() = New Char(1) {}

        ' Bytes for Arabic-Indic digits, U+0660 through U+0669.
        Dim bytes As Byte() = New Byte(1) {&HD9, &HA0}

        ' A Nothing input throws here. Every non-digit character is copied unchanged, so spaces,
        ' separators and letters keep their places.
        Dim digits As Char() = sIn.ToCharArray()

        ' The loop walks UTF-16 code units. A character outside the Basic Multilingual Plane
        ' arrives as two surrogate halves, neither of which is a digit, so both are copied
        ' unchanged.
        For Each c As Char In digits
            ' Char.IsDigit is true for any Unicode decimal digit, not only 0 to 9, and
            ' GetNumericValue returns its 0 to 9 value. Digits from other scripts are therefore
            ' mapped as well, and Arabic-Indic digits map to themselves.
            If Char.IsDigit(c) Then
                ' Byte for the last digit of the Unicode representation of that digit.
                bytes(1) = 160 + Char.GetNumericValue(c)

                ' Each call passes a complete two-byte pair, so the decoder never carries leftover
                ' bytes from one digit to the next. Only chars(0) is used because the pair decodes
                ' to a single character.
                decoder.GetChars(bytes, 0, 2, chars, 0)
                ' chars(0) is written again for every digit before it is appended, so nothing from
                ' an earlier digit can reach a later one. For "7", bytes(1) becomes 167 before
                ' decoding.
                sb.Append(chars(0))
            Else
                ' Separators inside numbers, such as the comma and point in "1,250.75", take this
                ' branch and stay as they are. Only the digits change script.
                sb.Append(c)
            End If
        Next

        ' An empty input never enters the loop and gives an empty result.
        Return sb.ToString()
    End Function
    '
    'force the conversion of numbers to strings.
    Public Shared Function ConvertNum(ByVal Input As Decimal) As String
        ' strInput ends up holding the rounded whole number with a comma between each group of
        ' three digits. It is then split on those commas.
        Dim strInput As String
        Dim lngDigits As Long
        Dim strOutput As String
        Dim Groups() As String
        ' lngNumber holds the numeric value of the current group, so "050" becomes 50 and "000"
        ' becomes 0.
        Dim lngNumber As Long
        ' lngCtr counts the groups seen so far, so that the last group can be recognised and
        ' joined differently.
        Dim lngCtr As Integer
        Dim strVal As String
        ' Below 1000 no grouping is needed. CLng rounds to the nearest whole number with ties to
        ' even, so 12.5 gives "Twelve" and 13.5 gives "Fourteen".
        If Input < 1000 Then
            ' The spoken result never includes a fractional part, only the rounded whole number.
            ' For example, 999.4 becomes 999 and gives "Nine Hundred And Ninety Nine".
            ConvertNum = FindNumber(CLng(Input))
            Exit Function
        End If
        ' The same CLng rounding applies from 1000 upward, so 1234.5 becomes 1234 and 1235.5
        ' becomes 1236 before grouping. A Decimal beyond the Long range makes CLng throw an
        ' OverflowException.
        strInput = CLng(Input).ToString
        ' lngDigits is first used as the insert position for the next comma, counting from the
        ' left.
        lngDigits = strInput.Length
        Do
            ' The loop stops once three or fewer digits remain to the left of the last comma
            ' inserted. A number with 4 to 6 digits gets one comma, and one with 7 to 9 digits
            ' gets two.
            If lngDigits - 3 <= 0 Then Exit Do
            ' Commas are inserted from the right in steps of three. Each insert lies to the left
            ' of earlier ones, so earlier positions stay valid. For 1234567 the inserts go at 4,
            ' then 1, giving "1,234,567".
            strInput = strInput.Insert(lngDigits - 3, ",")
            lngDigits = lngDigits - 3
        Loop
        ' The split gives the groups from the most significant down. Only the first group can be
        ' shorter than three digits: "12,000" splits into "12" and "000".
        Groups = strInput.Split(",")
        ' lngDigits restarts at the full length and drops by 3 per group, so at each group it
        ' counts the digits from that group's first digit to the end. For 1234567, group "1" sees
        ' 7 (Million) and group "234" sees 4 (Thousand).
        lngDigits = CLng(Input).ToString.Length
        ' The counter starts at zero, so the first group seen makes it 1.
        lngCtr = 0
        ' Worked example for 1234567, which splits into "1", "234" and "567". The first gives "One
        ' Million", the second adds "Two Hundred And Thirty Four Thousand", and the last adds
        ' "Five Hundred And Sixty Seven".
        For Each strVal In Groups
            ' Group strings keep their leading zeros, such as "005", and CLng reads them as plain
            ' numbers.
            lngNumber = CLng(strVal)
            ' The counter is increased before the last-group test, so it equals Groups.Length
            ' exactly when the final group is being handled.
            lngCtr = lngCtr + 1
            ' The last group is joined with " And " below 100 and with a plain space from 100 up.
            ' A zero last group adds nothing. So 1005 gives "One Thousand And Five", 1345 gives
            ' "One Thousand Three Hundred And Fourty Five", and 2000 gives "Two Thousand".
            If lngCtr = Groups.Length Then 'deal with last item in array
                If lngNumber <> 0 Then
                    If CLng(strVal) < 100 Then
                        ' For 1000050 the groups are "1", "000" and "050". The middle group is
                        ' skipped, and the last one, 50, is joined with " And ", giving "One
                        ' Million And Fifty".
                        strOutput = strOutput & " And " & FindNumber(CLng(strVal))
                    Else
                        ' From 100 up, FindNumber supplies its own inner " And ". For example,
                        ' 1000250 gives "One Million Two Hundred And Fifty", with a plain space
                        ' before "Two".
                        strOutput = strOutput & " " & FindNumber(CLng(strVal))
                    End If
                End If
            Else 'it's not the last item
                ' A zero group is dropped together with its scale word. For 1000500 ("1,000,500")
                ' the result is "One Million Five Hundred".
                If lngNumber <> 0 Then 'do if immediately preceding value is not zero
                    ' strOutput is Nothing only until the first non-zero group is written, which
                    ' keeps a leading space off the result. The first group is never zero because
                    ' the string form has no leading zeros.
                    If strOutput = Nothing Then
                        ' FindSuffix receives the digit count from this group's start together
                        ' with the group's value. For "12" in 12000 these are 5 and 12, which give
                        ' "Thousand", so the text becomes "Twelve Thousand".
                        strOutput = strOutput & FindNumber(CLng(strVal)) & " " & FindSuffix(lngDigits, lngNumber)
                    Else
                        ' Later groups are joined with a single space. For 2500000, the group
                        ' "500" comes after "Two Million" and adds "Five Hundred Thousand", and
                        ' the last group "000" adds nothing.
                        strOutput = strOutput & " " & FindNumber(CLng(strVal)) & " " & FindSuffix(lngDigits, lngNumber)
                    End If
                End If
            End If
            ' The count drops by 3 after every group, whether or not the group was zero, so a
            ' skipped group does not shift the scale word of the groups after it.
            lngDigits = lngDigits - 3
        Next
        ' For inputs of 1000 or more the first group is non-zero, so strOutput holds at least one
        ' group's words by this point.
        ConvertNum = strOutput
    End Function
    '
    Private Shared Function FindNumber(ByVal Number As Long) As String
        ' ones covers 0 through 10. It is also reused for the unit digit of 21 to 99, where
        ' subtracting the tens leaves an index from 1 to 9.
        Dim ones() As String = {"Zero", "One", "Two", "Three", _
        "Four", "Five", "Six", "Seven", "Eight", _
        "Nine", "Ten"}
        ' tens(0) is only a placeholder, so that tens(n) names the number 10 + n.
        Dim tens() As String = {"", "Eleven", "Twelve", _
        "Thirteen", "Fourteen", "Fifteen", _
        "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        ' strGroup holds the spoken form of the two digits after the hundreds digit.
        Dim strGroup As String
        ' strGroups holds the hundreds digit and the remaining two digits as separate strings.
        Dim strGroups() As String
        ' ones runs from 0 to 10, so tens(0) is never read. For 11 to 19 the index is Number - 10,
        ' so 13 gives tens(3), "Thirteen".
        If Number < 11 Then
            ' ones(10) is "Ten", so the number 10 never reaches the tens array.
            FindNumber = ones(Number)
            Exit Function
        End If
        ' The tests run in rising order, and each one exits when it matches. Every later test can
        ' therefore assume the number is at least as large as the bound checked before it.
        If Number < 20 Then FindNumber = tens(Number - 10) : Exit Function
        If Number = 20 Then FindNumber = "Twenty" : Exit Function
        ' Numbers from 21 to 29 join the tens word and the unit word with a space. For example, 27
        ' gives "Twenty Seven".
        If Number < 30 Then FindNumber = "Twenty " & ones(Number - 20) : Exit Function
        If Number = 30 Then FindNumber = "Thirty" : Exit Function
        ' The same pattern repeats for each decade. An exact multiple of ten gets its own test
        ' first, so 30 gives "Thirty" and never "Thirty Zero".
        If Number < 40 Then FindNumber = "Thirty " & ones(Number - 30) : Exit Function
        If Number = 40 Then FindNumber = "Fourty" : Exit Function
        If Number < 50 Then FindNumber = "Fourty " & ones(Number - 40) : Exit Function
        If Number = 50 Then FindNumber = "Fifty" : Exit Function
        If Number < 60 Then FindNumber = "Fifty " & ones(Number - 50) : Exit Function
        If Number = 60 Then FindNumber = "Sixty" : Exit Function
        If Number < 70 Then FindNumber = "Sixty " & ones(Number - 60) : Exit Function
        If Number = 70 Then FindNumber = "Seventy" : Exit Function
        If Number < 80 Then FindNumber = "Seventy " & ones(Number - 70) : Exit Function
        If Number = 80 Then FindNumber = "Eighty" : Exit Function
        ' For 88, ones(88 - 80) is "Eight", so the result is "Eighty Eight".
        If Number < 90 Then FindNumber = "Eighty " & ones(Number - 80) : Exit Function
        If Number = 90 Then FindNumber = "Ninety" : Exit Function
        ' This is the last decade test. Every number from 0 to 99 has returned by here.
        If Number < 100 Then FindNumber = "Ninety " & ones(Number - 90) : Exit Function
        ' The first digit is split off as the hundreds. 345 becomes "3,45" and then "Three Hundred
        ' And Fourty Five", while 500 becomes "Five Hundred" with no "And". Calling FindNumber
        ' with an argument recurses; it does not read the return value. Values of 1000 or more
        ' match no branch and return Nothing, and ConvertNum only ever passes groups of at most
        ' three digits.
        If Number < 1000 Then
            ' Only 100 to 999 get this far, so the string form always has exactly three digits.
            FindNumber = Number.ToString
            ' Inserting a comma after the first character separates the hundreds digit from the
            ' last two digits, so 305 becomes "3,05".
            FindNumber = FindNumber.Insert(1, ",") 'second digit
            strGroups = FindNumber.Split(",")
            ' The hundreds digit, 1 to 9, comes back as a single word from ones, and " Hundred" is
            ' appended to it.
            FindNumber = FindNumber(CLng(strGroups(0))) & " Hundred"
            ' "05" parses as 5, so 305 ends as "Three Hundred And Five".
            strGroup = FindNumber(CLng(strGroups(1)))
            ' When the last two digits are 00, as in 700, the "Zero" computed for them is dropped
            ' and only "Seven Hundred" remains.
            If CLng(strGroups(1)) <> 0 Then FindNumber = FindNumber & " And " & strGroup
        End If
    End Function
    '
    Private Shared Function FindSuffix(ByVal Length As Long, ByVal l As Long) As String
        ' A zero group gets no suffix. Otherwise the scale follows the digit count from the
        ' group's start: 4 to 6 give Thousand, 7 to 9 Million, 10 to 12 Billion, and anything
        ' longer Trillion.
        If l = 0 Then FindSuffix = "" : Exit Function
        ' Length counts the digits from the group's first digit to the end of the whole number.
        ' For 1000000000000, the group "1" sees 13 digits and is named Trillion.
        If Length > 12 Then FindSuffix = "Trillion" : Exit Function
        ' The group "5" in 5000000000 sees 10 digits and becomes "Five Billion".
        If Length > 9 Then FindSuffix = "Billion" : Exit Function
        If Length > 6 Then FindSuffix = "Million" : Exit Function
        If Length > 3 Then FindSuffix = "Thousand" : Exit Function
        If Length > 2 Then FindSuffix = "Hundred" : Exit Function
        FindSuffix = ""
    End Function
    '
    Public Shared Function sql_exists_voucher_in_table() As Boolean
        ' Only the first row's first column is checked, so the answer depends on the first row the
        ' engine returns, not on the table as a whole.
        Dim sSQL As String
        Dim strconnect As String
        strconnect = "Data Source = " & companydatafile
        'by default the active database is selected.
        sSQL = "select * from acctrans"
        ' The command and the connection are created for this call only, and they are dropped when
        ' it returns.
        Dim cmd1 As New SqlCeCommand
        Dim sqlcnt As New SqlCeConnection()
        cmd1.Connection = sqlcnt
        sqlcnt.ConnectionString = strconnect
        cmd1.CommandType = CommandType.Text
        ' rslt is an Integer, so under Option Strict Off the scalar value is converted implicitly.
        ' A database null in that first column cannot be converted to Integer and makes the call
        ' throw.
        Dim rslt As Integer
        Dim rshow As Boolean
        ' Open has no error handling around it, so a missing or locked company file raises to the
        ' caller.
        sqlcnt.Open()
        cmd1.CommandText = sSQL
        ' ExecuteScalar gives the first column of the first row, here NUMBER. An empty table
        ' yields Nothing, which converts to 0 and reports False. A table whose first row has
        ' NUMBER 0 also reports False.
        rslt = cmd1.ExecuteScalar()
        ' Any non-zero value counts as present, including a negative one.
        If rslt = 0 Then rshow = False Else rshow = True
        sqlcnt.Close()
        cmd1.Dispose()
        Return rshow
    End Function
    '
    '
    Public Shared Function sql_exists_data_in_table(stable As String, sfield As String, datatext As String) As Boolean
        Dim sSQL As String
        Dim strconnect As String
        ' stable and sfield are pasted into the statement text as given, and only datatext goes in
        ' as a parameter. For stable "accounts", sfield "code" and datatext "1100", the query
        ' becomes a select from accounts where code equals @datatext. Both names must be an
        ' existing table and column.
        strconnect = "Data Source = " & companydatafile
        'by default the active database is selected.
        sSQL = "select * from " & stable & " where " & sfield & " = @datatext "
        Dim cmd1 As New SqlCeCommand
        Dim sqlcnt As New SqlCeConnection()
        cmd1.Connection = sqlcnt
        sqlcnt.ConnectionString = strconnect
        ' The command is plain text, so the @datatext placeholder in the pasted statement is bound
        ' by name to the parameter added next.
        cmd1.CommandType = CommandType.Text
        ' A Nothing value is replaced by an empty string so the parameter always carries a value.
        cmd1.Parameters.AddWithValue("@datatext", If(datatext, ""))
        ' The value tested is the first column of the matching row, not the matched field. In
        ' accounts that column is INTERNAL, so a match on an account whose INTERNAL is 0 reports
        ' False.
        Dim rslt As Integer
        Dim rshow As Boolean
        sqlcnt.Open()
        cmd1.CommandText = sSQL
        ' The first column of the first matching row is converted to Integer. No match gives
        ' Nothing, which converts to 0 and reports False. A match whose first column is 0 also
        ' reports False, and a first column that cannot convert to Integer throws.
        rslt = cmd1.ExecuteScalar()
        ' Any non-zero first column counts as a match. Only the first matching row is read,
        ' however many rows match.
        If rslt = 0 Then rshow = False Else rshow = True
        sqlcnt.Close()
        cmd1.Dispose()
        Return rshow
    End Function
    '
    Public Shared Function sql_internal2type(cinternal As Integer) As String
        Dim sSQL As String
        Dim strconnect As String
        ' cinternal is an Integer, so its string form holds only digits and possibly a leading
        ' minus sign. For 1100 the query selects type from accounts where internal=1100.
        strconnect = "Data Source = " + companydatafile
        'by default the active database is selected.
        sSQL = "select type from accounts where internal=" + cinternal.ToString
        Dim cmd1 As New SqlCeCommand
        Dim sqlcnt As New SqlCeConnection()
        cmd1.Connection = sqlcnt
        sqlcnt.ConnectionString = strconnect
        cmd1.CommandType = CommandType.Text
        ' rslt is a String, so the scalar value is converted implicitly. A database null in TYPE
        ' cannot become a String.
        Dim rslt As String
        sqlcnt.Open()
        cmd1.CommandText = sSQL
        ' This "" is what the caller receives when the scalar read fails under the error handler,
        ' including the case of a null TYPE.
        rslt = ""
        ' On Error Resume Next takes effect only after Open, so a missing or locked file still
        ' raises. A failing query leaves rslt as "". A missing account gives Nothing, which
        ' matches neither case and is returned as is.
        On Error Resume Next
        ' When several accounts share the same INTERNAL, only the first row returned supplies the
        ' type.
        rslt = cmd1.ExecuteScalar()
        ' Under On Error Resume Next, any error from Close or Dispose is also passed over without
        ' notice.
        sqlcnt.Close()
        cmd1.Dispose()
        ' Only the codes CI and CO get readable names. Any other value is returned as stored.
        Select Case rslt
            Case "CI"
                ' For example, an account stored with type CI comes back as "Cash Receipt".
                rslt = "Cash Receipt"
            Case "CO"
                rslt = "Cash Payment"
        End Select
        Return rslt
    End Function
    '
    Public Shared Function sql_internal2TypeField(cinternal As Integer) As String
        ' This runs the same query as sql_internal2type but returns the stored code without
        ' translation, so a type of CI stays "CI".
        Dim sSQL As String
        Dim strconnect As String
        strconnect = "Data Source = " + companydatafile
        'by default the active database is selected.
        sSQL = "select type from accounts where internal=" + cinternal.ToString
        Dim cmd1 As New SqlCeCommand
        Dim sqlcnt As New SqlCeConnection()
        cmd1.Connection = sqlcnt
        sqlcnt.ConnectionString = strconnect
        cmd1.CommandType = CommandType.Text
        Dim rslt As String
        sqlcnt.Open()
        cmd1.CommandText = sSQL
        ' The same error handling as in sql_internal2type applies. A null TYPE cannot be converted
        ' to a String, so the call returns "".
        rslt = ""
        ' A failing query returns "" instead of raising. The TYPE column is nvarchar(1) in the
        ' accounts table created by Create_tables.
        On Error Resume Next
        rslt = cmd1.ExecuteScalar()
        sqlcnt.Close()
        cmd1.Dispose()
        Return rslt
    End Function
    '
    '
    Public Shared Function sql_internal2hits(cinternal As Integer) As Integer
        ' This returns the hits counter of one account, found by its INTERNAL number.
        Dim sSQL As String
        Dim strconnect As String
        strconnect = "Data Source = " + companydatafile
        'by default the active database is selected.
        sSQL = "select hits from accounts where internal=" + cinternal.ToString
        Dim cmd1 As New SqlCeCommand
        Dim sqlcnt As New SqlCeConnection()
        cmd1.Connection = sqlcnt
        sqlcnt.ConnectionString = strconnect
        cmd1.CommandType = CommandType.Text
        Dim rslt As Integer
        sqlcnt.Open()
        cmd1.CommandText = sSQL
        ' This 0 is what the caller receives when the read fails. A null hits value cannot be
        ' converted to Integer, so it also gives 0.
        rslt = 0
        ' A missing account or a failing query both return 0, so callers cannot tell either case
        ' from a stored hits value of 0.
        On Error Resume Next
        ' Only the first row is read if several accounts share the INTERNAL number.
        rslt = cmd1.ExecuteScalar()
        sqlcnt.Close()
        cmd1.Dispose()
        Return rslt
    End Function
    '
    '
    Public Shared Function sql_internal2code(cinternal As Decimal) As String
        ' cinternal is a Decimal and goes into the query through ToString. A whole value such as
        ' 1100 is written as 1100 and matches the int INTERNAL column of accounts.
        Dim sSQL As String
        Dim strconnect As String
        strconnect = "Data Source = " & companydatafile
        'by default the active database is selected.
        sSQL = ("select code from accounts where internal=" & cinternal.ToString)
        Dim cmd1 As New SqlCeCommand
        Dim sqlcnt As New SqlCeConnection()
        cmd1.Connection = sqlcnt
        sqlcnt.ConnectionString = strconnect
        cmd1.CommandType = CommandType.Text
        ' rslt is a String. A null CODE cannot be converted, and because nothing traps the error
        ' here, an InvalidCastException reaches the caller.
        Dim rslt As String
        sqlcnt.Open()
        cmd1.CommandText = sSQL
        rslt = ""
        ' There is no error trap here. A missing account returns Nothing, and query failures
        ' propagate to the caller.
        rslt = cmd1.ExecuteScalar()
        sqlcnt.Close()
        cmd1.Dispose()
        Return rslt
    End Function
    '
    Public Shared Function sql_internal2name(cinternal As Decimal) As String
        ' This follows the same steps as sql_internal2code but reads NAME, which is nvarchar(100)
        ' in accounts.
        Dim sSQL As String
        Dim strconnect As String
        strconnect = "Data Source = " & companydatafile
        'by default the active database is selected.
        sSQL = ("select name from accounts where internal=" & cinternal.ToString)
        Dim cmd1 As New SqlCeCommand
        Dim sqlcnt As New SqlCeConnection()
        cmd1.Connection = sqlcnt
        sqlcnt.ConnectionString = strconnect
        cmd1.CommandType = CommandType.Text
        ' A null NAME cannot be converted to the String rslt, and the exception reaches the
        ' caller.
        Dim rslt As String
        sqlcnt.Open()
        cmd1.CommandText = sSQL
        rslt = ""
        ' There is no error trap here. A missing account returns Nothing, and query failures
        ' propagate to the caller.
        rslt = cmd1.ExecuteScalar()
        sqlcnt.Close()
        cmd1.Dispose()
        Return rslt
    End Function
    '
    Public Shared Function sql_lastdigit_datafile(stable As String, sfield As String) As Integer
        ' This returns the largest value of sfield in stable. ORDER BY DESC puts that value first,
        ' and ExecuteScalar reads only the first row. For stored values 3, 7 and 5 the result is
        ' 7.
        Dim sSQL As String
        Dim strconnect As String
        strconnect = "Data Source = " & companydatafile
        'by default the active database is selected.
        sSQL = "select " & sfield & " from " & stable & " ORDER BY " & sfield & " DESC"
        ' stable and sfield are pasted into the statement text, so they must name an existing
        ' table and column of the company file.
        Dim cmd1 As New SqlCeCommand
        Dim sqlcnt As New SqlCeConnection()
        cmd1.Connection = sqlcnt
        sqlcnt.ConnectionString = strconnect
        cmd1.CommandType = CommandType.Text
        ' rslt is an Integer. An empty table yields Nothing, which becomes 0. A fractional value
        ' is rounded by the implicit conversion, with ties to even.
        Dim rslt As Integer
        sqlcnt.Open()
        cmd1.CommandText = sSQL
        rslt = 0
        ' No error handling surrounds this read. A bad table or column name raises to the caller.
        rslt = cmd1.ExecuteScalar()
        sqlcnt.Close()
        cmd1.Dispose()
        Return rslt
    End Function
    '
    Public Shared Function sql_base_lastcode() As Integer
        ' This returns the highest code in the companies table of base.iti, using the same ORDER
        ' BY DESC and first-row read as sql_lastdigit_datafile.
        Dim sSQL As String
        Dim strconnect As String
        ' This reads base.iti in the program folder, not the company file, so it does not depend
        ' on companydatafile.
        strconnect = "Data Source = " & Application.StartupPath & "\" & "base.iti"
        'by default the active database is selected.
        sSQL = "select  code from companies ORDER BY code DESC"
        Dim cmd1 As New SqlCeCommand
        Dim sqlcnt As New SqlCeConnection()
        cmd1.Connection = sqlcnt
        sqlcnt.ConnectionString = strconnect
        cmd1.CommandType = CommandType.Text
        ' When the companies table is empty, the scalar is Nothing and the result is 0.
        Dim rslt As Integer
        sqlcnt.Open()
        cmd1.CommandText = sSQL
        rslt = 0
        rslt = cmd1.ExecuteScalar()
        sqlcnt.Close()
        cmd1.Dispose()
        Return rslt
    End Function
    '
    Public Shared Function sql_base_cmd(cmd As String) As Boolean
        ' This runs any statement text against base.iti exactly as given. It takes no parameters,
        ' so any values must already be written into the text.
        Dim strconnect As String
        strconnect = "Data Source = " & Application.StartupPath & "\" & "base.iti"
        'by default the active database is selected.
        Dim cmd1 As New SqlCeCommand
        Dim sqlcnt As New SqlCeConnection()
        cmd1.Connection = sqlcnt
        sqlcnt.ConnectionString = strconnect
        cmd1.CommandType = CommandType.Text
        sqlcnt.Open()
        cmd1.CommandText = cmd
        ' The count of affected rows is discarded. A statement that matches no rows still returns
        ' True.
        cmd1.ExecuteNonQuery()
        sqlcnt.Close()
        cmd1.Dispose()
        ' Always True. A failing statement surfaces as an exception, never as False.
        Return True
    End Function
    '
    ' number, when given, is the statement's @number parameter.
    Public Shared Function sql_cmd_datafile(cmd As String, Optional ByVal number As Object = Nothing) As Boolean
        ' As an example, passing "delete from acctrans where number = @number" with 15 removes the
        ' rows whose NUMBER is 15 from the active company file.
        Dim strconnect As String
        strconnect = "Data Source = " & companydatafile
        'by default the active database is selected.
        Dim cmd1 As New SqlCeCommand
        Dim sqlcnt As New SqlCeConnection()
        cmd1.Connection = sqlcnt
        sqlcnt.ConnectionString = strconnect
        cmd1.CommandType = CommandType.Text
        sqlcnt.Open()
        cmd1.CommandText = cmd
        ' AddWithValue takes the parameter type from the runtime type of number, so 15 binds as an
        ' Integer. When number is omitted, a statement that still contains @number has no value to
        ' bind.
        If number IsNot Nothing Then cmd1.Parameters.AddWithValue("@number", number)
        ' The count of affected rows is discarded, just as in sql_base_cmd.
        cmd1.ExecuteNonQuery()
        sqlcnt.Close()
        cmd1.Dispose()
        ' Always True. A failing statement surfaces as an exception, never as False.
        Return True
    End Function
    '
    Public Function sql_command(cmd As String, connstr As String) As Boolean
        ' Unlike the other helpers, this is an instance method, so it needs a Class_center object.
        ' It also takes a complete connection string instead of building one from companydatafile.
        Dim cmd1 As New SqlCeCommand
        Dim sqlcnt As New SqlCeConnection()
        sqlcnt.ConnectionString = connstr
        cmd1.Connection = sqlcnt
        cmd1.CommandType = CommandType.Text
        sqlcnt.Open()
        cmd1.CommandText = cmd
        ' Failures raise to the caller. Whenever the method returns normally, the result is True.
        cmd1.ExecuteNonQuery()
        sqlcnt.Close()
        cmd1.Dispose()
        Return True
    End Function
    '
    Public Shared Function account_balance(accnumber As Integer) As Decimal
        ' The balance is total debit minus total credita over every acctrans row with this
        ' INTERNAL number, whether posted or reconciled or not. For example, debits of 500 and 120
        ' against a credit of 200 give 420.
        Dim sSQL1 As String
        Dim sSQL2 As String
        Dim strconnect As String
        Dim totaldebit As Decimal
        Dim totalcredit As Decimal
        Dim balance As Decimal = 0
        Dim cmd1 As New SqlCeCommand
        totalcredit = 0
        totaldebit = 0
        balance = 0
        sSQL1 = ""
        sSQL2 = ""
        ' Both sums are filtered by INTERNAL, the account number column of acctrans.
        sSQL1 = "select sum(credita) as totalcredit from acctrans where internal = " & accnumber.ToString.Trim
        ' The second query sums debit with the same INTERNAL filter. The parentheses and the
        ' semicolon do not change which rows are summed.
        sSQL2 = "select sum(debit) as totaldebit from acctrans where (internal = " & accnumber.ToString.Trim & ");"
        strconnect = "Data Source = " & companydatafile
        Dim sqlcnt As New SqlCeConnection()
        sqlcnt.ConnectionString = strconnect
        cmd1.Connection = sqlcnt
        cmd1.CommandType = CommandType.Text
        ' The credit sum runs first, and its result is held in totalcredit while the command is
        ' reused for the debit sum.
        cmd1.CommandText = sSQL1
        sqlcnt.Open()
        ' Open sits outside this Try, so a missing company file raises instead of producing a
        ' balance of 0.
        Try
            ' SUM over no rows gives a database null. Converting it to Decimal throws and is
            ' caught, so an account with no postings counts 0 here.
            totalcredit = cmd1.ExecuteScalar()
        Catch ex As Exception
            ' This catch also turns any other failure of the query, such as a missing acctrans
            ' table, into 0 instead of raising.
            totalcredit = 0
        End Try
        ' The same command object is reused for the second sum. The connection is closed and
        ' reopened between the two queries.
        sqlcnt.Close()
        'second part
        cmd1.CommandType = CommandType.Text
        cmd1.CommandText = sSQL2
        sqlcnt.Open()
        Try
            totaldebit = cmd1.ExecuteScalar()
        Catch ex As Exception
            ' An account that has only credits, for example one credit of 150.25, gets 0 here and
            ' ends with a balance of -150.25.
            totaldebit = 0
        End Try
        'compute balance
        balance = totaldebit - totalcredit
        ' The connection is closed and the command disposed only after both sums have been read.
        sqlcnt.Close()
        cmd1.Dispose()
        Return balance
    End Function
    '
    'get the company title in the company file.
    Public Shared Function company_title(databasefile As String) As String
        ' The databasefile argument plays no part in the connection string, so two calls with
        ' different arguments read the same company file.
        Dim strconnect As String
        Dim da As New SqlCeDataAdapter
        Dim dt As New DataTable
        ' This reads the file in companydatafile, which must be set before the call.
        strconnect = "Data Source = " & companydatafile
        'by default the active database is selected.
        Dim cmd As New SqlCeCommand
        Dim sqlcnt As New SqlCeConnection()
        da.SelectCommand = cmd
        sqlcnt.ConnectionString = strconnect
        cmd.Connection = sqlcnt
        cmd.CommandType = CommandType.Text
        sqlcnt.Open()
        cmd.CommandText = "Select * from company"
        cmd.ExecuteNonQuery()
        ' Fill runs the select on the connection that is already open, and the explicit Close
        ' afterwards releases it.
        da.Fill(dt)
        sqlcnt.Close()
        cmd.Dispose()
        If dt.Rows.Count > 0 Then
            ' Only the first company row is used. NAME1 is nvarchar(30) in the company table
            ' created by Create_tables case 74.
            Return dt.Rows(0).Item("name1").ToString
        Else
            Return ""
        End If
    End Function
    '
    '
    Public Shared Function company_email(databasefile As String) As String
        ' This follows the same steps as company_title but returns the EMAIL column of the first
        ' company row.
        Dim strconnect As String
        Dim da As New SqlCeDataAdapter
        Dim dt As New DataTable
        ' As in company_title, the file read is the one named in companydatafile. The databasefile
        ' argument plays no part.
        strconnect = "Data Source = " & companydatafile
        'by default the active database is selected.
        Dim cmd As New SqlCeCommand
        Dim sqlcnt As New SqlCeConnection()
        da.SelectCommand = cmd
        sqlcnt.ConnectionString = strconnect
        cmd.Connection = sqlcnt
        cmd.CommandType = CommandType.Text
        sqlcnt.Open()
        cmd.CommandText = "Select * from company"
        cmd.ExecuteNonQuery()
        da.Fill(dt)
        sqlcnt.Close()
        cmd.Dispose()
        ' EMAIL is read with ToString, so a database null comes back as "", the same result as an
        ' empty company table.
        If dt.Rows.Count > 0 Then
            ' Only the first company row is used. An empty table returns "".
            Return dt.Rows(0).Item("email").ToString
        Else
            Return ""
        End If
    End Function
    '
    '
    '============================================
    'create the required empty tables at company level.
    '
    Public Shared Function Create_tables(ByVal databasefile As String, ByVal wtable As Integer) As Boolean
        ' Unlike the helpers above, this builds its connection from the databasefile argument. It
        ' can therefore prepare a file other than the one named in companydatafile.
        Dim strconnect As String
        ' File Mode and Persist Security Info are passed to SQL Server Compact through the
        ' connection string together with the data source.
        strconnect = "Data Source = " & databasefile & ";" & "File Mode=Shared Read;Persist Security Info=False"
        Dim seng As SqlCeEngine = New SqlCeEngine(strconnect)
        Dim scmd As New SqlCeCommand
        Dim sconn As New SqlCeConnection()
        'open the connection
        sconn.ConnectionString = strconnect 'make sure command connects to company data
        scmd.Connection = sconn
        ' The file must already exist. This routine adds one table to an existing database and
        ' does not create the file.
        sconn.Open()
        scmd.CommandType = CommandType.Text
        ' Starting blank means a wtable value that matches no case leaves nothing to execute.
        scmd.CommandText = "" 'always make command blank
        '
        Select Case wtable
            ' The case numbers run from 1 to 88 without gaps, and each creates exactly one table.
            ' Building every table means calling each value once, in any order.
            Case 1 'transfer
                scmd.CommandText = "CREATE TABLE transfer ( NUMBER   numeric(12,2), DATE     datetime, TIME     nvarchar(254), USER_    numeric(12,2), FRO      numeric(12,2), To_       numeric(12,2), INTERNAL numeric(12,2), " & ChrW(&H1D) & "QTY      numeric(12,2), COST     numeric(10,2), ADD_TIME nvarchar(254) )"
            Case 2 'tr_pos
                scmd.CommandText = "CREATE TABLE tr_pos ( NUMBER     numeric(12,2), SHOP       numeric(12,2), D          datetime, TIME       nvarchar(254), CLIENT     numeric(12,2), AMOUNT     numeric(12,2), AMOUNT1    numeric(12,2), AMOUNT2    numeric(12,2), AMOUNT3    numeric(12,2), AMOUNT4    numeric(12,2), AMOUNT5    numeric(12,2), AMOUNT6    numeric(12,2), AMOUNT7    numeric(12,2), AMOUNT8    numeric(12,2), TAX        numeric(12,2), TENDERED   numeric(12,2), USER_      numeric(12,2), NEW_LBY    bit, TAXINC     bit )"
            Case 3 'tr_invt
                scmd.CommandText = "CREATE TABLE tr_invt ( NUMBER     numeric(12,2), DATE       datetime, TYPE       nvarchar(254), INTERNAL   numeric(12,2), PART_NO    nvarchar(254), DETAILS    nvarchar(254), QTY        numeric(12,2), LAYBY      bit, AMOUNT     numeric(12,2), COST       numeric(12,2), DISCOUNT   numeric(12,2), TAX        numeric(12,2), TAXINC     bit, TAXCODE    nvarchar(254), BACKORDER  numeric(12,2), BACKORDER1 numeric(12,2), BO_FLAG    nvarchar(254) )"
            Case 4 'tel
                scmd.CommandText = "CREATE TABLE tel ( TITLE      nvarchar(254), NAME       nvarchar(254), FAX        nvarchar(254), WTEL       nvarchar(254), HTEL       nvarchar(254), MoBILE     nvarchar(254), WEB        nvarchar(254), EMAIL      nvarchar(254), BEMAIL     bit, ADDRESS    nvarchar(254), ADDRESS1   nvarchar(254), SUBURB     nvarchar(254), STATE      nvarchar(254), COUNTRY    nvarchar(254), POSTCODE   nvarchar(254), NOTE       nvarchar(254), GROUP_      nvarchar(254), FLAG       bit )"
            Case 5 'tax
                scmd.CommandText = "CREATE TABLE tax ( CODE       nvarchar(254), DETAILS    nvarchar(254), RATE       numeric(12,2), TAXNAME1   nvarchar(254), " & ChrW(&H1E) & "TAXNAME2   nvarchar(254) )"
            Case 6 'stock
                scmd.CommandText = "CREATE TABLE stock ( INTERNAL   numeric(12,2), INACTIVE   bit, PART_NO    nvarchar(254), Desc_       nvarchar(254), " & ChrW(&H1C) & "DESC1      nvarchar(254), PRINTD1    bit, TYPE       nvarchar(254), GROUP_     numeric(12,2), GROUP1     numeric(12,2), GROUP2     numeric(12,2), GROUP3     numeric(12,2), SALE_ACC   numeric(12,2), BUY_ACC    numeric(12,2), UNIT       nvarchar(254), BIN        nvarchar(254), PRICE1     numeric(12,2), QTY1       numeric(12,2), PRICE2     numeric(12,2), QTY2       numeric(12,2), PRICE3     numeric(12,2), QTY3       numeric(12,2), PRICE4     numeric(12,2), QTY4       numeric(12,2), PRICE5     numeric(12,2), QTY5       numeric(12,2), SPRICE     numeric(12,2), SDATE1     datetime, SDATE2     datetime, COST       numeric(12,2), FACTOR     numeric(12,2), PUR_QTY    numeric(12,2), PUR_AMOUNT numeric(12,2), QTY        numeric(12,2), BACKORDER  numeric(12,2), ONORDER    numeric(12,2), ONLAYBY    numeric(12,2), LASTSOLD   datetime, LASTBUY    datetime, LASTORDER  datetime, MINIMUM    numeric(12,2), MAXIMUM    numeric(12,2), TAXCODE    nvarchar(254), TAXCODE1   nvarchar(254), NOTES      nvarchar(254), TRACKSER   bit, SUPPLIER   numeric(12,2), EDITQTY    bit, EDITPRICE  bit, SELLUNIT   numeric(12,2), BUYUNIT    numeric(12,2), MADEUP     bit, BFQTY      numeric(12,2), BFCOST     numeric(12,2), SPICTURE   nvarchar(254), USRPROMPT  nvarchar(254), EXPIRY     bit, S_POINTS   numeric(12,2), USESCALE   bit, CON_OUT    numeric(12,2), CON_IN     numeric(12,2), RELEASEDON datetime, WEBSTORE   bit )"
            Case 7 'stksuppl
                ' A numeric column declared without precision or scale, such as PRICE here, takes
                ' the engine's defaults, and its scale of 0 holds whole numbers only.
                scmd.CommandText = "CREATE TABLE stksuppl ( INTERNAL   numeric(12,2), PART_NO    nvarchar(254), SUPPLIER   numeric(12,2), PRICE      numeric )"
            Case 8 'stkhist
                scmd.CommandText = "CREATE TABLE stkhist ( SHOP       numeric(12,2), INTERNAL   numeric(12,2), PERIOD     nvarchar(254), SOLD       numeric(12,2), QTY_SOLD   numeric(12,2), BUY        numeric(12,2), QTY_BUY    numeric(12,2), ADJUSTMENT numeric(12,2), QTY_ADJ    numeric )"
            Case 9 'stk_qty
                scmd.CommandText = "CREATE TABLE stk_qty ( INTERNAL   numeric(12,2), SHOP       numeric(12,2), QTY        numeric(12,2), MINIMUM    numeric(12,2), MAXIMUM    numeric(12,2), ONLAYBY    numeric(12,2), CON_OUT    numeric(12,2), CON_IN     numeric(12,2), BIN        nvarchar(254) )"
            Case 10 'stations
                scmd.CommandText = "CREATE TABLE stations ( FIELD_DESC nvarchar(254), DEFPRINTER nvarchar(254), POSPRINTER nvarchar(254), LBLPRINTER nvarchar(254), REPPRINTER nvarchar(254), VIRPRINTER nvarchar(254), POS_PRNAME numeric(12,2), REP_PRNAME numeric(12,2), LOGO2      nvarchar(254), LOGO3      nvarchar(254), DBL_WIDTH2 nvarchar(254), END_DBL2   nvarchar(254), CUT_PAPER2 nvarchar(254), CASHDRAWER nvarchar(254), OPENCASH   nvarchar(254), POLE_DISP  nvarchar(254), CLRDISPLAY nvarchar(254), RSTCURSOR  nvarchar(254), POLE_MSG1  nvarchar(254), POLE_MSG2  nvarchar(254), POLE_CURR  nvarchar(254), POS_HEAD1  nvarchar(254), POS_HEAD2  nvarchar(254), POS_HEAD3  nvarchar(254), POS_HEAD4  nvarchar(254), TAXLABEL   nvarchar(254), DEPLABEL   nvarchar(254), TOTLABEL   nvarchar(254), PAIDLABEL  nvarchar(254), CHNGLABEL  nvarchar(254), POS_HEADER  ntext, POS_NOTE   ntext, GIFT_HEAD  ntext, GIFT_NOTE  ntext, LBY_HEAD1  nvarchar(254), LBY_HEAD2  nvarchar(254), LBY_NOTE   ntext, LBY_NOTE1  nvarchar(254), LBY_NOTE2  nvarchar(254), LBY_NOTE3  nvarchar(254), LBY_NOTE4  nvarchar(254), HIRE_NOTE1 nvarchar(254), HIRE_NOTE2 nvarchar(254), LINES      numeric(12,2), SALESCR    nvarchar(254), RED        nvarchar(254), END_RED    nvarchar(254), DBL_WIDTH  nvarchar(254), END_DBL    nvarchar(254), SMALL      nvarchar(254), END_SMALL  nvarchar(254), CUT_PAPER  nvarchar(254), COLOR1     nvarchar(254), ENABLEPOS  bit, ENABLECASH bit, ENABLEPOLE numeric(12,2), CONNECTPOS bit, COPIES     numeric(12,2), BACKUP_TO  nvarchar(254), PP         nvarchar(254), SETTINGS   nvarchar(254), SCREENSIZE numeric(12,2), SCCOMPORT  numeric(12,2), SCHANDSHK  numeric(12,2), SCBAUDRATE numeric(12,2), SCPARITY   nvarchar(254), SCNOFLS    numeric(12,2), SCSTOPLS   numeric(12,2), DCKT_HDR1  nvarchar(254), DCKT_HDR2  nvarchar(254), DCKT_HDR3  nvarchar(254), DCKT_HDR4  nvarchar(254), DCKT_NOTE  ntext, GRPHSPRT   bit, W_POS      numeric(12,2), H_POS      numeric(12,2), T_POS      numeric(12,2), L_POS      numeric(12,2), W_MAIN     numeric(12,2), H_MAIN     numeric(12,2), T_MAIN     numeric(12,2), L_MAIN     numeric(12,2), W_INV      numeric(12,2), H_INV      numeric(12,2), T_INV      numeric(12,2), L_INV      numeric(12,2), PARTNO_W   numeric(12,2), DETAILS_W  numeric(12,2), QTY_W      numeric(12,2), AMOUNT_W   numeric(12,2), DISC_W     numeric(12,2), TAX_W      numeric(12,2), TOTAL_W    numeric(12,2), PARTNO_WI  numeric(12,2), DETAILS_WI numeric(12,2), QTY_WI     numeric(12,2), AMOUNT_WI  numeric(12,2), DISC_WI    numeric(12,2), TAX_WI     numeric(12,2), BORDER_WI  numeric(12,2), TOTAL_WI   numeric(12,2), W_PUR      numeric(12,2), H_PUR      numeric(12,2), T_PUR      numeric(12,2), L_PUR      numeric(12,2), PARTNO_WP  numeric(12,2), EXPIRY_WP  numeric(12,2), QTY_WP     numeric(12,2), AMOUNT_WP  numeric(12,2), DISC_WP    numeric(12,2), TAX_WP     numeric(12,2), TAXV_WP    numeric(12,2), BORDER_WP  numeric(12,2), TOTAL_WP   numeric(12,2), RH_PUR     numeric(12,2), RH_INV     numeric(12,2), RH_POS     numeric(12,2), LOGO       nvarchar(254), LOGO1      nvarchar(254), QUICKBTNS  numeric(12,2), SCALE_NAME nvarchar(254), DCTFILE1   nvarchar(254), DCTFILE2   nvarchar(254), DCTFILE3   nvarchar(254), DCTFILE4   nvarchar(254), DCTFILE5   nvarchar(254), FTRDCASH   ntext, FTRDCRDT   ntext, FTRDGIFT   ntext, FTRDLYBY   ntext, STATION_ID nvarchar(254), CASHTYPE   numeric(12,2), CCARD      numeric(12,2), CCSETUP    ntext, BCCOMPORT  nvarchar(254) )"
            Case 11 'stationary
                scmd.CommandText = "CREATE TABLE stationary ( NAME       nvarchar(254), Desc_       nvarchar(254), REP_BC     nvarchar(254), REP_TEXT   nvarchar(254), NO_ROW     numeric(12,2), NO_COL     numeric(12,2), CHOICE     nvarchar(254), TYPE       nvarchar(254) )"
            Case 12 'staff
                scmd.CommandText = "CREATE TABLE staff ( INACTIVE   bit, NAME       nvarchar(254), STREET     nvarchar(254), SUBURB     nvarchar(254), STATE      nvarchar(254), POSTCODE   nvarchar(254), TELEPHONE  nvarchar(254), MOBILE     nvarchar(254), CPASS      nvarchar(254), FILENAME   nvarchar(254), SECURITY   nvarchar(254), S0         nvarchar(254), S1         nvarchar(254), S2         nvarchar(254), S3         nvarchar(254), S4         nvarchar(254), S5         nvarchar(254), S6         nvarchar(254), S7         nvarchar(254), S8         nvarchar(254), S9         nvarchar(254), MENUCOLORS nvarchar(254), FROMADDR   nvarchar(254), FROMNAME   nvarchar(254), REPLYTO    nvarchar(254), AUTOWRAP   numeric(12,2), DOMAIN     nvarchar(254), SMTPPORT   numeric(12,2), SMTPSERVER nvarchar(254), TIME_OUT   numeric(12,2), MSGINV     ntext, MSGQUOTE   ntext, MSGSTMNT   ntext, MSGRECPT   ntext, MSGPO      ntext, MSGENERAL  ntext, MSGPAY     ntext, ATTACHMENT numeric(12,2), REQ_AUTHOR numeric(12,2), USERNAME   nvarchar(254), USERPW     nvarchar(254), SHOWTTIPS  bit, SHOWDIARY  bit, MYPICTURE  nvarchar(254), TIPTODAY   bit, QUICKMENU  bit, GRIDHEIGHT numeric(12,2), LNG_FILE   numeric(12,2), HDRINV     nvarchar(254), HDRQTE     nvarchar(254), HDRLBY     nvarchar(254), HDRSRT     nvarchar(254), HDRPUR     nvarchar(254), HDRPO      nvarchar(254), HDRPRT     nvarchar(254), FTRINV     ntext, FTRQTE     ntext, FTRLBY     ntext, FTRSRT     ntext, FTRPUR     ntext, FTRPO      ntext, FTRPRT     ntext )"
            Case 13 'source
                scmd.CommandText = "CREATE TABLE source ( CODE       nvarchar(254), SOURCE     nvarchar(254), COUNTER    numeric(12,2), AMOUNT     numeric(12,2), USERNO     numeric(12,2), USERNAME   nvarchar(254) )"
            Case 14 'skres
                scmd.CommandText = "CREATE TABLE skres ( RES_NAME   nvarchar(254), RES_ADDR1  nvarchar(254), RES_ADDR2  nvarchar(254), RES_ADDR3  nvarchar(254), RES_ADD4   nvarchar(254), RES_EMAIL  nvarchar(254), RES_URL    nvarchar(254), SIMAGE1    nvarchar(254), SIMAGE2    nvarchar(254), SPICTURE   nvarchar(254), PROGNAME   nvarchar(254) )"
            Case 15 'skmenu
                scmd.CommandText = "CREATE TABLE skmenu ( DETAILS    nvarchar(254), ITEMS      numeric )"
            Case 16 'skjournal
                scmd.CommandText = "CREATE TABLE skjournal ( NUMBER     numeric(12,2), NACC_CR    numeric(12,2), CACC_CR    nvarchar(254), NACC_DR    numeric(12,2), CACC_DR    nvarchar(254), DETAILS    nvarchar(254), DATE       datetime, AMOUNT     numeric )"
            Case 17 'skitel
                scmd.CommandText = "CREATE TABLE skitel ( TITLE      nvarchar(254), NAME       nvarchar(254), ADDRESS    nvarchar(254), ADDRESS1   nvarchar(254), SUBURB     nvarchar(254), STATE      nvarchar(254), COUNTRY    nvarchar(254), HTEL       nvarchar(254), WTEL       nvarchar(254), FAX        nvarchar(254), MOBILE     nvarchar(254), EMAIL      nvarchar(254), POSTCODE   nvarchar(254), NOTE       nvarchar(254), GROUP_     nvarchar(254), FLDCAPTION nvarchar(254), FLDNAME    nvarchar(254), FLAG       bit )"
            Case 18 'skistock
                scmd.CommandText = "CREATE TABLE skistock ( INACTIVE   bit, PART_NO    nvarchar(254), Desc_       nvarchar(254), DESC1      nvarchar(254), TYPE       nvarchar(254), SUPPLIER   numeric(12,2), SUPP_CODE  nvarchar(254), GROUP_     numeric(12,2), GROUPNAME  nvarchar(254), UNIT       nvarchar(254), BIN        nvarchar(254), PRICE1     numeric(12,2), QTY1       numeric(12,2), PRICE2     numeric(12,2), QTY2       numeric(12,2), PRICE3     numeric(12,2), QTY3       numeric(12,2), PRICE4     numeric(12,2), QTY4       numeric(12,2), PRICE5     numeric(12,2), QTY5       numeric(12,2), COST       numeric(12,2), QTY        numeric(12,2), MINIMUM    numeric(12,2), MAXIMUM    numeric(12,2), TAX        numeric(12,2), TAXCODE    nvarchar(254), NOTES      nvarchar(254), USRPROMPT  nvarchar(254), UPC        nvarchar(254), FLDCAPTION nvarchar(254), SPRICE     numeric(12,2), SDATE1     datetime, SDATE2     datetime, GROUP1     numeric(12,2), GROUPNAME1 nvarchar(254), GROUP2     numeric(12,2), GROUPNAME2 nvarchar(254), GROUP3     numeric(12,2), GROUPNAME3 nvarchar(254), SPICTURE   nvarchar(254), FLDNAME    nvarchar(254), FLAG       bit )"
            Case 19 'skispplr
                scmd.CommandText = "CREATE TABLE skispplr ( CODE       nvarchar(254), NAME       nvarchar(254), ADDRESS1   nvarchar(254), ADDRESS2   nvarchar(254), ADDRESS3   nvarchar(254), SUBURB     nvarchar(254), STATE      nvarchar(254), POSTCODE   nvarchar(254), COUNTRY    nvarchar(254), PHONE      nvarchar(254), FAX        nvarchar(254), MOBILE     nvarchar(254), EMAIL      nvarchar(254), WWW        nvarchar(254), CONTACT    nvarchar(254), NOTE       nvarchar(254), FLDNAME    nvarchar(254), FLDCAPTION nvarchar(254), FLAG       bit )"
            Case 20 'skipnos
                scmd.CommandText = "CREATE TABLE skipnos ( PART_NO    nvarchar(254), UPC        nvarchar(254), SUPP_CODE  nvarchar(254), FLDCAPTION nvarchar(254), FLDNAME    nvarchar(254), FLAG       bit )"
            Case 21 'skinvh
                scmd.CommandText = "CREATE TABLE skinvh ( INVOICE    numeric(12,2), DATE       datetime, PART_NO    nvarchar(254), INTERNAL   numeric(12,2), Desc_       nvarchar(254), DESC1      nvarchar(254), QTY        numeric(12,2), BACKORDER  numeric(12,2), BACKORDER1 numeric(12,2), AMOUNT     numeric(12,2), COST       numeric(12,2), TAX_AMOUNT numeric(12,2), TAXCODE    nvarchar(254), TAXCODE1   nvarchar(254), TAXRATE    numeric(12,2), TAXRATE1   numeric(12,2), TAXINC     bit, DISCOUNT   numeric(12,2), TOTAL      numeric(12,2), TAXAMOUNT  numeric(12,2), TAXAMOUNT1 numeric(12,2), TOTDISC    numeric(12,2), PAY_NO     numeric(12,2), PAY_DATE   datetime, PAY_BY     numeric(12,2), PAY_ACC    numeric(12,2), PAY_DESC   nvarchar(254), PAY_CHQ    numeric(12,2), ISBORDER   bit, TYPE       nvarchar(254), GACC       numeric(12,2), TRACKSER   bit, UNIT       nvarchar(254), STAFF      numeric(12,2), ON_HAND    numeric(12,2), COUNTED    numeric(12,2), EXPIRY     datetime, AMOUNT_LOC numeric(12,2), EDITPRICE  bit )"
            Case 22 'skinv
                scmd.CommandText = "CREATE TABLE skinv ( NAME       nvarchar(254), NUMBER     numeric(12,2), DATE       datetime, REFERENCE  nvarchar(254), AMOUNT     numeric(12,2), PAID       numeric(12,2), TYPE       nvarchar(254), SHOP       numeric(12,2), TICKED     bit )"
            Case 23 'skinotes
                scmd.CommandText = "CREATE TABLE skinotes ( TIP_TODAY  ntext, EXPORT_TXT  ntext, IMPORT_TXT  ntext )"
            Case 24 'skimport
                scmd.CommandText = "CREATE TABLE skimport ( PART_NO    nvarchar(254), QTY        numeric )"
            Case 25 'skidebtr
                scmd.CommandText = "CREATE TABLE skidebtr ( CLIENTYPE  numeric(12,2), CODE       nvarchar(254), PREFIX     nvarchar(254), FIRSTNAME  nvarchar(254), SURNAME    nvarchar(254), NAME       nvarchar(254), DOB        datetime, ADDRESS1   nvarchar(254), ADDRESS2   nvarchar(254), ADDRESS3   nvarchar(254), SUBURB     nvarchar(254), STATE      nvarchar(254), POSTCODE   nvarchar(254), COUNTRY    nvarchar(254), PHONE      nvarchar(254), FAX        nvarchar(254), MOBILE     nvarchar(254), EMAIL      nvarchar(254), WWW        nvarchar(254), CONTACT    nvarchar(254), NOTE       nvarchar(254), LOYALTY    bit, FLDNAME    nvarchar(254), FLDCAPTION nvarchar(254), FLAG       bit )"
            Case 26 'skiacc
                scmd.CommandText = "CREATE TABLE skiacc ( CODE       nvarchar(254), NAME       nvarchar(254), TYPE       nvarchar(254), GROUP_     numeric(12,2), LEVEL      numeric(12,2), ROLL       bit, FLDNAME    nvarchar(254), FLDCAPTION nvarchar(254), FLAG       bit )"
            Case 27 'sgroup3
                scmd.CommandText = "CREATE TABLE sgroup3 ( NAME       nvarchar(254), INTERNAL   numeric )"
            Case 28 'sgroup2
                scmd.CommandText = "CREATE TABLE sgroup2 ( NAME       nvarchar(254), INTERNAL   numeric )"
            Case 29 'sgroup1
                scmd.CommandText = "CREATE TABLE sgroup1 ( NAME       nvarchar(254), INTERNAL   numeric )"
            ' Unlike most of its neighbours, sgroup has fixed short text sizes: CODE and the
            ' account code columns are nvarchar(10), the same length as CODE in accounts, and NAME
            ' is nvarchar(20).
            Case 30 'sgroup
                scmd.CommandText = "CREATE TABLE sgroup ( INTERNAL   numeric(12,2), CODE       nvarchar(10), NAME       nvarchar(20), SALE_INT   numeric(12,2), SALE_ACC   nvarchar(10), BUY_INT    numeric(12,2), BUY_ACC    nvarchar(10) )"
            Case 31 'serial
                scmd.CommandText = "CREATE TABLE serial ( SERIAL_NO  nvarchar(254), INV_NO     numeric(12,2), PUR_NO     numeric(12,2), INTERNAL   numeric(12,2), SOLD_DATE  datetime, BUY_DATE   datetime, SHOP       numeric )"
            Case 32 'scales
                scmd.CommandText = "CREATE TABLE scales ( SCALE_NAME nvarchar(254), SCALE_HSHK nvarchar(254), SCALE_WTST numeric(12,2), SCALE_WTLN numeric(12,2), SCALE_TIME numeric(12,2), SCALE_FCTR numeric(12,2), SCALE_STOP nvarchar(254) )"
            Case 33 'repsale4
                scmd.CommandText = "CREATE TABLE repsale4 ( INTERNAL   numeric(12,2), INACTIVE   bit, CODE       nvarchar(254), PREFIX     nvarchar(254), NAME       nvarchar(254), ADDRESS1   nvarchar(254), ADDRESS2   nvarchar(254), ADDRESS3   nvarchar(254), SUBURB     nvarchar(254), STATE      nvarchar(254), POSTCODE   nvarchar(254), COUNTRY    nvarchar(254), PHONE      nvarchar(254), FAX        nvarchar(254), MOBILE     nvarchar(254), EMAIL      nvarchar(254), CLIMIT     numeric(12,2), TFN        nvarchar(254), TAX        numeric(12,2), PRICING    numeric(12,2), BALANCE    numeric(12,2), CONTACT    nvarchar(254), NOTE       nvarchar(254), NOTE1      nvarchar(254), PAYTERM    nvarchar(254), SALESMAN   numeric(12,2), DISCOUNT   numeric(12,2), ABN        nvarchar(254), SELECTED   bit )"
            Case 34 'quickmnu
                scmd.CommandText = "CREATE TABLE quickmnu ( BTN_PNO    nvarchar(254), BTN_CAP    nvarchar(254), BTN_PIC    nvarchar(254), BTN_ISMENU bit, BTN_NFCLR  numeric(12,2), BTN_NBCLR  numeric(12,2), BTN_ROW    numeric(12,2), BTN_COL    numeric(12,2), BTN_INUSE  numeric(12,2), BTN_NOUSE  numeric(12,2), BTN_RESERV numeric(12,2), BTN_STATUS nvarchar(254), BTN_BOLD   bit, BTN_FONT   numeric )"
            Case 35 'printers
                scmd.CommandText = "CREATE TABLE printers ( NAME       nvarchar(254), LOGO       nvarchar(254), LOGO1      nvarchar(254), DBL_ON     nvarchar(254), DBL_OFF    nvarchar(254), COLOR_ON   nvarchar(254), COLOR_OFF  nvarchar(254), AUTOCUTTER nvarchar(254), RESET      nvarchar(254), CASHDRAWER nvarchar(254), BC_TYPE    nvarchar(254), BC_HUMAN   nvarchar(254), BC_HEIGHT  nvarchar(254), BC_FONT    nvarchar(254), BC_SIZE    nvarchar(254) )"
            Case 36 'postcode
                scmd.CommandText = "CREATE TABLE postcode ( POSTCODE   nvarchar(254), LOCALITY   nvarchar(254), STATE      nvarchar(254), COUNTRY    nvarchar(254) )"
            Case 37 'poshold
                scmd.CommandText = "CREATE TABLE poshold ( POSSTN     numeric(12,2), POSTIME    nvarchar(254), POSDATE    datetime, POSREF     nvarchar(254), POSAMOUNT  numeric(12,2), POSFILE    nvarchar(254), POSCLIENT  numeric(12,2), PRNTHOLD   bit, POSTABLE   nvarchar(254) )"
            Case 38 'posbill
                scmd.CommandText = "CREATE TABLE posbill ( TABLENO    nvarchar(254), BILLTIME   nvarchar(254), BILLDATE   datetime, USERNO     numeric(12,2), BILLAMOUNT numeric(12,2), INVAMOUNT  numeric(12,2), REFNO      nvarchar(254), INVOICE    numeric(12,2), INVDATE    datetime, INVTIME    nvarchar(254) )"
            Case 39 'pos
                scmd.CommandText = "CREATE TABLE pos ( NUMBER     numeric(12,2), SHOP       numeric(12,2), DATE       datetime, TIME       nvarchar(254), CLIENT     numeric(12,2), AMOUNT     numeric(12,2), AMOUNT1    numeric(12,2), AMOUNT2    numeric(12,2), AMOUNT3    numeric(12,2), AMOUNT4    numeric(12,2), AMOUNT5    numeric(12,2), AMOUNT6    numeric(12,2), AMOUNT7    numeric(12,2), AMOUNT8    numeric(12,2), AMOUNT9    numeric(12,2), TAX        numeric(12,2), TAX1       numeric(12,2), TAXINC     bit, TENDERED   numeric(12,2), USER_      numeric(12,2), NEW_LBY    bit, PAID_BY    numeric(12,2), STATION    numeric )"
            Case 40 'pointstr
                scmd.CommandText = "CREATE TABLE pointstr ( DOCKET_NO  numeric(12,2), SHOP       numeric(12,2), POS_NO     numeric(12,2), POS_DATE   datetime, AMOUNT     numeric(12,2), PAID       numeric )"
            Case 41 'points
                scmd.CommandText = "CREATE TABLE points ( DOCKET_NO  numeric(12,2), ISSUE_DATE datetime, AMOUNT     numeric(12,2), CLIENT     numeric(12,2), PAID       numeric(12,2), POINTS     numeric(12,2), SHOP       numeric(12,2), EXP_DAYS   numeric )"
            Case 42 'payment
                scmd.CommandText = "CREATE TABLE payment ( PAYMENT    nvarchar(254), AMOUNT     numeric(12,2), ACCOUNT    numeric(12,2), ACC_NAME   nvarchar(254), ACC_NO     nvarchar(254), SALE_ACC   numeric(12,2), CSALE_ACC  nvarchar(254), BUY_ACC    numeric(12,2), CBUY_ACC   nvarchar(254), DEPOSIT    bit, ROUNDING   bit, ISDEFAULT  bit, OPENCASH   bit, ISCREDIT   numeric )"
            Case 43 'pay_tax
                scmd.CommandText = "CREATE TABLE pay_tax ( RESIDENT   nvarchar(254), SCALE      numeric(12,2), AMOUNT     numeric(12,2), A          numeric(12,2), B          numeric(12,2), ADD_      numeric(12,2), SUPER      numeric(12,2), GROSS      numeric(12,2), NOFDAYS    numeric(12,2), HOLIDAY    numeric(12,2), SICK       numeric(12,2), P_SUPER    bit, P_HOLIDAY  bit, P_SICK     bit, TAX_YEAR   numeric )"
            Case 44 'pay_roll
                scmd.CommandText = "CREATE TABLE pay_roll ( INTERNAL   numeric(12,2), DATE       datetime, PAY1       numeric(12,2), HOURS1     numeric(12,2), PAY2       numeric(12,2), HOURS2     numeric(12,2), PAY3       numeric(12,2), HOURS3     numeric(12,2), TAXADD     numeric(12,2), TAXDED     numeric(12,2), NONTAXADD  numeric(12,2), NONTAXDED  numeric(12,2), TAX        numeric(12,2), A          numeric(12,2), B          numeric(12,2), SUPER      numeric(12,2), SUPERAMNT  numeric(12,2), HOLIDAY    numeric(12,2), HOLIDAYS   numeric(12,2), SICK       numeric(12,2), SICKDAYS   numeric(12,2), EXTRASUPER numeric(12,2), LEAVETYPE  nvarchar(254), NOTES1     nvarchar(254), PAYTYPE    nvarchar(254) )"
            Case 45 'pay_notes
                scmd.CommandText = "CREATE TABLE pay_notes ( NOTES_IN   ntext, NOTES_OUT  ntext )"
            Case 46 'pay_name
                scmd.CommandText = "CREATE TABLE pay_name ( INTERNAL   numeric(12,2), STAFFCODE  nvarchar(254), NAME       nvarchar(254), ADDRESS1   nvarchar(254), ADDRESS2   nvarchar(254), ADDRESS3   nvarchar(254), TELEPHONE  nvarchar(254), MOBILE     nvarchar(254), EMAIL      nvarchar(254), DOB        datetime, WORK_START datetime, WORK_END   datetime, TFN        nvarchar(254), ACC_NO     nvarchar(254), ACC_NAME   nvarchar(254), PAY1       numeric(12,2), PAY2       numeric(12,2), PAY3       numeric(12,2), LEAVEHRS   numeric(12,2), LEAVETOT   numeric(12,2), SICKHRS    numeric(12,2), SICKTOT    numeric(12,2), WORKTYPE   numeric(12,2), RESIDENT   numeric(12,2), MEDICARE   numeric(12,2), SCALE      numeric(12,2), HECS       numeric(12,2), PAYFREQ    numeric(12,2), EXTRATAX   numeric(12,2), SUPERNAME  nvarchar(254), EXTRASUPER numeric(12,2), CDAC       numeric(12,2), EECPFP     numeric(12,2), ERCPFP     numeric(12,2), OTRATE     numeric(12,2), COMMISSION numeric(12,2), COMISSION2 numeric(12,2), BONUS      numeric(12,2), BONUSLBL   nvarchar(254), CDACLBL    nvarchar(254), SALES      numeric(12,2), SHOP       numeric )"
            Case 47 'part_nos
                scmd.CommandText = "CREATE TABLE part_nos ( INTERNAL   numeric(12,2), PART_NO    nvarchar(254), SUPPNO     numeric(12,2), LAST_BUY   datetime, LAST_COST  numeric )"
            Case 48 'packages
                scmd.CommandText = "CREATE TABLE packages ( INTERNAL   numeric(12,2), INTERNAL1  numeric(12,2), PART_NO    nvarchar(254), Desc_       nvarchar(254), QTY        numeric(12,2), COST       numeric(12,2), PRICE1     numeric(12,2), PRICE2     numeric(12,2), PRICE3     numeric )"
            Case 49 'notes
                scmd.CommandText = "CREATE TABLE notes ( DATE       datetime, USER_      numeric(12,2), NOTES      nvarchar(254) )"
            Case 50 'lngfiles
                scmd.CommandText = "CREATE TABLE lngfiles ( LANG_NAME  nvarchar(254), CODE_PAGE  numeric(12,2), FILE_NAME  nvarchar(254) )"
            Case 51 'labels
                scmd.CommandText = "CREATE TABLE labels ( PART_NO    nvarchar(254), Desc_       nvarchar(254), DESC1      nvarchar(254), PRICE1     numeric(12,2), BIN        nvarchar(254) )"
            Case 52 'jnkfiles
                scmd.CommandText = "CREATE TABLE jnkfiles ( FILENAME   nvarchar(254), DETAILS1   nvarchar(254), DETAILS2   nvarchar(254), DETAILS3   nvarchar(254) )"
            Case 53 'invtrans
                scmd.CommandText = "CREATE TABLE invtrans ( NUMBER     numeric(12,2), DATE       datetime, TYPE       nvarchar(254), INTERNAL   numeric(12,2), PART_NO    nvarchar(254), DETAILS    nvarchar(254), QTY        numeric(12,2), ISTOTAL    bit, AMOUNT     numeric(12,2), COST       numeric(12,2), DISCOUNT   numeric(12,2), TAXAMOUNT  numeric(12,2), TAXCODE    nvarchar(254), TAXAMOUNT1 numeric(12,2), TAXCODE1   nvarchar(254), TAXINC     bit, BACKORDER  numeric(12,2), BACKORDER1 numeric(12,2), BO_FLAG    nvarchar(254), SHOP       numeric(12,2), STAFF      numeric(12,2), EXPIRY     datetime, CUR_RATE   numeric(12,2), DEL_TIME   nvarchar(254), POINTS     numeric )"
            Case 54 'invoice
                scmd.CommandText = "CREATE TABLE invoice ( NUMBER     numeric(12,2), STATUS     nvarchar(254), TYPE       nvarchar(254), DATE       datetime, PAYTERM    nvarchar(254), REFERENCE  nvarchar(254), CLIENT     numeric(12,2), AMOUNT     numeric(12,2), ROUNDING   numeric(12,2), PAID       numeric(12,2), TENDERED   numeric(12,2), TAX        numeric(12,2), TAX1       numeric(12,2), TAXINC     bit, SALESMAN   numeric(12,2), PERS       numeric(12,2), ACCOUNT    numeric(12,2), SHOP       numeric(12,2), CUR_CODE   nvarchar(254), CUR_RATE   numeric(12,2), ADD_TIME   nvarchar(254), DEL_TIME   nvarchar(254), STATION    numeric(12,2), LLAYBY     bit, SOURCECODE nvarchar(254), POINTS     numeric )"
            Case 55 'invname
                scmd.CommandText = "CREATE TABLE invname ( NUMBER     numeric(12,2), TYPE       nvarchar(254), SHOP       numeric(12,2), DATE       datetime, NAME       nvarchar(254), ADDRESS    nvarchar(254), DELIVERY   nvarchar(254) )"
            Case 56 'inout
                scmd.CommandText = "CREATE TABLE inout ( STAFF      numeric(12,2), DATE_IN    datetime, TIME_IN    nvarchar(254), DATE_OUT   datetime, TIME_OUT   nvarchar(254), ADD_TIME   nvarchar(254) )"
            Case 57 'graphs
                scmd.CommandText = "CREATE TABLE graphs ( MSGRAPH    image,DESCR nvarchar )"
            Case 58 'general
                scmd.CommandText = "CREATE TABLE general ( F1         nvarchar(254) )"
            Case 59 'fstats
                scmd.CommandText = "CREATE TABLE fstats ( FILENAME   nvarchar(254), DETAILS    nvarchar(254), RECS       numeric(12,2), FILESIZE   numeric(12,2), LASTUPDATE nvarchar(254), ISAUDIT    bit )"
            Case 60 'export
                scmd.CommandText = "CREATE TABLE export ( PART_NO    nvarchar(254), FLDNAME    nvarchar(254), FLDCAPTION nvarchar(254), FLAG       bit )"
            Case 61 'errors
                scmd.CommandText = "CREATE TABLE errors ( CODE       numeric(12,2), DETAILS    nvarchar(254) )"
            Case 62 'err_acc
                scmd.CommandText = "CREATE TABLE err_acc ( NO         numeric(12,2), SHOP       numeric(12,2), TYPE       nvarchar(254), DATE       datetime, AMOUNT_CR  numeric(12,2), AMOUNT_DR  numeric )"
            Case 63 'emails
                scmd.CommandText = "CREATE TABLE emails ( DATESENT   datetime, TIMESENT   nvarchar(254), REC_NAME   nvarchar(254), REC_EMAIL  nvarchar(254), CARBONCOPY  ntext, SEND_NAME  ntext, SEND_EMAIL nvarchar(254), ASK_REC    bit, RETURNADRS  ntext, SUBJECT    nvarchar(254), ATTACHMNT  ntext, MSG_TYPE   numeric(12,2), MSG_FILE   ntext, MSG_TEXT   ntext )"
            Case 64 'dtype
                scmd.CommandText = "CREATE TABLE dtype ( DETAILS    nvarchar(254), RED        numeric(12,2), BLUE       numeric(12,2), GREEN      numeric(12,2), SORTBY     numeric(12,2), NOFDAYS    numeric )"
            Case 65 'doorcntr
                scmd.CommandText = "CREATE TABLE doorcntr ( DATE       datetime, SHOP       numeric(12,2), DOORCOUNT  numeric )"
            Case 66 'diary
                scmd.CommandText = "CREATE TABLE diary ( USER_      numeric(12,2), DAY        nvarchar(254), DATE       datetime, TIME       nvarchar(254), TYPE       numeric(12,2), DETAILS    nvarchar(254), ALARM      bit, DTYPE      numeric )"
            Case 67 'debtors
                scmd.CommandText = "CREATE TABLE debtors ( INTERNAL   numeric(12,2), INACTIVE   bit, CLIENTYPE  numeric(12,2), CODE       nvarchar(254), PREFIX     nvarchar(254), NAME       nvarchar(254), FIRSTNAME  nvarchar(254), SURNAME    nvarchar(254), DOB        datetime, ADDRESS1   nvarchar(254), ADDRESS2   nvarchar(254), ADDRESS3   nvarchar(254), SUBURB     nvarchar(254), STATE      nvarchar(254), POSTCODE   nvarchar(254), COUNTRY    nvarchar(254), PHONE      nvarchar(254), FAX        nvarchar(254), MOBILE     nvarchar(254), EMAIL      nvarchar(254), BEMAIL     bit, WWW        nvarchar(254), CLIMIT     numeric(12,2), TFN        nvarchar(254), TAX        numeric(12,2), PRICING    numeric(12,2), BALANCE    numeric(12,2), CONTACT    nvarchar(254), NOTE       nvarchar(254), NOTE1      nvarchar(254), PAYTERM    nvarchar(254), SALESMAN   numeric(12,2), DISCOUNT   numeric(12,2), ABN        nvarchar(254), STARTTRADE datetime, STOPTRADE  datetime, BFBALANCE  numeric(12,2), POINTS     numeric(12,2), LOYALTY    bit, LOYALDATE  datetime, NO_CREDIT  bit, ACCOUNT_NO numeric(12,2), LASTTRADE  datetime )"
            Case 68 'debthist
                scmd.CommandText = "CREATE TABLE debthist ( INTERNAL   numeric(12,2), PERIOD     nvarchar(254), AMOUNT     numeric(12,2), PAID       numeric )"
            Case 69 'currency
                scmd.CommandText = "CREATE TABLE currency ( CUR_CODE   nvarchar(254), CUR_NAME   nvarchar(254), CUR_RATE   numeric(12,2), CUR_SYMBOL nvarchar(254), CUR_POS    nvarchar(254), CUR_POLE   nvarchar(254), UNITS      nvarchar(254), FRACTIONS  nvarchar(254) )"
            Case 70 'cur_paid
                scmd.CommandText = "CREATE TABLE cur_paid ( INVNUMBER  numeric(12,2), INVDATE    datetime, INVTYPE    nvarchar(254), SHOP       numeric(12,2), STATION    numeric(12,2), USERCODE   numeric(12,2), CUR_CODE   nvarchar(254), CUR_RATE   numeric(12,2), CUR_AMOUNT numeric )"
            Case 71 'crossref
                scmd.CommandText = "CREATE TABLE crossref ( INTERNAL   numeric(12,2), PART_NO    nvarchar(254), SUPPLIER   nvarchar(254), SUPP_INT   numeric )"
            Case 72 'creditor
                scmd.CommandText = "CREATE TABLE creditor ( INTERNAL   numeric(12,2), INACTIVE   bit, CODE       nvarchar(254), PREFIX     nvarchar(254), NAME       nvarchar(254), SUFFIX     nvarchar(254), ADDRESS1   nvarchar(254), ADDRESS2   nvarchar(254), ADDRESS3   nvarchar(254), SUBURB     nvarchar(254), STATE      nvarchar(254), POSTCODE   nvarchar(254), COUNTRY    nvarchar(254), PHONE      nvarchar(254), MOBILE     nvarchar(254), FAX        nvarchar(254), EMAIL      nvarchar(254), BEMAIL     bit, WWW        nvarchar(254), CLIMIT     numeric(12,2), TFN        nvarchar(254), TAX        numeric(12,2), PRICING    numeric(12,2), BALANCE    numeric(12,2), CONTACT    nvarchar(254), NOTE       nvarchar(254), NOTE1      nvarchar(254), PAYTERM    nvarchar(254), SALESMAN   numeric(12,2), DISCOUNT   numeric(12,2), ABN        nvarchar(254), STARTTRADE datetime, BFBALANCE  numeric(12,2), ACCOUNT_NO numeric )"
            Case 73 'credhist
                scmd.CommandText = "CREATE TABLE credhist ( INTERNAL   numeric(12,2), PERIOD     nvarchar(254), AMOUNT     numeric(12,2), PAID       numeric )"
            Case 74 'company
                ' company_title, company_title_2 and company_email read NAME1 and EMAIL from the
                ' first row of this table.
                scmd.CommandText = "CREATE TABLE company ( NAME1      nvarchar(30), NAME2      nvarchar(30), ADDRESS1   nvarchar(254), ADDRESS2   nvarchar(254), ADDRESS3   nvarchar(254), ADDRESS4   nvarchar(254), ADDRESS5   nvarchar(254), FAX        nvarchar(54), DETAILS1   nvarchar(254), DETAILS2   nvarchar(254), DETAILS3   nvarchar(254), DATE       datetime, INTERNET   nvarchar(254), EMAIL      nvarchar(254), PROG_PATH  nvarchar(254), FORM_PATH  nvarchar(254), DBF_PATH   nvarchar(254), RPT_PATH   nvarchar(254), TEMP_PATH  nvarchar(254), ABN        nvarchar(254), INC_TAX    bit, INVOICEHDR nvarchar(254), CNOTEHDR   nvarchar(254), CNOTEMSG   nvarchar(254), INVOICEMSG nvarchar(254), QUOTEHDR   nvarchar(254), QUOTEMSG   nvarchar(254), LAYBYHDR   nvarchar(254), LAYBYMSG   nvarchar(254), PORDERHDR  nvarchar(254), PORDERMSG  nvarchar(254), DIGITS     int, DOCKETH1   nvarchar(254), DOCKETH2   nvarchar(254), DOCKETH3   nvarchar(254), DOCKETH4   nvarchar(254), DOCKETF1   nvarchar(254), DOCKETF2   nvarchar(254), DOCKETF3   nvarchar(254), DOCKETF4   nvarchar(254), LOGO       nvarchar(254), LOGOimg    image, SIMAGE1    nvarchar(254), SIMAGE2    nvarchar(254), SPICTURE   nvarchar(254), PROGNAME   nvarchar(254), CCURRENCY  nvarchar(254), DCKT_PNTS  numeric(12,2), DCKT_AMNT  numeric(12,2), DCKT_EXPRY numeric(12,2), DCKT_ACC   numeric(12,2), INV_F_NAME nvarchar(254), PUR_F_NAME nvarchar(254), SGROUP1    nvarchar(254), SGROUP2    nvarchar(254), SGROUP3    nvarchar(254), XPORT_PATH nvarchar(254), IPORT_PATH nvarchar(254), NUMFORMAT  nvarchar(254), PRINTDCTS  nvarchar(254) )"
            Case 75 'ccardstr
                scmd.CommandText = "CREATE TABLE ccardstr ( CCINVNO    numeric(12,2), CCDATE     datetime, CCTIME     nvarchar(254), CCSHOP     numeric(12,2), CCSTN      numeric(12,2), CCUSER     numeric(12,2), CCTRCODE   nvarchar(254), CCAPPROVAL nvarchar(254), CCID       nvarchar(254), CCCARD     nvarchar(254), CCEXPIRY   nvarchar(254), CCTYPE     nvarchar(254), CCNAME     nvarchar(254), CCTRTYPE   nvarchar(254), CCAMOUNT   numeric(12,2), CASHADV    numeric(12,2), CCBALANCE  numeric(12,2), CCAPPROVED nvarchar(254), CCADDTIME  nvarchar(254), CCTERMID   nvarchar(254) )"
            Case 76 'ccards
                scmd.CommandText = "CREATE TABLE ccards ( CCNAME     nvarchar(254), CCURL      nvarchar(254), CCEMAIL    nvarchar(254), CCNOTES    nvarchar(254), CCSOFTWARE nvarchar(254), CCFILECS   nvarchar(254), CCFILECR   nvarchar(254), CCFILEDS   nvarchar(254), CCFILEDR   nvarchar(254), CCFILEGA   nvarchar(254), CCFILEGR   nvarchar(254), CCFILEGB   nvarchar(254), CCFILEVD   nvarchar(254), CCONFIG    nvarchar(254) )"
            Case 77 'cashup
                scmd.CommandText = "CREATE TABLE cashup ( DATE       datetime, SHIFT_NO   numeric(12,2), SHOP       numeric(12,2), STATION    numeric(12,2), STARTIME   numeric(12,2), ENDTIME    numeric(12,2), SAMOUNT1   numeric(12,2), SAMOUNT2   numeric(12,2), SAMOUNT3   numeric(12,2), SAMOUNT4   numeric(12,2), SAMOUNT5   numeric(12,2), SAMOUNT6   numeric(12,2), SAMOUNT7   numeric(12,2), SAMOUNT8   numeric(12,2), SAMOUNT9   numeric(12,2), EAMOUNT1   numeric(12,2), EAMOUNT2   numeric(12,2), EAMOUNT3   numeric(12,2), EAMOUNT4   numeric(12,2), EAMOUNT5   numeric(12,2), EAMOUNT6   numeric(12,2), EAMOUNT7   numeric(12,2), EAMOUNT8   numeric(12,2), EAMOUNT9   numeric(12,2))"
            Case 78 'cashdraw
                scmd.CommandText = "CREATE TABLE cashdraw ( OPENTIME   nvarchar(254), SHOP       numeric(12,2), STATION    numeric(12,2), STAFF      int)"
            Case 79 'barcode
                scmd.CommandText = "CREATE TABLE barcode ( BARCODE    nvarchar(254), PART_NO    nvarchar(254), DETAILS    nvarchar(254), DETAILS1   nvarchar(254), PRICE      nvarchar(254) )"
            Case 80 'barcod4
                scmd.CommandText = "CREATE TABLE barcod4 ( PART1      nvarchar(254), PRICE1     numeric(12,2), DETAILS1   nvarchar(254), PART2      nvarchar(254), PRICE2     numeric(12,2), DETAILS2   nvarchar(254), PART3      nvarchar(254), PRICE3     numeric(12,2), DETAILS3   nvarchar(254), PART4      nvarchar(254), PRICE4     numeric(12,2), DETAILS4   nvarchar(254) )"
            Case 81 'backup_
                scmd.CommandText = "CREATE TABLE backup_ (FILENAME nvarchar(254), DETAILS nvarchar)"
            ' AddRecordAcctrans writes 19 of these columns. Columns such as SHOP, AMOUNT and
            ' balance are not in its insert and stay null on the rows it adds.
            Case 82 'acctrans
                ' AddRecordAcctrans fills these columns and account_balance sums debit and credita
                ' by INTERNAL, so column names and sizes here must stay in step with those
                ' routines.
                scmd.CommandText = "CREATE TABLE acctrans ( NUMBER     int, voucherno  nvarchar(10), TYPE       nvarchar(2), SHOP       int, INVSHOP    int, STATION    int, INVOICE    int, INVTYPE    nvarchar(2), DATE       datetime, fDATE      int, arDATE     int, sortno     numeric(3), INTERNAL   numeric(5), accname    nvarchar(150), FaAccname    nvarchar(150), ArAccname    nvarchar(150), OtAccname    nvarchar(150), accCode    nvarchar(10), AMOUNT     numeric(14,2), debit      numeric(14,2), credita    numeric(14,2), balance    numeric(15,2), jobs       int, prjctcod   int, CREDIT     bit, flag1     bit, flag2     bit, flag3     bit, flag4     bit, flag5     bit, flag6     bit, flag7     bit, PAID_BY    numeric(1), INTERNAL1  numeric(5), DETAILS    nvarchar(200), RPDETAILS  nvarchar(240), FaDETAILS  nvarchar(200), ArDETAILS  nvarchar(200), OtDETAILS  nvarchar(200), PERS       numeric(3), MARKED     bit, RECONCILED bit, DEL_TIME   nvarchar(13), USER_      numeric(3), comments   ntext, Facomments   ntext, Arcomments   ntext, Otcomments   ntext, posted     bit, ADD_TIME   nvarchar(12) )"
            ' Every accsetup column is numeric(5), the same precision as INTERNAL in acctrans.
            Case 83 'accsetup
                scmd.CommandText = "CREATE TABLE accsetup ( CASH       numeric(5), BANK       numeric(5), DEBT       numeric(5), STOCK      numeric(5), GSTP       numeric(5), CRDT       numeric(5), DPST       numeric(5), LAYBY      numeric(5), GSTS       numeric(5), WTAX       numeric(5), SALE       numeric(5), COS        numeric(5), PURC       numeric(5), PLAC       numeric(5), DPSTP      numeric(5), PFROM      numeric(5), PREXP      numeric(5), PSEXP      numeric(5), PTAX       numeric(5), PSUPER     numeric(5), PSUSP      numeric(5) )"
            ' INTERNAL here is int, while acctrans stores INTERNAL as numeric(5). Account numbers
            ' that are posted through AddRecordAcctrans therefore stay within 99999.
            Case 84 'accounts
                ' The lookup routines read INTERNAL, CODE, NAME, TYPE and hits from this table by
                ' INTERNAL.
                scmd.CommandText = "CREATE TABLE accounts ( INTERNAL   int, INACTIVE   bit,ACCCODE    nvarchar(10), CODE       nvarchar(10), NAME       nvarchar(100), FaNAME     nvarchar(100), ArNAME     nvarchar(100), details    nvarchar(200), Fadetails  nvarchar(200), Ardetails  nvarchar(200), TYPE       nvarchar(1), POST_TO    nvarchar(6), GROUP_     int, hits       int, LEVEL      int, upid       int, balance    numeric(15,2), BBalance   numeric(15,2), SortNo     int, posting    bit, ROLL       bit, HasVchr    bit, CASHFLOW   bit )"
            ' acchist keeps INTERNAL as numeric(5), matching acctrans, and holds PERIOD in at most
            ' 6 characters.
            Case 85 'acchist
                scmd.CommandText = "CREATE TABLE acchist ( PERIOD     nvarchar(6), INTERNAL   numeric(5), SHOP       int, AMOUNT_CR  numeric(14,2), USER_       numeric(3), station    int,AMOUNT_DR  numeric(14,2) )"
            ' users2 holds each name variant in at most 10 characters.
            Case 86 'Users2
                scmd.CommandText = "CREATE TABLE users2 ( id     numeric(3), name   nvarchar(10), FaName   nvarchar(10), ArName   nvarchar(10), OtName   nvarchar(10), cdate  datetime, active bit )"
            ' trialbalance reuses several acctrans column names and sizes, such as accCode
            ' nvarchar(10), accname nvarchar(150) and debit numeric(14,2). Its credit column is
            ' named credit, not credita.
            Case 87 'trialbalance
                scmd.CommandText = "CREATE TABLE trialbalance ( sortno     int, TYPE       nvarchar(2), INTERNAL   int, accCode    nvarchar(10), accname    nvarchar(150), FaAccname    nvarchar(150), ArAccname    nvarchar(150), OtAccname    nvarchar(150), debit       numeric(14,2), credit    numeric(14,2), balance    numeric(15,2), flag1     bit, flag2     bit, flag3     bit, flag4     bit, flag5     bit, flag6     bit, flag7     bit, DETAILS    nvarchar(200), FaDETAILS  nvarchar(200), ArDETAILS  nvarchar(200), OtDETAILS  nvarchar(200), MARKED     bit, comments   ntext, Facomments   ntext, Arcomments   ntext, Otcomments   ntext, ADD_TIME   nvarchar(12) )"
            ' items carries ten image columns, from image01 to image10, next to photo path
            ' columns. Quantities use numeric(25,3) and lastunitcost uses numeric(25,2).
            Case 88 'items
                scmd.CommandText = "CREATE TABLE items ( id     int, uid     int, uid02     int, description    nvarchar(200), inactive   bit,serialized   bit,service   bit,NonStock   bit,SComision   bit,AssemblyType   bit,forsales   bit,forpurchase   bit,ForPu_sa   bit,upc    nvarchar(200), sku    nvarchar(200), partno    nvarchar(200), BNo    nvarchar(200), costmethod     int, lastunitcost     numeric(25,2), itemtype    nvarchar(200), location    nvarchar(200), stockUM    nvarchar(200), weight     numeric(25,3), height     numeric(25,3), width     numeric(25,3), salesAcc   numeric(5), invntryAcc   int, cgsAcc   int, taxType     int, QtyOnHand     numeric(25,3), QtyAvailable     numeric(25,3), QtyonSo     numeric(25,3), QtyOnPo     numeric(25,3), PrefVendor   int, BuyerID   int, Notes    nvarchar(200), image01  image, image02  image, image03  image, image04  image, image05  image, image06  image, image07  image, image08  image, image09  image, image10  image, photo    nvarchar(200), photo01    nvarchar(200), photo02    nvarchar(200), photo03    nvarchar(200), photo04    nvarchar(200), photo05    nvarchar(200), wlink1    nvarchar(200), wldesc1    nvarchar(200), wlink2    nvarchar(200), wldesc2    nvarchar(200), wlink3    nvarchar(200), wldesc3    nvarchar(200), wlink4    nvarchar(200), wldesc4    nvarchar(200), shape    nvarchar(200), lastUsage       datetime, LastInvNo     int, LastPoNo     int, LastSoNo     int, LastPurchase     int, CreatedDate       datetime, CreatorUID     int, CreatorUName    nvarchar(200), WageAccount   int)"
        End Select
        ' The command runs only when a case set the text. Creating a table that already exists
        ' raises an error, so each value should be run once per file.
        Try
            ' For example, calling with 82 creates acctrans. A value outside 1 to 88 leaves the
            ' text empty, runs nothing and still returns True.
            If scmd.CommandText.Length > 0 Then scmd.ExecuteNonQuery()
        Finally
            ' The Finally block closes and disposes the connection even when CREATE TABLE fails,
            ' and the exception then reaches the caller.
            sconn.Close()
            scmd.Dispose()
            sconn.Dispose()
        End Try
        ' Always True. Failures surface as exceptions.
        Return True
    End Function
End Class
End Namespace
