' Converts key presses, digit strings and Gregorian dates into Persian forms through shared
' functions with no stored state. Each date helper builds its own PersianCalendar and reads the
' year, month and day from it, so the functions can be called in any order.
Imports System.Globalization


Namespace talvovio
Public Class Class_farsi
    Public Shared Function TypeFarsi(ByVal kc As KeyPressEventArgs) As String
        ' Only the key "A" is remapped, to ش; every other key, lowercase "a" included, comes back
        ' unchanged.
        Select Case kc.KeyChar
            Case "A"c
                Return "ش"
            Case Else
                Return CStr(kc.KeyChar)
        End Select
    End Function

    Public Shared Function digit_en_farsi(ByVal en_digit As String) As String
        ' The replacements never produce ASCII digits, so their order does not matter, and
        ' non-digit characters pass through untouched.
        en_digit = en_digit.Replace("1", "۱")
        en_digit = en_digit.Replace("2", "۲")
        en_digit = en_digit.Replace("3", "۳")
        en_digit = en_digit.Replace("4", "۴")
        en_digit = en_digit.Replace("5", "۵")
        en_digit = en_digit.Replace("6", "۶")
        en_digit = en_digit.Replace("7", "۷")
        en_digit = en_digit.Replace("8", "۸")
        en_digit = en_digit.Replace("9", "۹")
        en_digit = en_digit.Replace("0", "۰")
        Return en_digit
    End Function

    Public Shared Function MiladiToShamsi(ByVal MDate As DateTime) As String
        Dim iYear, iMonth, imDay As Integer
        Dim ShamsiDate As String = ""
        Dim p As PersianCalendar = New PersianCalendar
        iYear = p.GetYear(MDate)
        iMonth = p.GetMonth(MDate)
        imDay = p.GetDayOfMonth(MDate)
        ' The year is padded to four digits and the month and day to two, so 21 March 2021 gives
        ' "1400/01/01".
        ShamsiDate = Format(iYear, "0000") & "/" & Format(iMonth, "00") & "/" & Format(imDay, "00")
        Return ShamsiDate
    End Function


    Public Shared Function MiladiToShamsiDay(ByVal MDate As DateTime) As Integer
        Dim iYear, iMonth, imDay As Integer
        Dim p As PersianCalendar = New PersianCalendar
        iYear = p.GetYear(MDate)
        iMonth = p.GetMonth(MDate)
        imDay = p.GetDayOfMonth(MDate)
        Return imDay
    End Function


    Public Shared Function MiladiToShamsiYear(ByVal MDate As DateTime) As Integer
        Dim iYear, iMonth, imDay As Integer
        Dim p As PersianCalendar = New PersianCalendar
        iYear = p.GetYear(MDate)
        iMonth = p.GetMonth(MDate)
        imDay = p.GetDayOfMonth(MDate)
        ' Only the part of the Persian year above 1300 is returned, so 1400 gives 100 and 1399
        ' gives 99.
        iYear = iYear - 1300
        Return iYear
    End Function


    Public Shared Function MiladiToShamsiMonth(ByVal MDate As DateTime) As Integer
        Dim iYear, iMonth, imDay As Integer
        Dim p As PersianCalendar = New PersianCalendar
        iYear = p.GetYear(MDate)
        iMonth = p.GetMonth(MDate)
        imDay = p.GetDayOfMonth(MDate)
        Return iMonth
    End Function


End Class
End Namespace
