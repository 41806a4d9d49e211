/*
 * A report control derived from XRLabel that lays out its text in a grid of cells, one character
 * per cell. It stores cell width, height, horizontal and vertical spacing and a sizing mode in the
 * control's own Dpi units. Setters reject non-positive sizes and negative spacing. For printing,
 * CreateBrick makes a CharacterCombBrick, PutStateToBrick fills it with label state plus cell
 * settings converted to document DPI, and GetStateFromBrick converts them back. MeasureBrickSize
 * asks CharacterCombHelper for the text size using the brick's cell info, and SyncDpi rescales
 * stored cell values when the control's resolution changes.
 */
using System;
using System.ComponentModel.Design.Serialization;
using System.Drawing;

using DevExpress.XtraReports.Native;
using DevExpress.XtraPrinting;
using DevExpress.XtraReports.Localization;
using System.ComponentModel;
using DevExpress.XtraReports.UI;
using DevExpress.XtraReports.Design;
using DevExpress.Utils.Serializing;
using DevExpress.XtraPrinting.Native;
using DevExpress.XtraReports.UserDesigner;
using DevExpress.Utils.Design;
using System.Linq;
using DevExpress.XtraReports.Serialization;
using DevExpress.XtraPrinting.Native.CharacterComb;
using DevExpress.XtraPrinting.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Design;

namespace DevExpress.XtraReports.UI {
	[global::System.ComponentModel.ToolboxItem(true)]
	[global::System.ComponentModel.Description("Displays text in a report so that each character is printed in an individual cell.")]
	[XRDesigner("DevExpress.XtraReports.Design.XRCharacterCombDesigner,DevExpress.XtraReports.v16.2.Extensions, Version=16.2.5.0, Culture=neutral, PublicKeyToken=b88d1754d700e49a")]
	[DevExpress.Utils.ToolboxTabName("DX.16.2: Report Controls")]
	[ToolboxSvgImage("DevExpress.XtraReports.SvgImages.Controls.XRCharacterComb.svg,DevExpress.XtraReports.v16.2.Extensions, Version=16.2.5.0, Culture=neutral, PublicKeyToken=b88d1754d700e49a")]
	[DevExpress.Utils.Design.ToolboxBitmap24("DevExpress.XtraReports.Images.Toolbox24x24.XRCharacterComb.png,DevExpress.XtraReports.v16.2.Extensions, Version=16.2.5.0, Culture=neutral, PublicKeyToken=b88d1754d700e49a")]
	[DevExpress.Utils.Design.ToolboxBitmap32("DevExpress.XtraReports.Images.Toolbox32x32.XRCharacterComb.png,DevExpress.XtraReports.v16.2.Extensions, Version=16.2.5.0, Culture=neutral, PublicKeyToken=b88d1754d700e49a")]
	[Designer("DevExpress.XtraReports.Design._XRCharacterCombDesigner,DevExpress.XtraReports.v16.2.Design, Version=16.2.5.0, Culture=neutral, PublicKeyToken=b88d1754d700e49a")]
	[global::System.Drawing.ToolboxBitmap(typeof(ResFinder), "Bitmaps256.XRCharacterComb.bmp")]
	[DXDisplayName(typeof(ResFinder), "PropertyNamesRes", "DevExpress.XtraReports.UI.XRCharacterComb", "Character Comb")]
	[XRToolboxSubcategory(0, 6)]
	[DefaultBindableProperty("Text")]
	[DefaultProperty("Text")]
	public class XRCharacterComb : XRLabel  {
		// The DefaultValue attributes on the cell properties use these constants, so editing one
		// changes both the starting value and what the designer and serializer treat as
		// non-default.
		const float DefaultCellHeight = 25f;
		const float DefaultCellWidth = 25f;
		const float DefaultCellHorizontalSpacing = 0f;
		const float DefaultCellVerticalSpacing = 0f;
		const SizeMode DefaultCellSizeMode = SizeMode.AutoSize;

		// Cell values are held in the control's Dpi units, not document units; SyncDpi and the
		// brick transfer methods do the conversions.
		float cellWidth = DefaultCellWidth;
		float cellHeight = DefaultCellHeight;
		// Spacing fields start at 0 by default initialization, which matches the zero default
		// constants.
		float cellHorizontalSpacing;
		float cellVerticalSpacing;
		SizeMode cellSizeMode = DefaultCellSizeMode;
		
		// All borders are on by default so every cell outline is drawn; this matches the
		// DefaultValue(BorderSide.All) on the Borders override below.
		public XRCharacterComb() {
			Borders = BorderSide.All;
		}
		protected internal override int DefaultWidth { get { return DefaultSizes.CharacterComb.Width; } }
		protected internal override int DefaultHeight { get { return DefaultSizes.CharacterComb.Height; } }

