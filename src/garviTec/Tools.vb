' Converts dates between the Gregorian calendar and the Shamsi calendar in two independent ways.
' The shamsi class keeps a Shamsi Year/Month/Day beside a Gregorian date. Setting the Gregorian
' date runs ToShamsi and then DayOfYearToShamsi over cumulative month tables. Reading the
' Gregorian date runs ToGregorian and then DayOfYearToGregorian, and the Add methods change only
' the Shamsi fields. The sDate structure holds Shamsi parts and a Gregorian value side by side.
' Its arithmetic changes the Gregorian value first and then recomputes the Shamsi parts through
' its private shamsi function.
Namespace garviTec
''' <summary>
''' Each constructor fills both day tables before assigning SetGregorianDate, because the conversion
''' that assignment starts reads hSumOfDays.
''' </summary>
Public Class shamsi

    ''' <summary>
    ''' The Shamsi date held by the instance. Only setting a Gregorian date recomputes it;
    ''' SetShamsiDate and the Add methods change it directly and leave GregorianDate untouched until
    ''' GetGregorianDate converts back.
    ''' </summary>
    Dim Year, Month, Day As Integer
    ' Gregorian Date
    Private GregorianDate As Date

#Region "Enumaration"
    ' DateFormat Enumaration
    Public Enum DateFormat
        ''' <summary>
        ''' The formatting properties compare against these two values; any other value falls
        ''' through their Select Case and yields an empty string.
        ''' </summary>
        LongDate = 1
        ShortDate = 2
    End Enum
    ' LongDay Enumaration
    Public Enum DayName
        شنبه = 1
        يکشنبه = 2
        دوشنبه = 3
        سشنبه = 4
        چهارشنبه = 5
        پنجشنبه = 6
        جمعه = 7
    End Enum
    ' Long Month Enumaration
    Public Enum MonthName
        فروردين = 1
        ارديبهشت = 2
        خرداد = 3
        تير = 4
        مرداد = 5
        شهريور = 6
        مهر = 7
        آبان = 8
        آذر = 9
        دي = 10
        بهمن = 11
        اسفند = 12
    End Enum
#End Region
    ''' <summary>
    ''' Cumulative Gregorian days before each month: row 0 for common years, row 1 for leap years,
    ''' column k = days in the first k months. For example (0,2) = 31 + 28 = 59 and (1,2) = 60.
    ''' </summary>
    Private gSumOfDays(,) As Integer
    ''' <summary>
    ''' Cumulative Shamsi days: six 31-day months, then 30-day months, so column 6 is 186. The two
    ''' rows differ only in column 12 (365 or 366), which is the leap-year Esfand.
    ''' </summary>
    Private hSumOfDays(,) As Integer
    Public Sub New(gDate As Date)
        ' Gregorian Sum of Daysgregorian base year 1
        With Me
            .gSumOfDays = New Integer(1, 12) {}
            gSumOfDays(0, 0) = 0
            gSumOfDays(0, 1) = 31
            gSumOfDays(0, 2) = 59
            gSumOfDays(0, 3) = 90
            gSumOfDays(0, 4) = 120
            gSumOfDays(0, 5) = 151
            gSumOfDays(0, 6) = 181
            gSumOfDays(0, 7) = 212
            gSumOfDays(0, 8) = 243
            gSumOfDays(0, 9) = 273
            gSumOfDays(0, 10) = 304
            gSumOfDays(0, 11) = 334
            gSumOfDays(0, 12) = 365
            '--------------------
            gSumOfDays(1, 0) = 0
            gSumOfDays(1, 1) = 31
            gSumOfDays(1, 2) = 60
            gSumOfDays(1, 3) = 91
            gSumOfDays(1, 4) = 121
            gSumOfDays(1, 5) = 152
            gSumOfDays(1, 6) = 182
            gSumOfDays(1, 7) = 213
            gSumOfDays(1, 8) = 244
            gSumOfDays(1, 9) = 274
            gSumOfDays(1, 10) = 305
            gSumOfDays(1, 11) = 335
            gSumOfDays(1, 12) = 366
        End With
        With Me
            .hSumOfDays = New Integer(1, 12) {}
            hSumOfDays(0, 0) = 0
            hSumOfDays(0, 1) = 31
            hSumOfDays(0, 2) = 62
            hSumOfDays(0, 3) = 93
            hSumOfDays(0, 4) = 124
            hSumOfDays(0, 5) = 155
            hSumOfDays(0, 6) = 186
            hSumOfDays(0, 7) = 216
            hSumOfDays(0, 8) = 246
            hSumOfDays(0, 9) = 276
            hSumOfDays(0, 10) = 306
            hSumOfDays(0, 11) = 336
            hSumOfDays(0, 12) = 365
            '--------------
            hSumOfDays(1, 0) = 0
            hSumOfDays(1, 1) = 31
            hSumOfDays(1, 2) = 62
            hSumOfDays(1, 3) = 93
            hSumOfDays(1, 4) = 124
            hSumOfDays(1, 5) = 155
            hSumOfDays(1, 6) = 186
            hSumOfDays(1, 7) = 216
            hSumOfDays(1, 8) = 246
            hSumOfDays(1, 9) = 276
            hSumOfDays(1, 10) = 306
            hSumOfDays(1, 11) = 336
            hSumOfDays(1, 12) = 366
        End With
        ' Assigning here immediately fills Year, Month and Day through ToShamsi.
        SetGregorianDate = gDate
    End Sub
    Public Sub New()
        ' Gregorian Sum of Daysgregorian base year 1
        With Me
            .gSumOfDays = New Integer(1, 12) {}
            gSumOfDays(0, 0) = 0
            gSumOfDays(0, 1) = 31
            gSumOfDays(0, 2) = 59
            gSumOfDays(0, 3) = 90
            gSumOfDays(0, 4) = 120
            gSumOfDays(0, 5) = 151
            gSumOfDays(0, 6) = 181
            gSumOfDays(0, 7) = 212
            gSumOfDays(0, 8) = 243
            gSumOfDays(0, 9) = 273
            gSumOfDays(0, 10) = 304
            gSumOfDays(0, 11) = 334
            gSumOfDays(0, 12) = 365
            '--------------------
            gSumOfDays(1, 0) = 0
            gSumOfDays(1, 1) = 31
            gSumOfDays(1, 2) = 60
            gSumOfDays(1, 3) = 91
            gSumOfDays(1, 4) = 121
            gSumOfDays(1, 5) = 152
            gSumOfDays(1, 6) = 182
            gSumOfDays(1, 7) = 213
            gSumOfDays(1, 8) = 244
            gSumOfDays(1, 9) = 274
            gSumOfDays(1, 10) = 305
            gSumOfDays(1, 11) = 335
            gSumOfDays(1, 12) = 366
        End With
        With Me
            .hSumOfDays = New Integer(1, 12) {}
            hSumOfDays(0, 0) = 0
            hSumOfDays(0, 1) = 31
            hSumOfDays(0, 2) = 62
            hSumOfDays(0, 3) = 93
            hSumOfDays(0, 4) = 124
            hSumOfDays(0, 5) = 155
            hSumOfDays(0, 6) = 186
            hSumOfDays(0, 7) = 216
            hSumOfDays(0, 8) = 246
            hSumOfDays(0, 9) = 276
            hSumOfDays(0, 10) = 306
            hSumOfDays(0, 11) = 336
            hSumOfDays(0, 12) = 365
            '--------------
            hSumOfDays(1, 0) = 0
            hSumOfDays(1, 1) = 31
            hSumOfDays(1, 2) = 62
            hSumOfDays(1, 3) = 93
            hSumOfDays(1, 4) = 124
            hSumOfDays(1, 5) = 155
            hSumOfDays(1, 6) = 186
            hSumOfDays(1, 7) = 216
            hSumOfDays(1, 8) = 246
            hSumOfDays(1, 9) = 276
            hSumOfDays(1, 10) = 306
            hSumOfDays(1, 11) = 336
            hSumOfDays(1, 12) = 366
        End With
        ' Now keeps its time of day in GregorianDate; only GetGregorianDate strips it with .Date.
        SetGregorianDate = Now
    End Sub

    ' GetDate is get method 
    ' you can pass DateFormat Enum to this to get date in LongDate Format Or ShortDate Format.
    ' for LongDate date Format is like:   Dushanbe 22 Esfand 1381
    ' for ShortDate date Format is like:   1381/12/22
    Default Public ReadOnly Property myShamsiDate(Format As DateFormat, ggdate As Date) As String
        Get
            ' Reading this default property changes the instance, so later reads of GetShamsiDate
            ' or the Get properties reflect ggdate, not the earlier date.
            SetGregorianDate = ggdate
            Dim myDate As String = ""
            Select Case Format
                Case DateFormat.LongDate
                    ' DayOfWeek returns 1 to 7 with 1 = Saturday, which lines up with DayName
                    ' numbering, so the cast picks the matching member.
                    Dim dayOfWeeek As DayName = DayOfWeek()
                    Dim MonthOfYear As MonthName = Month
                    ' Enum ToString yields the member name itself, so the day and month appear as
                    ' the Persian words, e.g. Month 12 prints اسفند.
                    myDate = dayOfWeeek.ToString & "  " & Day & " " & MonthOfYear.ToString & " " & Year
                Case DateFormat.ShortDate
                    Dim m As String
                    Dim d As String
                    ' Zero-padding keeps the short form fixed-width, e.g. 1402, 3, 7 becomes
                    ' "1402/03/07". With a four-digit year this is exactly the 10-character layout
                    ' SetShamsiDate slices apart.
                    If Month < 10 Then
                        m = "0" & Month.ToString
                    Else
                        m = Month.ToString
                    End If
                    If Day < 10 Then
                        d = "0" & Day.ToString
                    Else
                        d = Day.ToString
                    End If
                    myDate = Year & "/" & m & "/" & d
            End Select
            Return myDate
        End Get
    End Property
    ''' <summary>
    ''' Same formatting as the default property, but it uses the state already held instead of
    ''' assigning a new Gregorian date first.
    ''' </summary>
    Public ReadOnly Property GetShamsiDate(Format As DateFormat) As String
        Get
            Dim myDate As String = ""
            Select Case Format
                Case DateFormat.LongDate
                    Dim dayOfWeeek As DayName = DayOfWeek()
                    Dim MonthOfYear As MonthName = Month
                    myDate = dayOfWeeek.ToString & "  " & Day & " " & MonthOfYear.ToString & " " & Year
                Case DateFormat.ShortDate
                    Dim m As String
                    Dim d As String
                    If Month < 10 Then
                        m = "0" & Month.ToString
                    Else
                        m = Month.ToString
                    End If
                    If Day < 10 Then
                        d = "0" & Day.ToString
                    Else
                        d = Day.ToString
                    End If
                    myDate = Year & "/" & m & "/" & d
            End Select
            Return myDate
        End Get
    End Property

    Public ReadOnly Property GetGregorianDate As Date
        Get
            ' Rebuilds GregorianDate from the current Shamsi fields, so changes made by
            ' SetShamsiDate or AddDay appear here; .Date drops any time part.
            ToGregorian()
            Return GregorianDate.Date
        End Get
    End Property
    Public Overrides Function ToString() As String
        Return GetShamsiDate(DateFormat.ShortDate)
    End Function
#Region "Set Methods"

    ' Set Gregorian Date
    Public WriteOnly Property SetGregorianDate As Date
        Set(value As Date)
            GregorianDate = value
            ' Overwrites Year, Month and Day from the new value; the Shamsi fields never survive a
            ' Gregorian assignment.
            ToShamsi()
        End Set
    End Property

    ' Set Shamsi Date 
    Public WriteOnly Property SetShamsiDate As String
        Set(value As String)
            ' Only the character positions are used (year 0–3, month 5–6, day 8–9), so any
            ' separator is accepted. A string of any other length leaves the previous date in
            ' place. Non-digit text makes Convert.ToInt32 throw.
            If value.Length <> 10 Then
                Exit Property
            End If
            Year = Convert.ToInt32(value.Substring(0, 4))
            Month = Convert.ToInt32(value.Substring(5, 2))
            Day = Convert.ToInt32(value.Substring(8, 2))
        End Set
    End Property
#End Region
#Region "Get Methods"
    Public ReadOnly Property GetShamsiDay As Integer
        Get
            Return Day
        End Get
    End Property
    Public ReadOnly Property GetShamsiMonth As Integer
        Get
            Return Month
        End Get
    End Property
    Public ReadOnly Property GetShamsiYear As Integer
        Get
            Return Year
        End Get
    End Property
#End Region
    Private Sub ToGregorian()
        Dim NewDayOfYear, gYear, TempDayOfYear, AddOne, Feb29 As Integer

        ' The Gregorian year in which Farvardin 1 of this Shamsi year falls; it is advanced below
        ' when the day spills into the next Gregorian year.
        gYear = Me.Year + 621
        TempDayOfYear = Me.DayOfYear
        ' AddOne is how many Gregorian days precede Farvardin 1. Example: Year 1402 has 1401 Mod
        ' 33 = 15 (not leap) and 2023 is not leap, so AddOne is 79 and Farvardin 1 becomes day 80,
        ' March 21.
        If Me.ShamsiIsLeap(Me.Year - 1) And System.DateTime.IsLeapYear(gYear) Then
            AddOne = 80
            Feb29 = 366
        Else
            AddOne = 79
            Feb29 = If(System.DateTime.IsLeapYear(gYear), 366, 365)
        End If

        NewDayOfYear = AddOne + TempDayOfYear

        ' Feb29 holds the Gregorian year length. Example: 11 Dey 1402 is Shamsi day 276 + 11 =
        ' 287, and 79 + 287 = 366 exceeds 365, so it becomes day 1 of 2024, January 1.
        If NewDayOfYear > Feb29 Then
            NewDayOfYear -= Feb29
            gYear += 1
        End If

        DayOfYearToGregorian(NewDayOfYear, gYear)

    End Sub
    ''' <summary>
    ''' Finds the first month whose cumulative total reaches DayOfYear; the day is the remainder
    ''' after the previous month. Example: day 80 of 2023 stops at month 3 (90 ≥ 80), giving 80 − 59
    ''' = 21, March 21. If construction fails, the catch shows the inputs and GregorianDate keeps
    ''' its old value.
    ''' </summary>
    Private Sub DayOfYearToGregorian(DayOfYear As Integer, CYear As Integer)
        Dim Counter As Integer
        Dim mMonth As Integer
        Dim mDay As Integer

        For Counter = 1 To 12
            If System.DateTime.IsLeapYear(CYear) Then
                If Me.gSumOfDays(1, Counter) >= DayOfYear Then
                    mMonth = Counter
                    mDay = DayOfYear - Me.gSumOfDays(1, Counter - 1)
                    Exit For
                End If
            Else
                If Me.gSumOfDays(0, Counter) >= DayOfYear Then
                    mMonth = Counter
                    mDay = DayOfYear - Me.gSumOfDays(0, Counter - 1)
                    Exit For
                End If
            End If
        Next

        Try
            Dim T As New System.DateTime( _
                 CYear, mMonth, mDay)
            GregorianDate = T
        Catch ex As Exception
            MsgBox((DayOfYear & " - " & CYear))
        End Try
    End Sub
#Region "DayOfYear"
    ''' <summary>
    ''' One-based Shamsi day of the year: the days before the month plus Day. For example, Mehr 1
    ''' (Month 7) gives 186 + 1 = 187. Month must be 1 to 12 or the table index is out of range.
    ''' </summary>
    Public Function DayOfYear() As Integer
        If Me.ShamsiIsLeap(Me.Year) Then
            Return Me.hSumOfDays(1, Me.Month - 1) + Me.Day
        Else
            Return Me.hSumOfDays(0, Me.Month - 1) + Me.Day
        End If
    End Function
#End Region
#Region "DayOfWeek"
    ''' <summary>
    ''' Counts days against a fixed weekday reference. Each year adds one weekday step because 365
    ''' Mod 7 = 1, and each leap year from 1380 adds one more. Example: Farvardin 1 1402 gives 26 +
    ''' 1 = 27, plus the five leap years 1383, 1387, 1391, 1395 and 1399, making 32. 32 Mod 7 = 4 =
    ''' Tuesday.
    ''' </summary>
    Public Function DayOfWeek() As Integer
        Dim NewDayNumber As Integer
        'Find the Day Number:
        '1 = Saturday, 2 = Sunday, 3 = Monday, 4 = Tuesday,
        '5 = Wed, 6 = Thrusday, And 7 = Friday
        NewDayNumber = Me.Year - 1376 + Me.DayOfYear

        Dim I As Integer
        If Me.Year > 1380 Then
            For I = 1380 To Me.Year - 1
                If Me.ShamsiIsLeap(I) Then
                    NewDayNumber += 1
                End If
            Next
        Else
            ' For years up to 1380, leap years from Year through 1380 inclusive are taken away
            ' instead of added.
            For I = Me.Year To 1380
                If Me.ShamsiIsLeap(I) Then
                    NewDayNumber -= 1
                End If
            Next
        End If

        Dim switchOn As Integer
        ' VB Mod keeps the dividend's sign, so negative counts are moved into 0–6, and a remainder
        ' of 0 maps to 7 (Friday).
        switchOn = NewDayNumber Mod 7
        If switchOn < 0 Then
            switchOn += 7
        End If
        If switchOn = 0 Then
            Return 7
        Else
            Return switchOn
        End If
    End Function
#End Region
    Private Function ToShamsi()
        Dim NewDayOfYear, Shamsi_AddOne As Integer

        ' First guess at the Shamsi year; dates before Farvardin 1 move back one year below.
        Me.Year = GregorianDate.Year - 621

        ' Shamsi_AddOne is the last Gregorian day-of-year that still belongs to the previous
        ' Shamsi year, i.e. the day before Farvardin 1.
        If Me.ShamsiIsLeap(Me.Year - 1) And System.DateTime.IsLeapYear(GregorianDate.Year) Then
            Shamsi_AddOne = 80
        Else
            Shamsi_AddOne = 79
        End If

        ' Early-year dates belong to the previous Shamsi year. Example: January 1, 2024 gives Year
        ' 1402 and 286 + 1 = 287; 1402 is not leap, so no extra day is added. DayOfYearToShamsi
        ' then returns month 10, day 287 − 276 = 11 (11 Dey).
        If Me.GregorianDate.DayOfYear <= Shamsi_AddOne Then
            Me.Year -= 1
            NewDayOfYear = 286 + Me.GregorianDate.DayOfYear
            ' extra day for leap years
            If Me.ShamsiIsLeap(Me.Year) And Not System.DateTime.IsLeapYear(GregorianDate.Year) Then
                NewDayOfYear += 1
            End If
        Else
            ' Example: March 21, 2023 is day 80 and the offset is 79, so the Shamsi day is 1,
            ' Farvardin 1 1402.
            NewDayOfYear = Me.GregorianDate.DayOfYear - Shamsi_AddOne
        End If

        Me.DayOfYearToShamsi(NewDayOfYear)


    End Function
    ''' <summary>
    ''' Uses the leap row for the current Year, so ToShamsi must settle Year before calling this. If
    ''' no month total reaches DayOfYear, Month and Day keep their old values.
    ''' </summary>
    Private Sub DayOfYearToShamsi(DayOfYear As Integer)
        Dim Counter As Integer
        For Counter = 1 To 12
            If Me.ShamsiIsLeap(Me.Year) Then
                If Me.hSumOfDays(1, Counter) >= DayOfYear Then
                    Me.Month = Counter
                    Me.Day = DayOfYear - Me.hSumOfDays(1, Counter - 1)
                    Exit For
                End If
            Else
                If Me.hSumOfDays(0, Counter) >= DayOfYear Then
                    Me.Month = Counter
                    Me.Day = DayOfYear - Me.hSumOfDays(0, Counter - 1)
                    Exit For
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Leap years are those whose remainder in a 33-year cycle is one of the listed values. For
    ''' example, 1403 Mod 33 = 17 is leap and 1402 Mod 33 = 16 is not. ToShamsi, ToGregorian and
    ''' DayOfWeek all rely on this rule.
    ''' </summary>
    Public Function ShamsiIsLeap(Year As Integer) As Boolean
        '1,5,9,13,17,22,26,30.
        Select Case Year Mod 33
            Case 1, 5, 9, 13, 17, 22, 26, 30
                Return True
            Case Else
                Return False
        End Select
    End Function
    Public Sub AddDay(DayToAdd As Integer)
        ' This walks month by month while the total overflows the current month. Example:
        ' Farvardin 25 plus 10 gives 35, which is over 31, so the date becomes Ordibehesht 4. A
        ' negative DayToAdd skips this loop and walks back through the second one.
        Do While DayToAdd + Me.Day > Me.NumberOfMonthDays(Me.Month, Me.Year)
            DayToAdd -= Me.NumberOfMonthDays(Me.Month, Me.Year)
            Me.AddMonth(1)
        Loop
        ' Walks back a month at a time, borrowing that month's length. Example: Ordibehesht 3
        ' minus 5 gives −2, so the date moves to Farvardin, 31 is added to get 26, and the day
        ' becomes 3 + 26 = 29, Farvardin 29. Like the other Add methods, this leaves GregorianDate
        ' unchanged.
        Do While DayToAdd + Me.Day < 1
            Me.AddMonth(-1)
            DayToAdd += Me.NumberOfMonthDays(Me.Month, Me.Year)
        Loop
        Me.Day += DayToAdd
    End Sub

    ''' <summary>
    ''' Months 1–6 have 31 days and 7–11 have 30; Esfand has 30 only in a leap year of the 33-year
    ''' cycle. A month above 12 matches no branch and returns the Integer default 0.
    ''' </summary>
    Public Function NumberOfMonthDays(MonthNumber As Integer, ShYear As Integer) As Integer
        If MonthNumber <= 6 Then
            Return 31
        ElseIf MonthNumber > 6 And MonthNumber <= 11 Then
            Return 30
        ElseIf MonthNumber = 12 Then
            If Me.ShamsiIsLeap(ShYear) Then
                Return 30
            Else
                Return 29
            End If
        End If

    End Function

    Public Sub AddMonth(MonthToAdd As Integer)
        ' Int rounds down, so the remainder is always 0–11. Example: −1 becomes YearToAdd −1 and
        ' tmpMonth 11. From Month 3 that gives 14, which wraps to month 2 and puts the year back,
        ' for a net change of one month earlier.
        Dim YearToAdd As Integer = Int(MonthToAdd / 12)
        Dim tmpMonth As Integer = MonthToAdd - YearToAdd * 12
        If YearToAdd <> 0 Then
            Me.AddYear(YearToAdd)
        End If

        Me.Month += tmpMonth
        If Me.Month > 12 Then
            Me.Month -= 12
            Me.Year += 1
        End If
    End Sub

    Public Sub AddYear(YearToAdd As Integer)
        Me.Year += YearToAdd
    End Sub

