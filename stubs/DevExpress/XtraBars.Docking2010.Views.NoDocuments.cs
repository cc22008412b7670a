// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraBars.Docking2010.Views.NoDocuments.
using System.ComponentModel;

namespace DevExpress.XtraBars.Docking2010.Views.NoDocuments
{
    public class NoDocumentsView : BaseView
    {
        public NoDocumentsView() { }
        public NoDocumentsView(IContainer container) { container?.Add(this); }
    }
}