		[
		DefaultValue(DefaultCellWidth), TypeConverter(typeof(CellWidthConverter)), Localizable(true),
		SRCategory(DevExpress.XtraReports.Localization.ReportStringId.CatLayout),
		Category("Layout"),
		XtraSerializableProperty,
		DXDisplayName(typeof(ResFinder), "DevExpress.XtraReports.UI.XRCharacterComb.CellWidth"),
		LocalizableDescription("XRCharacterCombCellWidth")
		]
		public float CellWidth {
			get { return cellWidth; }
			// Validation happens before assignment, so a rejected value leaves the old width in
			// place; e.g. 0 or -3 throws, 0.5 is accepted.
			set {
				ValidateCellSizeValue(value, "CellWidth");
				cellWidth = value;
			}
		}
		[
		DefaultValue(DefaultCellHeight), TypeConverter(typeof(CellHeightConverter)), Localizable(true),
		SRCategory(DevExpress.XtraReports.Localization.ReportStringId.CatLayout),
		Category("Layout"),
		XtraSerializableProperty,
		DXDisplayName(typeof(ResFinder), "DevExpress.XtraReports.UI.XRCharacterComb.CellHeight"),
		LocalizableDescription("XRCharacterCombCellHeight")
		]
		public float CellHeight {
			get { return cellHeight; }
			set {
				ValidateCellSizeValue(value, "CellHeight");
				cellHeight = value;
			}
		}
		[
		DefaultValue(DefaultCellHorizontalSpacing), Localizable(true),
		SRCategory(DevExpress.XtraReports.Localization.ReportStringId.CatLayout),
		Category("Layout"),
		XtraSerializableProperty,
		DXDisplayName(typeof(ResFinder), "DevExpress.XtraReports.UI.XRCharacterComb.CellHorizontalSpacing"),
		LocalizableDescription("XRCharacterCombCellHorizontalSpacing")
		]
		public float CellHorizontalSpacing {
			get { return cellHorizontalSpacing; }
			// Zero is allowed, giving cells that touch; only a negative value throws.
			set {
				ValidateCellSpacingValue(value, "CellHorizontalSpacing");
				cellHorizontalSpacing = value;
			}
		}
		[
		DefaultValue(DefaultCellVerticalSpacing), Localizable(true),
		SRCategory(DevExpress.XtraReports.Localization.ReportStringId.CatLayout),
		Category("Layout"),
		XtraSerializableProperty,
		DXDisplayName(typeof(ResFinder), "DevExpress.XtraReports.UI.XRCharacterComb.CellVerticalSpacing"),
		LocalizableDescription("XRCharacterCombCellVerticalSpacing")
		]
		public float CellVerticalSpacing {
			get { return cellVerticalSpacing; }
			set {
				ValidateCellSpacingValue(value, "CellVerticalSpacing");
				cellVerticalSpacing = value;
			}
		}
		// RefreshProperties.All makes the property grid re-read every property after the mode
		// changes.
		[
		DefaultValue(DefaultCellSizeMode),
		RefreshProperties(RefreshProperties.All), Localizable(true),
		SRCategory(DevExpress.XtraReports.Localization.ReportStringId.CatLayout),
		Category("Layout"),
		XtraSerializableProperty,
		DXDisplayName(typeof(ResFinder), "DevExpress.XtraReports.UI.XRCharacterComb.CellSizeMode"),
		LocalizableDescription("XRCharacterCombCellSizeMode"),
		NotifyParentProperty(true)
		]
		public SizeMode CellSizeMode {
			get { return cellSizeMode; }
			// Unlike the other cell properties, the mode is stored without any validation.
			set { cellSizeMode = value; }
		}

		// Overridden only to attach a different type converter; the value passes straight through
		// to the base.
		[TypeConverter(typeof(SimpleBorderDashStyleValuesConverter))]
		public override BorderDashStyle BorderDashStyle {
			get { return base.BorderDashStyle; }
			set { base.BorderDashStyle = value; }
		}

		[SRCategory(DevExpress.XtraReports.Localization.ReportStringId.CatBehavior),
		XtraSerializableProperty(XtraSerializationVisibility.Content),
		DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
		DXDisplayName(typeof(ResFinder), "DevExpress.XtraReports.UI.XRCharacterComb.Scripts"),
		LocalizableDescription("XRCharacterCombScripts")]
		public XRCharacterCombScripts Scripts { get { return (XRCharacterCombScripts)fEventScripts; } }
		protected override XRControlScripts CreateScripts() { return new XRCharacterCombScripts(this); }
		[DefaultValue(BorderSide.All)]
		public override BorderSide Borders {
			get { return base.Borders; }
			set { base.Borders = value; }
		}

