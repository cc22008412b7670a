// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraBars.Ribbon.
// RibbonControl is a control docked at the top: a tool strip of page tabs (the visible pages, then the pages of
// the visible categories) above a tool strip with the selected page's groups and item links as buttons.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace DevExpress.XtraBars.Ribbon
{
    [Flags] public enum RibbonItemStyles { Default = 0, Large = 1, SmallWithText = 2, SmallWithoutText = 4, All = 7 }
    public enum RibbonPageGroupItemsLayout { Default, OneRow, TwoRows, ThreeRows }
    public enum ReduceOperationBehavior { Single, UntilAvailable }
    public enum ReduceOperationType { LargeButtons, SmallButtonsWithText, ButtonGroups, Gallery, CollapseGroup }

    /// <summary>
    /// Ribbon is only stored in this stub; a DevExpress RibbonForm draws its ribbon into the form's
    /// title bar, while here the RibbonControl stays an ordinary child control docked at the top.
    /// </summary>
    public class RibbonForm : XtraEditors.XtraForm
    {
        public RibbonControl Ribbon { get; set; }
    }

    public class RibbonControl : Control, ISupportInitialize, Utils.Menu.IDXMenuManager
    {
        readonly ToolStrip tabStrip, itemStrip;
        readonly BarButtonItem expandCollapseItem = new BarButtonItem();
        readonly BarEditItem searchEditItem = new BarEditItem();
        BarItems items; RibbonPageCollection pages; RibbonPageCategoryCollection pageCategories;
        XtraEditors.Repository.RepositoryItemCollection repositoryItems;
        RibbonPage selectedPage;
        int initCount; bool rebuildPending;
        Font groupFont, tabFont;

        public RibbonControl()
        {
            TabStop = false;
            tabStrip = new ToolStrip { Dock = DockStyle.Top, GripStyle = ToolStripGripStyle.Hidden, CanOverflow = true, TabStop = false };
            itemStrip = new ToolStrip
            {
                Dock = DockStyle.Fill, GripStyle = ToolStripGripStyle.Hidden, ImageScalingSize = new Size(16, 16),
                LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow, TabStop = false,
            };
            Controls.Add(itemStrip);
            Controls.Add(tabStrip);
            Dock = DockStyle.Top;
            Height = RibbonHeight;
        }

        public BarItems Items => items ?? (items = new BarItems());
        public RibbonPageCollection Pages => pages ?? (pages = new RibbonPageCollection(this));
        public RibbonPageCategoryCollection PageCategories => pageCategories ?? (pageCategories = new RibbonPageCategoryCollection(this));
        public XtraEditors.Repository.RepositoryItemCollection RepositoryItems => repositoryItems ?? (repositoryItems = new XtraEditors.Repository.RepositoryItemCollection());
        public BarButtonItem ExpandCollapseItem => expandCollapseItem;
        public BarEditItem SearchEditItem => searchEditItem;
        public int MaxItemId { get; set; }
        public int OptionsMenuMinWidth { get; set; }
        /// <summary>
        /// Stored but never read: this stub draws no application button, unlike the DevExpress
        /// ribbon, which can show one.
        /// </summary>
        public Utils.DefaultBoolean ShowApplicationButton { get; set; }

        // The selected page; only a page that is shown can be selected. Without a selection the first shown page is.
        public RibbonPage SelectedPage
        {
            get { var shown = ShownPages(); return selectedPage != null && shown.Contains(selectedPage) ? selectedPage : shown.FirstOrDefault(); }
            set
            {
                if (value == selectedPage || value != null && initCount == 0 && !ShownPages().Contains(value)) return;
                selectedPage = value;
                Rebuild();
            }
        }

        internal List<RibbonPage> ShownPages() =>
            Pages.Where(p => p.Visible)
                .Concat(PageCategories.Where(c => c.Visible).SelectMany(c => c.Pages.Where(p => p.Visible))).ToList();

        public void BeginInit() { initCount++; }
        public void EndInit() { if (initCount > 0 && --initCount == 0) Rebuild(); }

        int RibbonHeight => tabStrip.PreferredSize.Height + Math.Max(itemStrip.ImageScalingSize.Height, Font.Height) + 16;

        protected override void SetBoundsCore(int x, int y, int width, int height, BoundsSpecified specified)
        {
            base.SetBoundsCore(x, y, width, tabStrip == null ? height : RibbonHeight, specified);
        }

        // Shows the tabs and the selected page's groups again. Inside a click on one of the ribbon's own buttons
        // the rebuild waits until the click has finished, so the clicked button is not disposed under it.
        internal void Rebuild()
        {
            if (initCount > 0) return;
            if (BarViews.clickDepth > 0 && IsHandleCreated)
            {
                if (!rebuildPending) { rebuildPending = true; BeginInvoke((Action)Rebuild); }
                return;
            }
            rebuildPending = false;
            var shown = ShownPages();
            if (selectedPage == null || !shown.Contains(selectedPage)) selectedPage = shown.FirstOrDefault();

            tabStrip.SuspendLayout();
            Clear(tabStrip);
            foreach (var page in shown)
            {
                var tab = new ToolStripButton(page.Text) { Tag = page, Checked = page == selectedPage, Name = page.Name };
                var category = page.parent as RibbonPageCategory;
                if (category != null)
                {
                    tab.ToolTipText = category.Text;
                    if (category.Appearance.Options.UseBackColor) tab.BackColor = category.Appearance.BackColor;
                }
                if (tab.Checked) tab.Font = tabFont ?? (tabFont = new Font(tabStrip.Font, FontStyle.Bold));
                var p = page;
                tab.Click += (s, e) => { BarViews.clickDepth++; try { SelectedPage = p; } finally { BarViews.clickDepth--; } };
                tabStrip.Items.Add(tab);
            }
            tabStrip.ResumeLayout();

            itemStrip.SuspendLayout();
            Clear(itemStrip);
            groupFont = groupFont ?? new Font(itemStrip.Font, FontStyle.Italic);
            if (selectedPage != null)
                foreach (var group in selectedPage.Groups)
                {
                    if (group.ItemLinks.Count == 0) continue;
                    if (itemStrip.Items.Count > 0) itemStrip.Items.Add(new ToolStripSeparator());
                    if (!string.IsNullOrEmpty(group.Text))
                        itemStrip.Items.Add(new ToolStripLabel(group.Text) { ForeColor = SystemColors.HotTrack, Font = groupFont, Name = group.Name });
                    BarViews.FillStrip(itemStrip.Items, group.ItemLinks);
                }
            itemStrip.ResumeLayout();
            Height = RibbonHeight;
        }

        static void Clear(ToolStrip strip) { BarViews.Clear(strip.Items); }
    }

    public class RibbonPage : Component
    {
        bool visible = true; string text; RibbonPageGroupCollection groups; ReduceOperationCollection reduceOperations;
        internal object parent;   // RibbonControl or RibbonPageCategory
        public string Name { get; set; }
        public string Text { get => text ?? ""; set { text = value; Notify(); } }
        public bool Visible { get => visible; set { if (visible == value) return; visible = value; Notify(); } }
        public RibbonPageGroupCollection Groups => groups ?? (groups = new RibbonPageGroupCollection(this));
        /// <summary>
        /// The reduce operations are kept but never applied, so groups never shrink when the ribbon
        /// is narrow, unlike DevExpress, which uses them to shrink groups as the ribbon narrows.
        /// </summary>
        public ReduceOperationCollection ReduceOperations => reduceOperations ?? (reduceOperations = new ReduceOperationCollection());
        internal RibbonControl Ribbon => parent as RibbonControl ?? (parent as RibbonPageCategory)?.ribbon;
        internal void Notify() { Ribbon?.Rebuild(); }
    }

    public class RibbonPageCategory : Component
    {
        bool visible = true; string text; RibbonPageCollection pages; Utils.AppearanceObject appearance;
        internal RibbonControl ribbon;
        public string Name { get; set; }
        public string Text { get => text ?? ""; set { text = value; ribbon?.Rebuild(); } }
        public bool Visible { get => visible; set { if (visible == value) return; visible = value; ribbon?.Rebuild(); } }
        public RibbonPageCollection Pages => pages ?? (pages = new RibbonPageCollection(this));
        public Utils.AppearanceObject Appearance => appearance ?? (appearance = new Utils.AppearanceObject());
    }

    public class RibbonPageGroup : Component
    {
        string text; BarItemLinkCollection itemLinks; RibbonPageGroupImageOptions imageOptions;
        internal RibbonPage page;
        public string Name { get; set; }
        public string Text { get => text ?? ""; set { text = value; page?.Notify(); } }
        /// <summary>
        /// AllowTextClipping, CaptionButtonVisible and ItemsLayout are stored but never read.
        /// Rebuild adds every group's links to one tool strip row. In DevExpress these settings
        /// control how the group's text is clipped, whether the group shows a caption button, and
        /// how many rows its items take.
        /// </summary>
        public bool AllowTextClipping { get; set; } = true;
        public Utils.DefaultBoolean CaptionButtonVisible { get; set; }
        public RibbonPageGroupItemsLayout ItemsLayout { get; set; }
        public RibbonPageGroupImageOptions ImageOptions => imageOptions ?? (imageOptions = new RibbonPageGroupImageOptions());
        public BarItemLinkCollection ItemLinks
        {
            get
            {
                if (itemLinks == null)
                {
                    itemLinks = new BarItemLinkCollection(this);
                    itemLinks.CollectionChanged += (s, e) => page?.Notify();
                }
                return itemLinks;
            }
        }
    }

    public class RibbonPageGroupImageOptions
    {
        public Image Image { get; set; }
    }

    public class RibbonPageCollection : Collection<RibbonPage>
    {
        readonly object owner;
        internal RibbonPageCollection(object owner) { this.owner = owner; }
        public void AddRange(RibbonPage[] pages) { foreach (var p in pages) Add(p); }
        protected override void InsertItem(int index, RibbonPage page) { base.InsertItem(index, page); page.parent = owner; Changed(); }
        protected override void RemoveItem(int index) { this[index].parent = null; base.RemoveItem(index); Changed(); }
        protected override void ClearItems() { foreach (var p in this) p.parent = null; base.ClearItems(); Changed(); }
        void Changed() { (owner as RibbonControl ?? (owner as RibbonPageCategory)?.ribbon)?.Rebuild(); }
    }

    public class RibbonPageCategoryCollection : Collection<RibbonPageCategory>
    {
        readonly RibbonControl owner;
        internal RibbonPageCategoryCollection(RibbonControl owner) { this.owner = owner; }
        public void AddRange(RibbonPageCategory[] categories) { foreach (var c in categories) Add(c); }
        protected override void InsertItem(int index, RibbonPageCategory c) { base.InsertItem(index, c); c.ribbon = owner; owner.Rebuild(); }
        protected override void RemoveItem(int index) { this[index].ribbon = null; base.RemoveItem(index); owner.Rebuild(); }
        protected override void ClearItems() { foreach (var c in this) c.ribbon = null; base.ClearItems(); owner.Rebuild(); }
    }

    public class RibbonPageGroupCollection : Collection<RibbonPageGroup>
    {
        readonly RibbonPage owner;
        internal RibbonPageGroupCollection(RibbonPage owner) { this.owner = owner; }
        public void AddRange(RibbonPageGroup[] groups) { foreach (var g in groups) Add(g); }
        protected override void InsertItem(int index, RibbonPageGroup g) { base.InsertItem(index, g); g.page = owner; owner.Notify(); }
        protected override void RemoveItem(int index) { this[index].page = null; base.RemoveItem(index); owner.Notify(); }
        protected override void ClearItems() { foreach (var g in this) g.page = null; base.ClearItems(); owner.Notify(); }
    }

    // Ribbon layout hints and galleries (designer only).
    public class ReduceOperation
    {
        public ReduceOperationBehavior Behavior { get; set; }
        public string GroupName { get; set; }
        public int ItemLinkIndex { get; set; }
        public int ItemLinksCount { get; set; }
        public ReduceOperationType Operation { get; set; }
    }

    public class ReduceOperationCollection : Collection<ReduceOperation> { }

    /// <summary>
    /// GalleryItemGroup has no members in this stub, so a gallery holds no items, unlike
    /// DevExpress, where gallery groups carry the gallery's items.
    /// </summary>
    public class GalleryItemGroup { }

    public class GalleryItemGroupCollection : Collection<GalleryItemGroup>
    {
        public void AddRange(GalleryItemGroup[] groups) { foreach (var g in groups) Add(g); }
    }

    public class InRibbonGallery
    {
        GalleryItemGroupCollection groups;
        public int ColumnCount { get; set; }
        public Size ImageSize { get; set; }
        public GalleryItemGroupCollection Groups => groups ?? (groups = new GalleryItemGroupCollection());
    }

    public class PopupGalleryEditGallery { }
}
