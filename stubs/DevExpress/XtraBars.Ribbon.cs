// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraBars.Ribbon,
// only the types and members that the program uses.
namespace DevExpress.XtraBars.Ribbon
{
    public class GalleryItemGroup
    {
    }
    public class GalleryItemGroupCollection : System.Collections.Generic.List<global::DevExpress.XtraBars.Ribbon.GalleryItemGroup>
    {
        public object AddRange(global::DevExpress.XtraBars.Ribbon.GalleryItemGroup[] p0) { return default(object); }
    }
    public class InRibbonGallery
    {
        public int ColumnCount { get; set; }
        private global::DevExpress.XtraBars.Ribbon.GalleryItemGroupCollection _Groups;
        public global::DevExpress.XtraBars.Ribbon.GalleryItemGroupCollection Groups { get { return _Groups ?? (_Groups = new global::DevExpress.XtraBars.Ribbon.GalleryItemGroupCollection()); } set { _Groups = value; } }
        public System.Drawing.Size ImageSize { get; set; }
    }
    public class PopupGalleryEditGallery
    {
    }
    public class ReduceOperation
    {
        public global::DevExpress.XtraBars.Ribbon.ReduceOperationBehavior Behavior { get; set; }
        public string GroupName { get; set; }
        public int ItemLinkIndex { get; set; }
        public int ItemLinksCount { get; set; }
        public global::DevExpress.XtraBars.Ribbon.ReduceOperationType Operation { get; set; }
    }
    public enum ReduceOperationBehavior { UntilAvailable }
    public class ReduceOperationCollection
    {
        public object Add(global::DevExpress.XtraBars.Ribbon.ReduceOperation p0) { return default(object); }
    }
    public enum ReduceOperationType { Gallery }
    public class RibbonControl : System.Windows.Forms.Control, global::DevExpress.Utils.Menu.IDXMenuManager
    {
        private global::DevExpress.XtraBars.BarButtonItem _ExpandCollapseItem;
        public global::DevExpress.XtraBars.BarButtonItem ExpandCollapseItem { get { return _ExpandCollapseItem ?? (_ExpandCollapseItem = new global::DevExpress.XtraBars.BarButtonItem()); } set { _ExpandCollapseItem = value; } }
        private global::DevExpress.XtraBars.BarItems _Items;
        public global::DevExpress.XtraBars.BarItems Items { get { return _Items ?? (_Items = new global::DevExpress.XtraBars.BarItems()); } set { _Items = value; } }
        public int MaxItemId { get; set; }
        public int OptionsMenuMinWidth { get; set; }
        private global::DevExpress.XtraBars.Ribbon.RibbonPageCategoryCollection _PageCategories;
        public global::DevExpress.XtraBars.Ribbon.RibbonPageCategoryCollection PageCategories { get { return _PageCategories ?? (_PageCategories = new global::DevExpress.XtraBars.Ribbon.RibbonPageCategoryCollection()); } set { _PageCategories = value; } }
        private global::DevExpress.XtraBars.Ribbon.RibbonPageCollection _Pages;
        public global::DevExpress.XtraBars.Ribbon.RibbonPageCollection Pages { get { return _Pages ?? (_Pages = new global::DevExpress.XtraBars.Ribbon.RibbonPageCollection()); } set { _Pages = value; } }
        private global::DevExpress.XtraEditors.Repository.RepositoryItemCollection _RepositoryItems;
        public global::DevExpress.XtraEditors.Repository.RepositoryItemCollection RepositoryItems { get { return _RepositoryItems ?? (_RepositoryItems = new global::DevExpress.XtraEditors.Repository.RepositoryItemCollection()); } set { _RepositoryItems = value; } }
        private global::DevExpress.XtraBars.BarEditItem _SearchEditItem;
        public global::DevExpress.XtraBars.BarEditItem SearchEditItem { get { return _SearchEditItem ?? (_SearchEditItem = new global::DevExpress.XtraBars.BarEditItem()); } set { _SearchEditItem = value; } }
        private global::DevExpress.XtraBars.Ribbon.RibbonPage _SelectedPage;
        public global::DevExpress.XtraBars.Ribbon.RibbonPage SelectedPage { get { return _SelectedPage ?? (_SelectedPage = new global::DevExpress.XtraBars.Ribbon.RibbonPage()); } set { _SelectedPage = value; } }
        public global::DevExpress.Utils.DefaultBoolean ShowApplicationButton { get; set; }
    }
    public class RibbonForm : global::DevExpress.XtraEditors.XtraForm
    {
        public global::DevExpress.XtraBars.Ribbon.RibbonControl Ribbon { get; set; }
    }
    public enum RibbonItemStyles { SmallWithText }
    public class RibbonPage : System.ComponentModel.Component
    {
        private global::DevExpress.XtraBars.Ribbon.RibbonPageGroupCollection _Groups;
        public global::DevExpress.XtraBars.Ribbon.RibbonPageGroupCollection Groups { get { return _Groups ?? (_Groups = new global::DevExpress.XtraBars.Ribbon.RibbonPageGroupCollection()); } set { _Groups = value; } }
        public string Name { get; set; }
        private global::DevExpress.XtraBars.Ribbon.ReduceOperationCollection _ReduceOperations;
        public global::DevExpress.XtraBars.Ribbon.ReduceOperationCollection ReduceOperations { get { return _ReduceOperations ?? (_ReduceOperations = new global::DevExpress.XtraBars.Ribbon.ReduceOperationCollection()); } set { _ReduceOperations = value; } }
        public string Text { get; set; }
        public bool Visible { get; set; }
    }
    public class RibbonPageCategory : System.ComponentModel.Component
    {
        private global::DevExpress.Utils.AppearanceObject _Appearance;
        public global::DevExpress.Utils.AppearanceObject Appearance { get { return _Appearance ?? (_Appearance = new global::DevExpress.Utils.AppearanceObject()); } set { _Appearance = value; } }
        public string Name { get; set; }
        private global::DevExpress.XtraBars.Ribbon.RibbonPageCollection _Pages;
        public global::DevExpress.XtraBars.Ribbon.RibbonPageCollection Pages { get { return _Pages ?? (_Pages = new global::DevExpress.XtraBars.Ribbon.RibbonPageCollection()); } set { _Pages = value; } }
        public string Text { get; set; }
        public bool Visible { get; set; }
    }
    public class RibbonPageCategoryCollection : System.Collections.Generic.List<global::DevExpress.XtraBars.Ribbon.RibbonPageCategory>
    {
        public object AddRange(global::DevExpress.XtraBars.Ribbon.RibbonPageCategory[] p0) { return default(object); }
    }
    public class RibbonPageCollection : System.Collections.Generic.List<global::DevExpress.XtraBars.Ribbon.RibbonPage>
    {
        public object AddRange(global::DevExpress.XtraBars.Ribbon.RibbonPage[] p0) { return default(object); }
    }
    public class RibbonPageGroup : System.ComponentModel.Component
    {
        public bool AllowTextClipping { get; set; }
        public global::DevExpress.Utils.DefaultBoolean CaptionButtonVisible { get; set; }
        private global::DevExpress.XtraBars.Ribbon.RibbonPageGroupImageOptions _ImageOptions;
        public global::DevExpress.XtraBars.Ribbon.RibbonPageGroupImageOptions ImageOptions { get { return _ImageOptions ?? (_ImageOptions = new global::DevExpress.XtraBars.Ribbon.RibbonPageGroupImageOptions()); } set { _ImageOptions = value; } }
        private global::DevExpress.XtraBars.BarItemLinkCollection _ItemLinks;
        public global::DevExpress.XtraBars.BarItemLinkCollection ItemLinks { get { return _ItemLinks ?? (_ItemLinks = new global::DevExpress.XtraBars.BarItemLinkCollection()); } set { _ItemLinks = value; } }
        public global::DevExpress.XtraBars.Ribbon.RibbonPageGroupItemsLayout ItemsLayout { get; set; }
        public string Name { get; set; }
        public string Text { get; set; }
    }
    public class RibbonPageGroupCollection : System.Collections.Generic.List<global::DevExpress.XtraBars.Ribbon.RibbonPageGroup>
    {
        public object AddRange(global::DevExpress.XtraBars.Ribbon.RibbonPageGroup[] p0) { return default(object); }
    }
    public class RibbonPageGroupImageOptions
    {
        public System.Drawing.Image Image { get; set; }
    }
    public enum RibbonPageGroupItemsLayout { TwoRows }
    public class RibbonStatusBar : System.Windows.Forms.Control
    {
    }
}
