// Stand-in for DevExpress (no registry serves it): the designer attributes, converters and helpers that the two
// report-control files of 002_DevExpressXtraReportsUI name. They only carry their values; no designer reads them.
using System;
using System.ComponentModel;
using System.Drawing;

namespace DevExpress.Utils
{
    [AttributeUsage(AttributeTargets.Class)]
    public class ToolboxTabNameAttribute : Attribute
    {
        public ToolboxTabNameAttribute(string tabName) { TabName = tabName; }
        public string TabName { get; }
    }
}

namespace DevExpress.Utils.Design
{
    [AttributeUsage(AttributeTargets.All)]
    public class DXDisplayNameAttribute : DisplayNameAttribute
    {
        public DXDisplayNameAttribute(Type resourceFinder, string resourceName) : base(resourceName) { }
        public DXDisplayNameAttribute(Type resourceFinder, string resourceFile, string resourceName, string defaultDisplayName) : base(defaultDisplayName) { }
    }

    [AttributeUsage(AttributeTargets.Class)]
    public class ToolboxBitmap24Attribute : Attribute
    {
        public ToolboxBitmap24Attribute(string imageName) { ImageName = imageName; }
        public string ImageName { get; }
    }

    [AttributeUsage(AttributeTargets.Class)]
    public class ToolboxBitmap32Attribute : Attribute
    {
        public ToolboxBitmap32Attribute(string imageName) { ImageName = imageName; }
        public string ImageName { get; }
    }

    [AttributeUsage(AttributeTargets.Class)]
    public class ToolboxSvgImageAttribute : Attribute
    {
        public ToolboxSvgImageAttribute(string imageName) { ImageName = imageName; }
        public string ImageName { get; }
    }

    [AttributeUsage(AttributeTargets.All)]
    public class DXHelpExcludeAttribute : Attribute
    {
        public DXHelpExcludeAttribute(bool exclude) { Exclude = exclude; }
        public bool Exclude { get; }
    }

    public class BooleanTypeConverter : BooleanConverter { }
}

namespace DevExpress.Utils.Serializing
{
    public enum XtraSerializationVisibility { Hidden, Visible, Content, Collection, Reference, SimpleCollection, NameCollection }

    [AttributeUsage(AttributeTargets.Property)]
    public class XtraSerializablePropertyAttribute : Attribute
    {
        public XtraSerializablePropertyAttribute() : this(XtraSerializationVisibility.Visible) { }
        public XtraSerializablePropertyAttribute(XtraSerializationVisibility visibility) { Visibility = visibility; }
        public XtraSerializationVisibility Visibility { get; }
    }
}

namespace DevExpress.XtraReports.Localization
{
    public enum ReportStringId { CatDesign, CatLayout, CatBehavior, CatData, CatAppearance }

    [AttributeUsage(AttributeTargets.All)]
    public class SRCategoryAttribute : CategoryAttribute
    {
        public SRCategoryAttribute(ReportStringId id) : base(id.ToString()) { }
    }

    [AttributeUsage(AttributeTargets.All)]
    public class LocalizableDescriptionAttribute : DescriptionAttribute
    {
        public LocalizableDescriptionAttribute(string key) : base(key) { }
    }
}

namespace DevExpress.XtraReports.UserDesigner
{
    [AttributeUsage(AttributeTargets.Class)]
    public class XRDesignerAttribute : Attribute
    {
        public XRDesignerAttribute(string designerTypeName) { DesignerTypeName = designerTypeName; }
        public string DesignerTypeName { get; }
    }

    [AttributeUsage(AttributeTargets.Class)]
    public class XRToolboxSubcategoryAttribute : Attribute
    {
        public XRToolboxSubcategoryAttribute(int subcategoryIndex, int position) { SubcategoryIndex = subcategoryIndex; Position = position; }
        public int SubcategoryIndex { get; }
        public int Position { get; }
    }
}

namespace DevExpress.XtraReports.Serialization
{
    [AttributeUsage(AttributeTargets.Class)]
    public class DefaultBindablePropertyAttribute : Attribute
    {
        public DefaultBindablePropertyAttribute(string propertyName) { PropertyName = propertyName; }
        public string PropertyName { get; }
    }
}

namespace DevExpress.XtraReports.Design
{
    public class CellWidthConverter : SingleConverter { }

    public class CellHeightConverter : SingleConverter { }

    public class SimpleBorderDashStyleValuesConverter : EnumConverter
    {
        public SimpleBorderDashStyleValuesConverter() : base(typeof(DevExpress.XtraPrinting.BorderDashStyle)) { }
    }
}

namespace DevExpress.XtraReports.Native
{
    // The type whose assembly holds the report resources.
    public class ResFinder { }

    public static class DefaultSizes
    {
        public static readonly Size CharacterComb = new Size(250, 25);
    }
}
