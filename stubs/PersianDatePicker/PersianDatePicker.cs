// Stand-in for the PersianDatePicker control (no registry serves it): a text box that takes and shows a Jalali
// yyyy/MM/dd date (Latin digits), with the members the program's forms use. The calendar work is
// System.Globalization.PersianCalendar's. Serial is a plain string: nothing checks it.
using System;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;

namespace PersianDatePicker
{
    public class PersianDatePicker : UserControl
    {
        private static readonly PersianCalendar persianCalendar = new PersianCalendar();
        private readonly TextBox persianText = new TextBox();
        private readonly PersianDate persianDate = new PersianDate();
        private readonly Appearance appearance = new Appearance();
        private string shownDate;
        private bool loadEmpty;

        /// <summary>Raised when the text becomes a valid date other than the one it last held.</summary>
        public event EventHandler DateChanged;

        public PersianDatePicker()
        {
            persianText.Dock = DockStyle.Fill;
            Controls.Add(persianText);
            DateTime today = DateTime.Today;
            persianText.Text = string.Format("{0:0000}/{1:00}/{2:00}", persianCalendar.GetYear(today), persianCalendar.GetMonth(today), persianCalendar.GetDayOfMonth(today));
            ReadDate();
            persianText.TextChanged += delegate { if (ReadDate()) DateChanged?.Invoke(this, EventArgs.Empty); };
            persianText.KeyDown += delegate (object sender, KeyEventArgs e)
            {
                if (e.KeyCode == Keys.Enter && EnterMoveNextControl && Parent != null)
                    Parent.SelectNextControl(this, true, true, true, true);
            };
        }

        /// <summary>The box holding the date text.</summary>
        public TextBox PersianText { get { return persianText; } }

        /// <summary>The parts of the date last shown.</summary>
        public PersianDate PersianDate { get { return persianDate; } }

        public string Serial { get; set; }

        public bool EnterMoveNextControl { get; set; }

        public bool ReadOnly
        {
            get { return persianText.ReadOnly; }
            set { persianText.ReadOnly = value; }
        }

        /// <summary>False shows today's date at start; True starts with an empty box.</summary>
        public bool LoadEmpty
        {
            get { return loadEmpty; }
            set
            {
                loadEmpty = value;
                if (value)
                    persianText.Text = "";
            }
        }

        public Appearance Appearance { get { return appearance; } }

        // Takes a yyyy/MM/dd text that is a valid Jalali date as the date shown; true when it differs from the
        // date the text last held. Any other text leaves no date shown.
        private bool ReadDate()
        {
            string[] parts = persianText.Text.Split('/');
            int year, month, day;
            if (parts.Length != 3 || !int.TryParse(parts[0], out year) || !int.TryParse(parts[1], out month) || !int.TryParse(parts[2], out day)
                || year < 1 || year > 9377 || month < 1 || month > 12 || day < 1 || day > persianCalendar.GetDaysInMonth(year, month))
            {
                shownDate = null;
                return false;
            }
            string date = string.Format("{0:0000}/{1:00}/{2:00}", year, month, day);
            if (date == shownDate)
                return false;
            shownDate = date;
            persianDate.year = year;
            return true;
        }
    }

    /// <summary>The year of the date a picker shows.</summary>
    public class PersianDate
    {
        public int year;
    }

    /// <summary>The picker's look as the designer sets it.</summary>
    public class Appearance
    {
        private readonly AppearanceOptions options = new AppearanceOptions();

        public Font Font { get; set; }
        public Color BackColor { get; set; }
        public AppearanceOptions Options { get { return options; } }
    }

    public class AppearanceOptions
    {
        public bool UseFont { get; set; }
        public bool UseBackColor { get; set; }
    }
}
