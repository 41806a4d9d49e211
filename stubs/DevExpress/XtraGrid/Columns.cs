// Stand-in for DevExpress (no registry serves it): the grid's columns, summaries, sort infos and format rules.
// A column belongs to one view; changing what it shows (visibility, order, caption, width, sort, grouping) makes
// the view's grid show it again. A summary computes its value over the view's rows each time it is read.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Globalization;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid.Columns
{
    /// <summary>
    /// Column edits are routed to the owning view: most setters call Changed, which asks the view
    /// to rebuild the grid. Visibility and position changes go through View.MoveColumn once the
    /// view has loaded, and before that, or without a view, they are only stored. The collections
    /// tie each item to its owner as it is inserted. GridColumnCollection sets each column's View,
    /// the summary collection sets each item's Column so SummaryValue can reach the view's rows,
    /// and inserting a sort info gives its column the next SortIndex.
    /// </summary>
    public enum FixedStyle { None, Left, Right }

    public class GridColumn : Component
    {
        string caption = "", fieldName = "";
        int visibleIndex = -1, width = 75, groupIndex = -1, sortIndex = -1;
        ColumnSortOrder sortOrder;
        RepositoryItem columnEdit;

        public GridColumn()
        {
            AppearanceCell = new AppearanceObjectEx();
            AppearanceHeader = new AppearanceObjectEx();
            DisplayFormat = new FormatInfo();
            OptionsColumn = new OptionsColumn();
            OptionsFilter = new OptionsColumnFilter();
            Summary = new GridColumnSummaryItemCollection(this);
        }

        /// <summary>The view whose Columns hold this column.</summary>
        public ColumnView View { get; internal set; }

        public string Name { get; set; }
        public string Caption { get { return caption; } set { caption = value ?? ""; Changed(); } }
        public string FieldName { get { return fieldName; } set { fieldName = value ?? ""; Changed(); } }
        public int Width { get { return width; } set { width = value; Changed(); } }
        public int MinWidth { get; set; } = 20;
        public int MaxWidth { get; set; }
        public RepositoryItem ColumnEdit { get { return columnEdit; } set { columnEdit = value; Changed(); } }
        public FormatInfo DisplayFormat { get; private set; }
        public AppearanceObjectEx AppearanceCell { get; private set; }
        public AppearanceObjectEx AppearanceHeader { get; private set; }
        public OptionsColumn OptionsColumn { get; private set; }
        public OptionsColumnFilter OptionsFilter { get; private set; }
        public FixedStyle Fixed { get; set; }
        public ColumnSortMode SortMode { get; set; }
        public ShowButtonModeEnum ShowButtonMode { get; set; }
        public GridColumnSummaryItemCollection Summary { get; private set; }

        /// <summary>The column's first summary (a new one, of no type, when it has none).</summary>
        public GridColumnSummaryItem SummaryItem
        {
            get
            {
                if (Summary.Count == 0) Summary.Add(new GridColumnSummaryItem());
                return Summary[0];
            }
        }

        /// <summary>Shown when true; a column set visible outside the designer's load goes last.</summary>
        public bool Visible
        {
            get { return visibleIndex >= 0; }
            set
            {
                if (value == Visible) return;
                if (View == null || View.IsLoading) visibleIndex = value ? int.MaxValue : -1;
                else View.MoveColumn(this, value ? int.MaxValue : -1);
            }
        }

        /// <summary>The place among the shown columns; setting it moves the column there, -1 hides it.</summary>
        public int VisibleIndex
        {
            get { return visibleIndex; }
            set
            {
                if (View == null || View.IsLoading) visibleIndex = value;
                else View.MoveColumn(this, value);
            }
        }

        internal void SetVisibleIndex(int value) { visibleIndex = value; }

        public ColumnSortOrder SortOrder { get { return sortOrder; } set { sortOrder = value; Changed(); } }
        public int SortIndex { get { return sortIndex; } set { sortIndex = value; Changed(); } }

        /// <summary>The place among the grouped columns, -1 when the column is not grouped.</summary>
        public int GroupIndex { get { return groupIndex; } set { groupIndex = value; Changed(); } }

        /// <summary>Groups the view by this column after the columns grouped already.</summary>
        public void Group() { if (groupIndex < 0) GroupIndex = View == null ? 0 : View.GroupCount; }

        internal string DisplayCaption { get { return caption.Length > 0 ? caption : fieldName; } }

        void Changed() { if (View != null) View.OnColumnChanged(); }
    }

    public class OptionsColumn
    {
        public bool AllowEdit { get; set; } = true;
        public bool AllowFocus { get; set; } = true;
        public bool ReadOnly { get; set; }
        public bool FixedWidth { get; set; }
        public DefaultBoolean AllowMerge { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean AllowSort { get; set; } = DefaultBoolean.Default;
    }

    public class OptionsColumnFilter
    {
        public bool AllowFilter { get; set; } = true;
        public bool AllowAutoFilter { get; set; } = true;
    }

    /// <summary>A view's columns; the indexer finds a column by its FieldName.</summary>
    public class GridColumnCollection : Collection<GridColumn>
    {
        readonly ColumnView view;

        internal GridColumnCollection(ColumnView view) { this.view = view; }

        public GridColumn this[string fieldName]
        {
            get
            {
                foreach (GridColumn column in this)
                    if (column.FieldName == fieldName) return column;
                return null;
            }
        }

        public void AddRange(GridColumn[] columns) { foreach (GridColumn column in columns) Add(column); }

        protected override void InsertItem(int index, GridColumn item)
        {
            base.InsertItem(index, item);
            if (view == null) return;
            item.View = view;
            if (!view.IsLoading) view.MoveColumn(item, item.VisibleIndex);
        }

        protected override void RemoveItem(int index)
        {
            base.RemoveItem(index);
            if (view != null) view.OnColumnChanged();
        }
    }

    public class GridColumnReadOnlyCollection : ReadOnlyCollection<GridColumn>
    {
        internal GridColumnReadOnlyCollection(IList<GridColumn> columns) : base(columns) { }
    }

    public class GridColumnSortInfo
    {
        public GridColumnSortInfo(GridColumn column, ColumnSortOrder sortOrder)
        {
            Column = column;
            SortOrder = sortOrder;
        }

        public GridColumn Column { get; private set; }
        public ColumnSortOrder SortOrder { get; private set; }
    }

    /// <summary>The designer's sort: each info sorts its column, in the order given.</summary>
    public class GridColumnSortInfoCollection : Collection<GridColumnSortInfo>
    {
        public void AddRange(GridColumnSortInfo[] infos) { foreach (GridColumnSortInfo info in infos) Add(info); }

        protected override void InsertItem(int index, GridColumnSortInfo item)
        {
            base.InsertItem(index, item);
            item.Column.SortIndex = Count - 1;
            item.Column.SortOrder = item.SortOrder;
        }
    }

    public class LayoutViewColumn : GridColumn
    {
    }

    public class TileViewColumn : GridColumn
    {
    }
}

namespace DevExpress.XtraGrid
{
    public enum ColumnSortMode { Default, Value, DisplayText, Custom }
    public enum FormatConditionEnum { None, Equal, NotEqual, Between, NotBetween, Less, Greater, GreaterOrEqual, LessOrEqual, Expression }

    public class GridSummaryItem
    {
        public GridSummaryItem() { }

        public GridSummaryItem(SummaryItemType summaryType, string fieldName, string displayFormat)
        {
            SummaryType = summaryType;
            FieldName = fieldName;
            DisplayFormat = displayFormat;
        }

        public SummaryItemType SummaryType { get; set; } = SummaryItemType.None;
        public string FieldName { get; set; }
        /// <summary>A composite format such as "{0:n0}".</summary>
        public string DisplayFormat { get; set; }

        /// <summary>A value as this summary shows it.</summary>
        internal string Text(object value)
        {
            if (Values.IsNull(value)) return "";
            if (string.IsNullOrEmpty(DisplayFormat)) return Convert.ToString(value, CultureInfo.CurrentCulture);
            return string.Format(CultureInfo.CurrentCulture, DisplayFormat, value);
        }
    }

    /// <summary>A column's footer summary; SummaryValue is computed over the view's rows when read.</summary>
    public class GridColumnSummaryItem : GridSummaryItem
    {
        public GridColumnSummaryItem() { }
        public GridColumnSummaryItem(SummaryItemType summaryType) { SummaryType = summaryType; }
        public GridColumnSummaryItem(SummaryItemType summaryType, string fieldName, string displayFormat) : base(summaryType, fieldName, displayFormat) { }

        internal GridColumn Column { get; set; }

        public object SummaryValue
        {
            get
            {
                ColumnView view = Column == null ? null : Column.View;
                return view == null ? null : view.CalcSummary(this, string.IsNullOrEmpty(FieldName) ? Column.FieldName : FieldName);
            }
        }
    }

    public class GridColumnSummaryItemCollection : Collection<GridColumnSummaryItem>
    {
        readonly GridColumn column;

        internal GridColumnSummaryItemCollection(GridColumn column) { this.column = column; }

        public GridColumnSummaryItem Add(SummaryItemType summaryType, string fieldName, string displayFormat)
        {
            var item = new GridColumnSummaryItem(summaryType, fieldName, displayFormat);
            Add(item);
            return item;
        }

        public void AddRange(GridSummaryItem[] items) { foreach (GridSummaryItem item in items) Add((GridColumnSummaryItem)item); }

        protected override void InsertItem(int index, GridColumnSummaryItem item)
        {
            item.Column = column;
            base.InsertItem(index, item);
            if (column.View != null) column.View.OnColumnChanged();
        }
    }

    /// <summary>A summary of each group's rows (the stand-in shows no group rows).</summary>
    public class GridGroupSummaryItem : GridSummaryItem
    {
        public GridGroupSummaryItem() { }

        public GridGroupSummaryItem(SummaryItemType summaryType, string fieldName, GridColumn showInGroupColumnFooter, string displayFormat)
            : base(summaryType, fieldName, displayFormat)
        {
            ShowInGroupColumnFooter = showInGroupColumnFooter;
        }

        public GridColumn ShowInGroupColumnFooter { get; set; }
    }

    public class GridGroupSummaryItemCollection : Collection<GridSummaryItem>
    {
        public void AddRange(GridSummaryItem[] items) { foreach (GridSummaryItem item in items) Add(item); }
    }

    public class GridFormatRule
    {
        public string Name { get; set; }
        public GridColumn Column { get; set; }
        public GridColumn ColumnApplyTo { get; set; }
        public bool ApplyToRow { get; set; }
        public FormatConditionRuleBase Rule { get; set; }
    }

    public class GridFormatRuleCollection : Collection<GridFormatRule>
    {
    }

    public class StyleFormatCondition
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public bool ApplyToRow { get; set; }
        public GridColumn Column { get; set; }
        public FormatConditionEnum Condition { get; set; }
        public object Value1 { get; set; }
    }

    public class StyleFormatConditionCollection : Collection<StyleFormatCondition>
    {
        public void AddRange(StyleFormatCondition[] conditions) { foreach (StyleFormatCondition condition in conditions) Add(condition); }
    }
}
