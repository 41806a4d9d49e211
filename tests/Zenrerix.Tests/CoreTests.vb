Imports Zenrerix.Core

''' <summary>
''' Checks the Persian calendar helpers, month lengths, the charge-day clamp, Persian number words
''' and the per-user settings kept in the registry.
''' </summary>
Public Class CoreTests

    <Fact>
    Public Sub PersianDatesTurnAtNowruzAndMonthEnds()
        Assert.Equal("1402/12/29", PersianTools.GetPersianDate(New Date(2024, 3, 19)))
        ' The Gregorian day after the previous line's is the first day of the Persian year, so
        ' year, month and day all turn together.
        Assert.Equal("1403/01/01", PersianTools.GetPersianDate(New Date(2024, 3, 20)))
        ' 1403 is a leap year, so its last month has a 30th day instead of ending at the 29th.
        Assert.Equal("1403/12/30", PersianTools.GetPersianDate(New Date(2025, 3, 20)))
        Assert.Equal("1402/06/31 23:59:00", PersianTools.GetPersianDateTime(New Date(2023, 9, 22, 23, 59, 0)))
        Assert.Equal(New Date(2023, 9, 23), PersianTools.GetGregorianDate("1402/07/01"))
        Assert.Equal(New Date(2025, 3, 21), PersianTools.GetGregorianDate("1404/01/01"))
        ' Going to the Hijri calendar and back lands on the same Persian day.
        Assert.Equal("1403/01/01", PersianTools.GetPersianDateFromHijri(PersianTools.GetHijriDate(New Date(2024, 3, 20))))
    End Sub

    <Fact>
    Public Sub DaysAndMonthLengthsFollowTheLeapYear()
        Assert.Equal(1, PersianTools.GetDaysNumberBetweenTwoDate("1402/12/29", "1403/01/01"))
        ' With the leap year's 30th day in its last month, two days pass instead of one.
        Assert.Equal(2, PersianTools.GetDaysNumberBetweenTwoDate("1403/12/29", "1404/01/01"))
        ' A later first date gives a negative count, and the first month has 31 days.
        Assert.Equal(-31, PersianTools.GetDaysNumberBetweenTwoDate("1402/02/01", "1402/01/01"))
        Assert.Equal(31, Functions.GetDaysNumberOfMonth(1402, 6))
        Assert.Equal(30, Functions.GetDaysNumberOfMonth(1402, 7))
        Assert.Equal(29, Functions.GetDaysNumberOfMonth(1402, 12))
        Assert.Equal(30, Functions.GetDaysNumberOfMonth(1403, 12))
    End Sub

    <Fact>
    Public Sub ChargeRegisterDayStaysInsideTheMonth()
        ' The day is clamped to the month's length and written with two digits after a slash; the
        ' seventh month has 30 days.
        Assert.Equal("/30", Functions.GetMonthlyChargeRegisterDayOf("31", "1402/07"))
        ' The period may also be written with dashes and a leading dash.
        Assert.Equal("/15", Functions.GetMonthlyChargeRegisterDayOf("15", "-1402-12"))
        ' A day below one is raised to the first.
        Assert.Equal("/01", Functions.GetMonthlyChargeRegisterDayOf("0", "1402/01"))
    End Sub

    <Fact>
    Public Sub NumbersAreWrittenInPersianWords()
        Assert.Equal("صفر", HumanReadableInteger.NumberToString(0, Language.Farsi))
        Assert.Equal("پانزده", HumanReadableInteger.NumberToString(15, Language.fa))
        Assert.Equal("یک هزار و دویست و سی و چهار", HumanReadableInteger.NumberToString(1234, Language.Farsi))
        ' The empty thousands group is left out, so only the millions and the units are joined.
        Assert.Equal("دو میلیون و پنج", HumanReadableInteger.NumberToString(2000005, Language.Farsi))
        Assert.Equal("منفی چهل", HumanReadableInteger.NumberToString(-40, Language.Farsi))
    End Sub

    <Fact>
    Public Sub SkinSettingIsNothingUntilStored()
        Dim key As String = "OfficeSkinTest" & Guid.NewGuid().ToString("N")
        Try
            ' Nothing comes back for a key never stored, even though a default is passed.
            Assert.Null(Zenrerix.Core.GetUISetting(key, "Office 2013"))
            Zenrerix.Core.SaveUISetting(key, "Office 2013")
            Assert.Equal("Office 2013", Zenrerix.Core.GetUISetting(key, "Office 2013"))
        Finally
            ' With False, DeleteValue passes silently when the value was never written.
            Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").DeleteValue(key, False)
        End Try
    End Sub

    ' The ribbon's windows (people, cost kinds, cheques, transfers ...) keep their size under the
    ' program's company and product: an assembly that names neither gives the key "\", which the
    ' registry refuses, so none of them opens.
    <Fact>
    Public Sub WindowSizesAreKeptUnderTheProgramsCompanyAndProduct()
        Dim info As New Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(GetType(coreMain).Assembly)
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(info.CompanyName & "\" & info.ProductName)
            ' The key's name starts with the hive's name, so only its end is compared, ignoring
            ' case.
            Assert.EndsWith("\Zenrerix\Zenrerix", key.Name, StringComparison.OrdinalIgnoreCase)
        End Using
    End Sub

End Class
