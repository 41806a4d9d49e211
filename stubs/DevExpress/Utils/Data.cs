// Stand-in for DevExpress (no registry serves it): DevExpress.Data's event arguments and row constants,
// raised by the grid stand-in.
using System;
using System.ComponentModel;

namespace DevExpress.Data
{
    public static class DataController
    {
        /// <summary>The row handle of no row.</summary>
        public const int InvalidRow = int.MinValue;
    }

    public class CustomSummaryEventArgs : EventArgs
    {
        public CustomSummaryEventArgs(int groupRowHandle, bool isGroupSummary, object totalValue)
        {
            GroupRowHandle = groupRowHandle;
            IsGroupSummary = isGroupSummary;
            TotalValue = totalValue;
        }

        public int GroupRowHandle { get; private set; }
        public bool IsGroupSummary { get; private set; }
        public object TotalValue { get; set; }
    }

    public class RowDeletingEventArgs : CancelEventArgs
    {
        public RowDeletingEventArgs(int rowHandle, object row)
        {
            RowHandle = rowHandle;
            Row = row;
        }

        public int RowHandle { get; private set; }
        public object Row { get; private set; }
    }

    /// <summary>
    /// This stub carries no RowHandle or Row, unlike DevExpress, whose RowDeletedEventArgs gives
    /// both.
    /// </summary>
    public class RowDeletedEventArgs : EventArgs
    {
    }

    /// <summary>
    /// This stub is empty, while DevExpress gives Action and ControllerRow.
    /// </summary>
    public class SelectionChangedEventArgs : EventArgs
    {
    }

    public delegate void CustomSummaryEventHandler(object sender, CustomSummaryEventArgs e);
    public delegate void RowDeletingEventHandler(object sender, RowDeletingEventArgs e);
    public delegate void RowDeletedEventHandler(object sender, RowDeletedEventArgs e);
    public delegate void SelectionChangedEventHandler(object sender, SelectionChangedEventArgs e);
}
