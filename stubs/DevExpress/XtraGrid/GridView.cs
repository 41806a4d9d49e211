// Stand-in for DevExpress (no registry serves it): GridView, the grid's row view, with its options, appearances
// and event arguments. Options that change what the grid shows (filter row, footer, multi-select, column widths)
// make it show the view again; the others are plain holders.
using System;
using System.ComponentModel;
using System.Linq;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Printing;

namespace DevExpress.XtraGrid.Views.Grid
{
    public enum DrawFocusRectStyle { None, CellFocus, RowFocus, RowFullFocus }
    public enum GridMultiSelectMode { RowSelect, CellSelect, CheckBoxRowSelect }
    public enum GroupDrawMode { Default, Standard, Office }
    public enum NewItemRowPosition { None, Top, Bottom }

    public class GridOptionsView : ViewBaseOptions
    {
        bool showAutoFilterRow, showFooter, showIndicator = true, columnAutoWidth = true;

        public bool ShowAutoFilterRow { get { return showAutoFilterRow; } set { Set(ref showAutoFilterRow, value); } }
        public bool ShowFooter { get { return showFooter; } set { Set(ref showFooter, value); } }
        public bool ShowIndicator { get { return showIndicator; } set { Set(ref showIndicator, value); } }
        public bool ColumnAutoWidth { get { return columnAutoWidth; } set { Set(ref columnAutoWidth, value); } }
        public bool ShowGroupPanel { get; set; } = true;
        public bool ShowGroupedColumns { get; set; }
        public bool EnableAppearanceEvenRow { get; set; }
        public bool EnableAppearanceOddRow { get; set; }
        public bool RowAutoHeight { get; set; }
        public bool AllowCellMerge { get; set; }
        public GroupDrawMode GroupDrawMode { get; set; }
        public NewItemRowPosition NewItemRowPosition { get; set; }
    }

    public class GridOptionsSelection : ViewBaseOptions
    {
        bool multiSelect;
        GridMultiSelectMode multiSelectMode;
        int checkBoxSelectorColumnWidth;

        public bool MultiSelect { get { return multiSelect; } set { Set(ref multiSelect, value); } }
        public GridMultiSelectMode MultiSelectMode { get { return multiSelectMode; } set { Set(ref multiSelectMode, value); } }
        public int CheckBoxSelectorColumnWidth { get { return checkBoxSelectorColumnWidth; } set { Set(ref checkBoxSelectorColumnWidth, value); } }
        public bool EnableAppearanceFocusedCell { get; set; } = true;
        public bool ResetSelectionClickOutsideCheckboxSelector { get; set; }
    }

    public class GridOptionsFind : ViewBaseOptions
    {
        bool alwaysVisible;

        /// <summary>Shows the find box above the rows.</summary>
        public bool AlwaysVisible { get { return alwaysVisible; } set { Set(ref alwaysVisible, value); } }
        public string FindNullPrompt { get; set; }
        public bool ShowCloseButton { get; set; } = true;
    }

    public class GridOptionsBehavior
    {
        /// <summary>No cell takes edits when true.</summary>
        public bool ReadOnly { get; set; }
        public bool AutoExpandAllGroups { get; set; }
    }

    public class GridOptionsNavigation
    {
        public bool AutoFocusNewRow { get; set; }
    }

    public class GridOptionsPrint
    {
        public bool PrintFilterInfo { get; set; }
        public bool PrintDetails { get; set; }
        public bool ExpandAllGroups { get; set; } = true;
        public bool AllowMultilineHeaders { get; set; }
        public bool PrintFooter { get; set; } = true;
    }

    public class GridViewAppearances
    {
        public AppearanceObject HeaderPanel { get; } = new AppearanceObject();
        public AppearanceObject Row { get; } = new AppearanceObject();
        public AppearanceObject FooterPanel { get; } = new AppearanceObject();
        public AppearanceObject GroupPanel { get; } = new AppearanceObject();
    }

    public class GridViewPrintAppearances
    {
        public AppearanceObject HeaderPanel { get; } = new AppearanceObject();
        public AppearanceObject Row { get; } = new AppearanceObject();
        public AppearanceObject EvenRow { get; } = new AppearanceObject();
        public AppearanceObject OddRow { get; } = new AppearanceObject();
        public AppearanceObject FooterPanel { get; } = new AppearanceObject();
        public AppearanceObject GroupRow { get; } = new AppearanceObject();
        public AppearanceObject GroupFooter { get; } = new AppearanceObject();
    }

