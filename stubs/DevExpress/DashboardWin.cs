// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.DashboardWin,
// only the types and members that the program uses.
namespace DevExpress.DashboardWin
{
    public class DashboardViewer : System.Windows.Forms.Control
    {
        public DashboardViewer(System.ComponentModel.IContainer p0) { }
        public DashboardViewer() { }
        private global::DevExpress.Utils.AppearanceObject _Appearance;
        public global::DevExpress.Utils.AppearanceObject Appearance { get { return _Appearance ?? (_Appearance = new global::DevExpress.Utils.AppearanceObject()); } set { _Appearance = value; } }
        public bool AsyncMode { get; set; }
        public object DashboardSource { get; set; }
    }
}