End Class
''' <summary>
''' sal, mah and rouz are the Shamsi year, month and day, and miladi the Gregorian date. Nothing
''' links them automatically; the afza methods change miladi and then call refreshSDate to rebuild
''' the Shamsi parts.
''' </summary>
Public Structure sDate
    Public sal, mah, rouz As UInteger
    Public miladi As Date
#Region "For Working With Date"
    ''' <summary>
    ''' Refresh Parameters From Miladi var
    ''' </summary>
    Sub refreshSDate()
        ' Ruz with a non-default date passes straight to shamsi, so each line repeats the same
        ' conversion of miladi and the three fields agree.
        Me.sal = Me.Ruz(Me.miladi).sal
        Me.mah = Me.Ruz(Me.miladi).mah
        Me.rouz = Me.Ruz(Me.miladi).rouz
    End Sub
    ''' <summary>
    ''' Add Ruz To Sdate
    ''' </summary>
    Public Sub Ruzafza(value As Integer)
        ' Day arithmetic runs on the Gregorian value, so month lengths and year rollover come from
        ' DateTime; the Shamsi parts then follow.
        Me.miladi = Me.miladi.AddDays(value)
        Call refreshSDate()
    End Sub
    ''' <summary>
    ''' Add Month To Sdate
    ''' </summary>
    Public Sub Mahafza(value As Integer)
        ' Adds Gregorian months, not Shamsi months, so the Shamsi result follows Gregorian month
        ' lengths.
        Me.miladi = Me.miladi.AddMonths(value)
        Call refreshSDate()
    End Sub
    ''' <summary>
    ''' Add Sal To Sdate
    ''' </summary>
    Public Sub Salafza(value As Integer)
        Me.miladi = Me.miladi.AddYears(value)
        Call refreshSDate()
    End Sub
    ''' <summary>
    ''' ToString
    ''' </summary>
    Public Overrides Function ToString() As String
        ' Numbers are not padded, e.g. "1402/1/1 " followed by the weekday name, which comes from
        ' miladi.
        Return Me.sal & "/" & Me.mah & "/" & Me.rouz & " " & Me.Ruzehafteh
    End Function
