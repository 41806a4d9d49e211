// Stand-in for DevExpress XtraBars.Navigation (no registry serves it): TabPane as a WinForms TabControl whose
// pages can be hidden (PageVisible) and chosen by page or index.
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace DevExpress.XtraBars.Navigation
{
    public class NavigationPageBase : TabPage { }

    public class TabNavigationPage : NavigationPageBase
    {
        string caption, pageText;
        bool pageVisible = true;

        public string Caption { get { return caption; } set { caption = value; Text = pageText ?? value; } }
        public string PageText { get { return pageText; } set { pageText = value; Text = value ?? caption; } }

        /// <summary>Whether the page has a tab in its pane.</summary>
        public bool PageVisible
        {
            get { return pageVisible; }
            set { pageVisible = value; (Parent as TabPane ?? owner)?.ShowPages(); }
        }

        internal TabPane owner;
    }

    public class NavigationPageCollection : IEnumerable
    {
        readonly TabPane pane;
        readonly List<NavigationPageBase> pages = new List<NavigationPageBase>();
        internal NavigationPageCollection(TabPane pane) { this.pane = pane; }

        public int Count { get { return pages.Count; } }
        public NavigationPageBase this[int index] { get { return pages[index]; } }

        public void AddRange(NavigationPageBase[] pages)
        {
            this.pages.AddRange(pages);
            foreach (var page in pages.OfType<TabNavigationPage>()) page.owner = pane;
            pane.ShowPages();
        }

        public IEnumerator GetEnumerator() { return pages.GetEnumerator(); }
        internal IEnumerable<NavigationPageBase> Pages { get { return pages; } }
    }

    public class TabPane : TabControl, ISupportInitialize
    {
        public TabPane() { Pages = new NavigationPageCollection(this); }

        public NavigationPageCollection Pages { get; }
        public Size RegularSize { get; set; }

        public NavigationPageBase SelectedPage
        {
            get { return (NavigationPageBase)SelectedTab; }
            set { if (TabPages.Contains(value)) SelectedTab = value; }
        }

        /// <summary>The selected page's place among all pages, hidden ones included.</summary>
        public int SelectedPageIndex
        {
            get { return SelectedTab == null ? -1 : Pages.Pages.ToList().IndexOf((NavigationPageBase)SelectedTab); }
            set { if (value >= 0 && value < Pages.Count) SelectedPage = Pages[value]; }
        }

        /// <summary>Gives a tab to each page whose PageVisible is set, in the pages' order.</summary>
        internal void ShowPages()
        {
            var selected = SelectedTab;
            var shown = Pages.Pages.Where(p => !(p is TabNavigationPage) || ((TabNavigationPage)p).PageVisible).ToArray();
            if (shown.SequenceEqual(TabPages.Cast<TabPage>())) return;
            TabPages.Clear();
            TabPages.AddRange(shown);
            if (selected != null && TabPages.Contains(selected)) SelectedTab = selected;
        }

        /// <summary>
        /// BeginInit and EndInit do nothing in this stub, so settings made between them apply at
        /// once, whereas DevExpress controls hold back layout and updates until EndInit.
        /// </summary>
        public void BeginInit() { }
        public void EndInit() { }
    }
}
