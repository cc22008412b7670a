// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraTreeList.ViewInfo,
// only the types and members that the program uses.
namespace DevExpress.XtraTreeList.ViewInfo
{
    public class RowInfo
    {
    }
    public class TreeListViewInfo
    {
        public object GetRowInfoByPoint(System.Drawing.Point p0) { return default(object); }
    }
}
