/*
 * Holds three designer flags, for printing warnings, export warnings and designer hints, each on
 * by default. ShouldSerialize reports whether any flag has been switched off, so an options object
 * left entirely at defaults can be omitted when the report is saved.
 */
using DevExpress.XtraReports.Native;
using System.ComponentModel;
using DevExpress.XtraReports.Printing;
using DevExpress.Utils.Design;
using DevExpress.XtraReports.Localization;
using DevExpress.Utils.Serializing;

namespace DevExpress.XtraReports.UI {
	[DXDisplayName(typeof(ResFinder), "DevExpress.XtraReports.UI.XtraReport.DesignerOptions"),
	LocalizableDescription("XtraReportDesignerOptions")]
	public class DesignerOptions {
		[
		TypeConverter(typeof(BooleanTypeConverter)),
		SRCategory(DevExpress.XtraReports.Localization.ReportStringId.CatDesign),
		DXDisplayName(typeof(ResFinder), "DevExpress.XtraReports.UI.XtraReport.ShowPrintingWarnings"), 
		DefaultValue(true),
		LocalizableDescription("DesignerOptionsShowPrintingWarnings"),
		NotifyParentProperty(true),
		XtraSerializableProperty
		]
		public bool ShowPrintingWarnings {
			get { return showPrintingWarnings; }
			set { showPrintingWarnings = value; }
		}
		[
		TypeConverter(typeof(BooleanTypeConverter)),
		SRCategory(DevExpress.XtraReports.Localization.ReportStringId.CatDesign),
		DXDisplayName(typeof(ResFinder), "DevExpress.XtraReports.UI.XtraReport.ShowExportWarnings"),
		DefaultValue(true),
		LocalizableDescription("DesignerOptionsShowExportWarnings"), 
		NotifyParentProperty(true),
		XtraSerializableProperty
		]
		public bool ShowExportWarnings {
			get { return showExportWarnings; }
			set { showExportWarnings = value; }
		}
		[
		TypeConverter(typeof(BooleanTypeConverter)),
		SRCategory(DevExpress.XtraReports.Localization.ReportStringId.CatDesign),
		DXDisplayName(typeof(ResFinder), "DevExpress.XtraReports.UI.XtraReport.ShowDesignerHints"),
		DefaultValue(true),
		LocalizableDescription("DesignerOptionsShowDesignerHints"),
		NotifyParentProperty(true),
		XtraSerializableProperty
		]
		public bool ShowDesignerHints {
			get { return showDesignerHints; }
			set { showDesignerHints = value; }
		} 

		/// <summary>
		/// Initialized to true to agree with the DefaultValue(true) attributes on the matching
		/// properties.
		/// </summary>
		bool showDesignerHints = true;
		bool showExportWarnings = true;
		bool showPrintingWarnings = true;

		/// <summary>
		/// True as soon as one flag is false; e.g. hints off with both warnings on returns true,
		/// while all three on returns false.
		/// </summary>
		internal bool ShouldSerialize() {
			return !showDesignerHints || !showExportWarnings || !showPrintingWarnings; 
		}
	}
}