    public class GridView : ColumnView
    {
        public GridView()
        {
            OptionsView = new GridOptionsView { Changed = OnColumnChanged };
            OptionsSelection = new GridOptionsSelection { Changed = OnColumnChanged };
            OptionsFind = new GridOptionsFind { Changed = OnColumnChanged };
            OptionsBehavior = new GridOptionsBehavior();
            OptionsNavigation = new GridOptionsNavigation();
            OptionsPrint = new GridOptionsPrint();
            Appearance = new GridViewAppearances();
            AppearancePrint = new GridViewPrintAppearances();
            FormatRules = new GridFormatRuleCollection();
            FormatConditions = new StyleFormatConditionCollection();
            GroupSummary = new GridGroupSummaryItemCollection();
        }

        public event CustomSummaryEventHandler CustomSummaryCalculate;
        public event RowCellStyleEventHandler RowCellStyle;
        public event PrintRowEventHandler AfterPrintRow;

        public GridOptionsView OptionsView { get; private set; }
        public GridOptionsSelection OptionsSelection { get; private set; }
        public GridOptionsFind OptionsFind { get; private set; }
        public GridOptionsBehavior OptionsBehavior { get; private set; }
        public GridOptionsNavigation OptionsNavigation { get; private set; }
        public GridOptionsPrint OptionsPrint { get; private set; }
        public GridViewAppearances Appearance { get; private set; }
        public GridViewPrintAppearances AppearancePrint { get; private set; }
        public GridFormatRuleCollection FormatRules { get; private set; }
        public StyleFormatConditionCollection FormatConditions { get; private set; }
        public GridGroupSummaryItemCollection GroupSummary { get; private set; }
        public DrawFocusRectStyle FocusRectStyle { get; set; }
        public string GroupPanelText { get; set; }
        public string NewItemRowText { get; set; }

        internal override bool Editable { get { return !OptionsBehavior.ReadOnly; } }

        /// <summary>Sizes the columns to their contents.</summary>
        public void BestFitColumns() { if (GridControl != null) GridControl.BestFit(); }

        public void ClearColumnsFilter() { if (GridControl != null) GridControl.ClearFilter(); }

        // The stand-in shows no group rows: grouped columns only sort the rows and come first, so no row is a
        // group row, none is expanded and no group has a summary value.
        public void ExpandAllGroups() { }
        public void CollapseGroupLevel(int level) { }
        public bool GetRowExpanded(int rowHandle) { return false; }
        public object GetGroupSummaryValue(int rowHandle, GridGroupSummaryItem item) { return null; }

        internal override void OnCustomSummary(CustomSummaryEventArgs e) { CustomSummaryCalculate?.Invoke(this, e); }

        internal void OnRowCellStyle(int rowHandle, Columns.GridColumn column)
        {
            RowCellStyle?.Invoke(this, new RowCellStyleEventArgs(rowHandle, column, GetRowCellValue(rowHandle, column)));
        }

        internal void OnAfterPrintRow(PrintRowEventArgs e) { AfterPrintRow?.Invoke(this, e); }

        internal bool HasRowCellStyle { get { return RowCellStyle != null; } }
    }

    public class InitNewRowEventArgs : EventArgs
    {
        public InitNewRowEventArgs(int rowHandle) { RowHandle = rowHandle; }
        public int RowHandle { get; private set; }
    }

    /// <summary>
    /// DevExpress's RowCellStyleEventArgs also carries an Appearance that a handler changes to
    /// style the cell. These arguments hold only the handle, the column and the value, so a handler
    /// here can read the cell but has nothing to style.
    /// </summary>
    public class RowCellStyleEventArgs : EventArgs
    {
        public RowCellStyleEventArgs(int rowHandle, Columns.GridColumn column, object cellValue)
        {
            RowHandle = rowHandle;
            Column = column;
            CellValue = cellValue;
        }

        public int RowHandle { get; private set; }
        public Columns.GridColumn Column { get; private set; }
        public object CellValue { get; private set; }
    }

    public delegate void InitNewRowEventHandler(object sender, InitNewRowEventArgs e);
    public delegate void RowCellStyleEventHandler(object sender, RowCellStyleEventArgs e);
}
