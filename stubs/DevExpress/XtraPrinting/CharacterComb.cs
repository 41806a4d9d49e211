// Stand-in for DevExpress.XtraPrinting's character comb (no registry serves it): the brick of XRCharacterComb
// (002_DevExpressXtraReportsUI) and the measuring of its text, one character per cell.
using System;
using System.Drawing;
using DevExpress.XtraPrinting.Native.CharacterComb;

namespace DevExpress.XtraPrinting.Native.CharacterComb
{
    public enum SizeMode { Custom, AutoSize, AutoWidth, AutoHeight }

    // The cell layout of a comb, in document units.
    public class CombCellInfo
    {
        public float CellWidth, CellHeight, HorizontalSpacing, VerticalSpacing;
    }

    public class CharacterCombBrick : VisualBrick
    {
        public CharacterCombBrick(DevExpress.XtraReports.UI.XRCharacterComb control) { }

        public float CellWidth { get; set; }
        public float CellHeight { get; set; }
        public float CellHorizontalSpacing { get; set; }
        public float CellVerticalSpacing { get; set; }
        public SizeMode CellSizeMode { get; set; }

        public CombCellInfo GetCellInfo()
        {
            return new CombCellInfo { CellWidth = CellWidth, CellHeight = CellHeight, HorizontalSpacing = CellHorizontalSpacing, VerticalSpacing = CellVerticalSpacing };
        }
    }
}

namespace DevExpress.XtraPrinting.Native
{
    public class CharacterCombHelper
    {
        readonly CombCellInfo cells;

        public CharacterCombHelper(CombCellInfo cellInfo) { cells = cellInfo; }

        // The size the text takes when as many cells as fit in the width go on each row.
        public SizeF GetTextSize(string text, float width)
        {
            int perRow = Math.Max(1, (int)((width + cells.HorizontalSpacing) / (cells.CellWidth + cells.HorizontalSpacing)));
            int rows = Math.Max(1, ((text ?? "").Length + perRow - 1) / perRow);
            return new SizeF(width, rows * (cells.CellHeight + cells.VerticalSpacing) - cells.VerticalSpacing);
        }
    }
}
