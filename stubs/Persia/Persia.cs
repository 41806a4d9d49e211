// Stand-in for the Persia library (no registry serves it): Calendar.ConvertToPersian, SolarDate.ToString(format)
// and PersianWord's digit conversions, the members the program calls. The calendar work is
// System.Globalization.PersianCalendar's.
using System;
using System.Globalization;
using System.Text;

namespace Persia
{
    public static class Calendar
    {
        private static readonly PersianCalendar persianCalendar = new PersianCalendar();

        public static SolarDate ConvertToPersian(DateTime date)
        {
            return new SolarDate(persianCalendar.GetYear(date), persianCalendar.GetMonth(date), persianCalendar.GetDayOfMonth(date));
        }
    }

    /// <summary>A Jalali date.</summary>
    public class SolarDate
    {
        private readonly int year;
        private readonly int month;
        private readonly int day;

        internal SolarDate(int year, int month, int day)
        {
            this.year = year;
            this.month = month;
            this.day = day;
        }

        /// <summary>The date in the format, where yyyy, MM and dd stand for the year, month and day; an empty
        /// format gives yyyy/MM/dd.</summary>
        public string ToString(string format)
        {
            if (string.IsNullOrEmpty(format))
                format = "yyyy/MM/dd";
            return format.Replace("yyyy", year.ToString("0000")).Replace("MM", month.ToString("00")).Replace("dd", day.ToString("00"));
        }
    }

    public static class PersianWord
    {
        /// <summary>Persian and Arabic-Indic digits become Latin ones; other characters stay.</summary>
        public static string ConvertToLatinNumber(string text)
        {
            var result = new StringBuilder(text);
            for (int i = 0; i < result.Length; i++)
            {
                char c = result[i];
                if (c >= '\u06F0' && c <= '\u06F9')
                    result[i] = (char)('0' + c - '\u06F0');
                else if (c >= '\u0660' && c <= '\u0669')
                    result[i] = (char)('0' + c - '\u0660');
            }
            return result.ToString();
        }

        /// <summary>Latin digits become Persian ones, and the Arabic kaf and yeh the Persian letters.</summary>
        public static string ToPersianString(string text)
        {
            var result = new StringBuilder(text);
            for (int i = 0; i < result.Length; i++)
            {
                char c = result[i];
                if (c >= '0' && c <= '9')
                    result[i] = (char)('\u06F0' + c - '0');
            }
            return result.Replace('\u0643', '\u06A9').Replace('\u064A', '\u06CC').ToString();
        }
    }
}