		[EditorAttribute("DevExpress.XtraReports.Design.SimpleTextAlignmentEditor,DevExpress.Utils.v16.2.UI, Version=16.2.5.0, Culture=neutral, PublicKeyToken=b88d1754d700e49a", typeof(UITypeEditor))]
		public override DevExpress.XtraPrinting.TextAlignment TextAlignment {
			get { return base.TextAlignment; }
			set { base.TextAlignment = value; }
		}
		// Padding always reads as empty and ignores assignments; it is hidden from the designer,
		// the property browser and both serializers.
		[DXHelpExclude(true), EditorBrowsable(EditorBrowsableState.Never), Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), XtraSerializableProperty(XtraSerializationVisibility.Hidden)]
		public override PaddingInfo Padding {
			get { return PaddingInfo.Empty; }
			set { }
		}
		// Trimming is fixed at None and assignments are discarded.
		[DXHelpExclude(true), EditorBrowsable(EditorBrowsableState.Never), Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), XtraSerializableProperty(XtraSerializationVisibility.Hidden)]
		public override System.Drawing.StringTrimming TextTrimming {
			get { return StringTrimming.None; }
			set { }
		}
		// Rotation is fixed at 0 degrees; assigned angles are ignored.
		[DXHelpExclude(true), EditorBrowsable(EditorBrowsableState.Never), Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), XtraSerializableProperty(XtraSerializationVisibility.Hidden)]
		public override float Angle {
			get { return 0f; }
			set { }
		}
		internal override bool UseNewAutoWidthBehavior { 
			get { return true; }
		}
		// Scripts are written out only when at least one differs from its default state.
		bool ShouldSerializeScripts() { return !fEventScripts.IsDefault(); }

		// Sizes must be strictly positive; zero throws, naming the offending property.
		void ValidateCellSizeValue(float value, string propName) {
			if(value <= 0)
				throw new ArgumentOutOfRangeException(propName);
		}
		void ValidateCellSpacingValue(float value, string propName) {
			if(value < 0)
				throw new ArgumentOutOfRangeException(propName);
		}

		// Converts each stored cell value from the current Dpi to the new one, e.g. a width of 25
		// going from 100 to 96 dpi scales to 24. The fields are written directly, bypassing the
		// validators, and this runs before base.SyncDpi so Dpi is still the source resolution.
		// When dpi equals Dpi nothing is converted.
		protected internal override void SyncDpi(float dpi) {
			if(dpi != Dpi) {
				cellWidth = GraphicsUnitConverter.Convert(cellWidth, Dpi, dpi);
				cellHeight = GraphicsUnitConverter.Convert(cellHeight, Dpi, dpi);
				cellHorizontalSpacing = GraphicsUnitConverter.Convert(cellHorizontalSpacing, Dpi, dpi);
				cellVerticalSpacing = GraphicsUnitConverter.Convert(cellVerticalSpacing, Dpi, dpi);
			}
			base.SyncDpi(dpi);
		}
		// The child bricks are ignored; the brick is always a CharacterCombBrick, which the
		// methods below cast to.
		protected override VisualBrick CreateBrick(VisualBrick[] childrenBricks) {
			return new CharacterCombBrick(this); 
		}
		// Base state and text properties are applied first, then the cell settings are converted
		// from the control's Dpi to document DPI so the brick works in one unit system.
		protected override void PutStateToBrick(VisualBrick brick, PrintingSystemBase ps) {
			base.PutStateToBrick(brick, ps);
			SetTextProperties(brick);
			CharacterCombBrick comb = (CharacterCombBrick)brick;
			comb.CellWidth = GraphicsUnitConverter.Convert(CellWidth, Dpi, GraphicsDpi.Document);
			comb.CellHeight = GraphicsUnitConverter.Convert(CellHeight, Dpi, GraphicsDpi.Document);
			comb.CellHorizontalSpacing = GraphicsUnitConverter.Convert(CellHorizontalSpacing, Dpi, GraphicsDpi.Document);
			comb.CellVerticalSpacing = GraphicsUnitConverter.Convert(CellVerticalSpacing, Dpi, GraphicsDpi.Document);
			comb.CellSizeMode = CellSizeMode;
		}
		// Values go through the public setters, so a brick holding a zero cell size or negative
		// spacing makes this throw.
		protected override void GetStateFromBrick(VisualBrick brick) {
			base.GetStateFromBrick(brick);
			CharacterCombBrick comb = (CharacterCombBrick)brick;
			CellWidth = GraphicsUnitConverter.Convert(comb.CellWidth, GraphicsDpi.Document, Dpi);
			CellHeight = GraphicsUnitConverter.Convert(comb.CellHeight, GraphicsDpi.Document, Dpi);
			CellHorizontalSpacing = GraphicsUnitConverter.Convert(comb.CellHorizontalSpacing, GraphicsDpi.Document, Dpi);
			CellVerticalSpacing = GraphicsUnitConverter.Convert(comb.CellVerticalSpacing, GraphicsDpi.Document, Dpi);
			CellSizeMode = comb.CellSizeMode;
		}

		// Measures the brick's text at the brick's own width using its cell info, both in document
		// units, then converts the resulting size back to the control's Dpi for layout.
		protected internal override SizeF MeasureBrickSize(VisualBrick brick) {
			var cellInfo = ((CharacterCombBrick)brick).GetCellInfo();
			SizeF size = new CharacterCombHelper(cellInfo).GetTextSize(brick.Text, brick.Width);
			return GraphicsUnitConverter.Convert(size, GraphicsDpi.Document, Dpi);
		}
	}
}
