// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraBars.Docking2010.
// The document manager of a form (designer only, inert).
using System.Collections.ObjectModel;
using System.ComponentModel;

namespace DevExpress.XtraBars.Docking2010
{
    public class DocumentManager : Component, ISupportInitialize
    {
        BaseViewCollection viewCollection;
        public DocumentManager() { }
        public DocumentManager(IContainer container) { container?.Add(this); }
        public Views.BaseView View { get; set; }
        public BaseViewCollection ViewCollection => viewCollection ?? (viewCollection = new BaseViewCollection());
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class BaseViewCollection : Collection<Views.BaseView>
    {
        public void AddRange(Views.BaseView[] views) { foreach (var v in views) Add(v); }
    }
}
