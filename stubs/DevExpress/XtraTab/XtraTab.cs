// Stand-in for DevExpress (no registry serves it): XtraTabControl and XtraTabPage over the WinForms tab control.
using System;
using System.ComponentModel;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraTab
{
    public enum TabHeaderLocation { Top, Bottom, Left, Right }
    public enum TabOrientation { Default, Horizontal, Vertical }

    public class XtraTabControl : TabControl, ISupportInitialize
    {
        TabHeaderLocation headerLocation;

        public XtraTabControl() { AppearancePage = new PageAppearance(); }

        /// <summary>
        /// AppearancePage, HeaderAutoFill and HeaderOrientation are only stored; unlike DevExpress,
        /// nothing applies them to the WinForms tab headers or pages.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public PageAppearance AppearancePage { get; private set; }

        public DefaultBoolean HeaderAutoFill { get; set; }
        public TabOrientation HeaderOrientation { get; set; }

        public TabHeaderLocation HeaderLocation
        {
            get { return headerLocation; }
            set { headerLocation = value; Alignment = (TabAlignment)Enum.Parse(typeof(TabAlignment), value.ToString()); }
        }

        public XtraTabPage SelectedTabPage
        {
            get { return SelectedTab as XtraTabPage; }
            set { SelectedTab = value; }
        }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    public class XtraTabPage : TabPage
    {
        /// <summary>False leaves the page's controls disabled.</summary>
        public bool PageEnabled { get { return Enabled; } set { Enabled = value; } }
    }

    public class PageAppearance
    {
        public AppearanceObject Header { get; } = new AppearanceObject();
        public AppearanceObject PageClient { get; } = new AppearanceObject();
    }
}

namespace DevExpress.XtraTab.ViewInfo
{
    public class CustomHeaderButtonEventArgs : EventArgs
    {
        public CustomHeaderButtonEventArgs(object button) { Button = button; }
        public object Button { get; private set; }
    }

    public delegate void CustomHeaderButtonEventHandler(object sender, CustomHeaderButtonEventArgs e);
}
