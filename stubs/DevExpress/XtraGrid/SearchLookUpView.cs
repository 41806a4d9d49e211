// Stand-in for DevExpress (no registry serves it): the grid view of a SearchLookUpEdit's drop-down. Its visible
// columns choose the drop-down's columns, and its row API reads the lookup's DataSource, so a row index from
// GetIndexByKeyValue is its row handle.
using System.Collections.Generic;
using System.Linq;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraEditors.Repository
{
    public partial class RepositoryItemSearchLookUpEdit
    {
        GridView view;

        public GridView View
        {
            get
            {
                if (view == null) View = new GridView();
                return view;
            }
            set
            {
                if (view != null) view.LookUp = null;
                view = value;
                if (view != null) view.LookUp = this;
            }
        }

        partial void GetPopupColumns(List<KeyValuePair<string, string>> columns)
        {
            if (view != null) columns.AddRange(view.VisibleColumns().Select(c => new KeyValuePair<string, string>(c.FieldName, c.DisplayCaption)));
        }
    }
}
