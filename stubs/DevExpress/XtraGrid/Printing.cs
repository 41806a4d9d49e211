// Stand-in for DevExpress (no registry serves it): the argument of GridView.AfterPrintRow, raised for each row the
// grid prints (PS is the printing system of that print; HasFooter is false, as the stand-in prints no group footers).
using System;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraGrid.Views.Printing
{
    public class PrintRowEventArgs : EventArgs
    {
        public PrintRowEventArgs(PrintingSystemBase ps, int y, bool hasFooter)
        {
            PS = ps;
            Y = y;
            HasFooter = hasFooter;
        }

        public PrintingSystemBase PS { get; private set; }
        /// <summary>Where the row ends on the page.</summary>
        public int Y { get; private set; }
        public bool HasFooter { get; private set; }
    }

    public delegate void PrintRowEventHandler(object sender, PrintRowEventArgs e);
}
