// Stand-in for DevExpress (no registry serves it): the grid's other views. Each shows its rows as the grid view
// does, one row a line: a banded view puts its columns in band order, a card, tile or layout view has the same
// row API as the grid view.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using DevExpress.Utils;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid.Views.BandedGrid
{
    public class BandedGridView : GridView
    {
        public GridBandCollection Bands { get; } = new GridBandCollection();
        public Rectangle CustomizationFormBounds { get; set; }

        internal override List<GridColumn> ShownColumns()
        {
            List<GridColumn> shown = base.ShownColumns();
            List<GridColumn> banded = Bands.OrderBy(b => b.VisibleIndex).SelectMany(b => b.Columns).Where(c => c.Visible || c.GroupIndex >= 0).Cast<GridColumn>().ToList();
            return banded.Count == 0 ? shown : shown.Where(c => c.GroupIndex >= 0).Concat(banded.Where(c => c.GroupIndex < 0)).ToList();
        }
    }

    public class BandedGridColumn : GridColumn
    {
    }

    public class BandedGridColumnCollection : Collection<BandedGridColumn>
    {
        public void AddRange(BandedGridColumn[] columns) { foreach (BandedGridColumn column in columns) Add(column); }
    }

    public class GridBand : Component
    {
        public string Name { get; set; }
        public string Caption { get; set; }
        public int VisibleIndex { get; set; }
        public int Width { get; set; }
        public AppearanceObjectEx AppearanceHeader { get; } = new AppearanceObjectEx();
        /// <summary>The band's columns, in their order.</summary>
        public BandedGridColumnCollection Columns { get; } = new BandedGridColumnCollection();
    }

    public class GridBandCollection : Collection<GridBand>
    {
        public void AddRange(GridBand[] bands) { foreach (GridBand band in bands) Add(band); }
    }
}

namespace DevExpress.XtraGrid.Views.Card
{
    public class CardView : ColumnView
    {
        public CardViewAppearances Appearance { get; } = new CardViewAppearances();
        public CardViewOptionsBehavior OptionsBehavior { get; } = new CardViewOptionsBehavior();
        public CardViewOptionsView OptionsView { get; } = new CardViewOptionsView();
        public string CardCaptionFormat { get; set; }
        public int MaximumCardRows { get; set; }
        public int FocusedCardTopFieldIndex { get; set; }

        public bool IsLastRow { get { return FocusedRowHandle == RowCount - 1; } }

        public void MoveLast() { FocusedRowHandle = RowCount - 1; }
    }

    public class CardViewAppearances
    {
        public AppearanceObject FocusedCardCaption { get; } = new AppearanceObject();
    }

    public class CardViewOptionsBehavior
    {
        public bool AutoPopulateColumns { get; set; } = true;
    }

    public class CardViewOptionsView
    {
        public bool ShowCardExpandButton { get; set; } = true;
        public bool ShowQuickCustomizeButton { get; set; } = true;
    }
}

namespace DevExpress.XtraGrid.Views.Tile
{
    public class TileView : ColumnView
    {
        public event TileViewItemClickEventHandler ItemDoubleClick;

        internal override void OnRowDoubleClick(int rowHandle)
        {
            base.OnRowDoubleClick(rowHandle);
            ItemDoubleClick?.Invoke(this, new TileViewItemClickEventArgs(new TileViewItem(rowHandle)));
        }
    }

    public class TileViewItem
    {
        internal TileViewItem(int rowHandle) { RowHandle = rowHandle; }
        public int RowHandle { get; private set; }
    }

    public class TileViewItemClickEventArgs : EventArgs
    {
        public TileViewItemClickEventArgs(TileViewItem item) { Item = item; }
        public TileViewItem Item { get; private set; }
    }

    public delegate void TileViewItemClickEventHandler(object sender, TileViewItemClickEventArgs e);
}

namespace DevExpress.XtraGrid.Views.Layout
{
    /// <summary>
    /// These three layout classes are empty here, while DevExpress's layout view, card and field
    /// carry their own settings. This LayoutView has only the row API it inherits from ColumnView.
    /// </summary>
    public class LayoutView : ColumnView
    {
    }

    public class LayoutViewCard : Component
    {
    }

    public class LayoutViewField : Component
    {
    }
}
