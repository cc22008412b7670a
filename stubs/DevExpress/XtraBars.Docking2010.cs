// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraBars.Docking2010,
// only the types and members that the program uses.
namespace DevExpress.XtraBars.Docking2010
{
    public class BaseViewCollection : System.Collections.Generic.List<global::DevExpress.XtraBars.Docking2010.Views.BaseView>
    {
        public object AddRange(global::DevExpress.XtraBars.Docking2010.Views.BaseView[] p0) { return default(object); }
    }
    public class DocumentManager : System.ComponentModel.Component
    {
        public DocumentManager(System.ComponentModel.IContainer p0) { }
        public DocumentManager() { }
        private global::DevExpress.XtraBars.Docking2010.Views.BaseView _View;
        public global::DevExpress.XtraBars.Docking2010.Views.BaseView View { get { return _View ?? (_View = new global::DevExpress.XtraBars.Docking2010.Views.BaseView()); } set { _View = value; } }
        private global::DevExpress.XtraBars.Docking2010.BaseViewCollection _ViewCollection;
        public global::DevExpress.XtraBars.Docking2010.BaseViewCollection ViewCollection { get { return _ViewCollection ?? (_ViewCollection = new global::DevExpress.XtraBars.Docking2010.BaseViewCollection()); } set { _ViewCollection = value; } }
    }
}
