Imports System.Globalization
Imports System.Text.RegularExpressions

Namespace Core

    ''' <summary>
    ''' The program's small shared helpers. The setting reader getSettingValue is in the piece of
    ''' this class beside the other setting readers.
    ''' </summary>
    Partial Public Class Functions

        ''' <summary>
        ''' The message of the online-service status, cleared before each call.
        ''' </summary>
        Public Shared StatusMessage As String = ""

        ''' <summary>
        ''' Days in a Persian month: 31 in months 1 to 6, 30 in 7 to 11, and 29 or, in a leap year,
        ''' 30 in month 12.
        ''' </summary>
        Public Shared Function GetDaysNumberOfMonth(ByVal year As Integer, ByVal month As Integer) As Integer
            Return New PersianCalendar().GetDaysInMonth(year, month)
        End Function

        ''' <summary>
        ''' The "/dd" part of the monthly charge's register date in the year and month of the text
        ''' (its first two runs of digits, e.g. "1402/07" or "-1402-07"). A day past the month's end
        ''' gives its last day, and 0, the setting's default, the first day.
        ''' </summary>
        Public Shared Function GetMonthlyChargeRegisterDayOf(ByVal day As String, ByVal yearMonth As String) As String
            Dim parts As MatchCollection = Regex.Matches(yearMonth, "[0-9]+")
            Dim lastDay As Integer = GetDaysNumberOfMonth(CInt(parts(0).Value), CInt(parts(1).Value))
            Return "/" & Math.Max(1, Math.Min(CInt(day), lastDay)).ToString("00")
        End Function

    End Class

End Namespace
