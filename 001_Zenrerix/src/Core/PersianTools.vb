Imports System.Globalization
Imports System.Text.RegularExpressions

Namespace Core

    ''' <summary>
    ''' Persian (Jalali) dates as the program shows and stores them: yyyy/MM/dd text with Latin
    ''' digits, so that they compare as text. The calendar work is System.Globalization's.
    ''' </summary>
    Public Class PersianTools

        Public Const ersLoadingError As String = MyError_ExceptionMsg

        Private Shared ReadOnly Persian As New PersianCalendar
        Private Shared ReadOnly Hijri As New HijriCalendar
        Private Shared ReadOnly MonthNames() As String = {"فروردین", "اردیبهشت", "خرداد", "تیر", "مرداد", "شهریور", "مهر", "آبان", "آذر", "دی", "بهمن", "اسفند"}

        Public Shared Function GetPersianDate(ByVal value As Date) As String
            Return FormatDate(Persian, value)
        End Function

        ''' <summary>
        ''' The Persian date and the time, e.g. "1402/05/14 09:30:00".
        ''' </summary>
        Public Shared Function GetPersianDateTime(ByVal value As Date) As String
            Return GetPersianDate(value) & value.ToString(" HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

        Public Shared Function GetGregorianDate(ByVal persianDate As String) As Date
            Return ToDate(Persian, persianDate)
        End Function

        Public Shared Function GetHijriDate(ByVal value As Date) As String
            Return FormatDate(Hijri, value)
        End Function

        Public Shared Function GetPersianDateFromHijri(ByVal hijriDate As String) As String
            Return GetPersianDate(ToDate(Hijri, hijriDate))
        End Function

        ''' <summary>
        ''' Days from the first date to the second: negative when the second comes first.
        ''' </summary>
        Public Shared Function GetDaysNumberBetweenTwoDate(ByVal fromDate As String, ByVal toDate As String) As Integer
            Return (GetGregorianDate(toDate) - GetGregorianDate(fromDate)).Days
        End Function

        ''' <summary>
        ''' The number with Persian digits.
        ''' </summary>
        Public Shared Function ToPersianNumber(ByVal value As String) As String
            Return Persia.PersianWord.ToPersianString(value)
        End Function

        ''' <summary>
        ''' A "yyyy/MM" year and month as the month's name and the year, e.g. "مرداد 1402"; with
        ''' addChargeWord, after the word for charge.
        ''' </summary>
        Public Shared Function GetMonthlyChargeYearMonthAsMonthName(ByVal yearMonth As String, ByVal addChargeWord As Boolean) As String
            Dim title As String = MonthNames(CInt(yearMonth.Substring(5, 2)) - 1) & " " & yearMonth.Substring(0, 4)
            If addChargeWord Then title = "شارژ " & title
            Return title
        End Function

        Private Shared Function FormatDate(ByVal calendar As Calendar, ByVal value As Date) As String
            Return String.Format("{0:0000}/{1:00}/{2:00}", calendar.GetYear(value), calendar.GetMonth(value), calendar.GetDayOfMonth(value))
        End Function

        ' The year, month and day are the text's first three runs of digits, so "1402/07/01" and
        ' "-1402-07/01" both read as 1402, 7, 1.
        Private Shared Function ToDate(ByVal calendar As Calendar, ByVal text As String) As Date
            Dim parts As MatchCollection = Regex.Matches(text, "[0-9]+")
            Return calendar.ToDateTime(CInt(parts(0).Value), CInt(parts(1).Value), CInt(parts(2).Value), 0, 0, 0, 0)
        End Function

    End Class

End Namespace
