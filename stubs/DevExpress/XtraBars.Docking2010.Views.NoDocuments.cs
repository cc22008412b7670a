// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraBars.Docking2010.Views.NoDocuments,
// only the types and members that the program uses.
namespace DevExpress.XtraBars.Docking2010.Views.NoDocuments
{
    public class NoDocumentsView : global::DevExpress.XtraBars.Docking2010.Views.BaseView
    {
        public NoDocumentsView(System.ComponentModel.IContainer p0) { }
        public NoDocumentsView() { }
    }
}
