// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraGrid.Repository,
// only the types and members that the program uses.
namespace DevExpress.XtraGrid.Repository
{
    public class ViewRepositoryCollection : System.Collections.Generic.List<global::DevExpress.XtraGrid.Views.Base.BaseView>
    {
        public object AddRange(global::DevExpress.XtraGrid.Views.Base.BaseView[] p0) { return default(object); }
    }
}
