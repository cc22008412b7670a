// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraBars.ToolbarForm,
// only the types and members that the program uses.
namespace DevExpress.XtraBars.ToolbarForm
{
    public class ToolbarFormManager : global::DevExpress.XtraBars.BarManager
    {
        public ToolbarFormManager(System.ComponentModel.IContainer p0) { }
        public ToolbarFormManager() { }
        private global::DevExpress.XtraBars.BarDockControls _DockControls;
        public global::DevExpress.XtraBars.BarDockControls DockControls { get { return _DockControls ?? (_DockControls = new global::DevExpress.XtraBars.BarDockControls()); } set { _DockControls = value; } }
        public System.Windows.Forms.Control Form { get; set; }
    }
}