#End Region
#Region "For Geting Date in Other Formats"
    ''' <summary>
    ''' Read روز سال
    ''' </summary>
    Public ReadOnly Property DayOfYear() As UInteger
        Get
            ' The first six months have 31 days, so the day is 31 × (mah − 1) + rouz; later months
            ' begin after day 186. Example: mah 7, rouz 1 gives 187.
            DayOfYear = 0
            If Me.mah < 7 Then
                DayOfYear = 31 * Me.mah + Me.rouz - 31
                Exit Property
            End If
            If Me.mah > 6 Then
                DayOfYear = 30 * (Me.mah - 7) + Me.rouz + 186
                Exit Property
            End If
        End Get
    End Property
    ''' <summary>
    ''' نام روز هفته
    ''' </summary>
    Public ReadOnly Property Ruzehafteh() As String
        Get
            ' The weekday is read from miladi, not from sal, mah and rouz, so it is only right
            ' when those were derived from miladi.
            Return sDateRuzeHafteh(Me)
        End Get
    End Property
    ''' <summary>
    ''' روز جاری برمیگرداند.
    ''' </summary>
    Public ReadOnly Property Emruz() As sDate
        Get
            ' Returns today's date converted to Shamsi, regardless of this instance's fields.
            Return Me.shamsi(Now)
        End Get
    End Property
    ''' <summary>
    ''' Parameters to sDate
    ''' </summary>
    Function Ruz(Optional ByVal ruzdate As Date = Nothing, Optional ByVal sal As UInteger = Nothing,
                            Optional ByVal mah As UInteger = Nothing, Optional ByVal roz As UInteger = Nothing, Optional ByVal saat As UShort = Nothing,
                            Optional ByVal daghighe As UShort = Nothing) As sDate
        ' A Date equal to Nothing is DateTime.MinValue, which counts as "not given". Otherwise the
        ' parts go to rmstodate, which uses them as Gregorian year, month and day, and the result
        ' is converted.
        If ruzdate <> Nothing Then
            Return Me.shamsi(ruzdate)
        End If
        Return Me.shamsi(Me.rmstodate(sal, mah, roz, saat, daghighe))
    End Function
    ''' <summary>
    ''' sal,mah,ros,saat,daghighe To Miladi Date
    ''' </summary>
    ''' <param name="sal">Sal</param>
    ''' <param name="mah">Mah</param>
    ''' <param name="ros">Day</param>
    ''' <param name="saat">Hour : if not set it is 0 or <b>Nothing</b></param>
    ''' <param name="daghighe">Minute : if not set it is 0 or <b>Nothing</b></param>
    ''' <returns>Miladi Date</returns>
    Function rmstodate(ByVal sal As UInteger, ByVal mah As UInteger, ByVal ros As UInteger, Optional ByVal saat As UShort = Nothing, Optional ByVal daghighe As UShort = Nothing) As Date
        ' Starts from DateTime.MinValue (January 1 of year 1, midnight) and shifts each part by
        ' its difference, giving Year = sal, Month = mah and Day = ros. For example, 2023, 3, 21
        ' gives March 21, 2023. Hour and minute are applied only when nonzero, which matches the
        ' starting value of zero.
        Dim tmpdate As New Date
        tmpdate = tmpdate.AddYears(sal - tmpdate.Year)
        tmpdate = tmpdate.AddMonths(mah - tmpdate.Month)
        tmpdate = tmpdate.AddDays(ros - tmpdate.Day)
        If saat <> Nothing Then
            tmpdate = tmpdate.AddHours(saat - tmpdate.Hour)
        End If
        If daghighe <> Nothing Then
            tmpdate = tmpdate.AddMinutes(daghighe - tmpdate.Minute)
        End If
        Return tmpdate
    End Function
    ''' <summary>
    ''' sal,mah,ros,saat,daghighe to Sdate
    ''' </summary>
    Function rmstosdate(ByVal sal As UInteger, ByVal mah As UInteger, ByVal ros As UInteger, Optional ByVal saat As UShort = Nothing, Optional ByVal daghighe As UShort = Nothing,
                        Optional ByVal miladee As Date = Nothing) As sDate
        ' Stores the Shamsi parts as given, with no conversion. miladi stays at DateTime.MinValue
        ' unless miladee is supplied; saat and daghighe adjust only its time.
        Dim tmpDate As New sDate
        tmpDate.sal = sal
        tmpDate.mah = mah
        tmpDate.rouz = ros
        If miladee <> Nothing Then
            tmpDate.miladi = miladee
        End If
        If saat <> Nothing Then
            tmpDate.miladi = tmpDate.miladi.AddHours(saat - tmpDate.miladi.Hour)
        End If
        If daghighe <> Nothing Then
            tmpDate.miladi = tmpDate.miladi.AddMinutes(daghighe - tmpDate.miladi.Minute)
        End If

        Return tmpDate
    End Function
    ''' <summary>
    ''' Miladi To Shamsi
    ''' </summary>
    Private Function shamsi(ByVal ruz As Date) As sDate
        Dim tmpDate As New sDate
        tmpDate.miladi = ruz

        ' From day 80 onward the date is in the Shamsi year numbered Gregorian year − 621.
        ' Subtracting 79 days makes Farvardin 1 day 1, e.g. March 21, 2023 shifts to January 1,
        ' giving 1402/1/1. Shifted days run from 1 to 287, so the chain up to month 10 covers
        ' every case.
        If ruz.DayOfYear > 79 Then 'new year reached from 11Mar
            tmpDate.sal = ruz.Year - 621
            ruz = ruz.AddDays(-79)
            If ruz.DayOfYear < 32 Then
                tmpDate.rouz = ruz.DayOfYear
                tmpDate.mah = 1
            ElseIf ruz.DayOfYear < 63 Then
                tmpDate.rouz = ruz.DayOfYear - 31
                tmpDate.mah = 2
            ElseIf ruz.DayOfYear < 94 Then
                tmpDate.rouz = ruz.DayOfYear - 62
                tmpDate.mah = 3
            ElseIf ruz.DayOfYear < 125 Then
                tmpDate.rouz = ruz.DayOfYear - 93
                tmpDate.mah = 4
            ElseIf ruz.DayOfYear < 156 Then
                tmpDate.rouz = ruz.DayOfYear - 124
                tmpDate.mah = 5
            ElseIf ruz.DayOfYear < 187 Then
                tmpDate.rouz = ruz.DayOfYear - 155
                tmpDate.mah = 6
            ElseIf ruz.DayOfYear < 217 Then
                tmpDate.rouz = ruz.DayOfYear - 186
                tmpDate.mah = 7
            ElseIf ruz.DayOfYear < 247 Then
                tmpDate.rouz = ruz.DayOfYear - 216
                tmpDate.mah = 8
            ElseIf ruz.DayOfYear < 277 Then
                tmpDate.rouz = ruz.DayOfYear - 246
                tmpDate.mah = 9
            ElseIf ruz.DayOfYear < 307 Then
                tmpDate.rouz = ruz.DayOfYear - 276
                tmpDate.mah = 10
            End If
        Else
            ' Days 1–79 fall in Dey, Bahman or Esfand of the previous Shamsi year. The offsets
            ' differ by one day depending on whether the prior Gregorian year was leap. Example:
            ' January 1, 2024, with 2023 not leap, gives mah 10 and rouz 1 + 10 = 11.
            tmpDate.sal = ruz.Year - 622
            If isyearleap(ruz.Year - 1) Then
                If ruz.DayOfYear > 49 Then
                    tmpDate.rouz = ruz.DayOfYear - 49
                    tmpDate.mah = 12
                ElseIf ruz.DayOfYear > 19 Then
                    tmpDate.rouz = ruz.DayOfYear - 19
                    tmpDate.mah = 11
                Else
                    tmpDate.rouz = ruz.DayOfYear + 11
                    tmpDate.mah = 10
                End If
            Else
                If ruz.DayOfYear > 50 Then
                    tmpDate.rouz = ruz.DayOfYear - 50
                    tmpDate.mah = 12
                ElseIf ruz.DayOfYear > 20 Then
                    tmpDate.rouz = ruz.DayOfYear - 20
                    tmpDate.mah = 11
                Else
                    tmpDate.rouz = ruz.DayOfYear + 10
                    tmpDate.mah = 10
                End If
            End If
        End If

        Return tmpDate
    End Function
    ''' <summary>
    ''' Is Year Leap
    ''' </summary>
    Private Function isyearleap(ByVal sal As UInteger) As Boolean
        ' Gregorian leap rule: divisible by 4, except centuries not divisible by 400. So 2000 is
        ' leap and 1900 is not.
        Return sal Mod 400 = 0 Or (sal Mod 100 <> 0 And sal Mod 4 = 0)
    End Function
    Function sDateRuzeHafteh(ByVal SD As sDate) As String
        ' Maps the framework weekday of miladi to its Persian name; every DayOfWeek value has a
        ' Case here.
        Select Case SD.miladi.DayOfWeek
            Case DayOfWeek.Friday
                Return "جمعه"
            Case DayOfWeek.Monday
                Return "دوشنبه"
            Case DayOfWeek.Saturday
                Return "شنبه"
            Case DayOfWeek.Sunday
                Return "یکشنبه"
            Case DayOfWeek.Thursday
                Return "پنجشنبه"
            Case DayOfWeek.Tuesday
                Return "سه‌شنبه"
            Case DayOfWeek.Wednesday
                Return "چهارشنبه"
        End Select
    End Function
#End Region
End Structure
End Namespace
